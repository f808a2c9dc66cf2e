''' <summary>
''' Declares the class, which has no members, fields or behavior here.
''' </summary>
Public Class readme

End Class
