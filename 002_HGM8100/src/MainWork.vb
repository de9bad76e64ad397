''' <summary>
''' Drives all traffic with the connected controller as a state machine: each call to HGM_Main does
''' one step and returns, with Define.WorkNum as the step counter. Each call first adds one to
''' WorkNum. So a case that leaves WorkNum at 2 makes the next call poll live data again in case 3,
''' a case that leaves it at its own number hands the next call to the following case, and a 0
''' restarts at case 1. Pending work is signalled by flags in Define.ComCmd that are set elsewhere,
''' and cases lower their flag when done. ReadEventlog, ReadConfig and WriteConfig are the longer
''' transfers run from cases 8, 6 and 7; reads leave their words in Define.InData, which the cases
''' copy out right after each read.
''' </summary>
Module MainWork
    ''' <summary>
    ''' Does one state's work per call and returns. Message boxes and the password dialog shown
    ''' inside a step block that step until they are dismissed.
    ''' </summary>
    Public Sub HGM_Main()

        Dim id As Define.ConType
        Dim i As Integer
        ' Incrementing before the Select is what drives the chain. A case that wants state N next
        ' leaves WorkNum at N-1: setting 2 makes the next call run case 3, and setting 0 makes it
        ' run case 1.
        Define.WorkNum += 1 '工作状态变量加1
        Select Case Define.WorkNum
            ' Resets every command to idle and raises RModeConfig, so that case 2 reads the module
            ' configuration once right after connecting.
            Case 1 '手柄模式15行中，屏蔽了1-6行，还剩【2】到【12】
                Define.ComCmd.RConfig = False '阻止配置标志
                Define.ComCmd.WConfig = False  '阻止配置标志
                Define.ComCmd.RData = 0
                Define.ComCmd.WJZData = False '阻止参数设置标志
                Define.ComCmd.RModeConfig = True

                Define.ComCmd.WriteJZData = 0
                Define.ComCmd.RemoteControl = 40  'Comutoe_Define指令代码，遥控命令，40就是空命令
                '手柄进程，这个手柄没有本机控制，一切都是通过SMS发过来的
                Define.ComCmd.WriteFlag = False
                Define.ComCmd.WriteChars = False
                Define.ComCmd.ReadUcode = True

                ' When the port has not failed before, OpenCom decides. A False result sets
                ' WorkNum to 0, so the next call retries case 1 from the start.
                If Define.Com_Err = False Then
                    If OpenCom() = True Then
                    Else
                        Define.WorkNum = 0
                        Exit Select
                    End If
                Else
                    ' 打开失败过的口每轮静默重开一次（不再弹框），开了就清 Com_Err，下一轮照常连接
                    Try
                        ' Any exception from Open is swallowed and Com_Err stays set. Either way
                        ' WorkNum 0 sends the next call back through case 1, which takes the
                        ' OpenCom path once Com_Err has been cleared.
                        COM.Open()
                        Define.Com_Err = False
                    Catch ex As Exception
                    End Try
                    Define.WorkNum = 0
                End If

                ' These run on every pass through case 1, including after a failed open, so a form
                ' disabled by an earlier step that bailed out is enabled again here.
                Frm_Main.ProgressBar1.Visible = False
                Frm_Main.Enabled = True
                '7行4列，如果没有读到了，就重新循环，继续读
            Case 2
                ' Only does work when RModeConfig is raised; case 1 raises it on connect and case
                ' 7 after a configuration write. Otherwise this step falls straight through and
                ' the next call runs case 3.
                If Define.ComCmd.RModeConfig = True Then
                    If ReadModConfig() = False Then    'ReadModConfig函数是在Common.vb中
                        '找不到手柄就停下来吧
                        Define.WorkNum = 0
                        Define.ComCmd.RModeConfig = False
                    Else
                        ' Keeps the module configuration as the device reports it; ModConfig is
                        ' the copy that WriteConfig compares against.
                        Define.InData.CopyTo(Define.ModConfig, 0)

                        ' JZCS_Num2 requests a one-off read of the 59 calibration words at
                        ' CompanyJZAddr into JZSJData. Both calibration flags are lowered only
                        ' after that read succeeds.
                        If Define.JZCS_Num2 = True Then
                            Define.ComCmd.RModeConfig = False
                            ' A failed calibration read sends the next call to case 1 and leaves
                            ' JZCS_Num2 raised. Case 1 raises RModeConfig again, so case 2 retries
                            ' the read after reconnecting.
                            If ReadWriteData(Define.ModAddr, 3, Mod_ComProtocol.CompanyJZAddr, 59, 0) = False Then
                                Define.WorkNum = 0
                                Define.ComCmd.RModeConfig = False
                                Exit Select
                            End If
                            ReDim Define.JZSJData(58)
                            For i = 0 To 58
                                Define.JZSJData(i) = Define.InData(i)
                            Next
                            Define.JZCS_Null = False
                            Define.JZCS_Num2 = False
                        End If
                        Define.ComCmd.RModeConfig = False
                    End If
                End If
                '8行5列【3】到【12】
            Case 3
                ' Lowering RModeConfig here stops case 2 from reading the configuration again on
                ' every poll cycle.
                Define.ComCmd.RModeConfig = False
                If ReadWriteData(Define.ModAddr, 3, 0, 238, 0) = False Then   '读取手柄数据的地址，知道是0到237，总共是238个，这就后面的数
                    Define.WorkNum = 0    '找不到手柄，停下来，不干了
                Else
                    ' The 238 words are split: words 0-47 go to BitData and words 48-237 to
                    ' RealTimeData, so RealTimeData(k) is register 48+k.
                    ReDim Define.BitData(47)
                    For i = 0 To 47
                        Define.BitData(i) = Define.InData(i)   '注意顺序：Define.BitData(i)
                    Next
                    ReDim Define.RealTimeData(189)

                    For i = 0 To 189
                        Define.RealTimeData(i) = Define.InData(i + 48)
                        System.Windows.Forms.Application.DoEvents() 'DoEvents ()只是允许windows处理等待操作
                    Next
                    ' RealTimeData(169), register 217, holds the model code. 8101 and 8102 each
                    ' cover two models, told apart by the word at 9000: 1 gives the 8110 variant
                    ' and anything else the 8120 one. Unknown codes are treated as HGM8150.
                    Select Case Define.RealTimeData(169)
                        Case 8150
                            Define.Connect_ConType = Define.ConType.HGM8150
                        Case 8130
                            Define.Connect_ConType = Define.ConType.HGM8130
                        Case 8101
                            If ReadWriteData(Define.ModAddr, 3, 9000, 1, 0) = False Then '把手柄的运行参数
                                Define.WorkNum = 0
                            Else
                                If Define.InData(0) = 1 Then
                                    Define.Connect_ConType = Define.ConType.HGM8110A
                                Else
                                    Define.Connect_ConType = Define.ConType.HGM8120A
                                End If
                            End If
                        Case 8102
                            If ReadWriteData(Define.ModAddr, 3, 9000, 1, 0) = False Then
                                Define.WorkNum = 0
                            Else
                                If Define.InData(0) = 1 Then
                                    Define.Connect_ConType = Define.ConType.HGM8110B
                                Else
                                    Define.Connect_ConType = Define.ConType.HGM8120B
                                End If
                            End If
                        Case Else
                            Define.Connect_ConType = Define.ConType.HGM8150
                    End Select

                    '都是10秒分一次计时，这里还是分出计时器
                    If Define.Timer_Num = 1 Then
                        ' Only on ticks where Timer_Num is 1, the two words at 9057 are read into
                        ' F1_GN and F2_GN.
                        If ReadWriteData(Define.ModAddr, 3, 9057, 2, 0) = False Then
                            Define.WorkNum = 0
                            Exit Select
                        Else
                            Define.F1_GN = Define.InData(0)
                            Define.F2_GN = Define.InData(1)
                        End If
                    End If

                    '二十二行三列，面板参数设置
                    If Define.Timer_Num = 7 And (Define.WorkNum = 3) Then
                        ' Runs only when Timer_Num is 7 and no earlier read in this step has set
                        ' WorkNum to 0. For HGM8150 the 87-word block at 4300 is kept in JZCSData;
                        ' this is the same block ReadConfig reads for that model.
                        If Define.Connect_ConType = Define.ConType.HGM8150 Then
                            If ReadWriteData(Define.ModAddr, 3, 4300, 87, 0) = False Then
                                Define.WorkNum = 0
                                Exit Select
                            End If
                            ReDim Define.JZCSData(86)  '校准的时候用，还没有定义过
                            For i = 0 To 86
                                Define.JZCSData(i) = Define.InData(i)
                            Next
                        End If

                        ' The calibration block is read again only while a calibration object
                        ' exists and TabPage19 is the selected tab, so JZSJData follows the device
                        ' while that page is showing.
                        If Not Define.Obj_Calibrate Is Nothing AndAlso Frm_Main.TabControl2.SelectedTab.Name = Frm_Main.TabPage19.Name Then

                            If ReadWriteData(Define.ModAddr, 3, Mod_ComProtocol.CompanyJZAddr, 59, 0) = False Then
                                Define.WorkNum = 0
                                Exit Select
                            End If
                            ReDim Define.JZSJData(58)
                            For i = 0 To 58
                                Define.JZSJData(i) = Define.InData(i)
                            Next
                            Define.JZCS_Null = False
                        End If
                    End If
                    '二十四~二十五行，UCode读取
                    If (Define.Connect_ConType = Define.ConType.HGM8110A Or Define.Connect_ConType = Define.ConType.HGM8120A Or Define.Connect_ConType = Define.ConType.HGM8110B Or Define.Connect_ConType = Define.ConType.HGM8120B) AndAlso Define.ComCmd.ReadUcode = True Then
                        ' For the four 8110/8120 models, a pending UCode read sets WorkNum to 10
                        ' so the next call runs case 11. Case 1 raises ReadUcode, so this happens
                        ' on the first poll after each connect.
                        Define.WorkNum = 10
                    End If
                    '二十九~三十三行,遥控，写参数
                    If Define.WorkNum = 3 And Define.ComCmd.RemoteControl = 40 Then
                        ' With no remote command pending (40 means none), WorkNum 2 makes the next
                        ' call poll again. Otherwise WorkNum stays 3 and the next call runs case
                        ' 4.
                        Define.WorkNum = 2
                    End If

                End If
                '9行2列，遥控
            Case 4
                ' 40 is the idle command value, so nothing is sent and the chain goes back to
                ' polling.
                If Define.ComCmd.RemoteControl = 40 Then
                    Define.WorkNum = 2
                Else
                    ' RemoteControl is used as the coil address of a function 5 write, which is a
                    ' single coil write in Modbus terms. RemoteContorlFlag picks the value: flag 0
                    ' sends 0, and any other flag sends &HFF00, the coil-on value.
                    If Define.RemoteContorlFlag = 0 Then
                        If ReadWriteData(Define.ModAddr, 5, Define.ComCmd.RemoteControl, 0, 0) = False Then '不能全部写0，A命令开机是0x01。如果刚开机就是运行状态，再用A命令开机，手柄会迷糊
                            Define.WorkNum = 0
                            Define.ComCmd.RemoteControl = 40
                            Exit Select
                        End If
                    Else
                        If ReadWriteData(Define.ModAddr, 5, Define.ComCmd.RemoteControl, &HFF00, 0) = False Then
                            Define.WorkNum = 0
                            Define.ComCmd.RemoteControl = 40
                            Exit Select
                        End If
                    End If

                    ' Both are reset after a successful send, so each command goes out once. The
                    ' failure paths above reset only RemoteControl.
                    Define.RemoteContorlFlag = 0
                    Define.ComCmd.RemoteControl = 40
                    ' WorkNum stays 4 when a parameter write is pending, so the next call runs
                    ' case 5.
                    If Define.WorkNum = 4 And Define.ComCmd.WJZData = False Then
                        Define.WorkNum = 2
                    End If
                End If

                '10行2列，设置参数
            Case 5
                ' Without a pending parameter write, this step also zeroes WriteJZData so that no
                ' start address is left behind for a later write.
                If Define.ComCmd.WJZData = False Then
                    Define.WorkNum = 2
                    Define.ComCmd.WriteJZData = 0
                Else
                    ' Levels 0 and 2 get the password dialog, which may change OperatePower. After
                    ' it, 2 is refused and 1, 3, 4 and 5 may write. A level still 0 writes
                    ' nothing, but the request is still cleared below.
                    If Define.OperatePower = 0 Or Define.OperatePower = 2 Then

                        InPW.ShowDialog()
                    End If
                    If Define.OperatePower = 2 Then
                        MsgBox(Info(ParaSet.info_Text.密码错误或无权操作), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                    ElseIf Define.OperatePower = 1 Or Define.OperatePower = 3 Or Define.OperatePower = 4 Or Define.OperatePower = 5 Then
                        ' HGM8150 and HGM8130 are written at ModAddr; every other model is written
                        ' with slave address 0.
                        Dim ModAddr_JZSJ As Short
                        If Define.Connect_ConType = Define.ConType.HGM8150 Or Define.Connect_ConType = Define.ConType.HGM8130 Then
                            ModAddr_JZSJ = Define.ModAddr
                        Else
                            ModAddr_JZSJ = 0
                        End If
                        ' A WriteJZData of 0 means a preset chosen by JZDataNum and built here
                        ' from the form. Any other value is a start address for a JZDataBuf that
                        ' was filled elsewhere.
                        If Define.ComCmd.WriteJZData = 0 Then

                            Select Case Define.JZDataNum
                                Case Data_Set_Arg.Parameter1
                                    ReDim Define.JZDataBuf(6)
                                    Define.JZDataAdr = 225

                                    ' The clock is seven words at 225: two-digit year, month, day,
                                    ' weekday, hour, minute and second. For example, 2024 gives
                                    ' 24, and DayOfWeek counts from Sunday as 0. Parameter1 takes
                                    ' the date and time from the two pickers, and Parameter2 takes
                                    ' them from the PC clock.
                                    Define.JZDataBuf(0) = Frm_Main.DateTimePicker4.Value.Year Mod 100

                                    Define.JZDataBuf(1) = Frm_Main.DateTimePicker4.Value.Month
                                    Define.JZDataBuf(2) = Frm_Main.DateTimePicker4.Value.Day
                                    Define.JZDataBuf(3) = Frm_Main.DateTimePicker4.Value.DayOfWeek
                                    Define.JZDataBuf(4) = Frm_Main.DateTimePicker5.Value.Hour
                                    Define.JZDataBuf(5) = Frm_Main.DateTimePicker5.Value.Minute
                                    Define.JZDataBuf(6) = Frm_Main.DateTimePicker5.Value.Second

                                Case Data_Set_Arg.Parameter2
                                    ReDim Define.JZDataBuf(6)
                                    Define.JZDataAdr = 225
                                    Define.JZDataBuf(0) = Now.Year Mod 100
                                    Define.JZDataBuf(1) = Now.Month
                                    Define.JZDataBuf(2) = Now.Day
                                    Define.JZDataBuf(3) = Now.DayOfWeek
                                    Define.JZDataBuf(4) = Now.Hour
                                    Define.JZDataBuf(5) = Now.Minute
                                    Define.JZDataBuf(6) = Now.Second


                                Case Data_Set_Arg.Parameter3
                                    ReDim Define.JZDataBuf(2)
                                    Define.JZDataAdr = 199
                                    ' Parameter3 writes three words at 199, the third always 0.
                                    Define.JZDataBuf(0) = Convert.ToUInt16(Frm_Main.NumericUpDown5.Value)
                                    Define.JZDataBuf(1) = Convert.ToUInt16(Frm_Main.NumericUpDown6.Value)
                                    Define.JZDataBuf(2) = 0

                                Case Data_Set_Arg.Parameter4
                                    ReDim Define.JZDataBuf(0)
                                    Define.JZDataAdr = 202
                                    Define.JZDataBuf(0) = Convert.ToUInt16(Frm_Main.NumericUpDown1.Value)

                                Case Data_Set_Arg.Parameter5
                                    ReDim Define.JZDataBuf(1)
                                    Define.JZDataAdr = 203
                                    ' Parameters 5 to 7 are scaled by 10 and split low word first
                                    ' across two registers. For example, 7000.5 becomes 70005 and
                                    ' is written as 4469 then 1, since 1*65536+4469 = 70005.
                                    Define.JZDataBuf(0) = Convert.ToUInt16((Frm_Main.NumericUpDown2.Value * 10) Mod 65536) '15位及以下
                                    Define.JZDataBuf(1) = Convert.ToUInt16(Int((Frm_Main.NumericUpDown2.Value * 10) / 65536))

                                Case Data_Set_Arg.Parameter6
                                    ReDim Define.JZDataBuf(1)
                                    Define.JZDataAdr = 205
                                    Define.JZDataBuf(0) = Convert.ToUInt16((Frm_Main.NumericUpDown3.Value * 10) Mod 65536)
                                    Define.JZDataBuf(1) = Convert.ToUInt16(Int((Frm_Main.NumericUpDown3.Value * 10) / 65536))

                                Case Data_Set_Arg.Parameter7
                                    ReDim Define.JZDataBuf(1)
                                    Define.JZDataAdr = 207
                                    Define.JZDataBuf(0) = Convert.ToUInt16((Frm_Main.NumericUpDown4.Value * 10) Mod 65536)
                                    Define.JZDataBuf(1) = Convert.ToUInt16(Int((Frm_Main.NumericUpDown4.Value * 10) / 65536))

                                Case Data_Set_Arg.Parameter8
                                    ReDim Define.JZDataBuf(0)
                                    ' Parameter8 and Parameter9 go to 4359 and 4360, inside the
                                    ' 4300 block that case 3 keeps for HGM8150.
                                    Define.JZDataAdr = 4359
                                    Define.JZDataBuf(0) = Convert.ToUInt16(Frm_Main.NumericUpDown8.Value)

                                Case Data_Set_Arg.Parameter9
                                    ReDim Define.JZDataBuf(0)
                                    Define.JZDataAdr = 4360
                                    Define.JZDataBuf(0) = Convert.ToUInt16(Frm_Main.NumericUpDown7.Value)
                            End Select
                            ' Each word is one function 6 write at JZDataAdr+i. The first failure
                            ' sets WorkNum to 0 and leaves with Exit Sub, which skips the flag
                            ' clearing after the If.
                            For i = 0 To Define.JZDataBuf.Length - 1
                                If ReadWriteData(ModAddr_JZSJ, 6, Define.JZDataAdr + i, Define.JZDataBuf(i), 0) = False Then
                                    Define.WorkNum = 0
                                    Define.ComCmd.WJZData = False
                                    Exit Sub
                                End If
                            Next
                        Else

                            For i = 0 To Define.JZDataBuf.Length - 1
                                ' In this mode, 65535 marks a word to leave untouched, and only
                                ' the low 16 bits of WriteJZData give the start address. For
                                ' example, start 4300 with buffer 10, 65535, 12 writes 10 to 4300
                                ' and 12 to 4302.
                                If Define.JZDataBuf(i) <> 65535 Then
                                    If ReadWriteData(ModAddr_JZSJ, 6, (Define.ComCmd.WriteJZData And &HFFFF&) + i, Define.JZDataBuf(i), 0) = False Then
                                        Define.WorkNum = 0
                                        Define.ComCmd.WriteJZData = 0
                                        Exit Sub
                                    End If
                                End If
                            Next
                        End If
                    End If
                    ' Both requests are cleared whether the write ran, was refused, or the level
                    ' stayed 0, so a refused write is not retried.
                    Define.ComCmd.WJZData = False
                    Define.ComCmd.WriteJZData = 0
                    ' WorkNum stays 5 when a configuration read is pending, handing the next call
                    ' to case 6.
                    If Define.WorkNum = 5 And Define.ComCmd.RConfig = False Then
                        Define.WorkNum = 2
                    End If
                End If
                ''11行2列，读配置
            Case 6
                ' With RConfig lowered, the form is enabled again and polling resumes. Otherwise
                ' the form stays disabled for the whole read, so it takes no input until the read
                ' ends.
                If Define.ComCmd.RConfig = False Then '阻止配置标志
                    Frm_Main.Enabled = True
                    Define.WorkNum = 2
                Else
                    Frm_Main.Enabled = False
                    If ReadConfig() = True Then   '只有读完才出来，这个没做循环   判断是否成功读取
                        If Define.Connect_ConType = Define.ConType.HGM8110A Or Define.Connect_ConType = Define.ConType.HGM8120A Or Define.Connect_ConType = Define.ConType.HGM8110B Or Define.Connect_ConType = Define.ConType.HGM8120B Then
                            ' For the four 8110/8120 models, InData_initValue runs on the freshly
                            ' read data before it is copied.
                            InData_initValue()
                        End If

                        Define.InData.CopyTo(Define.IndataConfig, 0)  '把Define.IndataConfig变量覆盖替代为Define.InData变量
                        ' Copying into both IndataConfig and ModConfig makes the two equal right
                        ' after a read, so WriteConfig finds no differences until IndataConfig is
                        ' changed.
                        Define.InData.CopyTo(Define.ModConfig, 0)
                        If Define.Connect_ConType = Define.ConType.HGM8110A Or Define.Connect_ConType = Define.ConType.HGM8120A Then
                            If ReadWriteData(Define.ModAddr, 3, 25000, 100, 0) Then  '只有一个手柄8110，为了专门放通道的顺序
                                ' The 100 sensor words at 25000 are kept the same way in a pair of
                                ' arrays, which WriteConfig compares before writing to 25000+i.
                                For i = 0 To 99
                                    Define.Indataconfig_SensorWord(i) = Define.InData(i)
                                    Define.Modconfig_SensorWord(i) = Define.InData(i)
                                Next
                            End If
                        End If
                        Frm_Main.ProgressBar1.Value = 100
                        MsgBox(Info(ParaSet.info_Text.读取配置完成), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                        Frm_Main.ProgressBar1.Visible = False
                        Frm_Main.ProgressBar1.Value = 0
                    Else
                        ' On failure this step undoes its UI changes and lowers RConfig, and
                        ' WorkNum 0 restarts the chain at case 1 on the next call. Exit Sub skips
                        ' the model detection below.
                        MsgBox(Info(ParaSet.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                        Frm_Main.ProgressBar1.Visible = False
                        Frm_Main.ProgressBar1.Value = 0
                        Define.WorkNum = 0
                        Frm_Main.Enabled = True
                        Define.ReadWriteFlag = True
                        Define.ComCmd.RConfig = False
                        Exit Sub
                    End If

                    ' ControlType, the model the loaded configuration belongs to, is set from the
                    ' model code of the last poll in case 3; the code is not read again here. A
                    ' code outside these four cases leaves ControlType as it was.
                    Select Case Define.RealTimeData(169)
                        Case 8150
                            Define.ControlType = Define.ConType.HGM8150
                        Case 8130
                            Define.ControlType = Define.ConType.HGM8130
                        Case 8101
                            If ReadWriteData(Define.ModAddr, 3, 9000, 1, 0) = False Then  '手柄参数设置地址是y9000--9999  y0-8999 实时数据
                                Frm_Main.Enabled = True
                                Define.ReadWriteFlag = True
                                Define.ComCmd.RConfig = False
                                Exit Sub
                            Else
                                If Define.InData(767) = 1 Then '767是通用配置的199段480*272
                                    Define.ControlType = Define.ConType.HGM8110A  '屏的分辨率
                                Else
                                    Define.ControlType = Define.ConType.HGM8120A
                                End If
                            End If
                        Case 8102
                            If ReadWriteData(Define.ModAddr, 3, 9000, 1, 0) = False Then
                                Frm_Main.Enabled = True
                                Define.ReadWriteFlag = True
                                Define.ComCmd.RConfig = False
                                Exit Sub
                            Else
                                If Define.InData(767) = 1 Then
                                    Define.ControlType = Define.ConType.HGM8110B
                                Else
                                    Define.ControlType = Define.ConType.HGM8120B
                                End If
                            End If
                    End Select
                    ' The model name, the window title, the menu selection and any open
                    ' configuration view are refreshed from ControlType.
                    Define.InitValue(0) = GetConName(Define.ControlType) '当前窗体标题上的信息头
                    Call Change_Interface(Define.ControlType)  '选择控制器的类型和设置窗体标题栏
                    Frm_Main.select_MenuItem(Define.ControlType)
                    If Define.configP IsNot Nothing Then Define.configP.ReadValueAll()
                    '选择控制器类型
                    Frm_Main.Enabled = True
                    Define.ReadWriteFlag = True
                    Define.ComCmd.RConfig = False
                    ' WorkNum stays 6 when a configuration write is pending, so the next call runs
                    ' case 7.
                    If Define.WorkNum = 6 And Define.ComCmd.WConfig = False Then
                        Define.WorkNum = 2
                    End If
                End If
                ''12行2列，[写面板配置]，读取面板槽中参数
            Case 7
                Dim j As Integer

                If Define.ComCmd.WConfig = False Then
                    Define.WorkNum = 2
                Else
                    ' A write first confirms that the connected controller is the model the
                    ' configuration was loaded for. The model word at JianKongAddr+169 is read
                    ' fresh and resolved as in case 3, then compared with ControlType from case 6.
                    Frm_Main.Enabled = False
                    '得到内存中现在所操作的手柄的类型号，不是自己选择的，是根据实时数据中所读取的版本号实时确定的
                    If ReadWriteData(Define.ModAddr, 3, Mod_ComProtocol.JianKongAddr + 169, 1, 0) = False Then     '读取手柄版本型号，并且判断是哪一个型号先进行判断再读，因为要判断你是否要读的型号相对应
                        Define.ComCmd.WConfig = False
                        Frm_Main.Enabled = True
                        Define.WorkNum = 0
                        MsgBox(Info(ParaSet.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                        Exit Sub
                    Else
                        Select Case Define.InData(0)
                            Case 8150
                                id = Define.ConType.HGM8150
                            Case 8130
                                id = Define.ConType.HGM8130
                            Case 8101   '通过监控槽中读取的实时数据判定你是8110A还是8120A
                                If ReadWriteData(Define.ModAddr, 3, 9000, 1, 0) = False Then
                                    Define.ComCmd.WConfig = False
                                    Frm_Main.Enabled = True
                                    Define.WorkNum = 0
                                    MsgBox(Info(ParaSet.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                                    Exit Sub
                                Else
                                    If Define.InData(0) = 1 Then '8110A和8120A的通用配置第0段是一样的
                                        id = Define.ConType.HGM8110A
                                    Else
                                        id = Define.ConType.HGM8120A
                                    End If
                                End If
                            Case 8102
                                If ReadWriteData(Define.ModAddr, 3, 9000, 1, 0) = False Then '共起的静态数据区是在没个大段的第0段，也就是9000
                                    Define.ComCmd.WConfig = False
                                    Frm_Main.Enabled = True
                                    Define.WorkNum = 0
                                    MsgBox(Info(ParaSet.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                                    Exit Sub
                                Else
                                    If Define.InData(0) = 1 Then
                                        id = Define.ConType.HGM8110B
                                    Else
                                        id = Define.ConType.HGM8120B
                                    End If
                                End If
                        End Select
                        ' A mismatch refuses the write before any password prompt and restarts the
                        ' chain at case 1.
                        If Define.ControlType <> id Then
                            MsgBox("要配置的型号与控制器型号不符，不允许写入！", MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                            Define.WorkNum = 0
                            Frm_Main.Enabled = True
                            Define.ComCmd.WConfig = False
                            Exit Sub
                        End If
                        ' Here levels 0 and 3 get the password dialog. After it, 3 is refused and
                        ' 1, 2, 4 and 5 may write, so the refused level differs from case 5.
                        If Define.OperatePower = 0 Or Define.OperatePower = 3 Then
                            InPW.ShowDialog()
                        End If
                        If Define.OperatePower = 3 Then
                            MsgBox(Info(ParaSet.info_Text.密码错误或无权操作), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                            Frm_Main.ProgressBar1.Visible = False
                        ElseIf Define.OperatePower = 1 Or Define.OperatePower = 2 Or Define.OperatePower = 4 Or Define.OperatePower = 5 Then    '能进入下面
                            If Define.Connect_ConType = Define.ConType.HGM8110A Or Define.Connect_ConType = Define.ConType.HGM8120A Or Define.Connect_ConType = Define.ConType.HGM8110B Or Define.Connect_ConType = Define.ConType.HGM8120B Then
                                ' For the 8110/8120 models, a pending font library (non-empty
                                ' ByteNum and WriteZiKuFlag set) is written first. WorkNum 11
                                ' sends the next calls through case 12 (clear flash), 13 (write
                                ' flash) and 14 (write UCode). Case 14 sets 6, so case 7 runs
                                ' again with WriteChars lowered and goes on to the configuration.
                                If Len(ReadWriteZK.ByteNum) = 0 Or Not ReadWriteZK.WriteZiKuFlag Then '当字符串大小等于0或文字库标志为“否”，按钮选择取消
                                ElseIf Not Len(ReadWriteZK.ByteNum) = 0 And ReadWriteZK.WriteZiKuFlag Then
                                    Define.ComCmd.WriteFlag = True
                                    Define.ComCmd.WriteChars = True '当文字库标志选择不写UCode，程序从新开始判断
                                    Define.WorkNum = 11
                                    ' The bar starts at 5 and RemainBarValue becomes 95, the span
                                    ' that WriteConfig later spreads its progress over.
                                    Frm_Main.ProgressBar1.Value = 5
                                    Define.RemainBarValue = 100 - Frm_Main.ProgressBar1.Value
                                End If
                                If Define.ComCmd.WriteChars = True Then Exit Select
                            End If
                            ' RConfig is raised only while ReadModConfig runs and is lowered again
                            ' on both outcomes.
                            Define.ReadWriteFlag = False
                            Define.ComCmd.RConfig = True
                            If ReadModConfig() Then  '整个函数也是为了判断是否真的读到了
                                Define.InData.CopyTo(Define.ModConfig, 0)  '把Define.ModConfig变量覆盖替代为Define.InData变量
                                Define.ComCmd.RConfig = False
                                If Define.Connect_ConType = Define.ConType.HGM8110A Or Define.Connect_ConType = Define.ConType.HGM8120A Then
                                    If ReadWriteData(Define.ModAddr, 3, 25000, 100, 0) Then
                                        For j = 0 To 99
                                            Define.Modconfig_SensorWord(j) = Define.InData(j)

                                        Next
                                    End If
                                End If
                                ' ReadModConfig has just refreshed ModConfig from the device, so
                                ' WriteConfig sends only the words whose device value differs from
                                ' IndataConfig.
                                If WriteConfig() Then
                                    Frm_Main.ProgressBar1.Visible = False '进度条消失
                                    ' Clearing ByteNum makes the check above skip the font library
                                    ' on the next configuration write.
                                    ReadWriteZK.ByteNum = ""
                                    MsgBox(Info(ParaSet.info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                                Else
                                    Frm_Main.ProgressBar1.Visible = False
                                    MsgBox(Info(ParaSet.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                                    Define.WorkNum = 0
                                    Frm_Main.Enabled = True
                                    Define.ComCmd.WConfig = False
                                    Exit Sub
                                End If

                            Else
                                Frm_Main.Enabled = True
                                Define.WorkNum = 0
                                Define.ComCmd.WConfig = False
                                Frm_Main.ProgressBar1.Visible = False
                                Define.ComCmd.RConfig = False
                                MsgBox(Info(ParaSet.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                                Exit Sub

                            End If
                        End If
                    End If
                    '成功写入控制器后关闭窗口
                    Frm_Main.Enabled = True
                    Define.ComCmd.WConfig = False
                    ' After a write with no event-log read pending, WorkNum 1 and RModeConfig make
                    ' the next call run case 2. That step reads the module configuration back
                    ' without reopening the port.
                    If Define.WorkNum = 7 And Define.ComCmd.ReadEventLog = False Then
                        Define.WorkNum = 1
                        Define.ComCmd.RModeConfig = True
                    End If
                End If
                '14行3列，登录事件读取
            Case 8
                ' Button1 is enabled again on every way out of this step, including failure.
                If Define.ComCmd.ReadEventLog = False Then
                    Frm_Main.Button1.Enabled = True
                    Define.WorkNum = 2
                Else
                    ' ReadEventlog fills Define.EventLog and, when records exist, passes them to
                    ' Frm_Main.ReadLog. With zero records it returns True without calling ReadLog.
                    If ReadEventlog() = True Then
                        MsgBox(Info(ParaSet.info_Text.读历史记录成功), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))

                    Else
                        Define.WorkNum = 0
                        MsgBox(Info(ParaSet.info_Text.读历史记录失败), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                        Frm_Main.ProgressBar1.Visible = False
                        Frm_Main.ProgressBar1.Value = 0
                        Define.ComCmd.ReadEventLog = False
                        Frm_Main.Button1.Enabled = True
                        Exit Sub
                    End If
                    Frm_Main.ProgressBar1.Visible = False
                    Frm_Main.ProgressBar1.Value = 0
                    Define.ComCmd.ReadEventLog = False
                    Frm_Main.Button1.Enabled = True
                    ' WorkNum stays 8 when a clear is pending, so the next call runs case 9.
                    If Define.WorkNum = 8 And Define.ComCmd.ClrEventLog = False Then
                        Define.WorkNum = 2
                    End If
                End If
                '15行2列，清除登录事件
            Case 9
                If Define.ComCmd.ClrEventLog = False Then
                    Define.WorkNum = 2
                    Frm_Main.Button3.Enabled = True
                Else
                    ' Only level 0 is prompted here, and every level from 1 to 5 may clear. A
                    ' level still 0 after the dialog clears nothing.
                    If Define.OperatePower = 0 Then
                        InPW.ShowDialog()
                    End If
                    If Define.OperatePower = 1 Or Define.OperatePower = 2 Or Define.OperatePower = 3 Or Define.OperatePower = 4 Or Define.OperatePower = 5 Then
                        ' Writing 0 to 10000 and 10001 zeroes the record count and the history
                        ' pointer that ReadEventlog reads first. As far as that reader is
                        ' concerned this empties the log, and the grid is then emptied to match.
                        If ReadWriteData(0, 6, 10000, 0, 0) = False Then
                            MsgBox(Info(ParaSet.info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                            Define.WorkNum = 0
                            Define.ComCmd.ClrEventLog = False
                            Frm_Main.Button3.Enabled = True
                            Exit Sub
                        End If
                        If ReadWriteData(0, 6, 10001, 0, 0) = False Then
                            Define.WorkNum = 0
                            MsgBox(Info(ParaSet.info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                            Define.ComCmd.ClrEventLog = False
                            Frm_Main.Button3.Enabled = True
                            Exit Sub
                        End If
                        Frm_Main.DataGridView1.Rows.Clear()
                        Frm_Main.DataGridView1.Refresh()
                        MsgBox(Info(ParaSet.info_Text.清除历史记录成功), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                    End If
                    Define.ComCmd.ClrEventLog = False
                    Frm_Main.Button3.Enabled = True
                    ' WorkNum stays 9 when a company calibration write is pending, so the next
                    ' call runs case 10.
                    If Define.WorkNum = 9 And Define.ComCmd.WCompanyJZ = False Then
                        Define.WorkNum = 2
                    End If
                End If
                '16行3列，公司校准
            Case 10
                ' Case 3 reaches case 11 by setting WorkNum to 10 directly, so the UCode read does
                ' not pass through this step.
                If Define.ComCmd.WCompanyJZ = False Then
                    Define.WorkNum = 2
                Else
                    If Define.OperatePower = 0 Or Define.OperatePower = 2 Then  '这里本身是：【 过滤掉没有权限的窗口】
                        InPW.ShowDialog()
                    End If
                    If Define.OperatePower = 2 Then
                        MsgBox(Info(ParaSet.info_Text.密码错误或无权操作), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                    ElseIf Define.OperatePower = 1 Or Define.OperatePower = 3 Or Define.OperatePower = 4 Or Define.OperatePower = 5 Then
                        ' One function 6 write of CompanyJZ_F_Data to CompanyJZ_F_Addr, both
                        ' prepared elsewhere, at slave address 0.
                        If ReadWriteData(0, 6, (Define.CompanyJZ_F_Addr), Define.CompanyJZ_F_Data, 0) = False Then

                            Define.WorkNum = 0
                            Define.ComCmd.WCompanyJZ = False
                            Exit Sub
                        End If
                    End If
                    Define.ComCmd.WCompanyJZ = False
                    If Define.WorkNum = 10 Then
                        Define.WorkNum = 2
                    End If

                End If
                '24行2列，文字库中读取生产码
            Case 11
                If Define.Connect_ConType = Define.ConType.HGM8110A Or Define.Connect_ConType = Define.ConType.HGM8120A Or Define.Connect_ConType = Define.ConType.HGM8110B Or Define.Connect_ConType = Define.ConType.HGM8120B Then
                    If Define.ComCmd.ReadUcode = True Then
                        ' The first four words at ChineseUcode_Addr are the sizes of four
                        ' character groups. The second read fetches all of them in one block
                        ' starting at ChineseUcode_Addr+4, and the loops below slice that block in
                        ' the same order.
                        If ReadWriteData(Define.ModAddr, 3, Mod_ComProtocol.ChineseUcode_Addr, 4, 0) = False Then
                            Define.WorkNum = 0
                            Exit Select
                        Else
                            ReadWriteZK.ZK_Num_HZ = Define.InData(0)
                            ReadWriteZK.ZK_Num_OHZ = Define.InData(1)
                            ReadWriteZK.ZK_Num_OASC = Define.InData(2)
                            ReadWriteZK.ZK_Num_Label = Define.InData(3)
                            If ReadWriteData(Define.ModAddr, 3, Mod_ComProtocol.ChineseUcode_Addr + 4, ReadWriteZK.ZK_Num_HZ + ReadWriteZK.ZK_Num_OHZ + ReadWriteZK.ZK_Num_OASC + ReadWriteZK.ZK_Num_Label, 0) = False Then
                                Define.WorkNum = 0
                                Exit Select
                            Else
                                Dim str As String
                                ReadWriteZK.StrWordUcode = "" : Define.StrWord = ""
                                ReadWriteZK.OtherStrWordUcode = "" : ReadWriteZK.OtherStrWord = ""
                                ReadWriteZK.OtherStrAscUcode = "" : ReadWriteZK.OtherStrAsc = ""
                                ReadWriteZK.LabelStrWordUcode = "" : ReadWriteZK.LabelStrWord = ""
                                For i = 0 To ReadWriteZK.ZK_Num_HZ - 1
                                    ' Adding 65536 forces a five-digit hex string, so Mid can take
                                    ' four digits with leading zeros kept. For example, word 65
                                    ' gives 65601, hex 10041, code 0041; the code is kept as text
                                    ' and ChrW turns it into the character.
                                    str = Mid(Hex(Define.InData(i) + 65536), 2, 4)
                                    ReadWriteZK.StrWordUcode += str
                                    Define.StrWord += ChrW("&h" + str)
                                Next
                                For i = 0 To ReadWriteZK.ZK_Num_OHZ - 1
                                    ' Each group starts where the previous one ends: the second at
                                    ' offset ZK_Num_HZ, the third at ZK_Num_HZ+ZK_Num_OHZ, and the
                                    ' labels after all three.
                                    str = Mid(Hex(Define.InData(i + ReadWriteZK.ZK_Num_HZ) + 65536), 2, 4)
                                    ReadWriteZK.OtherStrWordUcode += str
                                    ReadWriteZK.OtherStrWord += ChrW("&h" + str)
                                Next
                                For i = 0 To ReadWriteZK.ZK_Num_OASC - 1
                                    str = Mid(Hex(Define.InData(i + ReadWriteZK.ZK_Num_HZ + ReadWriteZK.ZK_Num_OHZ) + 65536), 2, 4)
                                    ReadWriteZK.OtherStrAscUcode += str
                                    ReadWriteZK.OtherStrAsc += ChrW("&h" + str)
                                Next
                                For i = 0 To ReadWriteZK.ZK_Num_Label - 1
                                    str = Mid(Hex(Define.InData(i + ReadWriteZK.ZK_Num_HZ + ReadWriteZK.ZK_Num_OHZ + ReadWriteZK.ZK_Num_OASC) + 65536), 2, 4)
                                    ReadWriteZK.LabelStrWordUcode += str
                                    ReadWriteZK.LabelStrWord += ChrW("&h" + str)
                                Next
                                ' ReadUcode is lowered only after both reads succeed. On failure,
                                ' WorkNum 0 restarts at case 1, which raises it again.
                                Define.ComCmd.ReadUcode = False
                                If Define.WorkNum = 11 Then
                                    Define.WorkNum = 2
                                End If
                            End If
                        End If
                    End If
                End If
                '25行2列，写入之前先清空文字库
            Case 12
                ' WriteFlag, raised in case 7, makes the flash clear run once, and case 13 checks
                ' it to see that the clear has finished.
                If Define.ComCmd.WriteFlag = True Then
                    ReadWriteZK.ClrFlashZK()
                    Define.ComCmd.WriteFlag = False
                End If
                '26行2列，写
            Case 13
                ' Writes the font library after the clear and lowers both flags, so case 7 goes on
                ' to the configuration write when it runs again.
                If Define.ComCmd.WriteChars = True Then
                    If Define.ComCmd.WriteFlag = True Then Exit Select '判断清空Flash未完成
                    ReadWriteZK.WriteFlashZK()
                    Define.ComCmd.WriteChars = False
                    ReadWriteZK.WriteZiKuFlag = False
                End If
                '27行2列，写UCode
            Case 14
                ' After the UCode write, WorkNum 6 makes the next call run case 7, which still has
                ' WConfig raised.
                ReadWriteZK.WriteUcode()
                Define.WorkNum = 6  '转到读回文字库参数
            Case Else
                ' Any other value restarts the chain at case 1 on the next call.
                Define.WorkNum = 0
        End Select

    End Sub

    '读事件记录
    Public Function ReadEventlog() As Boolean
        ' Reads the controller's event history into Define.EventLog, one row per record, with
        ' columns for kind, event text, date and time, in the order read. Returns False on the
        ' first failed read, leaving the rows filled so far in place.
        Dim msg As String
        Dim state As Byte, time As Byte, number As Byte, j As Byte
        Dim low_position As Byte
        Frm_Main.ProgressBar1.Value = 0
        Frm_Main.ProgressBar1.Visible = True

        ' Word 10000 is the record count and 10001 the history pointer. Records start at 10002 and
        ' take four words each, so record k sits at 10002+4k.
        If ReadWriteData(Define.ModAddr, 3, 10000, 2, 0) = False Then
            Return False
        End If
        Frm_Main.ProgressBar1.Value = 2
        '第一个字是历史记录数，第二个字是历史指针
        number = CByte(Define.InData(0))
        low_position = CByte(Define.InData(1))

        ' With no records, EventLog becomes a single empty cell and ReadLog is not called.
        If number = 0 Then
            ReDim Define.EventLog(0, 0)
            Return True
        Else
            ReDim Define.EventLog(number - 1, 3)
        End If
        j = 0
        ' Below 99 records, or when the pointer is 0, records are read from index number-1 down to
        ' 0. Otherwise reading runs from pointer-1 down to 0, then from number-1 down to the
        ' pointer.
        If number < 99 Then
            For time = 1 To number
                If ReadWriteData(Define.ModAddr, 3, 10000 + 2 + (4 * (number - time)), 4, 0) = False Then
                    Return False
                End If
                ' Progress is time*100/number; for example, record 3 of 12 gives 25.
                Frm_Main.ProgressBar1.Value = Int(((time * 100) / (number)))
                ' Word 0 holds the record kind in its high byte and the event code in its low
                ' byte. Kinds 0, 1 and 2 are named and any other kind leaves a blank; EventLogName
                ' turns the code into text.
                state = Define.InData(0) >> 8  '记录状态
                Select Case state
                    Case 0
                        Define.EventLog(j, 0) = Info(ParaSet.info_Text.开停机事件)
                    Case 1
                        Define.EventLog(j, 0) = Info(ParaSet.info_Text.停机报警事件)
                    Case 2
                        Define.EventLog(j, 0) = Info(ParaSet.info_Text.跳闸停机报警)
                    Case Else
                        Define.EventLog(j, 0) = " "
                End Select

                msg = EventLogName(state, Define.InData(0) Mod 256) '第一行
                ' A blank name ends the listing early, and the rows after j stay empty.
                If msg = " " Then Exit For
                Define.EventLog(j, 1) = msg
                ' Date and time are packed two bytes per word, high byte first: year and month,
                ' day and hour, minute and second, with the century fixed as 20. For example,
                ' words 0x180C, 0x0F09 and 0x1E05 format as 2024-12-15 and 09:30:05.
                Define.EventLog(j, 2) = "20" & Format(Define.InData(1) >> 8, "00") & "-" & Format(Define.InData(1) Mod 256, "00") & "-" & Format(Define.InData(2) >> 8, "00")
                Define.EventLog(j, 3) = Format(Define.InData(2) Mod 256, "00") & ":" & Format(Define.InData(3) >> 8, "00") & ":" & Format(Define.InData(3) Mod 256, "00")
                j += 1
            Next

        ElseIf low_position = 0 Then
            For time = 1 To number
                If ReadWriteData(Define.ModAddr, 3, 10000 + 2 + (4 * (number - time)), 4, 0) = False Then
                    Return False
                End If
                Frm_Main.ProgressBar1.Value = Int(((time * 100) / (number)))
                state = Define.InData(0) >> 8

                Select Case state
                    Case 0
                        Define.EventLog(j, 0) = Info(ParaSet.info_Text.开停机事件)
                    Case 1
                        Define.EventLog(j, 0) = Info(ParaSet.info_Text.停机报警事件)
                    Case 2
                        Define.EventLog(j, 0) = Info(ParaSet.info_Text.跳闸停机报警)
                    Case Else
                        Define.EventLog(j, 0) = " "
                End Select

                msg = EventLogName(state, Define.InData(0) Mod 256) '第一行
                If msg = " " Then Exit For
                Define.EventLog(j, 1) = msg
                Define.EventLog(j, 2) = "20" & Format(Define.InData(1) >> 8, "00") & "-" & Format(Define.InData(1) Mod 256, "00") & "-" & Format(Define.InData(2) >> 8, "00")
                Define.EventLog(j, 3) = Format(Define.InData(2) Mod 256, "00") & ":" & Format(Define.InData(3) >> 8, "00") & ":" & Format(Define.InData(3) Mod 256, "00")
                j += 1

            Next
        Else
            For time = 1 To low_position
                If ReadWriteData(Define.ModAddr, 3, 10000 + 2 + (4 * (low_position - time)), 4, 0) = False Then
                    Return False
                End If
                ' Progress still divides by number, so this loop takes the bar up to
                ' pointer/number and the second loop carries it on to 100.
                Frm_Main.ProgressBar1.Value = Int(((time * 100) / (number)))
                state = Define.InData(0) >> 8

                Select Case state
                    Case 0
                        Define.EventLog(j, 0) = Info(ParaSet.info_Text.开停机事件)
                    Case 1
                        Define.EventLog(j, 0) = Info(ParaSet.info_Text.停机报警事件)
                    Case 2
                        Define.EventLog(j, 0) = Info(ParaSet.info_Text.跳闸停机报警)
                    Case Else
                        Define.EventLog(j, 0) = " "
                End Select
                msg = EventLogName(state, Define.InData(0) Mod 256)
                If Len(msg) = 0 Then Exit For
                Define.EventLog(j, 1) = msg
                Define.EventLog(j, 2) = "20" & Format(Define.InData(1) >> 8, "00") & "-" & Format(Define.InData(1) Mod 256, "00") & "-" & Format(Define.InData(2) >> 8, "00")
                Define.EventLog(j, 3) = Format(Define.InData(2) Mod 256, "00") & ":" & Format(Define.InData(3) >> 8, "00") & ":" & Format(Define.InData(3) Mod 256, "00")
                j += 1
            Next

            For time = low_position + 1 To number
                ' The term number-time+low_position walks from number-1 down to low_position. For
                ' example, with 100 records and pointer 3, the first loop reads slots 2, 1, 0 and
                ' this one reads 99 down to 3.
                If ReadWriteData(Define.ModAddr, 3, 10000 + 2 + (4 * (number - time + low_position)), 4, 0) = False Then
                    Return False
                End If
                Frm_Main.ProgressBar1.Value = Int(((time * 100) / (number)))
                state = Define.InData(0) >> 8 '记录状态
                Select Case state
                    Case 0
                        Define.EventLog(j, 0) = Info(ParaSet.info_Text.开停机事件)
                    Case 1
                        Define.EventLog(j, 0) = Info(ParaSet.info_Text.停机报警事件)
                    Case 2
                        Define.EventLog(j, 0) = Info(ParaSet.info_Text.跳闸停机报警)
                    Case Else
                        Define.EventLog(j, 0) = " "
                End Select

                msg = EventLogName(state, Define.InData(0) Mod 256) '第一行
                If Len(msg) = 0 Then Exit For
                Define.EventLog(j, 1) = msg
                Define.EventLog(j, 2) = "20" & Format(Define.InData(1) >> 8, "00") & "-" & Format(Define.InData(1) Mod 256, "00") & "-" & Format(Define.InData(2) >> 8, "00")
                Define.EventLog(j, 3) = Format(Define.InData(2) Mod 256, "00") & ":" & Format(Define.InData(3) >> 8, "00") & ":" & Format(Define.InData(3) Mod 256, "00")
                j += 1
            Next
        End If
        ' ReadLog is reached only after all reads, so a failure part way through returns before
        ' the grid is refreshed.
        Frm_Main.ReadLog()

        Return True
    End Function

    '读配置
    Public Function ReadConfig() As Boolean '报警设定、保护设定、高度组、模拟量设定（350和主界面）、主界面小参数组、事件设置、黑匣子电压判定（通用配置）、通用配置、互感器、电压等级、过功率保护、参数设置（超速Overspeed）

        ' suc stays False on every early exit. Exit Function returns the function's current value,
        ' which is False when nothing was assigned, so any failed read makes ReadConfig return
        ' False.
        Dim suc As Boolean = False

        ' A busy link makes the whole read give up at once with False, before the progress bar is
        ' shown.
        If Define.Com_Hold = True Then '通讯正忙，返回
            Exit Function
        End If

        ' ReadWriteFlag is lowered here and raised again by case 6, both after the configuration
        ' has been applied and after a failed read.
        Define.ReadWriteFlag = False
        ' The blocks and their lengths, from 1000 with 27 words through 4500 with 8, are the
        ' address ranges WriteConfig maps configuration indices back onto, in the same order. A
        ' failed block stops the read there.
        Frm_Main.ProgressBar1.Value = 0
        Frm_Main.ProgressBar1.Visible = True
        ''30行2列，读报警设定 从第1000开始，长度是27
        If ReadWriteData(Define.ModAddr, 3, 1000, 27, 0) = False Then
            Exit Function
        End If

        Frm_Main.ProgressBar1.Value = 10
        '31行2列，读限值报警设定
        If ReadWriteData(Define.ModAddr, 3, 1100, 13, 0) = False Then
            Exit Function
        End If

        Frm_Main.ProgressBar1.Value = 20

        '32行2列，读保护设定
        If ReadWriteData(Define.ModAddr, 3, 1200, 45, 0) = False Then
            Exit Function
        End If
        Frm_Main.ProgressBar1.Value = 30
        '33行2列，读高速组
        If ReadWriteData(Define.ModAddr, 3, 1300, 39, 0) = False Then
            Exit Function
        End If

        Frm_Main.ProgressBar1.Value = 40
        '34行2列，读模拟量设定
        If ReadWriteData(Define.ModAddr, 3, 1400, 34, 0) = False Then
            Exit Function
        End If
        Frm_Main.ProgressBar1.Value = 50
        '35行2列，读发电机组 手柄1500--1506
        If ReadWriteData(Define.ModAddr, 3, 1500, 7, 0) = False Then
            Exit Function
        End If
        Frm_Main.ProgressBar1.Value = 55
        '36行2列，读发动机组 手柄1600--1610
        If ReadWriteData(Define.ModAddr, 3, 1600, 11, 0) = False Then
            Exit Function
        End If
        Frm_Main.ProgressBar1.Value = 60
        '37行2列，读保养周事件  手柄1900--1917
        If ReadWriteData(Define.ModAddr, 3, 1900, 18, 0) = False Then
            Exit Function
        End If
        Frm_Main.ProgressBar1.Value = 70
        '38行2列，读事件设置 手柄2000--2226
        If ReadWriteData(Define.ModAddr, 3, 2000, 227, 0) = False Then
            Exit Function
        End If
        Frm_Main.ProgressBar1.Value = 75
        '39行2列，读黑匣子电压判定 手柄2500-- 2634
        If ReadWriteData(Define.ModAddr, 3, 2500, 135, 0) = False Then
            Exit Function
        End If
        Frm_Main.ProgressBar1.Value = 80

        '40行2列，读通用配置 手柄3000--3085
        If ReadWriteData(Define.ModAddr, 3, 3000, 86, 0) = False Then
            Exit Function
        End If
        Frm_Main.ProgressBar1.Value = 83

        '41行2列，读互感器 手柄4000-- 4009
        If ReadWriteData(Define.ModAddr, 3, 4000, 10, 0) = False Then
            Exit Function
        End If
        Frm_Main.ProgressBar1.Value = 86
        '41行2列，读电压等级 手柄4100--4109
        If ReadWriteData(Define.ModAddr, 3, 4100, 10, 0) = False Then
            Exit Function
        End If
        Frm_Main.ProgressBar1.Value = 90
        '41行2列，读过功率保护 手柄4200--4209
        If ReadWriteData(Define.ModAddr, 3, 4200, 10, 0) = False Then
            Exit Function
        End If
        Frm_Main.ProgressBar1.Value = 93
        '43行2列，读参数设置一 手柄4300--4386
        If Define.Connect_ConType = Define.ConType.HGM8150 Then
            ' The 87-word block at 4300 is read only for HGM8150, and WriteConfig writes that
            ' block only for HGM8150.
            If ReadWriteData(Define.ModAddr, 3, 4300, 87, 0) = False Then
                Exit Function
            End If
            Frm_Main.ProgressBar1.Value = 95
        End If

        '44行2列，读过超速保护,过频保护和欠频保护
        If ReadWriteData(Define.ModAddr, 3, 4500, 8, 0) = False Then
            Exit Function
        End If
        Frm_Main.ProgressBar1.Value = 97

        '45行2列，读公司校准
        If ReadWriteData(Define.ModAddr, 3, Mod_ComProtocol.CompanyJZAddr, 1, 0) = False Then  '定义公司校准部分的地址
            Exit Function
        End If


        Frm_Main.ProgressBar1.Value = 99

        suc = True

        Return suc

    End Function
    '写配置
    Public Function WriteConfig() As Boolean
        ' Writes back, one register at a time, each of configuration words 0-766 whose device copy
        ' in ModConfig differs from the wanted value in IndataConfig, then the sensor words for
        ' 8110A/8120A. Returns True only if it gets to the end. A busy link, a cancelled retry, a
        ' failed sensor write or an exception returns False.
        Try

            Dim i As Integer
            Dim writeaddr As UInt16
            Dim Flag_WriteSync As Boolean = False
            Dim suc As Boolean = False

            If Define.Com_Hold Then '通讯正忙，返回
                Exit Function
            End If

            '把参数循环写入控制器


            For i = 0 To 766
                ' A True Flag_WriteSync means the word at this index is skipped; the flag is reset
                ' for every index.
                Flag_WriteSync = False

                If Define.ModConfig(i) <> Define.IndataConfig(i) Then

                    ' Progress runs from 100-RemainBarValue up to 97. For example, with
                    ' RemainBarValue 95, index 0 shows 5 and index 766 shows 766*92\759+5 = 97.
                    Frm_Main.ProgressBar1.Value = (i * (Define.RemainBarValue - 3)) \ 759 + 100 - Define.RemainBarValue
                    ' Index ranges follow the block order of ReadConfig, and each block's first
                    ' index maps to its base address. For example, index 30 falls in 27-39 and
                    ' becomes 1100+3 = 1103.
                    If i < 27 Then '保存和打开显示同步
                        writeaddr = 1000 + i
                    End If
                    If i >= 27 And i < 40 Then
                        writeaddr = 1100 + i - 27 '1100
                    End If
                    If i >= 40 And i < 85 Then
                        writeaddr = 1200 + i - 40 '1200
                    End If
                    If i >= 85 And i < 124 Then
                        writeaddr = 1300 + i - 85
                        '1300
                    End If
                    If i >= 124 And i < 158 Then
                        writeaddr = 1400 + i - 124
                        '1400
                    End If
                    If i >= 158 And i < 165 Then
                        writeaddr = 1500 + i - 158
                        '1500
                    End If
                    If i >= 165 And i < 176 Then
                        writeaddr = 1600 + i - 165
                        '1600
                    End If
                    If i >= 176 And i < 194 Then
                        writeaddr = 1900 + i - 176
                        '1900
                    End If
                    If i >= 194 And i < 421 Then
                        writeaddr = 2000 + i - 194
                        '2000
                    End If
                    If i >= 421 And i < 556 Then
                        writeaddr = 2500 + i - 421 '2500
                    End If
                    If i >= 556 And i < 642 Then
                        writeaddr = 3000 + i - 556
                        '3000
                    End If
                    If i >= 642 And i < 652 Then
                        ' &HFA0, &H1004 and &H1068 are 4000, 4100 and 4200 in decimal.
                        writeaddr = &HFA0 + i - 642
                        '4000
                    End If
                    If i >= 652 And i < 662 Then
                        writeaddr = &H1004 + i - 652
                        '4100
                    End If
                    If i >= 662 And i < 672 Then
                        writeaddr = &H1068 + i - 662
                        '4200
                    End If
                    If i >= 672 And i < 759 Then
                        ' The 4300 block (indices 672-758) is written only for HGM8150. While
                        ' WriteSync is False, the listed offsets within it, such as 4305 and 4307,
                        ' are left out too. Other models skip the whole block.
                        If Define.Connect_ConType = Define.ConType.HGM8150 Then
                            writeaddr = 4300 + i - 672
                            '4300
                            If Define.WriteSync = False Then '写入不同步
                                Select Case writeaddr - 4300
                                    Case 5 'AMF 0
                                        Flag_WriteSync = True
                                    Case 7 '电网频率0
                                        Flag_WriteSync = True
                                    Case 8
                                        Flag_WriteSync = True
                                    Case 10 '发动机水温
                                        Flag_WriteSync = True
                                    Case 11
                                        Flag_WriteSync = True
                                    Case 12
                                        Flag_WriteSync = True
                                    Case 13
                                        Flag_WriteSync = True
                                    Case 15 '模拟量设定
                                        Flag_WriteSync = True
                                    Case 16
                                        Flag_WriteSync = True
                                    Case 18
                                        Flag_WriteSync = True
                                    Case 19
                                        Flag_WriteSync = True
                                    Case 20
                                        Flag_WriteSync = True
                                    Case 21 'AOut1
                                        Flag_WriteSync = True
                                    Case 22
                                        Flag_WriteSync = True
                                    Case 23
                                        Flag_WriteSync = True
                                    Case 24
                                        Flag_WriteSync = True
                                    Case 25 ''AOut2
                                        Flag_WriteSync = True
                                    Case 26
                                        Flag_WriteSync = True
                                    Case 27
                                        Flag_WriteSync = True
                                    Case 28
                                        Flag_WriteSync = True
                                    Case 29 ''AOut3
                                        Flag_WriteSync = True
                                    Case 30
                                        Flag_WriteSync = True
                                    Case 31
                                        Flag_WriteSync = True
                                    Case 32
                                        Flag_WriteSync = True
                                    Case 33 ''AOut4
                                        Flag_WriteSync = True
                                    Case 34
                                        Flag_WriteSync = True
                                    Case 35
                                        Flag_WriteSync = True
                                    Case 36
                                        Flag_WriteSync = True
                                    Case 37
                                        Flag_WriteSync = True
                                    Case 40 '模拟量3
                                        Flag_WriteSync = True
                                    Case 51 '模拟量4
                                        Flag_WriteSync = True
                                    Case 52 '模拟量5
                                        Flag_WriteSync = True
                                    Case 53 '模拟量6
                                        Flag_WriteSync = True
                                    Case 54 '模拟量7
                                        Flag_WriteSync = True
                                    Case 59 '模拟量8
                                        Flag_WriteSync = True
                                    Case 60 '模拟量9
                                        Flag_WriteSync = True
                                End Select
                            End If
                        Else
                            '其他M屏
                            Flag_WriteSync = True
                        End If
                    End If
                    If i >= 759 And i < 767 Then
                        writeaddr = 4500 + i - 759
                        '4500
                    End If
                    If i >= 767 And i < 768 Then
                        writeaddr = Mod_ComProtocol.CompanyJZAddr + i - 767
                    End If

                    ' For the 8110/8120 models, these words are not written however they differ:
                    ' index 26 (1026), 78-84 (1238-1244), 143-157 (1419-1433), 511-555 (2590-2634)
                    ' and 568-573 (3012-3017).
                    If Define.ControlType = Define.ConType.HGM8110A Or Define.ControlType = Define.ConType.HGM8120A Or Define.ControlType = Define.ConType.HGM8110B Or Define.ControlType = Define.ConType.HGM8120B Then
                        Select Case i
                            Case 26 ''额定频率
                                Flag_WriteSync = True
                            Case 78 To 84 ''J1939
                                Flag_WriteSync = True
                            Case 143 To 157
                                Flag_WriteSync = True
                            Case 511 To 555 '同步
                                Flag_WriteSync = True
                            Case 568 To 573
                                Flag_WriteSync = True
                        End Select
                    End If


                    If Flag_WriteSync = False Then
                        ' Function 6 writes the single word to slave address 0, not ModAddr.
                        If ReadWriteData(0, 6, writeaddr, Define.IndataConfig(i), 0) = False Then
                            If MsgBox(Info(ParaSet.info_Text.写入数据失败), MsgBoxStyle.RetryCancel + MsgBoxStyle.Exclamation) = MsgBoxResult.Retry Then
                                ' Retry steps i back by one, so Next lands on the same index and
                                ' the same word is written again. Cancel leaves the function with
                                ' False.
                                i -= 1
                            Else
                                Exit Function
                            End If

                        End If
                    End If
                End If
            Next

            '写传感器自定义参数
            If Define.Connect_ConType = Define.ConType.HGM8110A Or Define.Connect_ConType = Define.ConType.HGM8120A Then
                For i = 0 To 99
                    If Define.Indataconfig_SensorWord(i) <> Define.Modconfig_SensorWord(i) Then
                        ' Sensor words for 8110A and 8120A go to 25000 + i. A failed write here
                        ' ends the write and returns False.
                        If ReadWriteData(0, 6, 25000 + i, Define.Indataconfig_SensorWord(i), 0) = False Then
                            Exit Function
                        End If
                    End If
                Next
            End If

            ' Reaching here means every differing word was either written or skipped by the rules
            ' above.
            Frm_Main.ProgressBar1.Value = 99
            suc = True
            Return suc
        Catch ex As Exception
            ' Any exception hides the bar and falls out of the function, which then returns False.
            Frm_Main.ProgressBar1.Visible = False
        End Try
    End Function

End Module
