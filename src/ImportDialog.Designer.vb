<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ImportDialog
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnl_questions = New System.Windows.Forms.Panel With {.Dock = DockStyle.Fill}
        Me.Label2 = New System.Windows.Forms.Label With {.Text = "Import from:", .Left = 10, .Top = 14}
        Me.cmb_ide = New DevComponents.DotNetBar.Controls.ComboBoxEx With {.Left = 120, .Top = 10, .Width = 200, .DropDownStyle = ComboBoxStyle.DropDownList}
        Me.Label5 = New System.Windows.Forms.Label With {.Text = "Snippets:", .Left = 10, .Top = 44}
        Me.cmb_quantity = New DevComponents.DotNetBar.Controls.ComboBoxEx With {.Left = 120, .Top = 40, .Width = 200, .DropDownStyle = ComboBoxStyle.DropDownList}
        Me.quantityTip = New DevComponents.DotNetBar.BalloonTip With {.IsBalloon = True}
        Me.pnl_results = New System.Windows.Forms.Panel With {.Dock = DockStyle.Fill}
        Me.dg_import_results = New DevComponents.DotNetBar.Controls.DataGridViewX With {.Dock = DockStyle.Fill}
        Me.pnl_buttons = New System.Windows.Forms.Panel With {.Dock = DockStyle.Bottom, .Height = 40}
        Me.btn_import = New DevComponents.DotNetBar.ButtonX With {.Text = "Import", .Left = 170, .Top = 8}
        Me.btn_cancel = New DevComponents.DotNetBar.ButtonX With {.Text = "Cancel", .Left = 250, .Top = 8, .DialogResult = DialogResult.Cancel}
        Me.cmb_ide.Items.AddRange(New Object() {"Visual Studio"})
        Me.cmb_quantity.Items.AddRange(New Object() {"All snippets", "New snippets only"})
        Me.quantityTip.SetToolTip(Me.cmb_quantity, "Which snippets to import")
        Me.pnl_questions.Controls.AddRange(New Control() {Me.Label2, Me.cmb_ide, Me.Label5, Me.cmb_quantity})
        Me.pnl_results.Controls.Add(Me.dg_import_results)
        Me.pnl_buttons.Controls.AddRange(New Control() {Me.btn_import, Me.btn_cancel})
        Me.ClientSize = New Size(340, 120)
        Me.Controls.AddRange(New Control() {Me.pnl_questions, Me.pnl_results, Me.pnl_buttons})
        Me.Text = "Import"
    End Sub

    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents pnl_results As System.Windows.Forms.Panel
    Friend WithEvents dg_import_results As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents col_import_source As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_import_destination As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_import_result As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_import_errGroup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_import_errMessage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pnl_buttons As System.Windows.Forms.Panel
    Friend WithEvents btn_close As DevComponents.DotNetBar.ButtonX
    Friend WithEvents pnl_questions As System.Windows.Forms.Panel
    Friend WithEvents btn_import As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn_cancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelItem18 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents btn_browse As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmb_quantity As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmb_ide As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem8 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem9 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem10 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem11 As DevComponents.Editors.ComboItem
    Friend WithEvents quantityTip As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents txtb_source As SourceTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
