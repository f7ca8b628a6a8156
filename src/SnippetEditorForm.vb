Partial Public NotInheritable Class SnippetEditorForm
    Private contextMenuNode As New TreeNode
    Private analyzer As New ScanTask
    Private snipptrv As New SnippetTree
    Private firstStartup As Boolean = False
    Private isConnectedToFTP As Boolean = False
    Public Sub New()
        MyBase.New()


        InitializeComponent()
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
End Class
