Partial Public NotInheritable Class SnippetEditorForm
    Private contextMenuNode As New TreeNode
    Private analyzer As New ScanTask
    Private snipptrv As New SnippetTree
    ''' <summary>
    ''' Set to True only when Load finds no library folder and has to create it.
    ''' </summary>
    Private firstStartup As Boolean = False
    Private isConnectedToFTP As Boolean = False
    Public Sub New()
        MyBase.New()


        InitializeComponent()
        ' Both handlers end in ListSnippets, so the tree is rebuilt at startup and again whenever
        ' the form regains focus.
        AddHandler Load, AddressOf SnippetEditorForm_Load
        AddHandler GotFocus, AddressOf SnippetEditorForm_GotFocus
    End Sub
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams

        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' Or keeps every extended style the base form already sets and adds this one bit;
            ' assigning it directly would drop them.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get

    End Property
    ''' <summary>
    ''' Shows the library folder path in the ribbon and creates the folder on first run, so the tree
    ''' is listed from an existing directory.
    ''' </summary>
    Private Sub SnippetEditorForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        Dim folder As String = SnippetTree.LibraryFolder()
        ribbon_settings_location_txtb_libraryLocation.Text = folder
        firstStartup = Not IO.Directory.Exists(folder)
        If firstStartup Then IO.Directory.CreateDirectory(folder)
        ListSnippets()
    End Sub

    ''' <summary>
    ''' Re-listing here picks up snippet files changed while another window had the focus, including
    ''' those ShowDialogForm reports by raising GotFocus itself.
    ''' </summary>
    Private Sub SnippetEditorForm_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
        ListSnippets()
    End Sub

    ''' <summary>
    ''' The status count uses Nodes.Count, which counts only the tree's top-level nodes.
    ''' </summary>
    Private Sub ListSnippets()
        trv_snippets.ShowSnippets(SnippetTree.FindSnippets(""))
        status_general.Text = trv_snippets.Nodes.Count & " snippets"
    End Sub

    ''' <summary>
    ''' Each node's Tag must hold the path of a readable file; CStr and ReadAllText throw otherwise,
    ''' and the whole file replaces the editor text.
    ''' </summary>
    Private Sub trv_snippets_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles trv_snippets.AfterSelect
        codeBox.Text = IO.File.ReadAllText(CStr(e.Node.Tag))
    End Sub

    ''' <summary>
    ''' The Using block disposes the dialog once it closes, so callers must pass a fresh instance
    ''' each time, as the click handlers do.
    ''' </summary>
    Private Sub ShowDialogForm(ByVal dialog As Form)
        Using dialog
            dialog.ShowDialog(Me)
        End Using
        ' The window has the focus again: under Mono neither GotFocus nor Activated fires when a
        ' dialog closes by its own button, so GotFocus is raised here.
        OnGotFocus(EventArgs.Empty)
    End Sub

    Private Sub ribbon_help_help_btn_updates_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ribbon_help_help_btn_updates.Click
        ShowDialogForm(New UpdateForm)
    End Sub

    Private Sub ribbon_help_help_btn_license_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ribbon_help_help_btn_license.Click
        ShowDialogForm(New LicenseDialog)
    End Sub

    Private Sub ribbon_help_help_btn_about_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ribbon_help_help_btn_about.Click
        ShowDialogForm(New InfoForm)
    End Sub

    Private Sub ribbon_search_btn_search_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ribbon_search_btn_search.Click
        ShowDialogForm(New SnippetSearchDialog)
    End Sub

    ''' <summary>
    ''' The dialog opens only when the selected tab changes, so clicking the tab that is already
    ''' selected opens nothing.
    ''' </summary>
    Private Sub ribbon_main_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ribbon_main.SelectedIndexChanged
        If ribbon_main.SelectedTab Is ribbon_pnl_import Then ShowDialogForm(New ImportDialog)
        If ribbon_main.SelectedTab Is ribbon_pnl_web Then ShowDialogForm(New SettingsForm)
    End Sub
End Class
