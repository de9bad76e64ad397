Partial Public Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    Private Sub NUDMultiGenLowVolt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown73.ValueChanged, NumericUpDown72.ValueChanged, NumericUpDown76.ValueChanged, NumericUpDown75.ValueChanged, NumericUpDown74.ValueChanged
        Dim i As Byte
        Dim dev As NumericUpDown
        Dim TrackBars(4) As TrackBar
        If Not LoadReady Then Exit Sub
        dev = sender
        TrackBars(0) = TrackBar69
        TrackBars(1) = TrackBar70
        TrackBars(2) = TrackBar71
        TrackBars(3) = TrackBar72
        TrackBars(4) = TrackBar73
        If Len(dev.Name) > 0 Then
            ' "NumericUpDown" is 13 characters, so Mid from 14 returns the number at the end of
            ' the control name. NumericUpDown73 gives 73 and TrackBars(1), which is TrackBar70.
            ' Renaming a box breaks this mapping.
            i = Cint16(Val(Mid(dev.Name, 14, dev.Name.Length - 13)))
            ' Setting the bar raises its ValueChanged, which writes the same value back into this
            ' box. That write changes nothing and raises no event, so the round trip stops there.
            ' A value outside the bar's Minimum–Maximum throws ArgumentOutOfRangeException, so box
            ' and bar ranges must match.
            TrackBars(i - 72).Value = dev.Value
        End If
    End Sub
    Private Sub TBMultiGenLLowVolt_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar70.ValueChanged, TrackBar69.ValueChanged, TrackBar73.ValueChanged, TrackBar72.ValueChanged, TrackBar71.ValueChanged
        Dim i As Byte
        Dim dev As TrackBar
        Dim NumUD(4) As NumericUpDown
        If Not LoadReady Then Exit Sub
        dev = sender
        NumUD(0) = NumericUpDown72
        NumUD(1) = NumericUpDown73
        NumUD(2) = NumericUpDown74
        NumUD(3) = NumericUpDown75
        NumUD(4) = NumericUpDown76
        If Len(dev.Name) > 0 And LoadReady Then
            ' "TrackBar" is 8 characters, so Mid from 9 returns the trailing number. TrackBar71
            ' gives 71 and NumUD(2).
            i = CInt16(Val(Mid(dev.Name, 9, dev.Name.Length - 8)))
            NumUD(i - 69).Value = dev.Value
            ' A percentage of IndataConfig(87) in volts, rounded by CLng. For example, 230 at 80
            ' shows "80%(184V)". All five labels refresh whenever any bar changes.
            Label325.Text = TrackBar69.Value & "%" & "(" & CLng(IndataConfig(87) * TrackBar69.Value / 100) & "V)"
            Label326.Text = DisTime(TrackBar70.Value, 1)
            Label333.Text = TrackBar71.Value & "%" & "(" & CLng(IndataConfig(87) * TrackBar71.Value / 100) & "V)"
            Label334.Text = TrackBar72.Value & "%" & "(" & CLng(IndataConfig(87) * TrackBar72.Value / 100) & "V)"
            Label335.Text = DisTime(TrackBar73.Value, 1)
            ' Bars 69 and 70 go to slots 98 and 99, and bars 71 to 73 go to slots 111 to 113.
            If i = 69 Or i = 70 Then
                IndataConfig(98 + i - 69) = dev.Value
            Else
                IndataConfig(111 + i - 71) = dev.Value
            End If
        End If
    End Sub

    Private Sub NUDMultiGenOverFreq_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown78.ValueChanged, NumericUpDown77.ValueChanged, NumericUpDown81.ValueChanged, NumericUpDown80.ValueChanged, NumericUpDown79.ValueChanged
        Dim i As Byte
        Dim dev As NumericUpDown
        Dim TrackBars(4) As TrackBar
        If Not LoadReady Then Exit Sub
        dev = sender
        TrackBars(0) = TrackBar74
        TrackBars(1) = TrackBar75
        TrackBars(2) = TrackBar76
        TrackBars(3) = TrackBar77
        TrackBars(4) = TrackBar78
        If Len(dev.Name) > 0 Then
            i = Cint16(Val(Mid(dev.Name, 14, dev.Name.Length - 13)))
            TrackBars(i - 77).Value = dev.Value
        End If
    End Sub
    Private Sub TBMultiGenLOverFreq_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar75.ValueChanged, TrackBar74.ValueChanged, TrackBar78.ValueChanged, TrackBar77.ValueChanged, TrackBar76.ValueChanged
        Dim i As Byte
        Dim dev As TrackBar
        Dim NumUD(4) As NumericUpDown
        If Not LoadReady Then Exit Sub
        dev = sender
        NumUD(0) = NumericUpDown77
        NumUD(1) = NumericUpDown78
        NumUD(2) = NumericUpDown79
        NumUD(3) = NumericUpDown80
        NumUD(4) = NumericUpDown81
        If Len(dev.Name) > 0 And LoadReady Then
            i = CInt16(Val(Mid(dev.Name, 9, dev.Name.Length - 8)))
            NumUD(i - 74).Value = dev.Value
            ' IndataConfig(89) is in tenths of a hertz, hence the divide by 10 × 100. For example,
            ' 500 at 110 shows "110%(55.0Hz)".
            Label345.Text = TrackBar74.Value & "%" & "(" & Format(IndataConfig(89) * TrackBar74.Value / (10 * 100), "0.0") & "Hz)"
            Label346.Text = DisTime(TrackBar75.Value, 1)
            Label353.Text = TrackBar76.Value & "%" & "(" & Format(IndataConfig(89) * TrackBar76.Value / (10 * 100), "0.0") & "Hz)"
            Label354.Text = TrackBar77.Value & "%" & "(" & Format(IndataConfig(89) * TrackBar77.Value / (10 * 100), "0.0") & "Hz)"
            Label355.Text = DisTime(TrackBar78.Value, 1)
            ' Bars 74 and 75 go to slots 101 and 102, and bars 76 to 78 go to slots 115 to 117.
            If i = 74 Or i = 75 Then
                IndataConfig(101 + i - 74) = dev.Value
            Else
                IndataConfig(115 + i - 76) = dev.Value
            End If
        End If
    End Sub
    Private Sub NUDMultiGenLowFreq_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown83.ValueChanged, NumericUpDown82.ValueChanged, NumericUpDown86.ValueChanged, NumericUpDown85.ValueChanged, NumericUpDown84.ValueChanged
        Dim i As Byte
        Dim dev As NumericUpDown
        Dim TrackBars(4) As TrackBar
        If Not LoadReady Then Exit Sub
        dev = sender
        TrackBars(0) = TrackBar79
        TrackBars(1) = TrackBar80
        TrackBars(2) = TrackBar81
        TrackBars(3) = TrackBar82
        TrackBars(4) = TrackBar83
        If Len(dev.Name) > 0 Then
            i = Cint16(Val(Mid(dev.Name, 14, dev.Name.Length - 13)))
            TrackBars(i - 82).Value = dev.Value
        End If
    End Sub
    Private Sub TBMultiGenLowFreq_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar80.ValueChanged, TrackBar79.ValueChanged, TrackBar83.ValueChanged, TrackBar82.ValueChanged, TrackBar81.ValueChanged
        Dim i As Byte
        Dim dev As TrackBar
        Dim NumUD(4) As NumericUpDown
        If Not LoadReady Then Exit Sub
        dev = sender
        NumUD(0) = NumericUpDown82
        NumUD(1) = NumericUpDown83
        NumUD(2) = NumericUpDown84
        NumUD(3) = NumericUpDown85
        NumUD(4) = NumericUpDown86
        If Len(dev.Name) > 0 And LoadReady Then
            i = CInt16(Val(Mid(dev.Name, 9, dev.Name.Length - 8)))
            NumUD(i - 79).Value = dev.Value
            Label365.Text = TrackBar79.Value & "%" & "(" & Format(IndataConfig(89) * TrackBar79.Value / (10 * 100), "0.0") & "Hz)"
            Label366.Text = DisTime(TrackBar80.Value, 1)
            Label373.Text = TrackBar81.Value & "%" & "(" & Format(IndataConfig(89) * TrackBar81.Value / (10 * 100), "0.0") & "Hz)"
            Label374.Text = TrackBar82.Value & "%" & "(" & Format(IndataConfig(89) * TrackBar82.Value / (10 * 100), "0.0") & "Hz)"
            Label375.Text = DisTime(TrackBar83.Value, 1)
            ' Bars 79 and 80 go to slots 104 and 105, and bars 81 to 83 go to slots 119 to 121.
            If i = 79 Or i = 80 Then
                IndataConfig(104 + i - 79) = dev.Value
            Else
                IndataConfig(119 + i - 81) = dev.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler for eight boxes. Even-numbered boxes store a plain 1/0 flag, and odd-numbered
    ''' ones store a combo choice.
    ''' </summary>
    Private Sub CheckBoxGenMulti_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox22.CheckedChanged, CheckBox23.CheckedChanged, CheckBox24.CheckedChanged, CheckBox25.CheckedChanged, CheckBox26.CheckedChanged, CheckBox27.CheckedChanged, CheckBox28.CheckedChanged, CheckBox29.CheckedChanged
        Dim Dev As CheckBox
        If Not LoadReady Then Exit Sub
        Dev = sender
        Select Case Dev.Name
            Case "CheckBox22"
                Panel16.Enabled = Dev.Checked
                IndataConfig(94) = IIf(Dev.Checked, 1, 0)
            Case "CheckBox23"
                Panel17.Enabled = Dev.Checked
                ' While ComCmd.RConfig is True the stored value is left as it is. Otherwise 0
                ' means off and n means combo entry n − 1. A combo with no selection
                ' (SelectedIndex −1) also stores 0.
                If ComCmd.RConfig = False Then
                    If Dev.Checked Then
                        IndataConfig(106) = ComboBox78.SelectedIndex + 1
                    Else
                        IndataConfig(106) = 0
                    End If
                End If
            Case "CheckBox24"
                Panel18.Enabled = Dev.Checked
                IndataConfig(97) = IIf(Dev.Checked, 1, 0)
            Case "CheckBox25"
                Panel19.Enabled = Dev.Checked
                If ComCmd.RConfig = False Then
                    If Dev.Checked Then
                        IndataConfig(110) = ComboBox79.SelectedIndex + 1
                    Else
                        IndataConfig(110) = 0
                    End If
                End If
            Case "CheckBox26"
                Panel20.Enabled = Dev.Checked
                IndataConfig(100) = IIf(Dev.Checked, 1, 0)
            Case "CheckBox27"
                Panel21.Enabled = Dev.Checked
                If ComCmd.RConfig = False Then
                    If Dev.Checked Then
                        IndataConfig(114) = ComboBox80.SelectedIndex + 1
                    Else
                        IndataConfig(114) = 0
                    End If
                End If
            Case "CheckBox28"
                Panel22.Enabled = Dev.Checked
                IndataConfig(103) = IIf(Dev.Checked, 1, 0)
            Case "CheckBox29"
                Panel23.Enabled = Dev.Checked
                If ComCmd.RConfig = False Then
                    If Dev.Checked Then
                        IndataConfig(118) = ComboBox81.SelectedIndex + 1
                    Else
                        IndataConfig(118) = 0
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Copies the configuration into the controls. While LoadReady is True, each bar assignment
    ''' raises ValueChanged, and those handlers write the numeric boxes and IndataConfig back.
    ''' </summary>
    Private Sub ReadValueLoad()
        CheckBox30.Checked = IndataConfig(127)
        ComboBox6.SelectedIndex = IndataConfig(129)
        ' ComboBox7 is set before the bars so TBMultiLoadOption picks slot 131 or 132 to match
        ' IndataConfig(130). An index outside the combo's item range throws.
        ComboBox7.SelectedIndex = IndataConfig(130)

        TrackBar84.Value = IndataConfig(124)
        TrackBar85.Value = IndataConfig(125)
        TrackBar86.Value = IndataConfig(126)
        TrackBar87.Value = IndataConfig(128)
        ' IndataConfig(130) picks what TrackBar88 shows. 0 means slot 131 shown as a time, and 1
        ' means slot 132 shown as a plain number. Any other value leaves TrackBar88 and Label400
        ' unchanged.
        If IndataConfig(130) = 0 Then
            TrackBar88.Value = IndataConfig(131)
            Label400.Text = DisTime(TrackBar88.Value, 1)
        ElseIf IndataConfig(130) = 1 Then
            TrackBar88.Value = IndataConfig(132)
            Label400.Text = TrackBar88.Value
        End If

        Panel24.Enabled = CheckBox30.Checked

        Label387.Text = TrackBar84.Value & "/5"
        Label389.Text = TrackBar85.Value & "A"
        Label396.Text = TrackBar86.Value & "kW"
        ' A percentage of IndataConfig(125), the TrackBar85 amps. For example, 500 at 90 shows
        ' "90%(450A)".
        Label398.Text = TrackBar87.Value & "%" & "(" & CLng(IndataConfig(125) * TrackBar87.Value / 100) & "A)"
    End Sub
    Private Sub NUDMultiLoadOption_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown91.ValueChanged, NumericUpDown90.ValueChanged, NumericUpDown89.ValueChanged, NumericUpDown88.ValueChanged, NumericUpDown87.ValueChanged
        Dim i As Byte
        Dim dev As NumericUpDown
        Dim TrackBars(4) As TrackBar
        If Not LoadReady Then Exit Sub
        dev = sender
        TrackBars(0) = TrackBar84
        TrackBars(1) = TrackBar85
        TrackBars(2) = TrackBar86
        TrackBars(3) = TrackBar87
        TrackBars(4) = TrackBar88
        If Len(dev.Name) > 0 Then
            i = Cint16(Val(Mid(dev.Name, 14, dev.Name.Length - 13)))
            TrackBars(i - 87).Value = dev.Value
        End If
    End Sub
    Private Sub TBMultiLoadOption_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar88.ValueChanged, TrackBar87.ValueChanged, TrackBar86.ValueChanged, TrackBar85.ValueChanged, TrackBar84.ValueChanged
        Dim i As Byte
        Dim dev As TrackBar
        Dim NumUD(4) As NumericUpDown
        If Not LoadReady Then Exit Sub
        dev = sender
        NumUD(0) = NumericUpDown87
        NumUD(1) = NumericUpDown88
        NumUD(2) = NumericUpDown89
        NumUD(3) = NumericUpDown90
        NumUD(4) = NumericUpDown91
        If Len(dev.Name) > 0 And LoadReady Then
            i = CInt16(Val(Mid(dev.Name, 9, dev.Name.Length - 8)))
            NumUD(i - 84).Value = dev.Value

            ' Slot 127 holds the CheckBox30 flag, so TrackBar87 goes to 128 instead of following
            ' 124 plus its offset.
            If i = 87 Then
                IndataConfig(128) = dev.Value
            ElseIf i = 88 Then
                ' The slot follows ComboBox7, while the label below follows IndataConfig(130).
                ' ReadValueLoad sets ComboBox7 from IndataConfig(130), which keeps the two in
                ' step. With any other SelectedIndex nothing is stored.
                If ComboBox7.SelectedIndex = 0 Then
                    IndataConfig(131) = dev.Value
                ElseIf ComboBox7.SelectedIndex = 1 Then
                    IndataConfig(132) = dev.Value
                End If
            Else
                ' Bars 84 to 86 go to slots 124 to 126.
                IndataConfig(124 + i - 84) = dev.Value
            End If
            ' The labels refresh after the store, so Label398 already uses the new
            ' IndataConfig(125) when TrackBar85 moved.
            Label387.Text = TrackBar84.Value & "/5"
            Label389.Text = TrackBar85.Value & "A"
            Label396.Text = TrackBar86.Value & "kW"

            Label398.Text = TrackBar87.Value & "%" & "(" & CLng(IndataConfig(125) * TrackBar87.Value / 100) & "A)"

            If IndataConfig(130) = 0 Then
                Label400.Text = DisTime(TrackBar88.Value, 1)
            ElseIf IndataConfig(130) = 1 Then
                Label400.Text = TrackBar88.Value
            End If
        End If
    End Sub

    Private Sub NUDMultiLoadPower_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown94.ValueChanged, NumericUpDown93.ValueChanged, NumericUpDown92.ValueChanged, NumericUpDown96.ValueChanged, NumericUpDown95.ValueChanged, NumericUpDown97.ValueChanged
        Dim i As Byte
        Dim dev As NumericUpDown
        Dim TrackBars(5) As TrackBar
        If Not LoadReady Then Exit Sub
        dev = sender
        TrackBars(0) = TrackBar89
        TrackBars(1) = TrackBar90
        TrackBars(2) = TrackBar91
        TrackBars(3) = TrackBar92
        TrackBars(4) = TrackBar93
        TrackBars(5) = TrackBar94
        If Len(dev.Name) > 0 Then
            i = Cint16(Val(Mid(dev.Name, 14, dev.Name.Length - 13)))
            TrackBars(i - 92).Value = dev.Value
        End If
    End Sub
    Private Sub TBMultiLoadPower_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar91.ValueChanged, TrackBar90.ValueChanged, TrackBar89.ValueChanged, TrackBar93.ValueChanged, TrackBar92.ValueChanged, TrackBar94.ValueChanged
        Dim i As Byte
        Dim dev As TrackBar
        Dim NumUD(5) As NumericUpDown
        If Not LoadReady Then Exit Sub
        dev = sender
        NumUD(0) = NumericUpDown92
        NumUD(1) = NumericUpDown93
        NumUD(2) = NumericUpDown94
        NumUD(3) = NumericUpDown95
        NumUD(4) = NumericUpDown96
        NumUD(5) = NumericUpDown97
        If Len(dev.Name) > 0 And LoadReady Then
            i = CInt16(Val(Mid(dev.Name, 9, dev.Name.Length - 8)))
            NumUD(i - 89).Value = dev.Value
            ' A percentage of IndataConfig(126), the TrackBar86 kW value. For example, 200 at 110
            ' shows "110%(220kW)".
            Label408.Text = TrackBar89.Value & "%" & "(" & CLng(IndataConfig(126) * TrackBar89.Value / 100) & "kW)"
            Label410.Text = TrackBar90.Value & "%" & "(" & CLng(IndataConfig(126) * TrackBar90.Value / 100) & "kW)"
            Label412.Text = DisTime(TrackBar91.Value, 1)

            Label421.Text = TrackBar92.Value & "%" & "(" & CLng(IndataConfig(126) * TrackBar92.Value / 100) & "kW)"
            Label423.Text = TrackBar93.Value & "%" & "(" & CLng(IndataConfig(126) * TrackBar93.Value / 100) & "kW)"
            Label425.Text = DisTime(TrackBar94.Value, 1)

            ' Bars 89 to 91 go to slots 134 to 136, and bars 92 to 94 go to 139 to 141. Slots 137
            ' and 138 are skipped, and 138 holds the CheckBox32 flag.
            If i = 89 Or i = 90 Or i = 91 Then
                IndataConfig(134 + i - 89) = dev.Value
            Else
                IndataConfig(139 + i - 92) = dev.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bound to Click rather than CheckedChanged, and without a LoadReady check. Setting Checked
    ''' from code, as ReadValueLoad does for CheckBox30, raises no Click, so loading writes nothing
    ''' back here.
    ''' </summary>
    Private Sub CheckBoxLoadMulti_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox30.Click, CheckBox31.Click, CheckBox32.Click
        Dim Dev As CheckBox
        Dev = sender
        Select Case Dev.Name
            Case "CheckBox30"
                Panel24.Enabled = Dev.Checked
                IndataConfig(127) = IIf(Dev.Checked, 1, 0)
            Case "CheckBox31"
                Panel25.Enabled = Dev.Checked
                IndataConfig(133) = IIf(Dev.Checked, 1, 0)
            Case "CheckBox32"
                Panel26.Enabled = Dev.Checked
                IndataConfig(138) = IIf(Dev.Checked, 1, 0)
        End Select
    End Sub

    Private Sub NUDMultiSwitch_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown98.ValueChanged, NumericUpDown99.ValueChanged, NumericUpDown100.ValueChanged, NumericUpDown101.ValueChanged
        Dim i As Byte
        Dim dev As NumericUpDown
        Dim TrackBars(3) As TrackBar
        If Not LoadReady Then Exit Sub
        dev = sender
        TrackBars(0) = TrackBar95
        TrackBars(1) = TrackBar96
        TrackBars(2) = TrackBar97
        TrackBars(3) = TrackBar98
        If Len(dev.Name) > 0 Then
            i = Cint16(Val(Mid(dev.Name, 14, dev.Name.Length - 13)))
            ' NumericUpDown98 maps one to one. Boxes 99 to 101 hold seconds and their bars hold
            ' tenths, so 1.5 becomes 15. Decimal to Integer rounds to even, so 1.55 becomes 16 and
            ' comes back as 1.6.
            If i = 98 Then
                TrackBars(i - 98).Value = dev.Value
            Else
                TrackBars(i - 98).Value = dev.Value * 10
            End If
        End If
    End Sub
    Private Sub TBMultiSwitch_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar98.ValueChanged, TrackBar97.ValueChanged, TrackBar96.ValueChanged, TrackBar95.ValueChanged
        Dim i As Byte
        Dim dev As TrackBar
        Dim NumUD(3) As NumericUpDown
        Dim Labels(3) As Label
        If Not LoadReady Then Exit Sub
        dev = sender
        NumUD(0) = NumericUpDown98
        NumUD(1) = NumericUpDown99
        NumUD(2) = NumericUpDown100
        NumUD(3) = NumericUpDown101

        Labels(0) = Label439
        Labels(1) = Label442
        Labels(2) = Label443
        Labels(3) = Label447

        If Len(dev.Name) > 0 And LoadReady Then
            i = CInt16(Val(Mid(dev.Name, 9, dev.Name.Length - 8)))
            If i = 95 Then
                NumUD(i - 95).Value = dev.Value
                Labels(i - 95).Text = DisTime(dev.Value, 1)
            Else
                ' Back from tenths, so 15 shows as "1.5" and "1.5s".
                NumUD(i - 95).Value = Format(dev.Value / 10, "0.0")
                Labels(i - 95).Text = Format(dev.Value / 10, "0.0") & "s"
            End If
            ' This is 63 + i, so TrackBar95 to 98 store into slots 158 to 161. The raw bar value
            ' is stored, which is tenths for bars 96 to 98.
            IndataConfig(63 + 95 + i - 95) = dev.Value
        End If

    End Sub

    Private Sub CheckBoxATSMMutli_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox34.CheckedChanged, CheckBox33.CheckedChanged
        Dim Dev As CheckBox
        If Not LoadReady Then Exit Sub
        Dev = sender
        Select Case Dev.Name
            Case "CheckBox33"
                ' CheckBox33 stores to slot 163 and CheckBox34 to slot 162.
                IndataConfig(63 + 100) = IIf(Dev.Checked, 1, 0)
            Case "CheckBox34"
                IndataConfig(63 + 99) = IIf(Dev.Checked, 1, 0)
        End Select
    End Sub

    Private Sub ReadValueTemp()
        ' The slots are 127 + 68 = 195, 128 + 68 = 196 and 63 + 144 = 207. The bars below read
        ' slots 208 to 210.
        ComboBox10.SelectedIndex = IndataConfig(127 + 68)
        ComboBox11.SelectedIndex = IndataConfig(128 + 68)
        CheckBox35.Checked = IndataConfig(63 + 144)

        TrackBar99.Value = IndataConfig(63 + 145)
        TrackBar100.Value = IndataConfig(63 + 146)
        TrackBar101.Value = IndataConfig(63 + 147)

        Label452.Text = CToFChange(TrackBar99.Value)
        Label454.Text = CToFChange(TrackBar100.Value)
        Label456.Text = DisTime(TrackBar101.Value, 1)
    End Sub
    Private Sub NUDMultiTemp_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown104.ValueChanged, NumericUpDown103.ValueChanged, NumericUpDown102.ValueChanged, NumericUpDown109.ValueChanged, NumericUpDown108.ValueChanged, NumericUpDown107.ValueChanged, NumericUpDown106.ValueChanged, NumericUpDown105.ValueChanged, NumericUpDown120.ValueChanged, NumericUpDown119.ValueChanged, NumericUpDown118.ValueChanged, NumericUpDown117.ValueChanged, NumericUpDown116.ValueChanged, NumericUpDown126.ValueChanged, NumericUpDown125.ValueChanged, NumericUpDown124.ValueChanged, NumericUpDown123.ValueChanged, NumericUpDown122.ValueChanged, NumericUpDown121.ValueChanged
        Dim i As Byte
        Dim dev As NumericUpDown
        Dim TrackBars(24) As TrackBar
        If Not LoadReady Then Exit Sub
        dev = sender
        TrackBars(0) = TrackBar99
        TrackBars(1) = TrackBar100
        TrackBars(2) = TrackBar101
        TrackBars(3) = TrackBar102
        TrackBars(4) = TrackBar103
        TrackBars(5) = TrackBar104
        TrackBars(6) = TrackBar105
        TrackBars(7) = TrackBar106
        ' Entries 8 to 13 only fill the gap so that index = box number − 102 stays aligned.
        ' NumericUpDown116 gives 14 and so TrackBar113. Boxes 110 to 115 are not in this handler's
        ' list.
        TrackBars(8) = TrackBar106
        TrackBars(9) = TrackBar106
        TrackBars(10) = TrackBar106
        TrackBars(11) = TrackBar106
        TrackBars(12) = TrackBar106
        TrackBars(13) = TrackBar106
        TrackBars(14) = TrackBar113
        TrackBars(15) = TrackBar114
        TrackBars(16) = TrackBar115
        TrackBars(17) = TrackBar116
        TrackBars(18) = TrackBar117
        TrackBars(19) = TrackBar118
        TrackBars(20) = TrackBar119
        TrackBars(21) = TrackBar120
        TrackBars(22) = TrackBar121
        TrackBars(23) = TrackBar122
        TrackBars(24) = TrackBar123

        If Len(dev.Name) > 0 Then
            i = Cint16(Val(Mid(dev.Name, 14, dev.Name.Length - 13)))
            ' NumericUpDown102 drives TrackBar99, and NumericUpDown109 drives TrackBar106.
            TrackBars(i - 102).Value = dev.Value
        End If
    End Sub
End Class
