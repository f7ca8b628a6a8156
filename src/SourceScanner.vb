''' <summary>
''' Counts the snippets that a source of SnippetScanForm holds: the library's files, or the Snipplr
''' snippets of the stored key.
''' </summary>
Public Class SourceScanner
    Public Function Scan(ByVal kind As SnippetScanForm.SourceKind) As Integer
        If kind = SnippetScanForm.SourceKind.Local Then Return SnippetTree.FindSnippets("").Length
        Dim service As ISnippetService = CookComputing.XmlRpc.XmlRpcProxyGen.Create(Of ISnippetService)()
        If Settings.SnipplrUrl <> "" Then service.Url = Settings.SnipplrUrl
        If service.CheckKey(Settings.SnipplrKey) = 0 Then Throw New ArgumentException("invalid key")
        Return service.ListSnippets(Settings.SnipplrKey).Length
    End Function
End Class
