''' <summary>
''' A TextBox subclass that adds nothing and acts as TextBox.
''' </summary>
Public Class LinkTextBox
    Inherits TextBox
End Class
