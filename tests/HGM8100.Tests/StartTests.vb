Public Class StartTests

    ' 测试宿主的启动目录即程序读写 Init.ini、Config.ini、fonts.h 的目录
    Friend Shared Sub PrepareStartupPath(ByVal initIni As String)
        Dim here As String = AppDomain.CurrentDomain.BaseDirectory
        File.Copy(Path.Combine(here, "fonts.h"), Path.Combine(Application.StartupPath, "fonts.h"), True)
        File.Delete(Path.Combine(Application.StartupPath, "Config.ini"))
        File.WriteAllText(Path.Combine(Application.StartupPath, "Init.ini"), initIni)
    End Sub

    <Fact>
    Public Sub ReadInitValueAndWorkSetModelPasswordsAndDefaults()
        PrepareStartupPath("模块=HGM8130" & vbCrLf & "语言=0" & vbCrLf & "端口=/dev/ttyUSB0" & vbCrLf & "技术员1=11" & vbCrLf & "技术员2=2" & vbCrLf & "工程师=33" & vbCrLf)
        ReadInitValue()
        Work()
        Assert.Equal(ConType.HGM8130, ControlType)
        Assert.Equal(ConType.HGM8130, Connect_ConType)
        Assert.Equal("/dev/ttyUSB0", InitValue(2))
        Assert.Equal(2, CInt(OperatePower))
        Assert.Equal(InitConfig, IndataConfig)
        Assert.Equal(InitConfig(672), JZCSData(0))
        Assert.False(String.IsNullOrEmpty(StrWord))
    End Sub
End Class
