''' <summary>
''' Declares a Friend class with no members and no behavior.
''' </summary>
Friend Class ScanTask
End Class
