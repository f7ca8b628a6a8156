' Value structures that the XML-RPC library fills from remote struct replies, matching each public
' field to a member of the same name unless an attribute renames it.
Imports CookComputing.XmlRpc

Public Structure TimestampedText
    Public Timestamp As DateTime
    Public Text As String
End Structure

Public Structure SnippetSummary
    Public Title As String
    Public Body As String
    Public Details As TimestampedText
    ''' <summary>
    ''' The remote member is named private, which is a VB keyword, so the attribute maps it to
    ''' IsPrivate.
    ''' </summary>
    <XmlRpcMember("private")> _
    Public IsPrivate As Boolean
    Public Flagged As Boolean
End Structure

Public Structure SnippetDetails
    Public Id As String
    Public Title As String
    Public Body As String
    Public Language As String
    Public Tags As String
    Public Author As String
    Public Created As String
    Public Modified As String
    Public Url As String
    Public Description As String
    Public Key As String
End Structure

Public Structure PostResult
    Public Status As String
    Public Id As Integer
End Structure
