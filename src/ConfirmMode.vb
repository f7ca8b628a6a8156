''' <summary>
''' Two-state confirmation switch where Enabled is 1 and Disabled is 0.
''' </summary>
Public Enum ConfirmMode
    Enabled = 1
    Disabled = 0
End Enum
