''' <summary>
''' Exercises the serial link at two levels. Most tests Connect to a StandInController and drive
''' HGM_Main steps or TmrMain ticks, then read shared globals such as RealTimeData, BitDataN,
''' ComData_Err and OperatePower. The framing tests instead open a socat pseudo-terminal pair with
''' OpenPtyPair. The program's COM port uses one end and a test thread answers on the other with
''' hand-built Modbus bytes; each test must end with ClosePtyPair. The password tests fill the
''' OperatePW table first and then check which level InPW grants, including through a dialog that
''' opens during a write step.
''' </summary>
Public Class ProtocolTests

    <Fact>
    Public Sub PollFillsRealTimeDataFromTheController()
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            Assert.False(ComData_Err)
            ' Word 169 carries the model number, so 8150 shows that a whole poll arrived.
            Assert.Equal(8150, CInt(RealTimeData(169)))
        End Using
    End Sub

    ' 主定时器的轮询：控制器不在时标题栏显示通讯失败，回来后又显示通讯正常
    <Fact>
    Public Sub HeaderShowsALostLinkAndItsReturn()
        Dim main As Frm_Main = HGM8100.My.MyProject.Forms.Frm_Main
        Dim tick = Sub() Raise(main.TmrMain, "OnTick", EventArgs.Empty)
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            If main.TabPage2.Controls.Count = 0 Then main.TabPage2.Controls.Add(New Monitor)   'Change_Interface 要求第2页上有 Monitor
            ' While paused, the StandInController sends no replies.
            ctl.Pause(True)
            ' The loop stops at the first tick that sets ComData_Err; the count of 12 only bounds
            ' it.
            For i As Integer = 1 To 12
                tick()
                If ComData_Err Then Exit For
            Next
            ' The text is captured before resuming, while the link is still down.
            Dim lost As String = main.Label18.Text
            ctl.Pause(False)
            Assert.Equal(Info(ParaSet.info_Text.通讯失败), lost)
            For i As Integer = 1 To 12
                tick()
                If main.Label18.Text = "通讯正常" Then Exit For
            Next
            main.TmrMain.Stop()
            Assert.Equal("通讯正常", main.Label18.Text)
        End Using
    End Sub

    ' 标题栏的地址框：不是一个字节的文字不改地址
    <Fact>
    Public Sub AddressBoxKeepsTheAddressForTextThatIsNoByte()
        Dim main As Frm_Main = HGM8100.My.MyProject.Forms.Frm_Main
        main.ComboBox2.Text = "2"
        ' 300 does not fit in a byte (0 to 255), so ModAddr stays 2; non-numeric text leaves it
        ' unchanged as well.
        main.ComboBox2.Text = "300"
        Assert.Equal(2, CInt(ModAddr))
        main.ComboBox2.Text = "x"
        Assert.Equal(2, CInt(ModAddr))
        main.ComboBox2.Text = "1"
        Assert.Equal(1, CInt(ModAddr))
    End Sub

    ' 一对伪终端：程序开 a 端，测试在 b 端扮演设备
    Private Function OpenPtyPair(ByRef dev As IO.Ports.SerialPort) As Process
        Dim a As String = "/tmp/proto_a" & Process.GetCurrentProcess.Id, b As String = "/tmp/proto_b" & Process.GetCurrentProcess.Id
        ' Stale links are removed so that the wait below only succeeds once the new process has
        ' created both.
        File.Delete(a) : File.Delete(b)
        Dim p As Process = Process.Start("socat", "pty,raw,echo=0,link=" & a & " pty,raw,echo=0,link=" & b)
        ' Waits up to 100 × 50 ms = 5 s for the links to appear.
        For i As Integer = 1 To 100
            If File.Exists(a) And File.Exists(b) Then Exit For
            Threading.Thread.Sleep(50)
        Next
        ' Offering only link a makes OpenCom open that end.
        ConfigS.Comb_COM.Items.Clear()
        ConfigS.Comb_COM.Items.Add(a)
        ConfigS.Comb_COM.SelectedItem = a
        ' Error state left by earlier tests is cleared before opening.
        Com_Err = False : ComData_Err = False : Data_err_num = 0
        If COM.IsOpen Then COM.Close()
        Assert.True(OpenCom())
        dev = New IO.Ports.SerialPort(b, 9600)
        ' Reads on the device side give up after 3 s instead of blocking the thread for good.
        dev.ReadTimeout = 3000
        dev.Open()
        Return p
    End Function

    Private Sub ClosePtyPair(ByVal p As Process, ByVal dev As IO.Ports.SerialPort)
        COM.Close() : dev.Close()
        ' socat is ended with TERM, and both waits make sure it has exited before the next test
        ' reuses the link names.
        Process.Start("kill", "-TERM " & p.Id).WaitForExit() : p.WaitForExit()
    End Sub

    <Fact>
    Public Sub ReadWriteDataSendsAModbusFrameAndChecksTheReplyCrc()
        Dim dev As IO.Ports.SerialPort = Nothing
        Dim p As Process = OpenPtyPair(dev)
        Dim got(7) As Byte
        ' 期望的字节另行算好：01 03 00 D9 00 01 + CRC 55 F1；回答 8150（1FD6）+ CRC 31 EA
        Dim t As New Threading.Thread(Sub()
                                          For i As Integer = 0 To 7
                                              got(i) = CByte(dev.ReadByte())
                                          Next
                                          dev.Write(New Byte() {1, 3, 2, &H1F, &HD6, &H31, &HEA}, 0, 7)
                                      End Sub)
        t.Start()
        ' Slave 1, function 3, address 217 (00 D9), one word: these are the exact bytes the thread
        ' expects, and the reply's 1F D6 is 8150.
        Assert.True(ReadWriteData(1, 3, 217, 1))
        t.Join()
        Assert.Equal(New Byte() {1, 3, 0, &HD9, 0, 1, &H55, &HF1}, got)
        Assert.Equal(8150, CInt(InData(0)))
        ' CRC 错一个字节的回答不算数（三次重试都错）
        t = New Threading.Thread(Sub()
                                     For k As Integer = 1 To 3
                                         For i As Integer = 0 To 7
                                             dev.ReadByte()
                                         Next
                                         dev.Write(New Byte() {1, 3, 2, &H1F, &HD6, &H31, &HEB}, 0, 7)
                                     Next
                                 End Sub)
        t.Start()
        Assert.False(ReadWriteData(1, 3, 217, 1))
        t.Join()
        ClosePtyPair(p, dev)
    End Sub

    <Fact>
    Public Sub NoReplyMarksTheLinkFailedAndAFailedPortIsOpenedAgain()
        Dim dev As IO.Ports.SerialPort = Nothing
        Dim p As Process = OpenPtyPair(dev)
        ' Step 2 is the poll; with nobody answering on b, each poll times out until ComData_Err is
        ' set.
        WorkNum = 2
        For i As Integer = 1 To 12
            If ComData_Err Then Exit For
            HGM_Main()
        Next
        Assert.True(ComData_Err)
        ' 打开失败过的口（Com_Err）在 case 1 里再试着打开
        COM.Close() : Com_Err = True : WorkNum = 0
        ' With WorkNum at 0, the next step is case 1.
        HGM_Main()
        Assert.False(Com_Err)
        Assert.True(COM.IsOpen)
        ClosePtyPair(p, dev)
    End Sub

    <Fact>
    Public Sub RemoteCoilChangesTheNextPoll()
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            Assert.True(BitDataN(0, 9))
            ' 和 Monitor 的 Button14（手动键，线圈 4）一样
            ComCmd.RemoteControl = 4 : RemoteContorlFlag = 1 : WorkNum = 3
            ' With WorkNum at 3, the first call sends the coil write and the second polls, so bits
            ' 9 and 10 of word 0 show the new state.
            HGM_Main()
            HGM_Main()
            Assert.True(BitDataN(0, 10))
            Assert.False(BitDataN(0, 9))
        End Using
    End Sub

    <Fact>
    Public Sub InPWGrantsTheLevelOfTheMatchingPasswordOnly()
        ' An empty OperatePW(0,0) is not matched by empty text, and neither a wrong password nor
        ' one with extra characters grants any level.
        OperatePW(0, 0) = "" : OperatePW(0, 1) = "222" : OperatePW(1, 0) = "999"
        OperatePower = 0
        Using dlg As New InPW
            For Each pw As String In {"", "123", "999x"}
                dlg.TextBox1.Text = pw
                dlg.Button1_Click(Nothing, Nothing)
                Assert.Equal(0, CInt(OperatePower))
            Next
            dlg.TextBox1.Text = "222"
            dlg.Button1_Click(Nothing, Nothing)
            Assert.Equal(3, CInt(OperatePower))
            dlg.TextBox1.Text = "999"
            ' A later, lower-level password lowers OperatePower from 3 to 1, so the last match
            ' wins.
            dlg.Button1_Click(Nothing, Nothing)
            Assert.Equal(1, CInt(OperatePower))
        End Using
    End Sub

    <Fact>
    Public Sub F1WriteReachesTheControllerOnlyAfterTheRightPassword()
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            OperatePW(0, 0) = "111" : OperatePW(0, 1) = "222" : OperatePW(1, 0) = "999"
            For Each pw As String In {"000", "222"}
                OperatePower = 0 : Timer_Num = 1
                ' 对话框打开后填入密码按确定；5 秒还没关就关掉，测试不会挂住
                Dim n As Integer = 0, t As New Timer With {.Interval = 100}
                AddHandler t.Tick, Sub()
                                       Dim f As InPW = HGM8100.My.MyProject.Forms.InPW
                                       n += 1
                                       ' Each tick that finds the dialog visible types the
                                       ' password and presses OK.
                                       If f.Visible Then f.TextBox1.Text = pw : f.Button1.PerformClick()
                                       If n > 50 Then f.Close()
                                   End Sub
                t.Start()
                ' 和 Monitor 的 F1_1 菜单一样：F1 改为 1，case 10 写 9057，再轮询一次读回
                CompanyJZ_F_Addr = 9057 : CompanyJZ_F_Data = 1 : ComCmd.WCompanyJZ = True : WorkNum = 9
                HGM_Main()
                ' The timer is stopped before the poll, so it cannot answer a later dialog.
                t.Stop()
                HGM_Main()
                ' Only "222" lets the write through, so F1_GN reads back 1; after "000" the poll
                ' still reads 0.
                Assert.Equal(If(pw = "222", 1, 0), CInt(F1_GN))
            Next
        End Using
    End Sub
End Class
