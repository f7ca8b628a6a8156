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
        ' Handlers are attached after InitializeComponent, so Load runs once controls exist.
        AddHandler Me.Load, AddressOf ImportDialog_Load

    End Sub

End Class
