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
    Private Sub LicenseDialog_Load(ByVal sender As Object, ByVal e As EventArgs)
        lbl_version.Text = My.Application.Info.Version.ToString()
        lbl_currentCode.Text = productKey
        Panel4.Visible = False
    End Sub
End Class
