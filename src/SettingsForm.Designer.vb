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
