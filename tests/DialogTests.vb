Imports Dialogs

Public Class DialogTests
    <Fact> Sub WebAccountsShowTheStoredAccountsAndApplyStoresOrClearsThem()
        Settings.SnipplrKey = "key1"
        Settings.PastebinUsername = ""
        Settings.TinypasteUsername = "tiny"
        Settings.TinypastePassword = "pw"
        ' FreePort gives a port that nothing listens on, so the Snipplr scan that the download
        ' button opens has no server to reach.
        Settings.SnipplrUrl = "http://127.0.0.1:" & FreePort() & "/xml-rpc.php"
        Using form = Shown(New SettingsForm)
            Assert.True(Opens(Of SnippetScanForm)(AddressOf form.btn_snipplr_download.PerformClick))
            Assert.True(form.chb_snipplr.Checked)
            Assert.Equal("key1", form.txtb_snipplrKey.Text)
            Assert.False(form.chb_pastebin.Checked)
            Assert.Equal("pw", form.txtb_tinypaste_password.Text)
            form.SuperTabControl1.SelectedTab = form.tabPanel_pastebin
            form.chb_pastebin.Checked = True
            form.txtb_pastebin_username.Text = "paul"
            form.txtb_pastebin_password.Text = "secret"
            form.btn_pastebin_apply.PerformClick()
            form.SuperTabControl1.SelectedTab = form.tabPanel_tinypaste
            form.chb_tinypaste.Checked = False
            form.btn_tinypaste_apply.PerformClick()
        End Using
        ' The form is disposed by now; these asserts show that Apply stored the checked Pastebin
        ' account and that unchecking Tinypaste cleared its name and password.
        Assert.Equal("paul", Settings.PastebinUsername)
        Assert.Equal("secret", Settings.PastebinPassword)
        Assert.Equal("", Settings.TinypasteUsername)
        Assert.Equal("", Settings.TinypastePassword)
    End Sub

    <Theory>
    <InlineData("9.0.0.0", "Version 9.0.0.0 is available.", "Fixes")>
    <InlineData("1.0.0.0", "The program is up to date.", "")>
    Sub UpdateCheckComparesTheDocumentsVersion(version As String, message As String, notes As String)
        ' UpdateUrl is a plain file path here, so the test expects the check to read a local file
        ' as well as an HTTP address.
        Settings.UpdateUrl = Path.GetTempFileName()
        File.WriteAllText(Settings.UpdateUrl, "<update><version>" & version & "</version><notes>Fixes</notes></update>")
        Using form = Shown(New UpdateForm)
            WaitUntil(Function() form.lbl_result.Text = message)
            Assert.Equal(notes, form.txtb_notes.Text)
        End Using
    End Sub

    <Fact> Sub UpdateCheckKeepsTheFormOpenUntilItShowsWhyTheDocumentIsUnreadable()
        ' The listener never accepts, so the request connects and then waits for an answer that
        ' never comes, keeping the check busy.
        Dim server As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        server.Start()
        Settings.UpdateUrl = "http://127.0.0.1:" & CType(server.LocalEndpoint, Net.IPEndPoint).Port & "/update.xml"
        Using form = Shown(New UpdateForm)
            ' Closing while the check runs is refused, so the form stays visible.
            form.Close()
            Assert.True(form.Visible)
            ' Stopping the listener drops the pending connection, which ends the check with an
            ' error.
            server.Stop()
            WaitUntil(Function() Not form.bw_version.IsBusy)
            ' Lets the worker's completion event update the label before it is read.
            Application.DoEvents()
            Assert.NotEqual("Checking for updates...", form.lbl_result.Text)
            form.Close()
            Assert.False(form.Visible)
        End Using
    End Sub

    <Fact> Sub LicenseShowsTheVersionAndStoredKeyWithKeyEntryHidden()
        Settings.ProductKey = "ABCD-1234"
        Using form = Shown(New LicenseDialog)
            Assert.Equal(GetType(LicenseDialog).Assembly.GetName().Version.ToString(), form.lbl_version.Text)
            Assert.Equal("ABCD-1234", form.lbl_currentCode.Text)
            Assert.False(form.Panel4.Visible)
        End Using
    End Sub

    <Fact> Sub AboutShowsTheProgramsName()
        Using form = Shown(New InfoForm)
            Assert.Equal("Snippet Editor", form.Label1.Text)
            Assert.Same(form.Panel1, form.Label1.Parent)
        End Using
    End Sub

    <Fact> Sub ImportStartsOnTheQuestionsWithTheFirstChoices()
        Using form = Shown(New ImportDialog)
            Assert.Equal(0, form.cmb_ide.SelectedIndex)
            Assert.Equal(0, form.cmb_quantity.SelectedIndex)
            Assert.True(form.pnl_questions.Visible)
            Assert.False(form.pnl_results.Visible)
        End Using
    End Sub

    <Fact> Sub SearchKeepsTheSnippetsWhoseNameOrTextContainsTheText()
        Library("alpha.txt", "x", "beta.txt", "has alpha inside", "gamma.txt", "y")
        Using form = Shown(New SnippetSearchDialog)
            ' All three files show before any search, and pnl_wait appears only while a search
            ' runs.
            Assert.Equal(3, form.trv_snippets.Nodes.Count)
            Assert.False(form.pnl_wait.Visible)
            form.txtb_search.Text = "alpha"
            form.btn_search.PerformClick()
            Assert.True(form.pnl_wait.Visible)
            WaitUntil(Function() Not form.pnl_wait.Visible)
            ' beta matches by its text and gamma not at all; the tree keeps name order.
            Assert.Equal({"alpha", "beta"}, form.trv_snippets.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
            ' An empty search text brings every snippet back.
            form.txtb_search.Text = ""
            form.btn_search.PerformClick()
            WaitUntil(Function() form.trv_snippets.Nodes.Count = 3)
        End Using
    End Sub
End Class
