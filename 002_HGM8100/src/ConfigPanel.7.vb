' Event handlers that copy operator edits from this panel's controls into the IndataConfig
' parameter array, each at a fixed slot, and load stored values back into the controls. Every
' handler returns early while LoadReady is False, so loading code can set controls without writing
' them back. Paired NumericUpDown and TrackBar controls are matched by parsing the number out of
' the control's Name. A box change only moves its TrackBar, and the TrackBar handler stores the
' value, mirrors it to the box and rebuilds labels showing derived r/min, Hz or V. ReadValueEngine
' and TabControl16_Click run the other way, and three checkboxes share one combination code in
' slot 74 through selectCheck and startIndex.
Partial Public Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    '发电机
    '逆序
    Private Sub ComboBox120_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox120.SelectedIndexChanged
        ' Each handler in this file starts with this guard, so while LoadReady is False, values
        ' set on controls by loading code are not written back into IndataConfig.
        If LoadReady = False Then Return
        ' Stores the number parsed from the item's text rather than its position; Val reads only
        ' leading digits, so an item text with no leading number stores 0.
        IndataConfig(181) = Val(ComboBox120.Text)
    End Sub

    '缺相
    Private Sub ComboBox121_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox121.SelectedIndexChanged
        If LoadReady = False Then Return
        IndataConfig(182) = Val(ComboBox121.Text)

    End Sub

    '输出过流
    Private Sub ComboBox119_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox119.SelectedIndexChanged
        If LoadReady = False Then Return
        ' ComboBox118 decides what this list means. At 0 the number in its text goes to slot 179,
        ' at 1 its position goes to slot 180, and at 2 the list and its label are hidden and
        ' nothing is stored.
        Select Case ComboBox118.SelectedIndex
            Case 0
                IndataConfig(179) = Val(ComboBox119.Text)
            Case 1
                IndataConfig(180) = ComboBox119.SelectedIndex

            Case 2
                Label713.Visible = False
                ComboBox119.Visible = False
        End Select
    End Sub

    '输出过功率
    Private Sub ComboBox123_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox123.SelectedIndexChanged
        If LoadReady = False Then Return
        ' Same scheme as the overcurrent list, driven by ComboBox122: text number to slot 189,
        ' position to slot 190, or hide Label722 and the list when ComboBox122 is at 2.
        Select Case ComboBox122.SelectedIndex
            Case 0
                IndataConfig(189) = Val(ComboBox123.Text)
            Case 1
                IndataConfig(190) = ComboBox123.SelectedIndex

            Case 2
                Label722.Visible = False
                ComboBox123.Visible = False
        End Select
    End Sub

    'A相,分相 过载
    Private Sub ComboBox124_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox124.SelectedIndexChanged
        If LoadReady = False Then Return
        IndataConfig(191) = Val(ComboBox124.Text)

    End Sub

    'B相
    Private Sub ComboBox125_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox125.SelectedIndexChanged
        If LoadReady = False Then Return
        IndataConfig(192) = Val(ComboBox125.Text)

    End Sub

    ' C相
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If LoadReady = False Then Return
        ' This list stores its position, unlike the phase lists above, which store the number
        ' parsed from their text.
        IndataConfig(85) = ComboBox4.SelectedIndex
    End Sub

    '输出过载使能
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        If LoadReady = False Then Return
        IndataConfig(86) = Val(ComboBox5.Text)

    End Sub

    '计量功率使能
    Private Sub CheckBox21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged, CheckBox20.CheckedChanged, CheckBox21.CheckedChanged

        If LoadReady = False Then Return
        ' One handler serves three boxes; the sender's Name picks the slot, and each box stores 1
        ' when checked and 0 otherwise.
        Dim ctl As CheckBox = sender
        Select Case ctl.Name
            Case "CheckBox19" '总有功 
                IndataConfig(122) = IIf(ctl.Checked = True, 1, 0)
            Case "CheckBox20" '总无功
                IndataConfig(123) = IIf(ctl.Checked = True, 1, 0)
            Case "CheckBox21" '功率电能使能
                ' Panel15 is editable only while this enable box is ticked.
                Panel15.Enabled = CheckBox21.Checked
                IndataConfig(91) = IIf(ctl.Checked = True, 1, 0)
        End Select
    End Sub

    '低功率卸载
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        If LoadReady = False Then Return
        IndataConfig(129) = ComboBox6.SelectedIndex

    End Sub

    '过载，过速、低速、延时方式
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged

        If LoadReady = False Then Return
        ' Index 0 is a fixed delay of 0–3600 s read from slot 131 and shown through DisTime. Index
        ' 1 is a multiplier of 1–36 read from slot 132 and shown as a bare number. Limits are
        ' changed before Value is assigned because TrackBar rejects a Value outside
        ' Minimum–Maximum.
        If ComboBox7.SelectedIndex = 0 Then
            Label388.Text = "(0-3600)s"
            TrackBar88.Minimum = 0
            TrackBar88.Maximum = 3600
            NumericUpDown91.Minimum = 0
            NumericUpDown91.Maximum = 3600
            TrackBar88.Value = IndataConfig(131)
            Label400.Text = DisTime(TrackBar88.Value, 1)
            Label392.Text = "s"
        ElseIf ComboBox7.SelectedIndex = 1 Then
            Label388.Text = "(1-36)"
            TrackBar88.Minimum = 1
            TrackBar88.Maximum = 36
            NumericUpDown91.Minimum = 1
            NumericUpDown91.Maximum = 36
            TrackBar88.Value = IndataConfig(132)
            Label400.Text = TrackBar88.Value
            Label392.Text = ""
        End If
        If ComboBox7.SelectedIndex = 0 Then
            Label385.Text = "固定延时值"
        ElseIf ComboBox7.SelectedIndex = 1 Then
            Label385.Text = "延时倍率"
        End If
        ' Only the mode is stored here; slots 131 and 132 are read by this handler, never written.
        IndataConfig(130) = ComboBox7.SelectedIndex
    End Sub

    '过载方式
    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        If LoadReady = False Then Return
        ' Panel8 is first put back at 73 so that choosing 0 after another mode restores its place.
        ' Any other mode moves Panel8 up into Panel4's position and hides Panel4.
        Panel8.Top = 73
        If ComboBox8.SelectedIndex <> 0 Then
            Panel8.Top = Panel4.Top
            Panel4.Visible = False
        ElseIf (ComboBox8.SelectedIndex = 0) Then
            Panel4.Visible = True
        End If
        IndataConfig(137) = ComboBox8.SelectedIndex

    End Sub

    '过速方式
    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        If LoadReady = False Then Return
        ' Same layout rule as the overload mode: Panel9 returns to 73, or takes Panel1's place
        ' while Panel1 is hidden.
        Panel9.Top = 73
        If ComboBox9.SelectedIndex <> 0 Then
            Panel9.Top = Panel1.Top
            Panel1.Visible = False
        ElseIf (ComboBox9.SelectedIndex = 0) Then
            Panel1.Visible = True
        End If
        IndataConfig(142) = ComboBox9.SelectedIndex

    End Sub

    ''' <summary>
    ''' Copies engine settings from IndataConfig into the controls. An exception from any assignment
    ''' stops the remaining steps and shows the read-error message prefixed with this control's
    ''' Text.
    ''' </summary>
    Private Sub ReadValueEngine()
        Try
            NumericUpDown33.Value = IndataConfig(41)
            ' Setting SelectedIndex raises ComboBoxMulti_SelectedIndexChanged, which writes back
            ' only when LoadReady is True.
            ComboBox44.SelectedIndex = IndataConfig(40)            '单机组类型
            Label172.Text = "普通机组"

            '速度阳值
            TrackBar32.Value = IndataConfig(42)
            ' TrackBar32 holds a speed in r/min. TrackBar33 and TrackBar35 are percentages of it,
            ' TrackBar34 is a percentage applied to slot 89, and TrackBar36 is a pressure in kpa,
            ' matching the labels built below.
            TrackBar33.Value = IndataConfig(43)
            NumericUpDown36.Value = IndataConfig(73)
            TrackBar34.Value = IndataConfig(75)
            TrackBar35.Value = IndataConfig(76)
            TrackBar36.Value = IndataConfig(77)

            ' Setting Checked raises CheckedChanged but not Click, so the Click handlers don't
            ' run; the three panels are therefore enabled directly at the end.
            Call selectCheck()

            Label174.Text = TrackBar32.Value & "r/min"
            ' Example: TrackBar32 at 1500 and TrackBar33 at 110 gives "110%(1650r/min)"; CLng
            ' rounds the product to a whole speed.
            Label176.Text = TrackBar33.Value & "%(" & CLng(TrackBar32.Value * TrackBar33.Value / 100) & "r/min)"

            ' The Hz figure is slot 89 times the percentage divided by 1000, so slot 89 = 500 with
            ' 104 shows "104%(52.0Hz)".
            Label183.Text = TrackBar34.Value & "%(" + Format(IndataConfig(89) * TrackBar34.Value / 1000, "0.0") + "Hz)"
            Label184.Text = TrackBar35.Value & "%(" & CLng(TrackBar32.Value * TrackBar35.Value / 100) & "r/min)"
            Label185.Text = TrackBar36.Value & "kpa"


            Panel48.Enabled = CheckBox11.Checked
            Panel49.Enabled = CheckBox9.Checked
            Panel50.Enabled = CheckBox10.Checked

        Catch ex As Exception
            MsgBox(Me.Text + "   " + Info(ParaSet.info_Text.读取配置数据错误), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub
    '转速控制信号方式
    Private Sub selectCheck()
        '转速控制信号方式
        CheckBox9.Checked = False
        CheckBox10.Checked = False
        CheckBox11.Checked = False
        ' Slot 74 is a combination code, not a bit mask. 0 means CheckBox11 alone, 1 CheckBox9
        ' alone and 3 CheckBox10 alone; 2, 4 and 5 are the pairs and 6 is all three. Any other
        ' value leaves all three cleared by the lines above.
        Select Case Val(IndataConfig(74))
            Case 0
                CheckBox11.Checked = True
            Case 1
                CheckBox9.Checked = True
            Case 2
                CheckBox9.Checked = True
                CheckBox11.Checked = True
            Case 3
                CheckBox10.Checked = True
            Case 4
                CheckBox10.Checked = True
                CheckBox11.Checked = True
            Case 5
                CheckBox10.Checked = True
                CheckBox9.Checked = True
            Case 6
                CheckBox10.Checked = True
                CheckBox9.Checked = True
                CheckBox11.Checked = True
        End Select
    End Sub
    '多机组一次调频
    Private Sub NUDMultiEngine_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown34.ValueChanged, NumericUpDown35.ValueChanged, NumericUpDown37.ValueChanged, NumericUpDown38.ValueChanged, NumericUpDown39.ValueChanged
        If LoadReady = False Then Return
        Dim nudname As System.Windows.Forms.NumericUpDown = DirectCast(sender, Windows.Forms.NumericUpDown)
        Dim numalue As Byte
        Dim tbMEs() As System.Windows.Forms.TrackBar = {TrackBar32, TrackBar33, TrackBar34, TrackBar35, TrackBar36}
        If Len(nudname.Name) > 0 And LoadReady Then
            ' "NumericUpDown" is 13 characters, so Mid from 14 takes the trailing number:
            ' "NumericUpDown37" yields 37. The numbers skip 36, so 34 and 35 map to positions 0
            ' and 1, and 37–39 map to 2–4 by subtracting 35.
            numalue = Cint16(Val(Mid(nudname.Name, 14, nudname.Name.Length - 13)))
            If numalue = 34 Or numalue = 35 Then
                ' Only the TrackBar is set here. Its ValueChanged handler then stores the value
                ' and refreshes the labels, and writing the equal value back to this box raises no
                ' second event.
                tbMEs(numalue - 34).Value = nudname.Value
            Else
                tbMEs(numalue - 35).Value = nudname.Value
            End If

        End If

    End Sub

    Private Sub TBMultiEngine_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar36.ValueChanged, TrackBar35.ValueChanged, TrackBar34.ValueChanged, TrackBar33.ValueChanged, TrackBar32.ValueChanged
        If LoadReady = False Then Return
        Dim tBarName As System.Windows.Forms.TrackBar = sender
        Dim tbarVal As Byte, labVal() As Label, nudMEs() As System.Windows.Forms.NumericUpDown
        nudMEs = {NumericUpDown34, NumericUpDown35, NumericUpDown37, NumericUpDown38, NumericUpDown39}
        labVal = {Label174, Label176, Label183, Label184, Label185}
        If Len(tBarName.Name) > 0 Then
            ' "TrackBar" is 8 characters, so Mid from 9 gives 32–36. Subtracting 32 picks the
            ' matching box: NumericUpDown34, 35, 37, 38 or 39.
            tbarVal = Cint16(Val(Mid(tBarName.Name, 9, tBarName.Name.Length - 8)))
            nudMEs(tbarVal - 32).Value = tBarName.Value
            Select Case tbarVal
                Case 32 '转速
                    ' A new TrackBar32 speed changes the r/min shown for TrackBar33 and TrackBar35
                    ' as well, so both of those labels are rebuilt here.
                    Label174.Text = tBarName.Value.ToString & "r/min"
                    Label176.Text = TrackBar33.Value.ToString & "%(" & CLng(TrackBar33.Value * tBarName.Value / 100) & "r/min)"
                    Label184.Text = TrackBar35.Value.ToString & "%(" & CLng(TrackBar35.Value * tBarName.Value / 100) & "r/min)"
                Case 33
                    Label176.Text = tBarName.Value.ToString & "%(" & CLng(TrackBar32.Value * tBarName.Value / 100) & "r/min)"

                Case 34 '发电机频率
                    Label183.Text = tBarName.Value.ToString + "%(" + Format(IndataConfig(89) * tBarName.Value / 1000, "0.0") + "Hz)"
                Case 35
                    Label184.Text = tBarName.Value.ToString & "%(" & CLng(TrackBar32.Value * tBarName.Value / 100) & "r/min)"
                Case 36
                    Label185.Text = tBarName.Value.ToString & "kpa"
            End Select
            ' Storage: 32 goes to slot 42 and 33 to slot 43; 34, 35 and 36 go to slots 75, 76 and
            ' 77, the slots ReadValueEngine reads back.
            If tbarVal = 32 Then
                IndataConfig(42) = tBarName.Value
            ElseIf tbarVal = 33 Then
                IndataConfig(43) = tBarName.Value
            Else
                IndataConfig(75 + tbarVal - 34) = tBarName.Value
            End If
        End If
    End Sub

    Private Sub CheckBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.Click

    End Sub

    Private Sub CheckBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.Click
        If LoadReady = False Then Return
        ' Each of the three Click handlers enables its own panel, then recomputes the combined
        ' code and stores it in slot 74.
        Panel48.Enabled = CheckBox11.Checked
        startIndex()
        IndataConfig(74) = sucessIndex
    End Sub

    Private Sub CheckBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.Click
        If LoadReady = False Then Return
        Panel49.Enabled = CheckBox9.Checked
        startIndex()
        IndataConfig(74) = sucessIndex
    End Sub

    Private Sub CheckBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.Click
        If LoadReady = False Then Return
        Panel50.Enabled = CheckBox10.Checked
        startIndex()
        IndataConfig(74) = sucessIndex
    End Sub

    Private Sub startIndex()
        ' Inverse of selectCheck: each of the seven non-empty combinations sets sucessIndex to its
        ' code. With none ticked, no branch matches and sucessIndex keeps its previous value.
        If CheckBox11.Checked = True And CheckBox10.Checked = False And CheckBox9.Checked = False Then
            sucessIndex = 0
        End If
        If CheckBox9.Checked = True And CheckBox10.Checked = False And CheckBox11.Checked = False Then
            sucessIndex = 1
        End If
        If CheckBox10.Checked = True And CheckBox11.Checked = False And CheckBox9.Checked = False Then
            sucessIndex = 3
        End If
        If CheckBox10.Checked = False And CheckBox11.Checked = True And CheckBox9.Checked = True Then
            sucessIndex = 2
        End If
        If CheckBox10.Checked = True And CheckBox11.Checked = True And CheckBox9.Checked = False Then
            sucessIndex = 4
        End If
        If CheckBox10.Checked = True And CheckBox11.Checked = False And CheckBox9.Checked = True Then
            sucessIndex = 5
        End If
        If CheckBox9.Checked = True And CheckBox10.Checked = True And CheckBox11.Checked = True Then

            sucessIndex = 6
        End If
    End Sub

    Private Sub GroupBox11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox11.MouseLeave
        ' Setting Checked here raises no Click, so its handler is called to update IndataConfig(74)
        ' and Panel48.
        If CheckBox11.Checked = False And CheckBox10.Checked = False And CheckBox9.Checked = False Then
            CheckBox11.Checked = True
            CheckBox11_Click(CheckBox11, e)
        End If

    End Sub

    '多机组一路调频
    Private Sub NUDMultiEngineBat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown40.ValueChanged, NumericUpDown44.ValueChanged, NumericUpDown45.ValueChanged, NumericUpDown46.ValueChanged, NumericUpDown47.ValueChanged, NumericUpDown48.ValueChanged, NumericUpDown49.ValueChanged
        If LoadReady = False Then Return
        Dim nudname As System.Windows.Forms.NumericUpDown = DirectCast(sender, Windows.Forms.NumericUpDown)
        Dim numalue As Byte
        Dim tbMEBs() As System.Windows.Forms.TrackBar = {TrackBar40, TrackBar41, TrackBar42, TrackBar43, TrackBar44, TrackBar45, TrackBar46}

        If Len(nudname.Name) > 0 And LoadReady Then
            ' Same name parsing as above. 40 maps to position 0, and 44–49 map to 1–6 by
            ' subtracting 43.
            numalue = Cint16(Val(Mid(nudname.Name, 14, nudname.Name.Length - 13)))
            If numalue = 40 Then
                ' NumericUpDown40 shows a voltage with one decimal while TrackBar40 counts tenths,
                ' so 24.0 becomes 240.
                tbMEBs(numalue - 40).Value = nudname.Value * 10
            Else
                tbMEBs(numalue - 43).Value = nudname.Value
            End If

        End If
    End Sub

    Private Sub TBMultiEngineBat_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar46.ValueChanged, TrackBar45.ValueChanged, TrackBar44.ValueChanged, TrackBar43.ValueChanged, TrackBar42.ValueChanged, TrackBar41.ValueChanged, TrackBar40.ValueChanged
        If LoadReady = False Then Return
        Dim tBarName As System.Windows.Forms.TrackBar = sender
        Dim tbarVal As Byte, nudMEBs() As System.Windows.Forms.NumericUpDown
        nudMEBs = {NumericUpDown40, NumericUpDown44, NumericUpDown45, NumericUpDown46, NumericUpDown47, NumericUpDown48, NumericUpDown49}
        If Len(tBarName.Name) > 0 And LoadReady Then
            tbarVal = Cint16(Val(Mid(tBarName.Name, 9, tBarName.Name.Length - 8)))
            If tbarVal = 40 Then
                ' Reverse scaling for bar 40: 240 becomes 24.0. Bars 41–46 map to
                ' NumericUpDown44–49 unchanged.
                nudMEBs(tbarVal - 40).Value = Format(tBarName.Value / 10, "0.0")
            Else
                nudMEBs(tbarVal - 40).Value = tBarName.Value
            End If

            Select Case tbarVal
                ' A new TrackBar40 value changes every percentage label, so this case rebuilds
                ' them from tBarName.Value rather than slot 60, which is written only after this
                ' Select. Example: 240 with 110 gives "110%(26.4V)". The other cases use the
                ' stored slot 60.
                Case 40 '转速
                    Label195.Text = Format(TrackBar40.Value / 10, "0.0") & "V"
                    Label208.Text = TrackBar41.Value & "%(" + Format(tBarName.Value * TrackBar41.Value / 1000, "0.0") + "V)"
                    Label209.Text = TrackBar42.Value & "%(" + Format(tBarName.Value * TrackBar42.Value / 1000, "0.0") + "V)"
                    Label220.Text = TrackBar44.Value & "%(" + Format(tBarName.Value * TrackBar44.Value / 1000, "0.0") + "V)"
                    Label221.Text = TrackBar45.Value & "%(" + Format(tBarName.Value * TrackBar45.Value / 1000, "0.0") + "V)"
                Case 41
                    Label208.Text = TrackBar41.Value & "%(" + Format(IndataConfig(60) * TrackBar41.Value / 1000, "0.0") + "V)"
                Case 42
                    Label209.Text = TrackBar42.Value & "%(" + Format(IndataConfig(60) * TrackBar42.Value / 1000, "0.0") + "V)"
                Case 43
                    Label210.Text = DisTime(TrackBar43.Value, 1)
                Case 44
                    Label220.Text = TrackBar44.Value & "%(" + Format(IndataConfig(60) * TrackBar44.Value / 1000, "0.0") + "V)"
                Case 45
                    Label221.Text = TrackBar45.Value & "%(" + Format(IndataConfig(60) * TrackBar45.Value / 1000, "0.0") + "V)"
                Case 46
                    Label222.Text = DisTime(TrackBar46.Value, 1)
            End Select
            ' Slots: 40 goes to 60, 41–43 to 62–64 and 44–46 to 66–68. Slots 61 and 65 are not
            ' written by this handler.
            If tbarVal = 40 Then
                IndataConfig(60 + tbarVal - 40) = tBarName.Value
            ElseIf tbarVal = 41 Or tbarVal = 42 Or tbarVal = 43 Then
                IndataConfig(61 + tbarVal - 40) = tBarName.Value
            ElseIf tbarVal = 44 Or tbarVal = 45 Or tbarVal = 46 Then
                IndataConfig(65 + tbarVal - 43) = tBarName.Value
            End If
        End If
    End Sub

    ' 多机组过速一次调频
    Private Sub NUDMultiEngineOverSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown41.ValueChanged, NumericUpDown42.ValueChanged, NumericUpDown43.ValueChanged, NumericUpDown50.ValueChanged, NumericUpDown51.ValueChanged
        If LoadReady = False Then Return
        Dim nudname As System.Windows.Forms.NumericUpDown = DirectCast(sender, Windows.Forms.NumericUpDown)
        Dim numalue As Byte
        Dim tbMEOs() As System.Windows.Forms.TrackBar = {TrackBar37, TrackBar38, TrackBar39, TrackBar47, TrackBar48}
        If Len(nudname.Name) > 0 Then
            numalue = Cint16(Val(Mid(nudname.Name, 14, nudname.Name.Length - 13)))
            ' 50 and 51 map to positions 3 and 4 (TrackBar47 and TrackBar48); 41–43 map to 0–2
            ' (TrackBar37–39).
            If numalue = 50 Or numalue = 51 Then
                tbMEOs(numalue - 47).Value = nudname.Value
            Else
                tbMEOs(numalue - 41).Value = nudname.Value
            End If
        End If
    End Sub

    Private Sub TBMultiEngineOverSpeed_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar48.ValueChanged, TrackBar47.ValueChanged, TrackBar39.ValueChanged, TrackBar38.ValueChanged, TrackBar37.ValueChanged
        If LoadReady = False Then Return
        Dim tBarName As System.Windows.Forms.TrackBar = sender
        Dim tbarVal As Byte, nudMEOs() As System.Windows.Forms.NumericUpDown

        nudMEOs = {NumericUpDown41, NumericUpDown42, NumericUpDown43, NumericUpDown50, NumericUpDown51}
        If Len(tBarName.Name) > 0 And LoadReady Then
            tbarVal = Cint16(Val(Mid(tBarName.Name, 9, tBarName.Name.Length - 8)))
            ' Reverse mapping: TrackBar47 and TrackBar48 go to NumericUpDown50 and 51, and
            ' TrackBar37–39 go to NumericUpDown41–43.
            If tbarVal = 47 Or tbarVal = 48 Then
                nudMEOs(tbarVal - 44).Value = tBarName.Value
            Else
                nudMEOs(tbarVal - 37).Value = tBarName.Value
            End If
            ' Every label is rebuilt on each change. Speeds are percentages of slot 42, which
            ' TBMultiEngine_Scroll stores; for example, 1500 with 90 gives "90%(1350r/min)".
            Label197.Text = TrackBar37.Value & "%(" & CLng(IndataConfig(42) * TrackBar37.Value / 100) & "r/min)"
            Label199.Text = DisTime(TrackBar38.Value, 1)
            Label204.Text = TrackBar39.Value & "%(" & CLng(IndataConfig(42) * TrackBar39.Value / 100) & "r/min)"
            Label205.Text = TrackBar47.Value & "%(" & CLng(IndataConfig(42) * TrackBar47.Value / 100) & "r/min)"
            Label206.Text = DisTime(TrackBar48.Value, 1)

            ' Slots: 37 and 38 go to 47 and 48; 39 goes to 53; 47 and 48 go to 54 and 55.
            If tbarVal = 37 Or tbarVal = 38 Then
                IndataConfig(47 + tbarVal - 37) = tBarName.Value
            ElseIf tbarVal = 39 Then
                IndataConfig(53) = tBarName.Value
            Else
                IndataConfig(53 + tbarVal - 46) = tBarName.Value
            End If
        End If
    End Sub

    '多机组低速一次调频
    Private Sub NUDMultiEngineLowSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown52.ValueChanged, NumericUpDown53.ValueChanged, NumericUpDown54.ValueChanged, NumericUpDown55.ValueChanged, NumericUpDown56.ValueChanged
        If LoadReady = False Then Return
        Dim nudname As System.Windows.Forms.NumericUpDown = DirectCast(sender, Windows.Forms.NumericUpDown)
        Dim numalue As Byte
        Dim tbMELs() As System.Windows.Forms.TrackBar = {TrackBar49, TrackBar50, TrackBar51, TrackBar52, TrackBar53}
        If Len(nudname.Name) > 0 Then
            numalue = Cint16(Val(Mid(nudname.Name, 14, nudname.Name.Length - 13)))
            ' NumericUpDown52–56 map directly to TrackBar49–53 by subtracting 52.
            tbMELs(numalue - 52).Value = nudname.Value
        End If
    End Sub

    Private Sub TBMultiEngineLowSpeed_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar53.ValueChanged, TrackBar52.ValueChanged, TrackBar51.ValueChanged, TrackBar50.ValueChanged, TrackBar49.ValueChanged
        If LoadReady = False Then Return
        Dim tBarName As System.Windows.Forms.TrackBar = sender
        Dim tbarVal As Byte, nudMELs() As System.Windows.Forms.NumericUpDown
        nudMELs = {NumericUpDown52, NumericUpDown53, NumericUpDown54, NumericUpDown55, NumericUpDown56}
        If Len(tBarName.Name) > 0 And LoadReady Then
            tbarVal = Cint16(Val(Mid(tBarName.Name, 9, tBarName.Name.Length - 8)))
            nudMELs(tbarVal - 49).Value = tBarName.Value
            Label243.Text = TrackBar49.Value & "%(" & CLng(IndataConfig(42) * TrackBar49.Value / 100) & "r/min)"
            Label245.Text = DisTime(TrackBar50.Value, 1)
            Label250.Text = TrackBar51.Value & "%(" & CLng(IndataConfig(42) * TrackBar51.Value / 100) & "r/min)"
            Label251.Text = TrackBar52.Value & "%(" & CLng(IndataConfig(42) * TrackBar52.Value / 100) & "r/min)"
            Label252.Text = DisTime(TrackBar53.Value, 1)


            ' Slots: 49 and 50 go to 50 and 51; 51–53 go to 57–59. The percentage labels above use
            ' slot 42 in the same way as the overspeed group.
            If tbarVal = 49 Or tbarVal = 50 Then
                IndataConfig(50 + tbarVal - 49) = tBarName.Value
            Else
                IndataConfig(57 + tbarVal - 51) = tBarName.Value
            End If

        End If
    End Sub

    '多机组多机组逆功率报警
    Private Sub NUDMultiEngineMulti_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown57.ValueChanged, NumericUpDown58.ValueChanged, NumericUpDown59.ValueChanged, NumericUpDown60.ValueChanged
        If LoadReady = False Then Return
        Dim nudname As System.Windows.Forms.NumericUpDown = DirectCast(sender, Windows.Forms.NumericUpDown)
        Dim numalue As Byte
        Dim tbMEMs() As System.Windows.Forms.TrackBar = {TrackBar54, TrackBar55, TrackBar56, TrackBar57}
        If Len(nudname.Name) > 0 Then
            numalue = Cint16(Val(Mid(nudname.Name, 14, nudname.Name.Length - 13)))
            ' NumericUpDown57 and 58 carry one decimal and their TrackBars count tenths, so the
            ' value is multiplied by 10. NumericUpDown59 and 60 pass through unscaled.
            If numalue = 57 Or numalue = 58 Then
                tbMEMs(numalue - 57).Value = nudname.Value * 10
            Else
                tbMEMs(numalue - 57).Value = nudname.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' 下拉框存所选序号（索引见 Fun_Name_init）。可编程传感器类型决定其曲线下拉框的列表。
    ''' </summary>
    Private Sub ComboBoxMulti_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged, ComboBox11.SelectedIndexChanged, ComboBox12.SelectedIndexChanged, ComboBox13.SelectedIndexChanged, ComboBox14.SelectedIndexChanged, ComboBox15.SelectedIndexChanged, _
    ComboBox16.SelectedIndexChanged, ComboBox17.SelectedIndexChanged, ComboBox18.SelectedIndexChanged, ComboBox44.SelectedIndexChanged, ComboBox45.SelectedIndexChanged, ComboBox52.SelectedIndexChanged, ComboBox53.SelectedIndexChanged, _
    ComboBox68.SelectedIndexChanged, ComboBox69.SelectedIndexChanged, ComboBox70.SelectedIndexChanged, ComboBox71.SelectedIndexChanged, ComboBox75.SelectedIndexChanged, ComboBox76.SelectedIndexChanged, ComboBox77.SelectedIndexChanged
        If LoadReady = False Then Return
        Dim ctl As ComboBox = sender
        ' Changing ComboBox18 replaces the items of ComboBox16. Index 2, 3 or 4 picks the
        ' pressure, percentage or environment-temperature list; any other index picks the
        ' temperature list.
        If ctl Is ComboBox18 Then
            ComboBox16.Items.Clear()
            Select Case ComboBox18.SelectedIndex
                Case 2
                    ComboBox16.Items.AddRange(Pressure_C)
                Case 3
                    ComboBox16.Items.AddRange(Percentage_C)
                Case 4
                    ComboBox16.Items.AddRange(Temp_Environment_C)
                Case Else
                    ComboBox16.Items.AddRange(Temperature_C)
            End Select
        End If
        ' ComboRows pairs each list with a number. Only the sender's row matches, and its number
        ' is passed through SensorSlot to get the IndataConfig index that receives SelectedIndex.
        For Each Row() As Object In ComboRows()
            If Row(0) Is ctl Then IndataConfig(SensorSlot(Row(1))) = ctl.SelectedIndex
        Next
    End Sub
    Private Function ComboRows() As Object()()
        ' A new table is built on each call. Each row is {control, number}, and a list must appear
        ' here for its choice to be stored.
        Return New Object()() { _
            New Object() {ComboBox10, 195}, New Object() {ComboBox11, 196}, New Object() {ComboBox12, 246}, New Object() {ComboBox13, 247}, _
            New Object() {ComboBox14, 289}, New Object() {ComboBox15, 290}, New Object() {ComboBox18, 335}, New Object() {ComboBox16, 336}, New Object() {ComboBox17, 337}, _
            New Object() {ComboBox44, 40}, New Object() {ComboBox45, 45}, New Object() {ComboBox68, 147}, New Object() {ComboBox69, 152}, New Object() {ComboBox77, 157}, _
            New Object() {ComboBox70, 164}, New Object() {ComboBox71, 169}, New Object() {ComboBox52, 718}, New Object() {ComboBox53, 722}, _
            New Object() {ComboBox75, 760}, New Object() {ComboBox76, 764}}
    End Function

    '齿数、起动次数、多机通讯数量、按运行小时多机开机、调度开机/停机负载百分比、同步正/负频差
    Private Sub NUDMultiValue_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown33.ValueChanged, NumericUpDown36.ValueChanged, NumericUpDown110.ValueChanged, NumericUpDown1.ValueChanged, HScrollBar13.ValueChanged, HScrollBar14.ValueChanged, HScrollBar2.ValueChanged, HScrollBar3.ValueChanged
        If LoadReady = False Then Return
        ' Keyed by control name; each of the eight controls writes its Value to one fixed slot.
        Select Case CType(sender, Control).Name
            Case "NumericUpDown33"
                IndataConfig(41) = NumericUpDown33.Value
            Case "NumericUpDown36"
                IndataConfig(73) = NumericUpDown36.Value
            Case "NumericUpDown110"
                IndataConfig(721) = NumericUpDown110.Value
            Case "NumericUpDown1"
                IndataConfig(714) = NumericUpDown1.Value
            Case "HScrollBar13"
                IndataConfig(719) = HScrollBar13.Value
            Case "HScrollBar14"
                IndataConfig(720) = HScrollBar14.Value
            Case "HScrollBar2"
                IndataConfig(674) = HScrollBar2.Value
            Case "HScrollBar3"
                IndataConfig(675) = HScrollBar3.Value
        End Select
    End Sub

    ''' <summary>
    ''' 配置 1-3 由 TabControl16 选页，每组 10 个字从 642 起：使能、市电/发电线制、市电/发电额定电压、
    ''' 市电/发电额定频率(0.1Hz)、额定转速、额定电流、额定功率。
    ''' </summary>
    Private Sub TBMultiRated_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar147.ValueChanged, TrackBar148.ValueChanged, TrackBar149.ValueChanged, TrackBar150.ValueChanged, TrackBar151.ValueChanged, TrackBar152.ValueChanged, TrackBar157.ValueChanged, _
    NumericUpDown146.ValueChanged, NumericUpDown147.ValueChanged, NumericUpDown148.ValueChanged, NumericUpDown155.ValueChanged, NumericUpDown156.ValueChanged, NumericUpDown157.ValueChanged, NumericUpDown158.ValueChanged, _
    ComboBox73.SelectedIndexChanged, ComboBox74.SelectedIndexChanged, CheckBox58.CheckedChanged
        If LoadReady = False Then Return
        ' Three tabs share one set of controls, and the selected tab picks the block of ten slots:
        ' tab 0 uses 642, tab 1 uses 652 and tab 2 uses 662.
        Dim Base As Integer = 642 + 10 * TabControl16.SelectedIndex
        ' The four arrays are parallel by position. Positions 0–1 are voltages, 2–3 are
        ' frequencies, then speed, current and power, stored at Base+3 to Base+9. TrackBar149 and
        ' TrackBar148 sit at positions 1 and 2, not in name order.
        Dim tbs() As TrackBar = {TrackBar147, TrackBar149, TrackBar148, TrackBar150, TrackBar151, TrackBar152, TrackBar157}
        Dim nuds() As NumericUpDown = {NumericUpDown146, NumericUpDown148, NumericUpDown147, NumericUpDown155, NumericUpDown156, NumericUpDown157, NumericUpDown158}
        Dim labs() As Label = {Label664, Label673, Label667, Label676, Label679, Label684, Label687}
        Dim units() As String = {"V", "V", "Hz", "Hz", "r/min", "A", "kW"}
        Dim i As Integer
        Select Case TypeName(sender)
            Case "CheckBox"
                Panel66.Enabled = CheckBox58.Checked
                ' CheckBox58 also makes Panel66 editable; the flag is stored as 1 or 0 at Base.
                IndataConfig(Base) = IIf(CheckBox58.Checked, 1, 0)
            Case "ComboBox"
                ' ComboBox73 writes Base+1 and ComboBox74 writes Base+2.
                IndataConfig(Base + IIf(sender Is ComboBox73, 1, 2)) = CType(sender, ComboBox).SelectedIndex
            Case "NumericUpDown"
                ' 频率框带一位小数，滑块以 0.1Hz 为单位
                i = Array.IndexOf(nuds, sender)
                ' A box change only moves its TrackBar; that TrackBar's event then updates the
                ' label and the slot. For example, 50.0 Hz at position 2 ends up as 500 at Base+5.
                tbs(i).Value = IIf(i = 2 Or i = 3, nuds(i).Value * 10, nuds(i).Value)
            Case "TrackBar"
                i = Array.IndexOf(tbs, sender)
                If i = 2 Or i = 3 Then
                    nuds(i).Value = tbs(i).Value / 10
                    labs(i).Text = Format(tbs(i).Value / 10, "0.0") & units(i)
                Else
                    nuds(i).Value = tbs(i).Value
                    labs(i).Text = tbs(i).Value & units(i)
                End If
                ' The slot is written only here, in the TrackBar branch. Mirroring to the box
                ' above sets an equal value, so no further event fires.
                IndataConfig(Base + 3 + i) = tbs(i).Value
        End Select
    End Sub

    Private Sub TabControl16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl16.Click
        ' Loads the selected tab's group into the shared controls. It uses the same Base as
        ' TBMultiRated_Scroll, so any events raised while loading write into that same group.
        Dim Base As Integer = 642 + 10 * TabControl16.SelectedIndex
        Dim tbs() As TrackBar = {TrackBar147, TrackBar149, TrackBar148, TrackBar150, TrackBar151, TrackBar152, TrackBar157}
        Try
            CompareSetValue(CheckBox58, IndataConfig(Base), Base)
            ComboBox73.SelectedIndex = IndataConfig(Base + 1)
            ComboBox74.SelectedIndex = IndataConfig(Base + 2)
            For i As Integer = 0 To 6
                CompareSetValue(tbs(i), IndataConfig(Base + 3 + i), Base + 3 + i)
                ' Calling the handler directly refreshes the box and label whether or not setting
                ' the bar raised ValueChanged. While LoadReady is True, it also writes the bar's
                ' value back to Base+3+i.
                TBMultiRated_Scroll(tbs(i), EventArgs.Empty)
            Next
        Catch ex As Exception
            ' Any exception stops loading at that field, and the fields after it keep what they
            ' showed before.
            MsgBox(Info(ParaSet.info_Text.读取配置数据错误), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

End Class
