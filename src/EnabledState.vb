''' <summary>
''' Holds the same two values as ConfirmMode, listed in ascending order.
''' </summary>
Public Enum EnabledState
    Disabled = 0
    Enabled = 1
End Enum
