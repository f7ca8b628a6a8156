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
