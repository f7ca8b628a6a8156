Imports CookComputing.XmlRpc
Imports Dialogs

Public Class SnipplrTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own server on a fresh port,
    ''' stopped in Dispose.
    ''' </summary>
    Private ReadOnly port As Integer = FreePort()
    Private ReadOnly server As New SnipplrServer(port, {"good-key"})
    Private ReadOnly url As String = "http://127.0.0.1:" & port & "/xml-rpc.php"

    Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Private Function Service() As ISnippetService
        ' Assigning to the function name sets its result; each call gives a new proxy aimed at
        ' this test's server.
        Service = XmlRpcProxyGen.Create(Of ISnippetService)()
        Service.Url = url
    End Function

    <Fact> Sub ProxyCallsEveryMethodOnTheServer()
        Dim snipplr = Service()
        Assert.Equal(1, snipplr.CheckKey("good-key"))
        Assert.Equal(0, snipplr.CheckKey("bad-key"))
        Dim posted = snipplr.PostSnippet("Hello", "print 1", "python", "demo", "good-key")
        Assert.Equal("OK", posted.Status)
        snipplr.PostSnippet("Other", "print 2", "ruby", "", "good-key")
        Dim list = snipplr.ListSnippets("good-key")
        Assert.Equal({"Hello", "Other"}, list.Select(Function(s) s.Title))
        Assert.Equal("print 1", list(0).Body)
        Assert.Equal("python", list(0).Details.Text)
        ' The server stamps a post with the time it was posted, so its date is today.
        Assert.Equal(Date.Today, list(0).Details.Timestamp.Date)
        Dim details = snipplr.GetSnippet(CStr(posted.Id))
        Assert.Equal({CStr(posted.Id), "Hello", "print 1", "python", "demo"}, {details.Id, details.Title, details.Body, details.Language, details.Tags})
        ' A wrong key deletes nothing and answers 0; the snippet stays until the good key deletes
        ' it.
        Assert.Equal(0, snipplr.DeleteSnippet(CStr(posted.Id), "bad-key"))
        Assert.Equal(1, snipplr.DeleteSnippet(CStr(posted.Id), "good-key"))
        Assert.Single(snipplr.ListSnippets("good-key"))
        ' SnipplrServer faults with code 2 for an unknown snippet and 1 for an invalid key.
        Assert.Equal(2, Assert.Throws(Of XmlRpcFaultException)(Function() snipplr.GetSnippet(CStr(posted.Id))).FaultCode)
        Assert.Equal(1, Assert.Throws(Of XmlRpcFaultException)(Function() snipplr.ListSnippets("bad-key")).FaultCode)
    End Sub

    <Fact> Sub ScanCountsTheLibraryAndTheKeysSnipplrSnippets()
        ' Three library files and one post under good-key should give counts 3 and 1.
        Library("a.txt", "1", "b.txt", "2", "c.txt", "3")
        Service().PostSnippet("Hello", "print 1", "python", "", "good-key")
        Settings.SnipplrUrl = url
        Settings.SnipplrKey = "good-key"
        Using form = Shown(New SnippetScanForm)
            ' The test treats an enabled OK button as the sign that every scan has finished.
            WaitUntil(Function() form.btn_ok.Enabled)
            Assert.Equal("3", form.lbl_result_local.Text)
            Assert.Equal({"Succeeded", "1"}, {form.lbl_task_snipplr.Text, form.lbl_result_snipplr.Text})
            Assert.Equal("Idle", form.lbl_task_pastebin.Text)
        End Using
    End Sub

    ''' <summary>
    ''' A key the server rejects fails with SourceScanner's invalid key; a good key at a port with
    ''' no listener fails with the connection refused; an empty key leaves the row Idle as no
    ''' account.
    ''' </summary>
    <Theory>
    <InlineData("bad-key", True, "Failed", "invalid key")>
    <InlineData("good-key", False, "Failed", "refused")>
    <InlineData("", True, "Idle", "no account")>
    Sub ScanTellsWhyTheSnipplrRowHasNoCount(key As String, reachable As Boolean, task As String, result As String)
        Library()
        ' FreePort releases its port at once, so nothing listens there and the connection is
        ' refused.
        Settings.SnipplrUrl = If(reachable, url, "http://127.0.0.1:" & FreePort() & "/xml-rpc.php")
        Settings.SnipplrKey = key
        Using form = Shown(New SnippetScanForm)
            WaitUntil(Function() form.btn_ok.Enabled)
            Assert.Equal(task, form.lbl_task_snipplr.Text)
            Assert.Contains(result, form.lbl_result_snipplr.Text)
        End Using
    End Sub
End Class
