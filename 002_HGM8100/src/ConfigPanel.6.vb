' Keeps the panel's output-port, custom time-period, custom combination-output, serial/password
' and power-on/stop lock controls in step with the shared IndataConfig word array. Read routines
' copy words from IndataConfig into the controls, and change handlers write each edited control
' back to its word. Most handlers return at once while LoadReady is False, so filling controls
' during loading does not write values back. Output-block words sit at 556 plus an
' HGM_Config_Output member found by name. For time-period and combination editing, the 1-based
' slot number comes from Label620 or Label599, which the two tab controls set before the matching
' read routine runs.
Imports System.Runtime.InteropServices
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Twelve combo boxes share this handler, and the numeric suffix of the sender's name picks
    ''' both the port and the word to write. Mid from character 9 drops the eight letters of
    ''' "ComboBox", so "ComboBox57" gives 57. Writes happen only when LoadOutput is also True.
    ''' </summary>
    Private Sub ComboBoxOutputMulti_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox54.SelectedIndexChanged, ComboBox55.SelectedIndexChanged, ComboBox56.SelectedIndexChanged, ComboBox57.SelectedIndexChanged, ComboBox58.SelectedIndexChanged, ComboBox59.SelectedIndexChanged, ComboBox60.SelectedIndexChanged, ComboBox61.SelectedIndexChanged, ComboBox62.SelectedIndexChanged, ComboBox63.SelectedIndexChanged, ComboBox64.SelectedIndexChanged, ComboBox65.SelectedIndexChanged
        If LoadReady = False Then
            Exit Sub
        End If
        '
        '参数设置
        Dim ComboBoxT() As ComboBox
        Dim ComboBoxC() As ComboBox
        Dim i As Byte

        ComboBoxT = New ComboBox() {ComboBox54, ComboBox55, ComboBox56, ComboBox57, ComboBox58, ComboBox59}
        ComboBoxC = New ComboBox() {ComboBox60, ComboBox61, ComboBox62, ComboBox63, ComboBox64, ComboBox65}

        Dim senderBox As ComboBox
        senderBox = CType(sender, ComboBox)
        If Len(senderBox.Name) > 0 Then
            i = Common.Cint16(Val(Mid(senderBox.Name, 9, senderBox.Name.Length - 8)))
            If LoadOutput = True Then
                ' Suffixes 54–59 map to the "有效类型" words of ports 1–6, and 60–65 map to the "设置"
                ' words of ports 1–6. For example, ComboBox57 gives port 4 and reads ComboBoxT(3);
                ' ComboBox62 gives port 3 and reads ComboBoxC(2). Enum.Parse throws
                ' ArgumentException if the composed name is not an HGM_Config_Output member.
                If i < 60 Then '54 - 59
                    IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "开关量输出口" & (i - 53) & "有效类型"))) = ComboBoxT(i - 54).SelectedIndex
                Else
                    IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "开关量输出口" & (i - 59) & "设置"))) = ComboBoxC(i - 60).SelectedIndex
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' These four boxes use fixed absolute words rather than names derived from the control:
    ''' ComboBox2 goes to 568, ComboBox42 to 569, ComboBox3 to 570 and ComboBox43 to 571.
    ''' </summary>
    Private Sub ComboBoxOutput2Multi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox43.SelectedIndexChanged, ComboBox3.SelectedIndexChanged, ComboBox42.SelectedIndexChanged, ComboBox2.SelectedIndexChanged
        If LoadReady = False Then
            Exit Sub
        End If

        Dim senderBox As ComboBox
        senderBox = CType(sender, ComboBox)
        If Len(senderBox.Name) > 0 Then
            If LoadOutput = True Then
                Select Case senderBox.Name
                    Case "ComboBox2"
                        IndataConfig(568) = ComboBox2.SelectedIndex
                    Case "ComboBox3"
                        IndataConfig(570) = ComboBox3.SelectedIndex
                    Case "ComboBox42"
                        IndataConfig(569) = ComboBox42.SelectedIndex
                    Case "ComboBox43"
                        IndataConfig(571) = ComboBox43.SelectedIndex
                End Select
            End If
        End If
    End Sub
    '////////////////////输出口/////////////////////////////////////////////////////

    Private Sub ReadValueOutputTime(ByVal outputIndex As Byte)
        ' Loads time-period slot outputIndex into the shared editors. The sixteen check boxes are
        ' listed in bit order, CheckBox154 as bit 0 through CheckBox169 as bit 15, the same order
        ' CheckBoxOutputMulti_Click uses when writing back. Any exception, such as an Enum.Parse
        ' miss or a value outside a control's range, stops the loading and shows the read-error
        ' box. Controls set before the failure keep their new values.
        Dim KeysArray_c() As CheckBox = New CheckBox() {CheckBox154, CheckBox155, CheckBox156, CheckBox157, CheckBox158, CheckBox159, CheckBox160, CheckBox161, CheckBox162, CheckBox163, CheckBox164, CheckBox165, CheckBox166, CheckBox167, CheckBox168, CheckBox169}
        Dim i As Byte
        Dim valueT As UShort
        Try
            valueT = IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义时间段配置内容" & outputIndex & "有效时间段")))
            ' Setting SelectedIndex raises the ComboBox40/41 change handlers, which write the same
            ' value back to the slot named by Label620. That is the same slot only because
            ' TabControl14 sets Label620 before calling this routine.
            Me.ComboBox40.SelectedIndex = IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义时间段配置内容" & outputIndex & "与输出内容")))
            Me.ComboBox41.SelectedIndex = IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义时间段配置内容" & outputIndex & "与输出有效类型")))

            TrackBar134.Value = IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义时间段配置内容" & outputIndex & "延时输出时间")))
            TrackBar138.Value = IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义时间段配置内容" & outputIndex & "输出时间")))
            ' The scroll handlers are called directly because assigning a TrackBar the value it
            ' already holds raises no ValueChanged. Without these calls, the NumericUpDowns and
            ' time labels could keep showing the previous slot's figures.
            TrackBar134_Scroll(TrackBar134, EventArgs.Empty) : TrackBar138_Scroll(TrackBar138, EventArgs.Empty)

            For Each k As CheckBox In KeysArray_c
                ' i starts at 0, and bit i of the word decides box i; And 15 keeps the shift count
                ' within 0–15. For example, valueT = 5 (binary 101) checks CheckBox154 and
                ' CheckBox156 and clears the other fourteen.
                KeysArray_c(i).Checked = ((valueT >> (i And 15)) Mod 2 <> 0)
                i += 1
            Next
        Catch ex As Exception
            MsgBox(info(info_Text.读取配置数据错误), MsgBoxStyle.Information, info(info_Text.提示))
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the delay-output time into NumericUpDown153 and the DisTime label, and stores it in
    ''' the slot shown by Label620. NumericUpDown153_ValueChanged sets the TrackBar back, and the
    ''' exchange stops because a control set to its current value raises no further change event.
    ''' </summary>
    Private Sub TrackBar134_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar134.ValueChanged, TrackBar134.Scroll
        If LoadReady = False Then
            Exit Sub
        End If
        NumericUpDown153.Value = TrackBar134.Value
        Label605.Text = DisTime(TrackBar134.Value, 1)
        ' Val turns the label text back into the slot number. For example, "2" builds the member
        ' name "自定义时间段配置内容2延时输出时间".
        IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义时间段配置内容" & Val(Label620.Text) & "延时输出时间"))) = TrackBar134.Value
    End Sub

    Private Sub TrackBar138_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar138.ValueChanged, TrackBar138.Scroll
        If LoadReady = False Then
            Exit Sub
        End If
        '
        '参数设置
        NumericUpDown154.Value = TrackBar138.Value
        Label616.Text = DisTime(TrackBar138.Value, 1)
        ' Uses the same Label620 slot rule as the delay time, but targets the slot's output-time
        ' word.
        IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义时间段配置内容" & Val(Label620.Text) & "输出时间"))) = TrackBar138.Value
    End Sub

    Private Sub ComboBox40_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox40.SelectedIndexChanged
        If LoadReady = False Then
            Exit Sub
        End If
        ' The list position itself is stored as the word's value, so item order in ComboBox40 must
        ' match the stored codes.
        IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义时间段配置内容" & Val(Label620.Text) & "与输出内容"))) = ComboBox40.SelectedIndex
    End Sub

    Private Sub ComboBox41_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox41.SelectedIndexChanged
        If LoadReady = False Then
            Exit Sub
        End If
        IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义时间段配置内容" & Val(Label620.Text) & "与输出有效类型"))) = ComboBox41.SelectedIndex
    End Sub
    Private Sub NumericUpDown153_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown153.ValueChanged
        If LoadReady = False Then Exit Sub
        ' Only pushes the typed value to TrackBar134, whose handler does the storing. A value
        ' outside the TrackBar's Minimum–Maximum raises ArgumentOutOfRangeException.
        Me.TrackBar134.Value = Convert.ToInt32(NumericUpDown153.Value)
    End Sub

    Private Sub NumericUpDown154_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown154.ValueChanged
        If LoadReady = False Then Exit Sub
        Me.TrackBar138.Value = Convert.ToInt32(NumericUpDown154.Value)
    End Sub

    ''' <summary>
    ''' There is no LoadReady check here. Click comes from user clicks, not from ReadValueOutputTime
    ''' setting Checked, so loading a slot does not run this handler. The stored word is read,
    ''' passed through BitSet once per box with its position 0–15 as the bit index, and written back
    ''' to the Label620 slot.
    ''' </summary>
    Private Sub CheckBoxOutputMulti_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox169.Click, CheckBox161.Click, CheckBox168.Click, CheckBox160.Click, CheckBox159.Click, CheckBox167.Click, CheckBox158.Click, CheckBox166.Click, CheckBox157.Click, CheckBox165.Click, CheckBox156.Click, CheckBox164.Click, CheckBox155.Click, CheckBox163.Click, CheckBox154.Click, CheckBox162.Click
        Dim i As Byte
        Dim value As UInt16
        Dim KeysArray_c() As CheckBox = New CheckBox() {CheckBox154, CheckBox155, CheckBox156, CheckBox157, CheckBox158, CheckBox159, CheckBox160, CheckBox161, CheckBox162, CheckBox163, CheckBox164, CheckBox165, CheckBox166, CheckBox167, CheckBox168, CheckBox169}

        value = IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义时间段配置内容" & Val(Label620.Text) & "有效时间段")))
        For Each k As CheckBox In KeysArray_c
            value = BitSet(KeysArray_c(i).Checked, value, i)
            i += 1
        Next
        '////////////////////写入EEP内///////////////////////////////////////////////////////////////////////////////////////
        IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义时间段配置内容" & Val(Label620.Text) & "有效时间段"))) = value
    End Sub

    ''' <summary>
    ''' Loads a combination slot into six boxes, taking the slot number from Label599, so Label599
    ''' must be set first, as TabControl15_SelectedIndexChanged does. Each assignment fires
    ''' ComboBoxCombinMulti_Click, which writes the same value back to the same word.
    ''' </summary>
    Private Sub ReadValueOutputCombin(ByVal outputIndex As Byte)
        If LoadReady = False Then
            Exit Sub
        End If
        Try
            ComboBox22.SelectedIndex = IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义组合输出配置内容" & Val(Label599.Text) & "或输出1有效类型")))
            ComboBox39.SelectedIndex = IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义组合输出配置内容" & Val(Label599.Text) & "或输出2有效类型")))
            ComboBox23.SelectedIndex = IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义组合输出配置内容" & Val(Label599.Text) & "与输出有效类型")))

            ComboBox19.SelectedIndex = IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义组合输出配置内容" & Val(Label599.Text) & "或输出1内容")))
            ComboBox21.SelectedIndex = IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义组合输出配置内容" & Val(Label599.Text) & "或输出2内容")))
            ComboBox20.SelectedIndex = IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义组合输出配置内容" & Val(Label599.Text) & "与输出内容")))
        Catch ex As Exception
            MsgBox(info(info_Text.读取配置数据错误), MsgBoxStyle.Information, info(info_Text.提示))
        End Try

    End Sub

    ''' <summary>
    ''' Handles both SelectedIndexChanged and Click, so clicking an unchanged box rewrites the same
    ''' value. The sender's name picks which "或输出1/2" or "与输出" word of the Label599 slot receives
    ''' the index. Names not listed fall to Case Else and write nothing.
    ''' </summary>
    Private Sub ComboBoxCombinMulti_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox19.SelectedIndexChanged, ComboBox19.Click, ComboBox20.SelectedIndexChanged, ComboBox20.Click, ComboBox21.SelectedIndexChanged, ComboBox21.Click, ComboBox22.SelectedIndexChanged, ComboBox22.Click, ComboBox23.SelectedIndexChanged, ComboBox23.Click, ComboBox39.SelectedIndexChanged, ComboBox39.Click
        If LoadReady = False Then
            Exit Sub
        End If
        Dim senderBox As ComboBox
        senderBox = CType(sender, ComboBox)
        Select Case senderBox.Name
            Case "ComboBox22"
                IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义组合输出配置内容" & Val(Label599.Text) & "或输出1有效类型"))) = ComboBox22.SelectedIndex
            Case "ComboBox39"
                IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义组合输出配置内容" & Val(Label599.Text) & "或输出2有效类型"))) = ComboBox39.SelectedIndex
            Case "ComboBox23"
                IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义组合输出配置内容" & Val(Label599.Text) & "与输出有效类型"))) = ComboBox23.SelectedIndex
            Case "ComboBox19"
                IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义组合输出配置内容" & Val(Label599.Text) & "或输出1内容"))) = ComboBox19.SelectedIndex
            Case "ComboBox21"
                IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义组合输出配置内容" & Val(Label599.Text) & "或输出2内容"))) = ComboBox21.SelectedIndex
            Case "ComboBox20"
                IndataConfig(556 + CInt([Enum].Parse(GetType(HGM_Config_Output), "自定义组合输出配置内容" & Val(Label599.Text) & "与输出内容"))) = ComboBox20.SelectedIndex
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' The tab of TabControl14 picks the time-period slot that Label620 shows and the handlers above
    ''' edit; TabControl15 does the same for the combination slot in Label599.
    ''' </summary>
    Private Sub TabControl14_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl14.SelectedIndexChanged
        ' The label is set before the LoadReady check, so it follows the tab even during loading.
        ' The +1 makes the first tab slot 1.
        Label620.Text = TabControl14.SelectedIndex + 1
        If LoadReady = False Then Exit Sub
        ReadValueOutputTime(TabControl14.SelectedIndex + 1)
    End Sub

    Private Sub TabControl15_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl15.SelectedIndexChanged
        Label599.Text = TabControl15.SelectedIndex + 1
        ' This handler has no LoadReady check of its own because ReadValueOutputCombin performs
        ' that check.
        ReadValueOutputCombin(TabControl15.SelectedIndex + 1)
    End Sub

    '-------------------------------------------------------------------
    '    '密码锁
    Private Sub ReadValueModuleConfig()
        ' Fills the module, serial and password controls from fixed words 165–174 and word 26.
        ' ImeMode.Disable keeps an input method from composing text into the password box, whose
        ' KeyPress handler filters characters.
        Try
            ComboBox114.SelectedIndex = IndataConfig(165)

            TrackBar153.Value = IndataConfig(166)
            ComboBox115.SelectedIndex = IndataConfig(167)
            ComboBox116.SelectedIndex = IndataConfig(174)
            ComboBox46.SelectedIndex = IndataConfig(172)
            TextBox2.Text = IndataConfig(168)
            ComboBox71.SelectedIndex = IndataConfig(169)
            Label702.Text = TrackBar153.Value
            TextBox2.ImeMode = ImeMode.Disable
            ComboBox49.SelectedIndex = IndataConfig(173) '密码登陆
            ' The box is checked only when word 26 is exactly 1; any other value clears it.
            CheckBox51.Checked = IIf(IndataConfig(26) = 1, True, False)
        Catch ex As Exception
            MsgBox(info(info_Text.读取配置数据错误), MsgBoxStyle.Information, info(info_Text.提示))

        End Try
    End Sub

    ''' <summary>
    ''' Runs on every key release without a LoadReady check and always stores Val of the text in
    ''' word 168. Only at five characters can the number pass the 16-bit range, so it is clamped
    ''' there: typing "70000" becomes "65535" and the range hint appears. Four digits or fewer stay
    ''' at or below 9999.
    ''' </summary>
    Private Sub TextBox2_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TextBox2.KeyUp
        Dim KeyString As String = ""
        ToolTip1.Hide(TextBox2)
        If Len(TextBox2.Text) = 5 Then
            If Val(TextBox2.Text) > 65535 Then
                TextBox2.Text = "65535"
            End If
            ToolTip1.Show("密码范围(0-65535)", TextBox2)
            TextBox2.Focus()
        End If


        IndataConfig(168) = Val(TextBox2.Text)
    End Sub

    Private Sub textbox2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox2.KeyPress

        ' And binds tighter than Or, so a key is rejected when it is outside charSet and is not
        ' Backspace. A key is also rejected when it is % or ', whether or not charSet contains it.
        If (Me.charSet.IndexOf(e.KeyChar) = -1) And (e.KeyChar <> vbBack) Or e.KeyChar = "%"c Or e.KeyChar = "'"c Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Stores TrackBar153 in word 166 and mirrors it to NumericUpDown149 and Label702.
    ''' NumericUpDown149_ValueChanged sets the TrackBar back, and the exchange stops once both hold
    ''' the same value.
    ''' </summary>
    Private Sub TrackBar153_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar153.ValueChanged
        If LoadReady = False Then
            Exit Sub
        End If
        NumericUpDown149.Value = TrackBar153.Value
        Label702.Text = TrackBar153.Value
        IndataConfig(166) = TrackBar153.Value
    End Sub

    Private Sub NumericUpDown149_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown149.ValueChanged
        If LoadReady = False Then Exit Sub
        Me.TrackBar153.Value = Convert.ToInt32(NumericUpDown149.Value)
    End Sub

    Private Sub ComboBox114_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox114.SelectedIndexChanged
        If LoadReady = False Then
            Exit Sub
        End If

        ' The list index itself is stored in word 165.
        IndataConfig(165) = ComboBox114.SelectedIndex
    End Sub

    Private Sub ComboBox115_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox115.SelectedIndexChanged
        If LoadReady = False Then
            Exit Sub
        End If

        IndataConfig(167) = ComboBox115.SelectedIndex '校验位
    End Sub

    Private Sub ComboBox116_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox116.SelectedIndexChanged
        If LoadReady = False Then
            Exit Sub
        End If
        '停止位
        IndataConfig(174) = ComboBox116.SelectedIndex

        ' Besides the index stored in word 174, the box's numeric text drives the main form's
        ' stop-bit menu checks and Stop_bit. Text equal to 1 gives 1 stop bit; any other number
        ' gives 2. CDbl throws if the text is not numeric.
        If CDbl(ComboBox116.Text) = 1 Then
            Frm_Main.Stop1.Checked = True

            Frm_Main.Stop2.Checked = False
            Stop_bit = 1
        Else
            Frm_Main.Stop1.Checked = False
            Frm_Main.Stop2.Checked = True
            Stop_bit = 2
        End If
    End Sub
    '数据位
    Private Sub ComboBox46_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox46.SelectedIndexChanged
        If LoadReady = False Then
            Exit Sub
        End If

        ' The data-bit list index goes to word 172, not the data-bit count shown in the text.
        IndataConfig(172) = ComboBox46.SelectedIndex
    End Sub
    '开机锁定
    Private Sub ReadValueStart()
        ' Loads the power-on lock settings from words 176–183. While LoadReady is False, the
        ' ComboBox118 handler exits, so assigning ComboBox118.SelectedIndex here does not rebuild
        ' ComboBox119's items.
        Try
            CheckBox144.Checked = IndataConfig(176) '开机锁定选项

            ComboBox117.SelectedIndex = IndataConfig(177) '自定义时间类型

            ComboBox118.SelectedIndex = IndataConfig(178) '开机锁定时刻时间类型
            ' The time type decides which word feeds ComboBox119. Type 0 puts word 179 into the
            ' text, type 1 uses word 180 as the list index, and type 2 hides the selector and its
            ' label.
            Select Case ComboBox118.SelectedIndex
                Case 0
                    ComboBox119.Text = IndataConfig(179)
                Case 1
                    ComboBox119.SelectedIndex = IndataConfig(180)
                Case 2
                    Label713.Visible = False
                    ComboBox119.Visible = False
            End Select
            ComboBox120.SelectedIndex = IndataConfig(181) '开机锁定定时器时间单位
            ComboBox121.SelectedIndex = IndataConfig(182) '开机锁定定时器时间倍率
            TrackBar154.Value = IndataConfig(183) '开机锁定定时器时间

            ' The dependent panel is usable only while the lock option is checked.
            Panel42.Enabled = CheckBox144.Checked
            Label710.Text = TrackBar154.Value & "min"
        Catch ex As Exception
            MsgBox(info(info_Text.读取配置数据错误), MsgBoxStyle.Information, info(info_Text.提示))
        End Try

    End Sub

    Private Sub CheckBox144_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox144.CheckedChanged
        If LoadReady = False Then
            Exit Sub
        End If
        ' Enables the panel to match the check box and stores the option as 1 or 0 in word 176.
        Me.Panel42.Enabled = CheckBox144.Checked
        IndataConfig(176) = IIf(CheckBox144.Checked = True, 1, 0)
    End Sub

    Private Sub CheckBox145_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox145.CheckedChanged
        If LoadReady = False Then Exit Sub
        ' Follows the CheckBox144 pattern, with Panel44 and word 187.
        Me.Panel44.Enabled = CheckBox145.Checked
        IndataConfig(187) = IIf(CheckBox145.Checked = True, 1, 0)
    End Sub

    Private Sub CheckBox146_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox146.CheckedChanged
        If LoadReady = False Then
            Exit Sub
        End If
        ' Follows the CheckBox144 pattern, with Panel46 and word 184.
        Me.Panel46.Enabled = CheckBox146.Checked
        IndataConfig(184) = IIf(CheckBox146.Checked = True, 1, 0)
    End Sub

    Private Sub TrackBar154_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar154.ValueChanged, TrackBar154.Scroll
        If LoadReady = False Then
            Exit Sub
        End If
        '
        '参数设置
        NumericUpDown150.Value = TrackBar154.Value
        ' The value is shown and stored as minutes, in word 183.
        Label710.Text = TrackBar154.Value & "min"
        IndataConfig(183) = TrackBar154.Value
    End Sub

    Private Sub TrackBar155_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar155.ValueChanged, TrackBar155.Scroll
        If LoadReady = False Then Exit Sub
        '参数设置
        NumericUpDown151.Value = TrackBar155.Value
        Label720.Text = TrackBar155.Value & "min"
        ' The value is shown as minutes and stored in word 193.
        IndataConfig(193) = TrackBar155.Value
    End Sub

    Private Sub TrackBar156_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar156.ValueChanged, TrackBar156.Scroll
        If LoadReady = False Then Exit Sub
        '参数设置
        NumericUpDown152.Value = TrackBar156.Value
        ' This value is shown as hours and stored in word 185.
        Label727.Text = TrackBar156.Value & "h"
        IndataConfig(185) = TrackBar156.Value
    End Sub

    Private Sub ComboBox118_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox118.SelectedIndexChanged
        If LoadReady = False Then Exit Sub
        '开机锁定
        Label713.Visible = True
        ComboBox119.Items.Clear()
        ComboBox119.Visible = True
        Panel43.Location = New System.Drawing.Point(1, 76)
        Select Case Me.ComboBox118.SelectedIndex
            ' Type 0 lists the 31 day entries and type 1 lists Week_C. Both select the first
            ' entry.
            Case 0
                Label713.Text = "开机时刻(日)"
                For i As Integer = 1 To 31
                    ComboBox119.Items.Add(i & "号")
                Next
                ComboBox119.SelectedIndex = 0
            Case 1
                Label713.Text = "开机时刻(日)"
                ComboBox119.Items.AddRange(Week_C)
                ComboBox119.SelectedIndex = 0
            Case 2
                Label713.Visible = False
                ComboBox119.Visible = False
                Panel43.Top = Label713.Top
        End Select
        ' The type index is stored after the layout change; the chosen ComboBox119 entry is not
        ' written here.
        IndataConfig(178) = ComboBox118.SelectedIndex
    End Sub
    '停机锁定
    Private Sub ComboBox122_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox122.SelectedIndexChanged
        If LoadReady = False Then
            Exit Sub
        End If

        ' Mirrors the ComboBox118 handler for the stop-lock selector, with ComboBox123, Panel45 at
        ' (2, 51) and word 188.
        Label722.Visible = True
        ComboBox123.Visible = True
        ComboBox123.Items.Clear()

        Panel45.Location = New System.Drawing.Point(2, 51)
        Select Case Me.ComboBox122.SelectedIndex
            Case 0
                Label722.Text = "开机时刻(日)"
                For i As Integer = 1 To 31
                    ComboBox123.Items.Add(i & "号")
                Next
                ComboBox123.SelectedIndex = 0
            Case 1
                Label722.Text = "开机时刻(日)"
                ComboBox123.Items.AddRange(Week_C)
                ComboBox123.SelectedIndex = 0
            Case 2
                Label722.Visible = False
                ComboBox123.Visible = False
                Panel45.Top = Label722.Top
        End Select

        IndataConfig(188) = ComboBox122.SelectedIndex
    End Sub

    Private Sub MultiNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown150.ValueChanged, NumericUpDown151.ValueChanged, NumericUpDown152.ValueChanged
        If LoadReady = False Then Exit Sub
        Dim senderUpDown As NumericUpDown
        senderUpDown = CType(sender, NumericUpDown)
        ' Routes the typed value to the matching TrackBar, whose handler updates its label and
        ' stores the word. Names not listed fall to Case Else and do nothing.
        Select Case senderUpDown.Name
            Case "NumericUpDown150"
                Me.TrackBar154.Value = Convert.ToInt32(NumericUpDown150.Value)
            Case "NumericUpDown151"
                Me.TrackBar155.Value = Convert.ToInt32(NumericUpDown151.Value)
            Case "NumericUpDown152"
                Me.TrackBar156.Value = Convert.ToInt32(NumericUpDown152.Value)
            Case Else
        End Select
    End Sub

    Private Sub ComboBox126_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox126.SelectedIndexChanged
        If LoadReady = False Then
            Exit Sub
        End If
        ' The list index is stored in word 186.
        IndataConfig(186) = ComboBox126.SelectedIndex

    End Sub

    Private Sub ComboBox117_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox117.SelectedIndexChanged
        If LoadReady = False Then
            Exit Sub
        End If

        ' The list index is stored in word 177, the power-on lock's custom time type.
        IndataConfig(177) = ComboBox117.SelectedIndex
        '开机锁定自定义时间类型

    End Sub

End Class
