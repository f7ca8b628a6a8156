''' <summary>
''' Runs source scans on background workers, shows each result in a label, and enables OK only when
''' no started worker is still busy. Load always starts the local scan but starts the Snipplr scan
''' only when a key is stored. Each worker receives its SourceKind as the argument and passes it to
''' the shared SourceScanner. Completion runs on the UI thread, writes the returned text or the
''' error message to the matching labels, and rechecks both workers' busy state. The window's close
''' button is disabled through a window class style.
''' </summary>
Public NotInheritable Class SnippetScanForm

#Region "Declarations"
    Private _scanner As New SourceScanner
    Friend WithEvents bw_pastebin As New System.ComponentModel.BackgroundWorker
    Friend WithEvents bw_snipplr As New System.ComponentModel.BackgroundWorker
    Friend WithEvents bw_tinypaste As New System.ComponentModel.BackgroundWorker
    Friend WithEvents bw_local As New System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Passed boxed as the worker argument and cast back in bw_DoWork, so the scanner gets the kind
    ''' the form chose.
    ''' </summary>
    Enum SourceKind
        Local = 0
        Pastebin = 1
        Snipplr = 2
        TinyPaste = 3
    End Enum

    ''' <summary>
    ''' The ToString names, such as "Running", are the text the task label shows.
    ''' </summary>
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
    ''' <summary>
    ''' Win32 window class style CS_NOCLOSE (0x0200); it is read when the window handle is created.
    ''' </summary>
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

    Private Sub SnippetScanForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        bw_local.RunWorkerAsync(SourceKind.Local)
        ' Without a key the Snipplr worker never starts, so its IsBusy stays False and only the
        ' local scan gates the OK button.
        If Settings.SnipplrKey = "" Then
            lbl_result_snipplr.Text = "no account"
        Else
            lbl_task_snipplr.Text = TaskPhase.Running.ToString()
            bw_snipplr.RunWorkerAsync(SourceKind.Snipplr)
        End If
    End Sub

    ''' <summary>
    ''' Both workers run this handler off the UI thread, and the two scans can run at once on the
    ''' one _scanner. The result travels back through e.Result rather than by touching controls.
    ''' </summary>
    Private Sub bw_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bw_local.DoWork, bw_snipplr.DoWork
        e.Result = _scanner.Scan(CType(e.Argument, SourceKind))
    End Sub

    Private Sub bw_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bw_local.RunWorkerCompleted, bw_snipplr.RunWorkerCompleted
        ' If Scan threw, the exception arrives as e.Error, and reading e.Result would rethrow it,
        ' so the message is shown instead.
        Dim result As String = If(e.Error Is Nothing, CStr(e.Result), e.Error.Message)
        ' Any worker other than bw_local is treated as the Snipplr one.
        If sender Is bw_local Then
            lbl_result_local.Text = result
        Else
            lbl_task_snipplr.Text = If(e.Error Is Nothing, TaskPhase.Succeeded, TaskPhase.Failed).ToString()
            lbl_result_snipplr.Text = result
        End If
        ' IsBusy is already False for the worker that just finished. Example: local completes
        ' while Snipplr runs, so OK stays disabled until the second completion enables it.
        btn_ok.Enabled = Not bw_local.IsBusy AndAlso Not bw_snipplr.IsBusy
    End Sub

End Class
