<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class LicenseDialog
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel With {.Dock = DockStyle.Top, .Height = 40}
        Me.Label1 = New System.Windows.Forms.Label With {.Text = "License information", .Left = 10, .Top = 10, .Width = 300}
        Me.Label3 = New System.Windows.Forms.Label With {.Text = "Version:", .Left = 10, .Top = 50}
        Me.lbl_version = New System.Windows.Forms.Label With {.Left = 120, .Top = 50, .Width = 250}
        Me.Label2 = New System.Windows.Forms.Label With {.Text = "Product key:", .Left = 10, .Top = 80}
        Me.lbl_currentCode = New System.Windows.Forms.Label With {.Left = 120, .Top = 80, .Width = 250}
        Me.Panel4 = New System.Windows.Forms.Panel With {.Left = 10, .Top = 110, .Size = New Size(360, 30)}
        Me.txtb_license = New System.Windows.Forms.TextBox With {.Width = 350}
        Me.btn_close = New DevComponents.DotNetBar.ButtonX With {.Text = "Close", .Left = 290, .Top = 150, .DialogResult = DialogResult.Cancel}
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.txtb_license)
        Me.ClientSize = New Size(380, 185)
        Me.Controls.AddRange(New Control() {Me.Panel1, Me.Label3, Me.lbl_version, Me.Label2, Me.lbl_currentCode, Me.Panel4, Me.btn_close})
        Me.Text = "License"
    End Sub

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_version As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_moreInfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents lbl_status As System.Windows.Forms.Label
    Friend WithEvents btn_exit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn_close As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn_purchase As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn_enterLic As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn_conEval As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtb_license As System.Windows.Forms.TextBox
    Friend WithEvents btn_apply As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn_paste As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn_back As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lbl_notice As System.Windows.Forms.Label
    Friend WithEvents lbl_isValid As System.Windows.Forms.Label
    Friend WithEvents lbl_currentCode As System.Windows.Forms.Label
    Friend WithEvents btn_restart As DevComponents.DotNetBar.ButtonX
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager

End Class
