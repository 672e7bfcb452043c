''' <summary>
''' Adds no behaviour of its own; the window shows only its designer-built label.
''' </summary>
Public Class Form2

End Class
