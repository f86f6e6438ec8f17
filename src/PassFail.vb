''' <summary>
''' Declares the PassFail class; this part adds no members or behavior.
''' </summary>
Public Class PassFail

End Class
