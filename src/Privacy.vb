''' <summary>
''' Three visibility levels numbered 0 to 2; an unassigned value reads Hidden.
''' </summary>
Public Enum Privacy
    Hidden = 0
    Visible = 1
    [Shared] = 2
End Enum
