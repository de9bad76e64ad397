' 测试辅助：程序启动目录的准备，以及在伪终端上运行的替身控制器（stubs/Controller/start.sh）
' 各测试共用程序的模块状态（Define、COM）、启动目录和同一个替身端口名，不能并行
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module TestSupport

    Friend ReadOnly RepoRoot As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))

    ' 测试宿主的启动目录即程序读写 Init.ini、Config.ini、fonts.h 的目录
    Friend Sub PrepareStartupPath(ByVal initIni As String)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fonts.h"), Path.Combine(Application.StartupPath, "fonts.h"), True)
        ' Removes any Config.ini left by an earlier test, so each run starts from Init.ini alone.
        File.Delete(Path.Combine(Application.StartupPath, "Config.ini"))
        File.WriteAllText(Path.Combine(Application.StartupPath, "Init.ini"), initIni)
    End Sub

    ' 引发控件自身的事件（OnClick、OnTick、OnLoad 等），经程序用 Handles 接上的处理程序
    Friend Sub Raise(ByVal obj As Object, ByVal name As String, ByVal e As EventArgs)
        ' Looks up the protected instance method by name. A wrong name makes GetMethod return
        ' Nothing, and the call then fails with a null reference.
        obj.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(obj, New Object() {e})
    End Sub

    ' 启动程序（不显示窗体）并连到替身控制器，轮询到读出实时数据
    Friend Sub Connect(ByVal ctl As StandInController)
        PrepareStartupPath("模块=" & ctl.Model & vbCrLf & "语言=0" & vbCrLf & "端口=" & ctl.Port & vbCrLf)
        ReadInitValue()
        Work()
        ConfigS.Comb_COM.Items.Clear()
        ConfigS.Comb_COM.Items.Add(ctl.Port)
        ConfigS.Comb_COM.SelectedItem = ctl.Port
        ' Module state is shared between tests, so the error flags and counter are cleared before
        ' polling.
        Com_Err = False
        ComData_Err = False
        WorkNum = 0
        For i As Integer = 1 To 3
            HGM_Main()
        Next
    End Sub

    Friend Class StandInController
        Implements IDisposable

        Public ReadOnly Port As String
        Public ReadOnly Model As String
        Private ReadOnly Proc As Process

        Public Sub New(Optional ByVal model As String = "HGM8150")
            Me.Model = model
            ' Mod binds before +, so the suffix falls in 100–999; for example, process id 1234
            ' gives 1234 Mod 900 = 334, then 434.
            Port = "/dev/ttyUSB" & (100 + Process.GetCurrentProcess.Id Mod 900)
            ' Substring(3) drops the first three characters, so "HGM8150" becomes "8150".
            Dim info As New ProcessStartInfo("sh", Path.Combine(RepoRoot, "stubs", "Controller", "start.sh") & " --model " & model.Substring(3))
            info.UseShellExecute = False
            info.EnvironmentVariables("PORT") = Port
            Proc = Process.Start(info)
            ' Waits at most 100 × 50 ms = 5 s for the port to appear, then continues either way.
            For i As Integer = 1 To 100
                If File.Exists(Port) Then Exit For
                Threading.Thread.Sleep(50)
            Next
        End Sub

        ' 停住或放开连线（socat）：停住时端口还在，只是控制器不再回答
        Public Sub Pause(ByVal paused As Boolean)
            ' The -P option signals the children of the start.sh process, not that process itself.
            Process.Start("pkill", If(paused, "-STOP", "-CONT") & " -P " & Proc.Id).WaitForExit()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If COM.IsOpen Then COM.Close()
            Process.Start("kill", "-TERM " & Proc.Id).WaitForExit()
            Proc.WaitForExit()
        End Sub
    End Class
End Module
