Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.ComponentModel


Partial Public NotInheritable Class SnippetSearchDialog
    Private tree As SnippetTree

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.Load, AddressOf SnippetSearchDialog_Load

    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' Sets WS_EX_COMPOSITED so Windows paints this form and its children double-buffered,
            ' which cuts flicker while the tree and wait panel redraw.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property


End Class
