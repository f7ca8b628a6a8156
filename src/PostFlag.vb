''' <summary>
''' Yes or No stored as 1 and 0, so an unset field reads No.
''' </summary>
Public Enum PostFlag
    Yes = 1
    No = 0
End Enum
