''' <summary>
''' Edits the per-service credentials kept in Settings, with one checkbox and one apply button for
''' each service, and opens the scan dialog. On load, each service's fields are filled from
''' Settings, and its checkbox is ticked only when the stored key or username is non-empty. An empty
''' value therefore stands for "no account". Each apply button writes the text boxes back when its
''' box is checked, or blanks the values when it is unchecked, and then calls Settings.Save. All
''' three download buttons share one handler that shows SnippetScanForm modally.
''' </summary>
Public NotInheritable Class SettingsForm

    Public Sub New()
        InitializeComponent()
        ' Load is wired here; a Handles Me.Load clause would run the handler twice.
        AddHandler Me.Load, AddressOf SettingsForm_Load
    End Sub

    Private Sub SettingsForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        txtb_snipplrKey.Text = Settings.SnipplrKey
        ' Snipplr shows as enabled only when a key is stored, so an empty key leaves the box
        ' unchecked.
        chb_snipplr.Checked = Settings.SnipplrKey <> ""
        txtb_pastebin_username.Text = Settings.PastebinUsername
        txtb_pastebin_password.Text = Settings.PastebinPassword
        ' Only the username decides the checkbox, so a stored password with an empty username
        ' still shows the service as disabled.
        chb_pastebin.Checked = Settings.PastebinUsername <> ""
        txtb_tinypaste_username.Text = Settings.TinypasteUsername
        txtb_tinypaste_password.Text = Settings.TinypastePassword
        chb_tinypaste.Checked = Settings.TinypasteUsername <> ""
    End Sub

    Private Sub btn_snipplr_apply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_snipplr_apply.Click
        ' Unchecking stores an empty key rather than the typed text, so the next load shows the
        ' box unchecked.
        Settings.SnipplrKey = If(chb_snipplr.Checked, txtb_snipplrKey.Text, "")
        Settings.Save()
    End Sub

    Private Sub btn_pastebin_apply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_pastebin_apply.Click
        Settings.PastebinUsername = If(chb_pastebin.Checked, txtb_pastebin_username.Text, "")
        ' Both values follow the same checkbox, so unchecking wipes the password along with the
        ' username.
        Settings.PastebinPassword = If(chb_pastebin.Checked, txtb_pastebin_password.Text, "")
        Settings.Save()
    End Sub

    Private Sub btn_tinypaste_apply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_tinypaste_apply.Click
        Settings.TinypasteUsername = If(chb_tinypaste.Checked, txtb_tinypaste_username.Text, "")
        Settings.TinypastePassword = If(chb_tinypaste.Checked, txtb_tinypaste_password.Text, "")
        Settings.Save()
    End Sub

    ''' <summary>
    ''' Each of the three buttons opens the same dialog, and Using disposes it once ShowDialog
    ''' returns.
    ''' </summary>
    Private Sub btn_download_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_snipplr_download.Click, btn_pastebin_download.Click, btn_tinypaste_download.Click
        Using scan As New SnippetScanForm
            scan.ShowDialog(Me)
        End Using
    End Sub
End Class
