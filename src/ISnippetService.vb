' Describes the remote XML-RPC calls as an interface from which the XML-RPC library builds a
' client proxy. Each method attribute names its remote call, and replies map onto the
' XmlRpc_Struct structures.
Imports CookComputing.XmlRpc

<XmlRpcUrlAttribute("http://snipplr.com/xml-rpc.php")> _
Public Interface ISnippetService
    Inherits IXmlRpcProxy
    <XmlRpcMethodAttribute("user.checkkey")> _
    Function CheckKey(ByVal apikey As String) As Integer
    <XmlRpcMethodAttribute("snippet.list")> _
    Function ListSnippets(ByVal apikey As String) As SnippetSummary()
    ''' <summary>
    ''' Unlike the other calls, this one sends no API key.
    ''' </summary>
    <XmlRpcMethodAttribute("snippet.get")> _
    Function GetSnippet(ByVal snippit_id As String) As SnippetDetails
    <XmlRpcMethodAttribute("snippet.post")> _
    Function PostSnippet(ByVal title As String, ByVal body As String, ByVal language As String, ByVal TAGS As String, ByVal apikey As String) As PostResult
    <XmlRpcMethodAttribute("snippet.delete")> _
    Function DeleteSnippet(ByVal snippit_id As String, ByVal apikey As String) As Integer
End Interface
