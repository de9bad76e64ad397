''' <summary>
''' Starts from an Init.ini naming model HGM8130, a port and three passwords, then checks that
''' ReadInitValue followed by Work set the model, the port, operating level 2, the default
''' configuration and a non-empty StrWord.
''' </summary>
Public Class StartTests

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
