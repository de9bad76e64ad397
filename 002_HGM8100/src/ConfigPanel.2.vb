Imports DxVBLib
Imports System.EventArgs
Partial Public Class ConfigPanel

    Inherits System.Windows.Forms.UserControl
#Region "Windows 窗体设计器生成的代码 "

#End Region

End Class
