' Shows the live state of a mains and generator controller and turns operator clicks into pending
' remote commands. TmrDisplay_Tick does the refresh: when either communication error flag is set
' it lays out the screen for the configured model and blanks every reading, and otherwise it lays
' out the screen for the connected model and fills dates, modes, voltages, frequency, power,
' current and indicator images from RealTimeData and BitDataN. The two click handlers never talk
' to the device themselves. They leave a command in shared fields such as ComCmd,
' RemoteContorlFlag, WorkNum and CompanyJZ_F_Addr/Data. The tick rewrites the F1/F2 menu checks
' from F1_GN and F2_GN, so a check set by a click stays only if those values agree.
Partial Public Class Monitor
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' WithEvents is what allows the Handles clauses below to attach Button9, Button10 and Button13
    ''' to Button18 to one shared click handler; the tick also rewrites these controls' text, images
    ''' and visibility.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label

    '***********************************************
    '*函数名称：上位机画面数据更新                    *
    '*功能: 显示数据更新                             *
    '*日期:2011-07-12                                *
    '*修改日志:                                      *
    '***********************************************
    Private Sub TmrDisplay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick
        Dim ll As Byte
        Dim i As Byte
        ' The refresh runs only while Timer_Num is 1; on any other value the tick returns before
        ' InputOutput is called, so nothing on the screen changes.
        If Timer_Num <> 1 Then
            Exit Sub
        End If

        ll = 0
        ' InputOutput is called on every active tick, before the error check, so it runs whether
        ' or not the link is reported good.
        InputOutput()

        i = 0
        ' Either error flag sends the tick into the blank-display branch, which builds the layout
        ' from ControlType. The connected branch below uses Connect_ConType instead, so the two
        ' branches can show different layouts if those values differ.
        If ComData_Err = True Or Com_Err = True Then
            ' The 8110A/8120A/8110B/8120B models hide the third row of indicators and the extra
            ' switch controls. Of these, only the 8120 types keep Button18 and the Label6/Label10
            ' rows; for the 8110 types Label4 and Label18 move up to Top 34 to fill the gap.
            If ControlType = ConType.HGM8110A Or ControlType = ConType.HGM8120A Or ControlType = ConType.HGM8110B Or ControlType = ConType.HGM8120B Then
                Label39.Visible = False : PictureBox2.Visible = False
                Label40.Visible = False : PictureBox3.Visible = False
                Label41.Visible = False : PictureBox4.Visible = False
                Label81.Visible = False : Button7.Visible = False
                Label80.Visible = False : Button8.Visible = False
                Button15.Visible = False
                Button18.Text = "手动试机"
                If ControlType = ConType.HGM8110A Or ControlType = ConType.HGM8110B Then
                    Button18.Visible = False
                    Label4.Top = 34 : Label18.Top = 34
                    Label6.Visible = False : Label10.Visible = False
                Else
                    Button18.Visible = True
                    Label4.Top = 46 : Label18.Top = 46
                    Label6.Visible = True : Label10.Visible = True
                End If
                ' Only the B models use Button9 and Button10 as transfer buttons, at font size 12
                ' with their own LED boxes. An 8110B still hides Button9, leaving only Button10
                ' and PictureBox6.
                If ControlType = ConType.HGM8110B Or ControlType = ConType.HGM8120B Then

                    Button9.Font = New Font(Button9.Font.Name, 12, FontStyle.Bold)
                    Button10.Font = Button9.Font
                    Button9.Text = "市电C/O"
                    Button10.Text = "发电C/O"
                    If ControlType = ConType.HGM8110B Then
                        Button9.Visible = False : PictureBox5.Visible = False
                    Else
                        Button9.Visible = True : PictureBox5.Visible = True
                    End If
                    Button10.Visible = True : PictureBox6.Visible = True
                Else
                    Button9.Visible = False : Button10.Visible = False
                    PictureBox5.Visible = False : PictureBox6.Visible = False
                End If
            Else
                Label39.Visible = True : PictureBox2.Visible = True
                Label40.Visible = True : PictureBox3.Visible = True
                Label41.Visible = True : PictureBox4.Visible = True
                Label81.Visible = True : Button7.Visible = True
                Label80.Visible = True : Button8.Visible = True
                Button9.Visible = True : Button10.Visible = True
                Button15.Visible = True
                Button18.Visible = True : Button18.Text = "分闸"

                ' On the other models Button9/Button10 go back to the F1/F2 captions at size 18
                ' and their LED boxes are hidden. Button10 shares the same Font object as Button9
                ' rather than getting its own.
                Button9.Font = New Font(Button9.Font.Name, 18, FontStyle.Bold)
                Button10.Font = Button9.Font
                Button9.Text = "F1" : Button10.Text = "F2"
                PictureBox5.Visible = False : PictureBox6.Visible = False
                ' On an 8130 the mains row depends on IndataConfig(26). When it is 1, Label6 is
                ' shown at Top 46 but Label10 stays hidden. Any other value hides both and moves
                ' Label4/Label18 up to 34.
                If ControlType = ConType.HGM8130 Then
                    If IndataConfig(26) = 1 Then
                        Label4.Top = 46 : Label18.Top = 46
                        Label6.Visible = True : Label10.Visible = False
                    Else
                        Label4.Top = 34 : Label18.Top = 34
                        Label6.Visible = False : Label10.Visible = False
                    End If
                Else
                    Label4.Top = 46 : Label18.Top = 46
                    Label6.Visible = True : Label10.Visible = True
                End If
            End If
            ' Placeholder text replaces the clock, and every LED is set to the unlit image, so
            ' stale readings are not left on screen while the link is down.
            Label14.Text = "XX-XX-XX" : Label12.Text = "XX:XX:XX"

            PictureBox7.Image = My.Resources.ULight : PictureBox22.Image = My.Resources.ULight
            PictureBox23.Image = My.Resources.ULight : PictureBox25.Image = My.Resources.ULight
            PictureBox5.Image = My.Resources.ULight : PictureBox6.Image = My.Resources.ULight

            ' Val turns a non-numeric InitValue(1) into 0, so only a value of exactly 1 selects
            ' the English captions. Any other value gives the Chinese captions, with Label6 and
            ' Label10 also passed through ChangeText.
            If Val(InitValue(1)) = 1 Then
                Label6.Text = "Mains Status"
                Label4.Text = "Gens Status"
                Label10.Text = "Mains Breaker Closed Status"
                Label18.Text = "Gens Breaker Closed Status"
            Else
                Label6.Text = "市电状态" : ChangeText(Label6)
                Label4.Text = "发电状态"
                Label10.Text = "市电合闸状态" : ChangeText(Label10)
                Label18.Text = "发电合闸状态"
            End If
            Label34.Text = "- - -" : Label31.Text = "- - -"
            Label33.Text = "- - -" : Label32.Text = "- - -"
            Label27.Text = "- - -" : Label28.Text = "- - -"

            Label38.Text = "F1报警静音状态"
            Label37.Text = "F2战斗状态"
            ' All switch indicators and buttons show the open-switch image. PictureBox13 gets the
            ' same image that the connected branch uses when bit 0 of word 35 is set.
            PictureBox1.Image = My.Resources.开关_断 : PictureBox12.Image = My.Resources.开关_断 : PictureBox11.Image = My.Resources.开关_断
            PictureBox8.Image = My.Resources.开关_断 : PictureBox10.Image = My.Resources.开关_断 : PictureBox9.Image = My.Resources.开关_断

            Button1.BackgroundImage = My.Resources.开关_断 : Button2.BackgroundImage = My.Resources.开关_断
            Button3.BackgroundImage = My.Resources.开关_断 : Button4.BackgroundImage = My.Resources.开关_断
            Button5.BackgroundImage = My.Resources.开关_断 : Button6.BackgroundImage = My.Resources.开关_断
            Button7.BackgroundImage = My.Resources.开关_断 : Button8.BackgroundImage = My.Resources.开关_断

            PictureBox24.Image = My.Resources.开关_断 : PictureBox36.Image = My.Resources.开关_断
            PictureBox13.Image = My.Resources.急停_合
        Else
            ' The connected branch repeats the layout rules above, keyed on Connect_ConType, so
            ' visibility, fonts and captions follow the model actually attached.
            If Connect_ConType = ConType.HGM8110A Or Connect_ConType = ConType.HGM8120A Or Connect_ConType = ConType.HGM8110B Or Connect_ConType = ConType.HGM8120B Then
                Label39.Visible = False : PictureBox2.Visible = False
                Label40.Visible = False : PictureBox3.Visible = False
                Label41.Visible = False : PictureBox4.Visible = False
                Label81.Visible = False : Button7.Visible = False
                Label80.Visible = False : Button8.Visible = False
                Button15.Visible = False

                Button18.Text = "手动试机"

                If Connect_ConType = ConType.HGM8110A Or Connect_ConType = ConType.HGM8110B Then
                    Button18.Visible = False : Label4.Top = 34 : Label18.Top = 34
                    Label6.Visible = False : Label10.Visible = False
                Else
                    Button18.Visible = True : Label4.Top = 46 : Label18.Top = 46
                    Label6.Visible = True : Label10.Visible = True
                End If
                If Connect_ConType = ConType.HGM8110B Or Connect_ConType = ConType.HGM8120B Then
                    Button9.Font = New Font(Button9.Font.Name, 12, FontStyle.Bold)
                    Button10.Font = Button9.Font
                    Button9.Text = "市电C/O"
                    Button10.Text = "发电C/O"
                    If Connect_ConType = ConType.HGM8110B Then
                        Button9.Visible = False : PictureBox5.Visible = False
                    Else
                        Button9.Visible = True : PictureBox5.Visible = True
                    End If
                    Button10.Visible = True : PictureBox6.Visible = True
                Else
                    Button9.Visible = False : Button10.Visible = False
                    PictureBox5.Visible = False : PictureBox6.Visible = False
                End If
            Else
                Label39.Visible = True : PictureBox2.Visible = True
                Label40.Visible = True : PictureBox3.Visible = True
                Label41.Visible = True : PictureBox4.Visible = True
                Label81.Visible = True : Button7.Visible = True
                Label80.Visible = True : Button8.Visible = True
                Button9.Visible = True : Button10.Visible = True
                Button15.Visible = True
                Button18.Visible = True : Button18.Text = "分闸"

                Button9.Font = New Font(Button9.Font.Name, 18, FontStyle.Bold)
                Button10.Font = Button9.Font
                Button9.Text = "F1" : Button10.Text = "F2"

                PictureBox5.Visible = False : PictureBox6.Visible = False
                If Connect_ConType = ConType.HGM8130 Then
                    If IndataConfig(26) = 1 Then
                        Label4.Top = 46 : Label18.Top = 46
                        Label6.Visible = True : Label10.Visible = False
                    Else
                        Label4.Top = 34 : Label18.Top = 34
                        Label6.Visible = False : Label10.Visible = False
                    End If
                Else
                    Label4.Top = 46 : Label18.Top = 46
                    Label6.Visible = True : Label10.Visible = True
                End If
            End If
            'HGM8110系列中民用系列没有时钟芯片，无法获取时间
            Label14.Text = "20" & Format(RealTimeData(177), "00-") & Format(RealTimeData(178), "00-") & Format(RealTimeData(179), "00")
            ' Each Format pattern pads to two digits and appends its separator, so 5, 7, 9 become
            ' 05:07:09. The date line above works the same way, with 20 put in front of the
            ' two-digit year.
            Label12.Text = Format(RealTimeData(181), "00:") & Format(RealTimeData(182), "00:") & Format(RealTimeData(183), "00")

            ' The four LED boxes each follow a single status bit. PictureBox22 reads bit 3 of word
            ' 43, the same bit that later drives PictureBox6 and Label18.
            If BitDataN(0, 0) = True Then
                PictureBox7.Image = My.Resources.LED亮
            Else
                PictureBox7.Image = My.Resources.ULight
            End If
            If BitDataN(43, 3) = True Then
                PictureBox22.Image = My.Resources.LED亮
            Else
                PictureBox22.Image = My.Resources.ULight
            End If
            If BitDataN(0, 10) = True Then
                PictureBox23.Image = My.Resources.LED亮
            Else
                PictureBox23.Image = My.Resources.ULight
            End If

            If BitDataN(0, 9) = True Then
                PictureBox25.Image = My.Resources.LED亮
            Else
                PictureBox25.Image = My.Resources.ULight
            End If
            ' The mode text is picked by priority: bit 11, then 9, then 10, then 8. If none of
            ' these bits is set, Label9 keeps whatever text it had from the previous tick.
            If BitDataN(0, 11) = True Then
                Label9.Text = "系统在<停机>模式"
            ElseIf BitDataN(0, 9) = True Then
                Label9.Text = "系统在<自动>模式"
            ElseIf BitDataN(0, 10) = True Then
                Label9.Text = "系统在<手动>模式"
            ElseIf BitDataN(0, 8) = True Then
                Label9.Text = "系统在<手动试机>模式"
            End If
            ' The normal mains text needs bit 0 of word 43 set and bit 0 of word 44 clear. Bit 7
            ' of word 44 takes precedence over the per-bit scan below.
            If BitDataN(43, 0) = True And BitDataN(44, 0) = False Then
                '市电正常
                Label6.Text = GetActionName(672) : ChangeText(Label6)
            Else
                If BitDataN(44, 7) = True Then
                    Label6.Text = "无市电"
                Else
                    ' The first set bit from 1 to 15 of word 44 is named through JianKong45. Each
                    ' clear bit before it writes the text for 688, so if no bit is set the label
                    ' ends with that text. Bit 0 is not checked here.
                    For ll = 1 To 15
                        If BitDataN(44, ll) = True Then
                            ' The label shows the JianKong45 member whose numeric value equals the
                            ' bit index ll. Enum.GetName returns Nothing when no member has that
                            ' value.
                            Label6.Text = System.Enum.GetName(GetType(JianKong45), CType(ll, JianKong45))
                            Exit For
                        Else
                            Label6.Text = GetActionName(688)
                        End If
                    Next
                End If
                ChangeText(Label6)
            End If
            If BitDataN(43, 2) = True Then
                '发电正常
                Label4.Text = GetActionName(674)
            Else
                Label4.Text = "发电异常"
            End If

            ' GensACSystem picks both the panels and the averaging. Case 0 averages three readings
            ' per panel; for example 230, 231 and 232 format as 231V. Case 2 averages only
            ' readings 30 and 31 and shows reading 27 alone. Values outside 0 to 3 leave panels
            ' and labels unchanged.
            Select Case GensACSystem
                Case 0
                    Panel6.Visible = True : Panel5.Visible = True
                    Label34.Text = Format((RealTimeData(30) + RealTimeData(31) + RealTimeData(32)) / 3, "0") & "V"
                    Label31.Text = Format((RealTimeData(27) + RealTimeData(28) + RealTimeData(29)) / 3, "0") & "V"
                Case 1 '单相2线
                    Panel6.Visible = False : Panel5.Visible = True
                    Label31.Text = Format((RealTimeData(27) + RealTimeData(28) + RealTimeData(29)) / 3, "0") & "V"
                Case 2 '3相3线
                    Panel6.Visible = True : Panel5.Visible = True
                    Label34.Text = Format((RealTimeData(30) + RealTimeData(31)) / 2, "0") & "V"
                    Label31.Text = Format(RealTimeData(27), "0") & "V"
                Case 3 '单相3线
                    Panel6.Visible = True : Panel5.Visible = False
                    Label34.Text = Format(RealTimeData(30), "0") & "V"
            End Select
            ' The scale depends on the model. For 8110/8120 types a raw frequency of 500 shows as
            ' 50.0Hz and Label28 divides by 100; for other models 5000 shows as 50.00Hz and
            ' Label28 divides by 1000. Both use the value returned by Cint16.
            If Connect_ConType = ConType.HGM8110A Or Connect_ConType = ConType.HGM8120A Or Connect_ConType = ConType.HGM8110B Or Connect_ConType = ConType.HGM8120B Then
                Label33.Text = Format(RealTimeData(36) / 10, "0.0") & "Hz"
                Label28.Text = Format(Cint16(RealTimeData(82)) / 100, "0.00")
            Else
                Label33.Text = Format(RealTimeData(36) / 100, "0.00") & "Hz"
                Label28.Text = Format(Cint16(RealTimeData(82)) / 1000, "0.000")
            End If
            ' Reading 62 is the high 16 bits and 61 the low 16 bits, read in tenths. For example,
            ' 1 and 500 give 65536 + 500 = 66036, which shows as 6603.6kW.
            Label32.Text = Format(((CInt(RealTimeData(62)) << 16) + RealTimeData(61)) / 10, "0.0") & "kW"
            ' Dividing the sum of three readings by 30 averages them and scales tenths to amps.
            ' For example, 100 + 110 + 120 = 330, and 330 / 30 gives 11.0A.
            Label27.Text = Format((RealTimeData(47) + RealTimeData(48) + RealTimeData(49)) / 30, "0.0") & "A"
            ' F1_GN chooses which pair of captions Label38 uses, with 0 giving the alarm-mute pair
            ' and any other value giving the alternative pair. Bit 12 of word 0 then selects the
            ' on or off text within that pair. F2 below does the same with F2_GN and bit 13.
            If F1_GN = 0 Then
                If BitDataN(0, 12) = True Then
                    Label38.Text = "报警静音(F1有效)"
                Else
                    Label38.Text = "报警不静音(F1无效)"
                End If
            Else
                If BitDataN(0, 12) = True Then
                    Label38.Text = "战斗状态(F1有效)"
                Else
                    Label38.Text = "部署状态(F1无效)"
                End If
            End If
            If F2_GN = 0 Then
                If BitDataN(0, 13) = True Then
                    Label37.Text = "报警静音(F2有效)"
                Else
                    Label37.Text = "报警不静音(F2无效)"
                End If
            Else
                If BitDataN(0, 13) = True Then
                    Label37.Text = "战斗状态(F2有效)"
                Else
                    Label37.Text = "部署状态(F2无效)"
                End If
            End If
            ' The Button9/Button10 LED boxes are refreshed only on B models, the only models where
            ' they are made visible.
            If Connect_ConType = ConType.HGM8110B Or Connect_ConType = ConType.HGM8120B Then
                If BitDataN(43, 1) = True Then
                    PictureBox5.Image = My.Resources.LED亮
                Else
                    PictureBox5.Image = My.Resources.ULight
                End If
                If BitDataN(43, 3) = True Then
                    PictureBox6.Image = My.Resources.LED亮
                Else
                    PictureBox6.Image = My.Resources.ULight
                End If
            End If
            ' Label10 follows the same bit as PictureBox5 and Label18 follows the same bit as
            ' PictureBox6, so each caption and its LED agree on the same tick.
            If BitDataN(43, 1) = True Then
                Label10.Text = GetActionName(673) : ChangeText(Label10)
            Else
                Label10.Text = "市电分闸" : ChangeText(Label10)
            End If
            If BitDataN(43, 3) = True Then
                Label18.Text = GetActionName(675)
            Else
                Label18.Text = "发电分闸"
            End If

            ' Word 35 bits 1 to 9 are passed to DigitalDisplayN, one per picture box. Bit 0 of
            ' word 35 is not passed here and is handled separately for PictureBox13 below.
            DigitalDisplayN(PictureBox1, 35, 1)
            DigitalDisplayN(PictureBox12, 35, 2)
            DigitalDisplayN(PictureBox11, 35, 3)
            DigitalDisplayN(PictureBox8, 35, 4)
            DigitalDisplayN(PictureBox10, 35, 5)
            DigitalDisplayN(PictureBox9, 35, 6)
            DigitalDisplayN(PictureBox2, 35, 7)
            DigitalDisplayN(PictureBox3, 35, 8)
            DigitalDisplayN(PictureBox4, 35, 9)

            ' Word 37 bits 2 to 9 go to the eight buttons through LedDisplayN0, and bits 0 and 1
            ' go to the two picture boxes through LedDisplayN1.
            LedDisplayN0(Button1, 37, 2)
            LedDisplayN0(Button2, 37, 3)
            LedDisplayN0(Button3, 37, 4)
            LedDisplayN0(Button4, 37, 5)
            LedDisplayN0(Button5, 37, 6)
            LedDisplayN0(Button6, 37, 7)
            LedDisplayN0(Button7, 37, 8)
            LedDisplayN0(Button8, 37, 9)

            LedDisplayN1(PictureBox24, 37, 0)
            LedDisplayN1(PictureBox36, 37, 1)
            If BitDataN(35, 0) = True Then
                PictureBox13.Image = My.Resources.急停_合
            Else
                PictureBox13.Image = My.Resources.急停_断
            End If
            ' The menu checks are restored from F1_GN and F2_GN on every connected tick. A check
            ' changed by F1_0_Click lasts only if those values end up matching it.
            If F1_GN = 0 Then
                F1_0.Checked = True : F1_1.Checked = False
            Else
                F1_0.Checked = False : F1_1.Checked = True
            End If
            If F2_GN = 0 Then
                F2_0.Checked = True : F2_1.Checked = False
            Else
                F2_0.Checked = False : F2_1.Checked = True
            End If
        End If
    End Sub
    '***********************************************
    '*函数名称：复位按钮设置                          *
    '*功能: 报警复位、故障复位、手动暂停、手动继续    *
    '*      延时暂停冷却、标准输出寄存器状态设置      *
    '*日期:2011-07-13                                *
    '*修改日志:                                      *
    '***********************************************
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                             Handles Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button9.Click, Button10.Click

        ' One handler serves eight buttons and picks the command by the sender's Name string, so
        ' renaming a button makes its click fall through the Select without setting a command.
        Dim Ctl As Button
        Ctl = CType(sender, Button)
        ' Each case puts a command code in ComCmd.RemoteControl and raises RemoteContorlFlag. Some
        ' codes are shared: Button15 and a B-model Button9 both send 5, and Button18 on other
        ' models and a B-model Button10 both send 6.
        Select Case Ctl.Name
            Case "Button13" '报警复位按钮
                ComCmd.RemoteControl = 0
                RemoteContorlFlag = 1
            Case "Button14" '故障复位按钮
                ComCmd.RemoteControl = 4
                RemoteContorlFlag = 1
            Case "Button15" '手动暂停冷却按钮
                ComCmd.RemoteControl = 5
                RemoteContorlFlag = 1
            Case "Button16" '手动按钮
                ComCmd.RemoteControl = 1
                RemoteContorlFlag = 1
            Case "Button17" '自动按钮
                ComCmd.RemoteControl = 3
                RemoteContorlFlag = 1
            Case "Button18"
                ' The same Button18 sends 2 on 8110/8120 models and 6 on other models, matching
                ' the two captions the tick gives it.
                If Connect_ConType = ConType.HGM8110A Or Connect_ConType = ConType.HGM8120A Or Connect_ConType = ConType.HGM8110B Or Connect_ConType = ConType.HGM8120B Then
                    ComCmd.RemoteControl = 2
                Else
                    ComCmd.RemoteControl = 6
                End If
                RemoteContorlFlag = 1
            Case "Button9" '标准输出寄存器1
                ' Only B models use the transfer codes 5 and 6. On all other models these buttons
                ' send 13 and 14, matching the F1/F2 captions.
                If Connect_ConType = ConType.HGM8110B Or Connect_ConType = ConType.HGM8120B Then
                    ComCmd.RemoteControl = 5
                Else
                    ComCmd.RemoteControl = 13
                End If
                RemoteContorlFlag = 1
            Case "Button10" '标准输出寄存器2
                If Connect_ConType = ConType.HGM8110B Or Connect_ConType = ConType.HGM8120B Then
                    ComCmd.RemoteControl = 6
                Else
                    ComCmd.RemoteControl = 14
                End If
                RemoteContorlFlag = 1
        End Select
        ' WorkNum is set to 3 after every click routed here, including one whose name matches no
        ' case.
        WorkNum = 3
    End Sub
    '***********************************************
    '*函数名称：F1/F2设置                             *
    '*功能: 根据F1/F2设置状态显示并设置通信用户寄存器*
    '*日期:2011-08-01                                *
    '*修改日志:                                      *
    '***********************************************
    Private Sub F1_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F1_0.Click, F1_1.Click, F2_0.Click, F2_1.Click
        ' While either communication error flag is set, the click returns before changing the menu
        ' checks or queuing a write.
        If Com_Err = True Or ComData_Err = True Then
            Exit Sub
        End If
        Dim Ctl As ToolStripMenuItem

        ' Four menu items share this handler and are told apart by Name. Each case sets the pair
        ' of checks, sets WorkNum to 9, raises ComCmd.WCompanyJZ and loads an address and value.
        Ctl = CType(sender, ToolStripMenuItem)
        Select Case Ctl.Name
            Case "F1_0"
                F1_0.Checked = True : F1_1.Checked = False
                WorkNum = 9 : ComCmd.WCompanyJZ = True
                ' F1 uses address 9057 and F2 uses 9058. The item ending in _0 writes 0 and the
                ' item ending in _1 writes 1.
                CompanyJZ_F_Addr = 9057
                CompanyJZ_F_Data = 0
            Case "F1_1"
                F1_0.Checked = False : F1_1.Checked = True
                WorkNum = 9 : ComCmd.WCompanyJZ = True
                CompanyJZ_F_Addr = 9057
                CompanyJZ_F_Data = 1
            Case "F2_0"
                F2_0.Checked = True : F2_1.Checked = False
                WorkNum = 9 : ComCmd.WCompanyJZ = True
                CompanyJZ_F_Addr = 9058
                CompanyJZ_F_Data = 0
            Case "F2_1"
                F2_0.Checked = False : F2_1.Checked = True
                WorkNum = 9 : ComCmd.WCompanyJZ = True
                CompanyJZ_F_Addr = 9058
                CompanyJZ_F_Data = 1
        End Select
    End Sub
End Class
