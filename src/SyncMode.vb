''' <summary>
''' Power-of-two values without the Flags attribute; because no member is zero, an unassigned value
''' has no name.
''' </summary>
Friend Enum SyncMode
    Alpha = 1
    Beta = 2
    Gamma = 4
    Delta = 8
End Enum
