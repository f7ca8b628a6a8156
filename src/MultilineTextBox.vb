''' <summary>
''' A TextBox whose constructor turns Multiline on for every instance.
''' </summary>
Public Class MultilineTextBox
    Inherits TextBox

    Public Sub New()
        Multiline = True
    End Sub
End Class
