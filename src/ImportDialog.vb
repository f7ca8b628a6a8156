' Finishes setting up the import dialog after the designer builds its controls by wiring Load and
' LocationChanged. On load, both combo boxes start at their first entry, and moving the form hides
' the quantity tooltip.
Imports System.ComponentModel
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors

Partial Public NotInheritable Class ImportDialog
    Private importer As New ImportService

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.LocationChanged, AddressOf ImportDialog_LocationChanged
        AddHandler Me.Load, AddressOf ImportDialog_Load

    End Sub

    Private Sub ImportDialog_Load(ByVal sender As Object, ByVal e As EventArgs)
        cmb_ide.SelectedIndex = 0
        cmb_quantity.SelectedIndex = 0
        ' The dialog opens on the questions panel with the results panel hidden.
        pnl_questions.Visible = True
        pnl_results.Visible = False
    End Sub

    Private Sub ImportDialog_LocationChanged(ByVal sender As Object, ByVal e As EventArgs)
        quantityTip.Hide(cmb_quantity)
    End Sub

End Class
