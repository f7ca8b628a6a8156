' Stand-in for Snipplr's XML-RPC server, which can't be had here: an HttpListener on 127.0.0.1 at
' /xml-rpc.php, serving user.checkkey and snippet.post, list, get and delete on snippets kept in
' memory, with the valid API keys given on its command line. It reads and writes the messages with
' the XML-RPC stand-in's XmlRpcWire. Usage: mono SnipplrServer.exe PORT KEY [KEY ...]
Imports System.Collections.Generic
Imports System.Net
Imports CookComputing.XmlRpc

Public Class SnipplrServer
    Private ReadOnly listener As New HttpListener()
    Private ReadOnly keys As String()
    Private ReadOnly snippets As New List(Of Dictionary(Of String, Object))
    Private lastId As Integer

    Public Shared Sub Main(ByVal args As String())
        Dim server As New SnipplrServer(CInt(args(0)), args.Skip(1).ToArray())
        Console.WriteLine("Serving http://127.0.0.1:" & args(0) & "/xml-rpc.php")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Sub New(ByVal port As Integer, ByVal keys As String())
        Me.keys = keys
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/xml-rpc.php/")
        listener.Start()
        Dim worker As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        worker.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As HttpListenerException
                Return
            End Try
            Dim answer As XDocument
            Try
                Dim request = XDocument.Load(context.Request.InputStream)
                answer = XmlRpcWire.Response(Dispatch(request.Root.Element("methodName").Value, XmlRpcWire.ReadParams(request)))
            Catch ex As XmlRpcFaultException
                answer = XmlRpcWire.Fault(ex.FaultCode, ex.FaultString)
            Catch ex As Exception
                answer = XmlRpcWire.Fault(0, ex.Message)
            End Try
            Dim bytes = Text.Encoding.UTF8.GetBytes(answer.ToString())
            context.Response.ContentType = "text/xml"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        End While
    End Sub

    Private Function Dispatch(ByVal method As String, ByVal p As Object()) As Object
        SyncLock snippets
            Select Case method
                Case "user.checkkey"
                    Return If(keys.Contains(CStr(p(0))), 1, 0)
                Case "snippet.post"
                    CheckKey(p(4))
                    lastId += 1
                    snippets.Add(New Dictionary(Of String, Object) From {{"Id", lastId}, {"Title", p(0)}, {"Body", p(1)},
                        {"Language", p(2)}, {"Tags", p(3)}, {"Key", p(4)}, {"Created", Date.Now}})
                    Return New Dictionary(Of String, Object) From {{"Status", "OK"}, {"Id", lastId}}
                Case "snippet.list"
                    CheckKey(p(0))
                    Return snippets.Where(Function(s) s("Key").Equals(p(0))).Select(Function(s) New Dictionary(Of String, Object) From {
                        {"Title", s("Title")}, {"Body", s("Body")}, {"private", False}, {"Flagged", False},
                        {"Details", New Dictionary(Of String, Object) From {{"Timestamp", s("Created")}, {"Text", s("Language")}}}}).ToArray()
                Case "snippet.get"
                    Dim s = Find(p(0))
                    If s Is Nothing Then Throw New XmlRpcFaultException(2, "no snippet " & CStr(p(0)))
                    Dim created = CDate(s("Created")).ToString("s")
                    Return New Dictionary(Of String, Object) From {{"Id", CStr(s("Id"))}, {"Title", s("Title")}, {"Body", s("Body")},
                        {"Language", s("Language")}, {"Tags", s("Tags")}, {"Created", created}, {"Modified", created}}
                Case "snippet.delete"
                    Dim s = Find(p(0))
                    If s Is Nothing OrElse Not s("Key").Equals(p(1)) Then Return 0
                    snippets.Remove(s)
                    Return 1
            End Select
        End SyncLock
        Throw New XmlRpcFaultException(3, "unknown method " & method)
    End Function

    Private Sub CheckKey(ByVal key As Object)
        If Not keys.Contains(CStr(key)) Then Throw New XmlRpcFaultException(1, "invalid API key")
    End Sub

    Private Function Find(ByVal id As Object) As Dictionary(Of String, Object)
        Return snippets.FirstOrDefault(Function(s) CStr(s("Id")) = CStr(id))
    End Function
End Class
