Public Class ELEMonitor

End Class
