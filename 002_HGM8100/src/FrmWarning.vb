Public Class FrmWarning

End Class
