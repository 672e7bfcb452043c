Public Class Form110

End Class
