Public Class InPW

End Class
