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
