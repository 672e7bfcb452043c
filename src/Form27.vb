Public Class Form27

End Class
