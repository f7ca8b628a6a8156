''' <summary>
''' Checks for a newer release on load by fetching an XML document from Settings.UpdateUrl on a
''' background worker and comparing its version element with the running assembly's version. The
''' loaded document is kept in lresult so the completion handler, back on the UI thread, can read
''' the release notes when an update is found. Closing is refused while the version or download
''' worker is busy.
''' </summary>
Public NotInheritable Class UpdateForm


#Region "Declarations"
    Private blAppUpdate As Boolean = False
    Private lresult As XDocument = New XDocument()
    Private IPTCBuff As Int32

#End Region

    Public Sub New()
        InitializeComponent()
        ' Both handlers are wired here; a Handles clause on either would run it twice.
        AddHandler Me.FormClosing, AddressOf UpdateForm_FormClosing
        AddHandler Me.Load, AddressOf UpdateForm_Load
    End Sub


    Private Sub UpdateForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        bw_version.RunWorkerAsync()
    End Sub

    Private Sub bw_version_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bw_version.DoWork
        ' lresult is assigned here on the worker thread and read only after completion.
        lresult = XDocument.Load(Settings.UpdateUrl)
        ' A missing element or a malformed version string throws here and reaches the completion
        ' handler as e.Error.
        e.Result = New Version(lresult.Root.Element("version").Value)
    End Sub

    Private Sub bw_version_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bw_version.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            lbl_result.Text = e.Error.Message
            Return
        End If
        Dim version As Version = CType(e.Result, Version)
        blAppUpdate = version > My.Application.Info.Version
        If blAppUpdate Then
            lbl_result.Text = "Version " & version.ToString() & " is available."
            txtb_notes.Text = lresult.Root.Element("notes").Value
        Else
            lbl_result.Text = "The program is up to date."
        End If
    End Sub

    Private Sub UpdateForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
        ' Cancelling while either worker runs keeps the form open until it finishes.
        e.Cancel = bw_version.IsBusy OrElse bw_download.IsBusy
    End Sub

End Class
