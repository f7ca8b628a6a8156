''' <summary>
''' Declares a Friend class that adds no members or behavior.
''' </summary>
Friend Class ImportService
End Class
