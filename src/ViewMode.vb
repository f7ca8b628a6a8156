''' <summary>
''' Ordered levels from Low at 0 to Urgent at 3, so they can be compared as numbers.
''' </summary>
Public Enum ViewMode
    Low = 0
    Normal = 1
    High = 2
    Urgent = 3
End Enum
