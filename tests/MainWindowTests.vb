Imports Dialogs

Public Class MainWindowTests
    <Fact> Sub StartOpensTheMainWindowWhichCreatesTheLibrary()
        ' A fresh HOME for the child process, so a library made in the default documents place
        ' lands under it; the search goes to any depth because the documents folder may be HOME
        ' itself or a folder below it.
        Dim home = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(home)
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Dialogs.exe") & """") With {.UseShellExecute = False}
        start.EnvironmentVariables("HOME") = home
        Using program = Process.Start(start)
            Try
                WaitUntil(Function() Directory.GetDirectories(home, "Snippets", SearchOption.AllDirectories).Any())
                Assert.False(program.HasExited)
            Finally
                ' Kills the program in every case, so its window never outlives the test.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact> Sub ListsTheLibrarySortedAndShowsTheSelectedSnippet()
        ' The files are written b then a; the tree sorts by name without extension, so a comes
        ' first and the .cs and .txt extensions are dropped.
        Dim folder = Library("b.txt", "second", "a.cs", "first")
        Using main = Shown(New SnippetEditorForm)
            Assert.Equal(folder, main.ribbon_settings_location_txtb_libraryLocation.Text)
            Assert.Equal({"a", "b"}, main.trv_snippets.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
            Assert.Equal("2 snippets", main.status_general.Text)
            ' Node 1 is b, so the code box shows b.txt's text.
            main.trv_snippets.SelectedNode = main.trv_snippets.Nodes(1)
            Assert.Equal("second", main.codeBox.Text)
        End Using
    End Sub

    <Fact> Sub CreatesAMissingLibraryFolder()
        ' Library() makes an empty folder; its subfolder new does not exist until the form creates
        ' it.
        Dim folder = Path.Combine(Library(), "new")
        Settings.LibraryLocation = folder
        Using main = Shown(New SnippetEditorForm)
            Assert.True(Directory.Exists(folder))
            Assert.Equal("0 snippets", main.status_general.Text)
        End Using
    End Sub

    <Fact> Sub ListsAgainWhenADialogCloses()
        Dim folder = Library("a.txt", "one")
        Using main = Shown(New SnippetEditorForm)
            ' Added after the list was built, so only a relist when the dialog closes shows it.
            File.WriteAllText(Path.Combine(folder, "b.txt"), "two")
            main.ribbon_main.SelectedTab = main.ribbon_pnl_help
            Assert.True(Opens(Of InfoForm)(AddressOf main.ribbon_help_help_btn_about.PerformClick))
            WaitUntil(Function() main.trv_snippets.Nodes.Count = 2)
        End Using
    End Sub

    <Fact> Sub RibbonOpensTheDialogs()
        Library()
        Using main = Shown(New SnippetEditorForm)
            Assert.True(Opens(Of SnippetSearchDialog)(AddressOf main.ribbon_search_btn_search.PerformClick))
            main.ribbon_main.SelectedTab = main.ribbon_pnl_help
            Assert.True(Opens(Of UpdateForm)(AddressOf main.ribbon_help_help_btn_updates.PerformClick))
            Assert.True(Opens(Of LicenseDialog)(AddressOf main.ribbon_help_help_btn_license.PerformClick))
            ' Choosing the Import or Web tab by itself opens the dialog, with no button click.
            Assert.True(Opens(Of ImportDialog)(Sub() main.ribbon_main.SelectedTab = main.ribbon_pnl_import))
            Assert.True(Opens(Of SettingsForm)(Sub() main.ribbon_main.SelectedTab = main.ribbon_pnl_web))
        End Using
    End Sub
End Class
