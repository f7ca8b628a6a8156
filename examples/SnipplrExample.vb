' Calls Snipplr's XML-RPC interface, ISnippetService, through a proxy from XmlRpcProxyGen.
' Usage: mono SnipplrExample.exe SERVER_URL API_KEY
Imports CookComputing.XmlRpc
Imports Dialogs

Module SnipplrExample
    Sub Main(ByVal args As String())
        Dim service As ISnippetService = XmlRpcProxyGen.Create(Of ISnippetService)()
        ' The proxy posts every call to this URL, so it is set before the first call below.
        service.Url = args(0)
        Dim key As String = args(1)
        Console.WriteLine("checkkey " & key & ": " & service.CheckKey(key))
        ' A key the server does not know; against SnipplrServer, CheckKey answers 0 here and 1 for
        ' a key it was started with.
        Console.WriteLine("checkkey wrong-key: " & service.CheckKey("wrong-key"))
        Dim first As PostResult = service.PostSnippet("Hello", "Console.WriteLine(""Hello"")", "vbnet", "demo", key)
        Dim second As PostResult = service.PostSnippet("Sum", "Dim s = a + b", "vbnet", "demo math", key)
        Console.WriteLine("posted: " & first.Id & " " & first.Status & ", " & second.Id & " " & second.Status)
        List(service, key)
        ' Fetches the first post by its id, passed as text.
        Dim details As SnippetDetails = service.GetSnippet(CStr(first.Id))
        Console.WriteLine("get " & details.Id & ": " & details.Title & " [" & details.Language & ", " & details.Tags & "] " & details.Body)
        ' Removes the second post, so the listing that follows shows it gone.
        Console.WriteLine("delete " & second.Id & ": " & service.DeleteSnippet(CStr(second.Id), key))
        List(service, key)
    End Sub

    Private Sub List(ByVal service As ISnippetService, ByVal key As String)
        For Each s As SnippetSummary In service.ListSnippets(key)
            ' The "s" format writes the timestamp as yyyy-MM-ddTHH:mm:ss.
            Console.WriteLine("list: " & s.Title & " (" & s.Details.Text & ", " & s.Details.Timestamp.ToString("s") & ") " & s.Body)
        Next
    End Sub
End Module
