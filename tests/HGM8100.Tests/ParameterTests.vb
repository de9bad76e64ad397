' 第6页参数设置（HGM_Main第5步）：按钮、滑块经控件自身的事件引发，写入替身控制器后由下一次轮询读回

Public Class ParameterTests

    ' 程序的默认窗体实例（MainWork也经它读取控件）
    Private Shared ReadOnly Property F As Frm_Main
        Get
            Return Global.HGM8100.My.MyProject.Forms.Frm_Main
        End Get
    End Property

    ' 连接替身控制器；OperatePower=1，第5步不弹出InPW
    Private Shared Function Open() As StandInController
        Dim ctl As New StandInController("HGM8150")
        Connect(ctl)
        OperatePower = 1
        Return ctl
    End Function

    ' 按下按钮：WorkNum=4，下一步（第5步）写入，再下一步轮询
    Private Shared Sub WriteAndPoll(ByVal btn As Button)
        ' The click only queues the write by setting WorkNum to 4; nothing reaches the controller
        ' until HGM_Main runs.
        Raise(btn, "OnClick", EventArgs.Empty)
        Assert.Equal(4, CInt(WorkNum))
        ' The first call performs step 5 and writes; the second polls and leaves WorkNum at 2,
        ' which refreshes RealTimeData for the asserts.
        HGM_Main()
        HGM_Main()
        Assert.Equal(2, CInt(WorkNum))
        Assert.False(ComData_Err)
    End Sub

    <Fact>
    Public Sub TimeSetWritesPickersToClock()
        Using ctl As StandInController = Open()
            F.DateTimePicker4.Value = New Date(2023, 3, 4)
            F.DateTimePicker5.Value = New Date(2023, 3, 4, 13, 14, 15)
            WriteAndPoll(F.TimeSet_Command)
            ' Expected words: 2023 Mod 100 = 23, month 3, day 4, then 6, which matches Saturday in
            ' DayOfWeek numbering, then hour 13 and minute 14; only six words from 177 are
            ' compared.
            Assert.Equal(New UShort() {23, 3, 4, 6, 13, 14}, RealTimeData.Skip(177).Take(6).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub PCTimeWritesNowToClock()
        Using ctl As StandInController = Open()
            ' Zeroing the year word first means a later match can only come from the poll.
            Define.RealTimeData(177) = 0
            WriteAndPoll(F.PCTime_Command)
            Assert.Equal(New UShort() {Now.Year Mod 100, Now.Month, Now.Day}, RealTimeData.Skip(177).Take(3).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub RuntimeSetWritesHoursAndMinutes()
        Using ctl As StandInController = Open()
            F.NumericUpDown5.Value = 100
            F.NumericUpDown6.Value = 20
            WriteAndPoll(F.RuntimeSet_Command)
            Assert.Equal(100, CInt(RealTimeData(151)))
            Assert.Equal(20, CInt(RealTimeData(152)))
        End Using
    End Sub

    <Fact>
    Public Sub RunNumSetWritesStarts()
        Using ctl As StandInController = Open()
            F.NumericUpDown1.Value = 77
            WriteAndPoll(F.RunNumSet_Command)
            Assert.Equal(77, CInt(RealTimeData(154)))
        End Using
    End Sub

    ' kWh/kvarh/kVAh ×10 分为低字、高字；替身在带载运行，低字在读回前可能已加上少许
    <Fact>
    Public Sub EnergyButtonsWriteLowAndHighWords()
        Using ctl As StandInController = Open()
            F.NumericUpDown2.Value = 12345.6D
            F.NumericUpDown3.Value = 7000D
            F.NumericUpDown4.Value = 200000D
            Raise(F.RunEnergySet_Command, "OnClick", EventArgs.Empty)
            ' A single HGM_Main only writes; the poll that fills RealTimeData comes once, at the
            ' end of WriteAndPoll(Button5), after all three writes.
            HGM_Main()
            ' Each value is multiplied by 10 and split into words: 12345.6 gives 123456 = 1×65536
            ' + 57920.
            Assert.Equal(New UShort() {57920, 1}, JZDataBuf)
            Raise(F.Button4, "OnClick", EventArgs.Empty)
            HGM_Main()
            ' 7000 gives 70000 = 1×65536 + 4464.
            Assert.Equal(New UShort() {4464, 1}, JZDataBuf)
            WriteAndPoll(F.Button5)
            ' 200000 gives 2000000 = 30×65536 + 33920.
            Assert.Equal(New UShort() {33920, 30}, JZDataBuf)
            Assert.Equal(New Integer() {1, 1, 30}, {RealTimeData(156), RealTimeData(158), RealTimeData(160)})
            ' Low words may grow by up to 10 between the write and the readback; high words must
            ' match exactly.
            Assert.InRange(CInt(RealTimeData(155)), 57920, 57930)
            Assert.InRange(CInt(RealTimeData(157)), 4464, 4474)
            Assert.InRange(CInt(RealTimeData(159)), 33920, 33930)
        End Using
    End Sub

    <Fact>
    Public Sub ModuleIdAndPriorityGoTo4359And4360()
        Using ctl As StandInController = Open()
            Timer_Num = 7
            F.NumericUpDown8.Value = 3
            F.NumericUpDown7.Value = 5
            WriteAndPoll(F.Button7)
            WriteAndPoll(F.Button8)
            ' JZCSData is indexed from 4300, so entries 59 and 60 hold registers 4359 and 4360;
            ' IndataConfig words 731 and 732 carry the same values.
            Assert.Equal(New UShort() {3, 5}, {JZCSData(59), JZCSData(60)})
            Assert.Equal(New UShort() {3, 5}, {IndataConfig(731), IndataConfig(732)})
        End Using
    End Sub

    ' 同步页：进入时滑块显示控制器的值（不回写）；用户拖动滑块写入其4300+n寄存器（TabPage15与TabPage18各一例）
    <Fact>
    Public Sub SyncSliderShowsAndWritesItsRegister()
        Using ctl As StandInController = Open()
            Timer_Num = 7
            HGM_Main()
            ' Clicking the tab enables TmrSyn; the test disables it and raises one tick by hand,
            ' so the sliders load exactly once.
            Raise(F.TabControl3, "OnClick", EventArgs.Empty)
            Assert.True(F.TmrSyn.Enabled)
            F.TmrSyn.Enabled = False
            Raise(F.TmrSyn, "OnTick", EventArgs.Empty)
            Assert.Equal(50, F.HScrollBar6.Value)
            ' The label is the slider value divided by 100: 50 shows as 0.50 Hz.
            Assert.Equal(Format(0.5, "0.00") & "Hz", F.Label55.Text)
            ' Loading the slider queued no write, so WorkNum is still at the polling step 2.
            Assert.Equal(2, CInt(WorkNum))
            ' The scroll event comes before the value change, as with a mouse drag; only this
            ' sequence queues a write and sets WorkNum to 4.
            Raise(F.HScrollBar6, "OnScroll", New ScrollEventArgs(ScrollEventType.SmallIncrement, 51))
            F.HScrollBar6.Value = 51
            Assert.Equal(4, CInt(WorkNum))
            HGM_Main()
            HGM_Main()
            ' Entry 25 is register 4325, which slider 6 writes.
            Assert.Equal(51, CInt(JZCSData(25)))
            Raise(F.HScrollBar31, "OnScroll", New ScrollEventArgs(ScrollEventType.SmallIncrement, 1))
            F.HScrollBar31.Value = 1
            HGM_Main()
            HGM_Main()
            ' Slider 31 on the other page writes register 4307 the same way.
            Assert.Equal(1, CInt(JZCSData(7)))
        End Using
    End Sub

    ' 进入负载设定页：第3步读入4300起的值，TmrSyn装入滑块
    Private Shared Sub LoadSetPointPage()
        Timer_Num = 7
        HGM_Main()
        Raise(F.TabControl3, "OnClick", EventArgs.Empty)
        F.TmrSyn.Enabled = False
        Raise(F.TmrSyn, "OnTick", EventArgs.Empty)
    End Sub

    ' 负载设定页：装入后SyncLoadFlag置位，滑块改变存入IndataConfig，Button9写4340
    <Fact>
    Public Sub LoadSetPointButtonWrites4340()
        Using ctl As StandInController = Open()
            LoadSetPointPage()
            Assert.True(F.SyncLoadFlag)
            F.HScrollBar14.Value = 800
            WriteAndPoll(F.Button9)
            ' 4340 - 4300 = 40.
            Assert.Equal(800, CInt(JZCSData(40)))
            Raise(F.TmrSyn, "OnTick", EventArgs.Empty)
            ' The next tick reloads from the controller, and 800 shows as 80.0%, one tenth of the
            ' slider value.
            Assert.Equal(Format(80, "0.0") & "%", F.Label66.Text)
        End Using
    End Sub

    ' 进相时无功超出额定：有功滑块拉回到额定无功处；主备机的负值保持符号，额定无功上千也不溢出
    <Fact>
    Public Sub LeadingLoadPullsTheActiveSliderBackToRatedReactivePower()
        Using ctl As StandInController = Open()
            LoadSetPointPage()
            ModConfig(733) = 5000 : ModConfig(734) = 3000 : ModConfig(736) = 5000 : ModConfig(737) = 3000
            F.ComboBox1.SelectedIndex = 1
            F.RadioButton4.Checked = True
            F.HScrollBar15.Value = 900
            F.HScrollBar16.Value = -1000
            ' Lowering the active slider from 900 to 800 pulls the reactive slider from -1000 back
            ' to -800, keeping its sign while ComboBox1 is at index 1.
            F.HScrollBar15.Value = 800
            Assert.Equal(-800, F.HScrollBar16.Value)
            F.HScrollBar16.Value = 1000
            ' A reactive value above the active one is capped at it, so 1000 becomes 800.
            Assert.Equal(800, F.HScrollBar16.Value)
            F.ComboBox1.SelectedIndex = 0
            F.HScrollBar16.Value = 1000
            ' With ComboBox1 at index 0 the same cap applies.
            Assert.Equal(800, F.HScrollBar16.Value)
        End Using
    End Sub
End Class
