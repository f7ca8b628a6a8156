''' <summary>
''' Three states where Default is zero, the value of an unassigned field.
''' </summary>
Friend Enum LoadState
    [Default] = 0
    Active = 1
    Inactive = 2
End Enum
