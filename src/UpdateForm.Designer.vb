<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateForm
    Inherits DevComponents.DotNetBar.Office2007Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_result = New System.Windows.Forms.Label With {.Text = "Checking for updates...", .Dock = DockStyle.Top, .Height = 30}
        Me.txtb_notes = New System.Windows.Forms.RichTextBox With {.Dock = DockStyle.Fill, .ReadOnly = True}
        Me.btn_close = New DevComponents.DotNetBar.ButtonX With {.Text = "Close", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.Cancel}
        Me.bw_version = New System.ComponentModel.BackgroundWorker()
        Me.bw_download = New System.ComponentModel.BackgroundWorker()
        Me.ClientSize = New Size(400, 240)
        Me.Controls.AddRange(New Control() {Me.txtb_notes, Me.btn_close, Me.lbl_result})
        Me.Text = "Updates"
    End Sub

    Friend WithEvents btn_no As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn_yes As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lbl_testRelease As System.Windows.Forms.Label
    Friend WithEvents lbl_result As System.Windows.Forms.Label
    Friend WithEvents btn_close As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lbl_downloading As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents bw_version As System.ComponentModel.BackgroundWorker
    Friend WithEvents bw_download As System.ComponentModel.BackgroundWorker
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents txtb_notes As System.Windows.Forms.RichTextBox
    Friend WithEvents ftpUpdateControl As KellermanSoftware.NetFtpLibrary.FTP
End Class
