Partial Public NotInheritable Class LicenseDialog

    ''' <summary>
    ''' Captured once at construction; later changes to _prod_key are not seen here.
    ''' </summary>
    Private ReadOnly productKey As String = _prod_key

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.Load, AddressOf LicenseDialog_Load

    End Sub
End Class
