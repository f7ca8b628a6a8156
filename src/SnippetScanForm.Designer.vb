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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnl_header = New System.Windows.Forms.Panel With {.Dock = DockStyle.Top, .Height = 28}
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX With {.Text = "Source", .Left = 10, .Top = 4, .Width = 110}
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX With {.Text = "Task", .Left = 130, .Top = 4, .Width = 90}
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX With {.Text = "Result", .Left = 230, .Top = 4, .Width = 250}
        Me.pnl_local = New System.Windows.Forms.Panel With {.Dock = DockStyle.Top, .Height = 28}
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX With {.Text = "Local library", .Left = 10, .Top = 4, .Width = 110}
        Me.lbl_result_local = New DevComponents.DotNetBar.LabelX With {.Left = 230, .Top = 4, .Width = 250}
        Me.pnl_snipplr = New System.Windows.Forms.Panel With {.Dock = DockStyle.Top, .Height = 28}
        Me.lbl_target_snipplr = New DevComponents.DotNetBar.LabelX With {.Text = "Snipplr", .Left = 10, .Top = 4, .Width = 110}
        Me.lbl_task_snipplr = New DevComponents.DotNetBar.LabelX With {.Text = "Idle", .Left = 130, .Top = 4, .Width = 90}
        Me.lbl_result_snipplr = New DevComponents.DotNetBar.LabelX With {.Left = 230, .Top = 4, .Width = 250}
        Me.pnl_pastebin = New System.Windows.Forms.Panel With {.Dock = DockStyle.Top, .Height = 28}
        Me.lbl_target_pastebin = New DevComponents.DotNetBar.LabelX With {.Text = "Pastebin", .Left = 10, .Top = 4, .Width = 110}
        Me.lbl_task_pastebin = New DevComponents.DotNetBar.LabelX With {.Text = "Idle", .Left = 130, .Top = 4, .Width = 90}
        Me.lbl_result_pastebin = New DevComponents.DotNetBar.LabelX With {.Left = 230, .Top = 4, .Width = 250}
        Me.pnl_tinypaste = New System.Windows.Forms.Panel With {.Dock = DockStyle.Top, .Height = 28}
        Me.lbl_target_tinypaste = New DevComponents.DotNetBar.LabelX With {.Text = "TinyPaste", .Left = 10, .Top = 4, .Width = 110}
        Me.lbl_task_tinypaste = New DevComponents.DotNetBar.LabelX With {.Text = "Idle", .Left = 130, .Top = 4, .Width = 90}
        Me.lbl_result_tinypaste = New DevComponents.DotNetBar.LabelX With {.Left = 230, .Top = 4, .Width = 250}
        Me.pnl_btn = New DevComponents.DotNetBar.PanelEx With {.Dock = DockStyle.Bottom, .Height = 40}
        Me.btn_ok = New DevComponents.DotNetBar.ButtonX With {.Text = "OK", .Left = 400, .Top = 8, .Enabled = False, .DialogResult = DialogResult.OK}
        Me.pnl_header.Controls.AddRange(New Control() {Me.LabelX1, Me.LabelX2, Me.LabelX3})
        Me.pnl_local.Controls.AddRange(New Control() {Me.LabelX4, Me.lbl_result_local})
        Me.pnl_snipplr.Controls.AddRange(New Control() {Me.lbl_target_snipplr, Me.lbl_task_snipplr, Me.lbl_result_snipplr})
        Me.pnl_pastebin.Controls.AddRange(New Control() {Me.lbl_target_pastebin, Me.lbl_task_pastebin, Me.lbl_result_pastebin})
        Me.pnl_tinypaste.Controls.AddRange(New Control() {Me.lbl_target_tinypaste, Me.lbl_task_tinypaste, Me.lbl_result_tinypaste})
        Me.pnl_btn.Controls.Add(Me.btn_ok)
        Me.ClientSize = New Size(490, 172)
        Me.Controls.AddRange(New Control() {Me.pnl_btn, Me.pnl_tinypaste, Me.pnl_pastebin, Me.pnl_snipplr, Me.pnl_local, Me.pnl_header})
        Me.Text = "Snippet sources"
    End Sub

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
