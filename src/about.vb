''' <summary>
''' Declares the class, which has no members, fields or behavior here.
''' </summary>
Public Class about

End Class
