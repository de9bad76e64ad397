''' <summary>
''' Checks how polled controller words become display text and how gauge settings persist, through
''' shared globals such as RealTimeData, Temp_Unit, Oil_Unit and WatchRange. Tests that depend on
''' the model first run PrepareStartupPath, ReadInitValue and Work, in that order. The others
''' Connect to a StandInController and read the polled values through DispValue or one raised
''' TmrDisplay tick of a Monitor. The gauge test sets counts and ranges through ELEMonitor's
''' controls. It then zeroes them in memory so that only OpenConfig can bring them back.
''' </summary>
Public Class MonitorTests

    <Fact>
    Public Sub PollShowsTheControllersReadingsWithUnits()
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            Assert.Equal("398V", DispValue(DataNum.Gen_ULL1))
            Assert.Equal("400V", DispValue(DataNum.Mains_ULL1))
            Assert.Equal("50.00Hz", DispValue(DataNum.Gen_Freq))
            Assert.Equal("200.0A", DispValue(DataNum.Gen_I1))
            Assert.Equal("124.1kW", DispValue(DataNum.Gen_PW4))
            Assert.Equal("1500r/min", DispValue(DataNum.Speed_Value))
        End Using
    End Sub

    ' 第0页 Monitor 的刷新（TmrDisplay）按控制器的状态位命名市电与发电的状态
    <Fact>
    Public Sub MonitorNamesMainsAndGeneratorStatesFromTheControllersBits()
        Using ctl As New StandInController("HGM8130")
            Connect(ctl)
            Timer_Num = 1
            Dim mon As New Monitor
            ' CreateControl builds the handles without showing the control, so the raised tick can
            ' update its labels.
            mon.CreateControl()
            Raise(mon.TmrDisplay, "OnTick", EventArgs.Empty)
            Assert.Equal("市电正常", mon.Label6.Text)
            Assert.Equal("市电分闸", mon.Label10.Text)
            Assert.Equal("发电正常", mon.Label4.Text)
            Assert.Equal("发电合闸", mon.Label18.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TemperaturePressurePowerAndFrequencyFollowUnitsSignAndModel()
        PrepareStartupPath("模块=HGM8110A" & vbCrLf)
        ReadInitValue()
        Work()
        RealTimeData(83) = 65531         '-5 ℃
        RealTimeData(84) = 350           'kPa
        RealTimeData(61) = 65526         '-1.0 kW（32 位，高字在后）
        RealTimeData(62) = 65535
        RealTimeData(36) = 502
        Temp_Unit = 0 : Oil_Unit = 0
        Assert.Equal("-5" & Unit_Temp(0), DispValue(DataNum.Water_Temp))
        Assert.Equal("350kPa", DispValue(DataNum.Oil_Value))
        Temp_Unit = 1 : Oil_Unit = 1
        ' -5 °C × 9/5 + 32 = 23 °F.
        Assert.Equal("23°F", DispValue(DataNum.Water_Temp))
        Assert.Equal("3.50Bar", DispValue(DataNum.Oil_Value))
        Oil_Unit = 2
        ' 350 kPa shows as 3.50 Bar and as about 50.8 Psi.
        Assert.Equal("50.8Psi", DispValue(DataNum.Oil_Value))
        ' Words 61 and 62, with the high word second, form 0xFFFFFFF6, which is -10 as a signed
        ' 32-bit value, counted in tenths of a kW.
        Assert.Equal("-1.0kW", DispValue(DataNum.Gen_PW4))
        ' For this model 502 shows with one decimal, while the HGM8150 poll in the first test
        ' shows 50.00Hz.
        Assert.Equal("50.2Hz", DispValue(DataNum.Gen_Freq))
    End Sub

    <Fact>
    Public Sub GaugeSettingsSurviveARestartThroughConfigIni()
        PrepareStartupPath("模块=HGM8150" & vbCrLf)
        ReadInitValue()
        Work()
        Dim ele As New ELEMonitor
        ele.CreateControl()
        ele.NumericUpDown1.Value = 2
        For i As Integer = 1 To 8
            ele.ListBox1.SelectedIndex = 0
            ele.Button2.PerformClick()
        Next
        ele.NumericUpDown18.Value = 70      '频率上限
        ele.Button3.PerformClick()
        Assert.Equal(188, WatchElectric(0).Height)     '4 个电量仪表排成一行
        ' Zeroing the in-memory values means OpenConfig alone must restore them.
        EngineWatchNum = 0 : ElectricWatchNum = 0 : WatchRange(1, Range.AC_Freq) = 0
        OpenConfig()
        Assert.Equal(2, CInt(EngineWatchNum))
        Assert.Equal(4, CInt(ElectricWatchNum))
        Assert.Equal(11, CInt(ElectricDispNum(0)))
        Assert.Equal(70, WatchRange(1, Range.AC_Freq))
        ' The caption beside the first engine gauge on the main form must name that gauge's value.
        Assert.Equal(DataName(1, EngineDispNum(0)), CType(WatchEngine(0).FindForm(), Frm_Main).Label19.Text)
    End Sub

    <Fact>
    Public Sub TypedCharacterPassesTheGaugesOfTheMainForm()
        PrepareStartupPath("模块=HGM8150" & vbCrLf)
        ReadInitValue()
        Work()
        Dim main As Frm_Main = HGM8100.My.MyProject.Forms.Frm_Main
        main.CreateControl()
        Dim processDialogChar = GetType(Form).GetMethod("ProcessDialogChar", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Assert.False(CBool(processDialogChar.Invoke(main, {"5"c})))     '仪表没有助记符，字符交给窗体
    End Sub
End Class
