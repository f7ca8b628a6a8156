' Lists snippets in a tree and searches them off the UI thread. Load fills the tree from an
' empty-text search. The search button shows a wait panel and passes the typed text to a
' background worker. Its completion handler fills the tree with the returned string array and
' hides the panel again.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.ComponentModel


Partial Public NotInheritable Class SnippetSearchDialog
    Private tree As SnippetTree

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.Load, AddressOf SnippetSearchDialog_Load

    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' Starts from the base window parameters and ORs one extra extended-style bit in, so
            ' styles the base already set are kept.
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property


    Private Sub SnippetSearchDialog_Load(ByVal sender As Object, ByVal e As EventArgs)
        trv_snippets.ShowSnippets(SnippetTree.FindSnippets(""))
        pnl_wait.Visible = False
    End Sub

    Private Sub btn_search_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_search.Click
        pnl_wait.Visible = True
        searchWorker.RunWorkerAsync(txtb_search.Text)
    End Sub

    Private Sub searchWorker_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles searchWorker.DoWork
        ' Runs on the worker thread, so it reads only the text passed in as the argument and
        ' touches no controls.
        e.Result = SnippetTree.FindSnippets(CStr(e.Argument))
    End Sub

    Private Sub searchWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles searchWorker.RunWorkerCompleted
        trv_snippets.ShowSnippets(CType(e.Result, String()))
        pnl_wait.Visible = False
    End Sub

End Class
