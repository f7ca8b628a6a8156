<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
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
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl With {.Dock = DockStyle.Fill}
        Me.tabPanel_snipplr = New DevComponents.DotNetBar.SuperTabControlPanel With {.Text = "Snipplr"}
        Me.chb_snipplr = New DevComponents.DotNetBar.Controls.CheckBoxX With {.Text = "I have a Snipplr account", .Left = 10, .Top = 10, .Width = 250}
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX With {.Text = "API key:", .Left = 10, .Top = 44}
        Me.txtb_snipplrKey = New DevComponents.DotNetBar.Controls.TextBoxX With {.Left = 120, .Top = 40, .Width = 220}
        Me.btn_snipplr_apply = New DevComponents.DotNetBar.ButtonX With {.Text = "Apply", .Left = 120, .Top = 75}
        Me.btn_snipplr_download = New DevComponents.DotNetBar.ButtonX With {.Text = "Download", .Left = 200, .Top = 75}
        Me.tabPanel_snipplr.Controls.AddRange(New Control() {Me.chb_snipplr, Me.LabelX11, Me.txtb_snipplrKey, Me.btn_snipplr_apply, Me.btn_snipplr_download})
        Me.tabPanel_pastebin = New DevComponents.DotNetBar.SuperTabControlPanel With {.Text = "Pastebin"}
        Me.chb_pastebin = New DevComponents.DotNetBar.Controls.CheckBoxX With {.Text = "I have a Pastebin account", .Left = 10, .Top = 10, .Width = 250}
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX With {.Text = "User name:", .Left = 10, .Top = 44}
        Me.txtb_pastebin_username = New DevComponents.DotNetBar.Controls.TextBoxX With {.Left = 120, .Top = 40, .Width = 220}
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX With {.Text = "Password:", .Left = 10, .Top = 74}
        Me.txtb_pastebin_password = New DevComponents.DotNetBar.Controls.TextBoxX With {.Left = 120, .Top = 70, .Width = 220, .UseSystemPasswordChar = True}
        Me.btn_pastebin_apply = New DevComponents.DotNetBar.ButtonX With {.Text = "Apply", .Left = 120, .Top = 105}
        Me.btn_pastebin_download = New DevComponents.DotNetBar.ButtonX With {.Text = "Download", .Left = 200, .Top = 105}
        Me.tabPanel_pastebin.Controls.AddRange(New Control() {Me.chb_pastebin, Me.LabelX12, Me.txtb_pastebin_username, Me.LabelX13, Me.txtb_pastebin_password, Me.btn_pastebin_apply, Me.btn_pastebin_download})
        Me.tabPanel_tinypaste = New DevComponents.DotNetBar.SuperTabControlPanel With {.Text = "TinyPaste"}
        Me.chb_tinypaste = New DevComponents.DotNetBar.Controls.CheckBoxX With {.Text = "I have a TinyPaste account", .Left = 10, .Top = 10, .Width = 250}
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX With {.Text = "User name:", .Left = 10, .Top = 44}
        Me.txtb_tinypaste_username = New DevComponents.DotNetBar.Controls.TextBoxX With {.Left = 120, .Top = 40, .Width = 220}
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX With {.Text = "Password:", .Left = 10, .Top = 74}
        Me.txtb_tinypaste_password = New DevComponents.DotNetBar.Controls.TextBoxX With {.Left = 120, .Top = 70, .Width = 220, .UseSystemPasswordChar = True}
        Me.btn_tinypaste_apply = New DevComponents.DotNetBar.ButtonX With {.Text = "Apply", .Left = 120, .Top = 105}
        Me.btn_tinypaste_download = New DevComponents.DotNetBar.ButtonX With {.Text = "Download", .Left = 200, .Top = 105}
        Me.tabPanel_tinypaste.Controls.AddRange(New Control() {Me.chb_tinypaste, Me.LabelX2, Me.txtb_tinypaste_username, Me.LabelX1, Me.txtb_tinypaste_password, Me.btn_tinypaste_apply, Me.btn_tinypaste_download})
        Me.btn_close = New DevComponents.DotNetBar.ButtonX With {.Text = "Close", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.Cancel}
        Me.SuperTabControl1.Controls.AddRange(New Control() {Me.tabPanel_snipplr, Me.tabPanel_pastebin, Me.tabPanel_tinypaste})
        Me.ClientSize = New Size(370, 190)
        Me.Controls.AddRange(New Control() {Me.SuperTabControl1, Me.btn_close})
        Me.Text = "Web accounts"
    End Sub

    Friend WithEvents chb_snipplr As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtb_snipplrKey As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btn_snipplr_apply As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn_snipplr_download As DevComponents.DotNetBar.ButtonX
    Friend WithEvents chb_pastebin As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtb_pastebin_username As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtb_pastebin_password As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btn_pastebin_apply As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn_pastebin_download As DevComponents.DotNetBar.ButtonX
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_close As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents tabPanel_tinypaste As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents tab_tinypaste As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents tabPanel_snipplr As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents tab_snipplr As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents tabPanel_pastebin As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents tab_pastebin As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents btn_tinypaste_download As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn_tinypaste_apply As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtb_tinypaste_password As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtb_tinypaste_username As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chb_tinypaste As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX

End Class
