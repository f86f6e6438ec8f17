''' <summary>
''' Declares a class with no members, fields or methods.
''' </summary>
Public Class Progress

End Class
