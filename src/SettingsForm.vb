Public NotInheritable Class SettingsForm

    Public Sub New()
        InitializeComponent()
        ' Load is wired here; a Handles Me.Load clause would run the handler twice.
        AddHandler Me.Load, AddressOf SettingsForm_Load
    End Sub

End Class
