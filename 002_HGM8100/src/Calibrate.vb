Public Class Calibrate

End Class
