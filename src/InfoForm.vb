''' <summary>
''' Declares an empty class that NotInheritable keeps from serving as a base class.
''' </summary>
Public NotInheritable Class InfoForm


End Class
