Public NotInheritable Class SnippetScanForm

#Region "Declarations"
    Private _scanner As New SourceScanner
    Friend WithEvents bw_pastebin As New System.ComponentModel.BackgroundWorker
    Friend WithEvents bw_snipplr As New System.ComponentModel.BackgroundWorker
    Friend WithEvents bw_tinypaste As New System.ComponentModel.BackgroundWorker
    Friend WithEvents bw_local As New System.ComponentModel.BackgroundWorker

    Enum SourceKind
        Local = 0
        Pastebin = 1
        Snipplr = 2
        TinyPaste = 3
    End Enum

    Enum TaskPhase
        Idle = 0
        Running = 1
        Succeeded = 2
        Failed = 3
    End Enum

    Dim _local As Integer = 0
    Dim _pastebin As Integer = 0
    Dim _snipplr As Integer = 0
    Dim _tinypaste As Integer = 0

    Dim _deletionPastebin As String = String.Empty
    Dim _deletionTinypaste As Integer = 0
    Dim _deletionSnipplr As Integer = 0
    Dim _expirePastebin As Integer = 0

#End Region

#Region "Sub DataBehavior"
    Private _connectionTask As ScanTask
    Private _postingTask As ScanTask
    Private _testRunning As Boolean
    Private _message As String = ""
    Private Const CS_NOCLOSE As Integer = 512

#End Region

    Public Sub New()
        InitializeComponent()
        ' Load is wired here, not by Handles; adding Handles Me.Load to the handler would make it
        ' run twice.
        AddHandler Me.Load, AddressOf SnippetScanForm_Load
    End Sub

    Protected Overrides ReadOnly Property CreateParams As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' CS_NOCLOSE disables the title-bar close button and the Close item of the window
            ' menu; OR-ing it in keeps the class styles the base form already set.
            cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
            Return cp
        End Get
    End Property

End Class
