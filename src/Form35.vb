Public Class Form35

End Class
