Public NotInheritable Class UpdateForm


#Region "Declarations"
    Private blAppUpdate As Boolean = False
    Private lresult As XDocument = New XDocument()
    Private IPTCBuff As Int32

#End Region

    Public Sub New()
        InitializeComponent()
        ' Both handlers are wired here; a Handles clause on either would run it twice.
        AddHandler Me.FormClosing, AddressOf UpdateForm_FormClosing
        AddHandler Me.Load, AddressOf UpdateForm_Load
    End Sub


End Class
