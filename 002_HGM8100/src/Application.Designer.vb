Namespace My

    '启动窗体：Frm_Main 的默认实例（各模块都使用它）
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            ' 输入口标签按中文代码页（936）编码，与控制器一致
            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("zh-CN")
            ' Define 的字段引用 Frm_Main 的默认实例，须在窗体之前初始化
            System.Runtime.CompilerServices.RuntimeHelpers.RunClassConstructor(GetType(Define).TypeHandle)
            Me.MainForm = Global.HGM8100.Frm_Main
        End Sub
    End Class
End Namespace
