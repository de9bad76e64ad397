Public Class Monitor2

End Class
