Imports Microsoft.Office.Interop

Partial Public Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

End Class
