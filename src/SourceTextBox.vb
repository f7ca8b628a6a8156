''' <summary>
''' A TextBox subclass with no members of its own, so it acts as TextBox.
''' </summary>
Public Class SourceTextBox
    Inherits TextBox
End Class
