<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SnippetScanForm
    Inherits DevComponents.DotNetBar.Office2007Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lbl_result_local As DevComponents.DotNetBar.LabelX
    Friend WithEvents btn_ok As DevComponents.DotNetBar.ButtonX
    Friend WithEvents pnl_header As System.Windows.Forms.Panel
    Friend WithEvents pnl_local As System.Windows.Forms.Panel
    Friend WithEvents pnl_pastebin As System.Windows.Forms.Panel
    Friend WithEvents lbl_result_pastebin As DevComponents.DotNetBar.LabelX
    Friend WithEvents lbl_task_pastebin As DevComponents.DotNetBar.LabelX
    Friend WithEvents lbl_target_pastebin As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnl_snipplr As System.Windows.Forms.Panel
    Friend WithEvents lbl_result_snipplr As DevComponents.DotNetBar.LabelX
    Friend WithEvents lbl_task_snipplr As DevComponents.DotNetBar.LabelX
    Friend WithEvents lbl_target_snipplr As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnl_tinypaste As System.Windows.Forms.Panel
    Friend WithEvents lbl_result_tinypaste As DevComponents.DotNetBar.LabelX
    Friend WithEvents lbl_task_tinypaste As DevComponents.DotNetBar.LabelX
    Friend WithEvents lbl_target_tinypaste As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnl_btn As DevComponents.DotNetBar.PanelEx
    Friend WithEvents cpb_task_pastebin As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents cpb_task_snipplr As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents cpb_task_tinypaste As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents cpb_result_local As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents cpb_result_pastebin As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents cpb_result_snipplr As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents cpb_result_tinypaste As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip

End Class
