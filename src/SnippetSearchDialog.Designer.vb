<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class SnippetSearchDialog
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
        Me.pnl_search = New System.Windows.Forms.Panel With {.Dock = DockStyle.Top, .Height = 34}
        Me.txtb_search = New System.Windows.Forms.TextBox With {.Left = 8, .Top = 6, .Width = 230}
        Me.btn_search = New DevComponents.DotNetBar.ButtonX With {.Text = "Search", .Left = 245, .Top = 5}
        Me.trv_snippets = New SnippetTree With {.Dock = DockStyle.Fill}
        Me.pnl_wait = New System.Windows.Forms.Panel With {.Dock = DockStyle.Fill}
        Me.Label2 = New System.Windows.Forms.Label With {.Text = "Searching...", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
        Me.Panel2 = New System.Windows.Forms.Panel With {.Dock = DockStyle.Bottom, .Height = 34}
        Me.btn_cancel = New DevComponents.DotNetBar.ButtonX With {.Text = "Close", .Left = 245, .Top = 5, .DialogResult = DialogResult.Cancel}
        Me.searchWorker = New System.ComponentModel.BackgroundWorker()
        Me.pnl_search.Controls.AddRange(New Control() {Me.txtb_search, Me.btn_search})
        Me.pnl_wait.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.btn_cancel)
        Me.AcceptButton = Me.btn_search
        Me.ClientSize = New Size(330, 300)
        Me.Controls.AddRange(New Control() {Me.pnl_wait, Me.trv_snippets, Me.Panel2, Me.pnl_search})
        Me.Text = "Search"
    End Sub

    Friend WithEvents pnl_search As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btn_cancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn_search As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtb_search As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents trv_snippets As SnippetTree
    Friend WithEvents smallList16 As System.Windows.Forms.ImageList
    Friend WithEvents pnl_wait As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents prg_wait As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents searchWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents webServicesImageList As System.Windows.Forms.ImageList
    Friend WithEvents smallList16_silver As System.Windows.Forms.ImageList
End Class
