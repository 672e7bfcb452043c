''' <summary>
''' Declares the form class; this file adds no members or behavior of its own.
''' </summary>
Public Class Form112

End Class
