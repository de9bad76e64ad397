Partial Public Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Box half of a two-way link between five numeric boxes and TrackBar69 to TrackBar73. It only
    ''' moves the bar. Storing into IndataConfig and refreshing the labels are left to
    ''' TBMultiGenLLowVolt_Scroll, which runs on the bar's ValueChanged. Each box handler below
    ''' keeps this split, with its own number offset.
    ''' </summary>
    Private Sub NUDMultiGenLowVolt_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown73.ValueChanged, NumericUpDown72.ValueChanged, NumericUpDown76.ValueChanged, NumericUpDown75.ValueChanged, NumericUpDown74.ValueChanged
        Dim i As Byte
        Dim dev As NumericUpDown
        ' Five slots, indexed 0 to 4 by box number minus 72.
        Dim TrackBars(4) As TrackBar
        ' While LoadReady is False, loading code can set the boxes without moving bars or touching
        ' IndataConfig.
        If Not LoadReady Then Exit Sub
        ' sender is always one of the five boxes in the Handles list, so the cast to NumericUpDown
        ' succeeds.
        dev = sender
        TrackBars(0) = TrackBar69
        TrackBars(1) = TrackBar70
        TrackBars(2) = TrackBar71
        TrackBars(3) = TrackBar72
        TrackBars(4) = TrackBar73
        ' Guards against an empty name before Mid reads the trailing number.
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
    ''' <summary>
    ''' Bar half of the link. It mirrors the bar into its box, rewrites all five labels and stores
    ''' the raw bar value into IndataConfig, so this group's slots are written only from bar events.
    ''' </summary>
    Private Sub TBMultiGenLLowVolt_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar70.ValueChanged, TrackBar69.ValueChanged, TrackBar73.ValueChanged, TrackBar72.ValueChanged, TrackBar71.ValueChanged
        Dim i As Byte
        Dim dev As TrackBar
        ' Indexed by bar number minus 69, so TrackBar69 pairs with NumericUpDown72 and TrackBar73
        ' pairs with NumericUpDown76.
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
            ' Assigning the box raises its ValueChanged, which sets this bar to the value it
            ' already holds. That raises nothing more, so the round trip ends after one step.
            NumUD(i - 69).Value = dev.Value
            ' A percentage of IndataConfig(87) in volts, rounded by CLng. For example, 230 at 80
            ' shows "80%(184V)". All five labels refresh whenever any bar changes.
            Label325.Text = TrackBar69.Value & "%" & "(" & CLng(IndataConfig(87) * TrackBar69.Value / 100) & "V)"
            ' TrackBar70 and TrackBar73 are the delays of the two sets, so DisTime formats them
            ' instead of a percentage.
            Label326.Text = DisTime(TrackBar70.Value, 1)
            Label333.Text = TrackBar71.Value & "%" & "(" & CLng(IndataConfig(87) * TrackBar71.Value / 100) & "V)"
            Label334.Text = TrackBar72.Value & "%" & "(" & CLng(IndataConfig(87) * TrackBar72.Value / 100) & "V)"
            Label335.Text = DisTime(TrackBar73.Value, 1)
            ' Bars 69 and 70 go to slots 98 and 99, and bars 71 to 73 go to slots 111 to 113.
            If i = 69 Or i = 70 Then
                ' For example, TrackBar70 gives 98 + 70 − 69 = 99.
                IndataConfig(98 + i - 69) = dev.Value
            Else
                ' For example, TrackBar72 gives 111 + 72 − 71 = 112.
                IndataConfig(111 + i - 71) = dev.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same box-side pattern as the low-voltage group, for NumericUpDown77 to 81 and TrackBar74 to
    ''' 78.
    ''' </summary>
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
            ' Box number minus 77, so NumericUpDown77 drives TrackBar74 and NumericUpDown81 drives
            ' TrackBar78.
            TrackBars(i - 77).Value = dev.Value
        End If
    End Sub
    ''' <summary>
    ''' Same bar-side steps as TBMultiGenLLowVolt_Scroll, with frequency labels built from
    ''' IndataConfig(89) instead of a voltage.
    ''' </summary>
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
            ' Bar number minus 74 picks the box, so TrackBar76 updates NumericUpDown79.
            NumUD(i - 74).Value = dev.Value
            ' IndataConfig(89) is in tenths of a hertz, hence the divide by 10 × 100. For example,
            ' 500 at 110 shows "110%(55.0Hz)".
            Label345.Text = TrackBar74.Value & "%" & "(" & Format(IndataConfig(89) * TrackBar74.Value / (10 * 100), "0.0") & "Hz)"
            ' TrackBar75 and TrackBar78 are the delay bars of this group.
            Label346.Text = DisTime(TrackBar75.Value, 1)
            Label353.Text = TrackBar76.Value & "%" & "(" & Format(IndataConfig(89) * TrackBar76.Value / (10 * 100), "0.0") & "Hz)"
            Label354.Text = TrackBar77.Value & "%" & "(" & Format(IndataConfig(89) * TrackBar77.Value / (10 * 100), "0.0") & "Hz)"
            Label355.Text = DisTime(TrackBar78.Value, 1)
            ' Bars 74 and 75 go to slots 101 and 102, and bars 76 to 78 go to slots 115 to 117.
            If i = 74 Or i = 75 Then
                ' For example, TrackBar75 gives 101 + 75 − 74 = 102.
                IndataConfig(101 + i - 74) = dev.Value
            Else
                ' For example, TrackBar78 gives 115 + 78 − 76 = 117.
                IndataConfig(115 + i - 76) = dev.Value
            End If
        End If
    End Sub
    ''' <summary>
    ''' Box side for NumericUpDown82 to 86 and TrackBar79 to 83, the same pattern as the groups
    ''' above.
    ''' </summary>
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
            ' Box number minus 82, so NumericUpDown84 drives TrackBar81.
            TrackBars(i - 82).Value = dev.Value
        End If
    End Sub
    ''' <summary>
    ''' Bar side for TrackBar79 to 83. Its labels use the same IndataConfig(89) base, in tenths of a
    ''' hertz, as the over-frequency group.
    ''' </summary>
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
            ' Bar number minus 79, so TrackBar79 updates NumericUpDown82.
            NumUD(i - 79).Value = dev.Value
            ' For example, 500 at 90 gives 500 × 90 / 1000 = 45, shown as "90%(45.0Hz)".
            Label365.Text = TrackBar79.Value & "%" & "(" & Format(IndataConfig(89) * TrackBar79.Value / (10 * 100), "0.0") & "Hz)"
            Label366.Text = DisTime(TrackBar80.Value, 1)
            Label373.Text = TrackBar81.Value & "%" & "(" & Format(IndataConfig(89) * TrackBar81.Value / (10 * 100), "0.0") & "Hz)"
            Label374.Text = TrackBar82.Value & "%" & "(" & Format(IndataConfig(89) * TrackBar82.Value / (10 * 100), "0.0") & "Hz)"
            Label375.Text = DisTime(TrackBar83.Value, 1)
            ' Bars 79 and 80 go to slots 104 and 105, and bars 81 to 83 go to slots 119 to 121.
            If i = 79 Or i = 80 Then
                ' For example, TrackBar80 gives 104 + 80 − 79 = 105.
                IndataConfig(104 + i - 79) = dev.Value
            Else
                ' For example, TrackBar83 gives 119 + 83 − 81 = 121.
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
        ' While LoadReady is False, setting Checked from code changes neither the panels nor
        ' IndataConfig.
        If Not LoadReady Then Exit Sub
        Dev = sender
        ' Each box has its own case. A name not listed falls through with no effect.
        Select Case Dev.Name
            Case "CheckBox22"
                ' The panel holding this group's settings is editable only while the box is
                ' checked.
                Panel16.Enabled = Dev.Checked
                ' The four flag slots are 94, 97, 100 and 103, three apart, one for each
                ' even-numbered box.
                IndataConfig(94) = IIf(Dev.Checked, 1, 0)
            Case "CheckBox23"
                ' The panel follows the box whatever ComCmd.RConfig is. Only the stored value
                ' depends on it.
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
        ' A nonzero value checks the box and 0 clears it. CheckBoxLoadMulti_Click listens to
        ' Click, so this assignment does not enable Panel24. That is done further down.
        CheckBox30.Checked = IndataConfig(127)
        ' As with ComboBox7, a value outside the item range throws.
        ComboBox6.SelectedIndex = IndataConfig(129)
        ' ComboBox7 is set before the bars so TBMultiLoadOption picks slot 131 or 132 to match
        ' IndataConfig(130). An index outside the combo's item range throws.
        ComboBox7.SelectedIndex = IndataConfig(130)

        ' Each stored value must lie within its bar's Minimum to Maximum. Otherwise the assignment
        ' throws and the controls after it stay unloaded.
        TrackBar84.Value = IndataConfig(124)
        TrackBar85.Value = IndataConfig(125)
        TrackBar86.Value = IndataConfig(126)
        ' TrackBar87 reads slot 128, not 127, which matches where TBMultiLoadOption_Scroll stores
        ' it.
        TrackBar87.Value = IndataConfig(128)
        ' IndataConfig(130) picks what TrackBar88 shows. 0 means slot 131 shown as a time, and 1
        ' means slot 132 shown as a plain number. Any other value leaves TrackBar88 and Label400
        ' unchanged.
        If IndataConfig(130) = 0 Then
            ' While LoadReady is True, this assignment also runs TBMultiLoadOption_Scroll, which
            ' picks slot 131 or 132 from ComboBox7, already set above.
            TrackBar88.Value = IndataConfig(131)
            Label400.Text = DisTime(TrackBar88.Value, 1)
        ElseIf IndataConfig(130) = 1 Then
            TrackBar88.Value = IndataConfig(132)
            ' The number converts to text implicitly, with no unit.
            Label400.Text = TrackBar88.Value
        End If

        ' Needed here because setting CheckBox30.Checked from code runs no handler that would
        ' enable the panel.
        Panel24.Enabled = CheckBox30.Checked

        ' The labels are written directly so they are right even when LoadReady is False and the
        ' bar handlers return at once.
        Label387.Text = TrackBar84.Value & "/5"
        Label389.Text = TrackBar85.Value & "A"
        Label396.Text = TrackBar86.Value & "kW"
        ' A percentage of IndataConfig(125), the TrackBar85 amps. For example, 500 at 90 shows
        ' "90%(450A)".
        Label398.Text = TrackBar87.Value & "%" & "(" & CLng(IndataConfig(125) * TrackBar87.Value / 100) & "A)"
    End Sub
    ''' <summary>
    ''' Box side for NumericUpDown87 to 91 and TrackBar84 to 88.
    ''' </summary>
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
            ' Box number minus 87, so NumericUpDown91 drives TrackBar88, whose stored slot depends
            ' on ComboBox7.
            TrackBars(i - 87).Value = dev.Value
        End If
    End Sub
    ''' <summary>
    ''' Bar side for TrackBar84 to 88. Unlike the generator groups, the slot choice has three
    ''' branches, and all labels are rebuilt after the store.
    ''' </summary>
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
            ' Bar number minus 84, so TrackBar88 updates NumericUpDown91.
            NumUD(i - 84).Value = dev.Value

            ' Slot 127 holds the CheckBox30 flag, so TrackBar87 goes to 128 instead of following
            ' 124 plus its offset.
            If i = 87 Then
                ' For example, TrackBar87 at 90 stores 90 in slot 128, and Label398 below combines
                ' it with IndataConfig(125).
                IndataConfig(128) = dev.Value
            ElseIf i = 88 Then
                ' The slot follows ComboBox7, while the label below follows IndataConfig(130).
                ' ReadValueLoad sets ComboBox7 from IndataConfig(130), which keeps the two in
                ' step. With any other SelectedIndex nothing is stored.
                If ComboBox7.SelectedIndex = 0 Then
                    ' Mode 0 keeps the bar value in slot 131 and shows it as a time.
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

            ' Label400 follows the stored mode in IndataConfig(130), as in ReadValueLoad. A value
            ' other than 0 or 1 leaves the label as it was.
            If IndataConfig(130) = 0 Then
                Label400.Text = DisTime(TrackBar88.Value, 1)
            ElseIf IndataConfig(130) = 1 Then
                Label400.Text = TrackBar88.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Box side for six boxes, NumericUpDown92 to 97, linked to TrackBar89 to 94.
    ''' </summary>
    Private Sub NUDMultiLoadPower_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown94.ValueChanged, NumericUpDown93.ValueChanged, NumericUpDown92.ValueChanged, NumericUpDown96.ValueChanged, NumericUpDown95.ValueChanged, NumericUpDown97.ValueChanged
        Dim i As Byte
        Dim dev As NumericUpDown
        ' Six entries, indexed 0 to 5 by box number minus 92.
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
            ' For example, NumericUpDown95 drives TrackBar92.
            TrackBars(i - 92).Value = dev.Value
        End If
    End Sub
    ''' <summary>
    ''' Bar side for TrackBar89 to 94. The four percentage labels are based on IndataConfig(126),
    ''' which TBMultiLoadOption_Scroll writes from TrackBar86. These labels refresh only when one of
    ''' these six bars changes.
    ''' </summary>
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
            ' Bar number minus 89, so TrackBar94 updates NumericUpDown97.
            NumUD(i - 89).Value = dev.Value
            ' A percentage of IndataConfig(126), the TrackBar86 kW value. For example, 200 at 110
            ' shows "110%(220kW)".
            Label408.Text = TrackBar89.Value & "%" & "(" & CLng(IndataConfig(126) * TrackBar89.Value / 100) & "kW)"
            Label410.Text = TrackBar90.Value & "%" & "(" & CLng(IndataConfig(126) * TrackBar90.Value / 100) & "kW)"
            ' TrackBar91 and TrackBar94 are the delays of the two sets.
            Label412.Text = DisTime(TrackBar91.Value, 1)

            Label421.Text = TrackBar92.Value & "%" & "(" & CLng(IndataConfig(126) * TrackBar92.Value / 100) & "kW)"
            Label423.Text = TrackBar93.Value & "%" & "(" & CLng(IndataConfig(126) * TrackBar93.Value / 100) & "kW)"
            Label425.Text = DisTime(TrackBar94.Value, 1)

            ' Bars 89 to 91 go to slots 134 to 136, and bars 92 to 94 go to 139 to 141. Slots 137
            ' and 138 are skipped, and 138 holds the CheckBox32 flag.
            If i = 89 Or i = 90 Or i = 91 Then
                ' For example, TrackBar91 gives 134 + 91 − 89 = 136.
                IndataConfig(134 + i - 89) = dev.Value
            Else
                ' For example, TrackBar93 gives 139 + 93 − 92 = 140.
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
        ' sender is one of the three boxes in the Handles list, so the cast succeeds.
        Dev = sender
        Select Case Dev.Name
            Case "CheckBox30"
                ' The flag slots are 127, 133 and 138. Slot 127 is the one ReadValueLoad reads for
                ' CheckBox30, and 138 is the slot that TBMultiLoadPower_Scroll skips.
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

    ''' <summary>
    ''' Box side for NumericUpDown98 to 101 and TrackBar95 to 98. Three of the four boxes hold a
    ''' decimal value that their bar holds in tenths.
    ''' </summary>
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
            ' Box number minus 98 picks the bar below.
            i = Cint16(Val(Mid(dev.Name, 14, dev.Name.Length - 13)))
            ' NumericUpDown98 maps one to one. Boxes 99 to 101 hold seconds and their bars hold
            ' tenths, so 1.5 becomes 15. Decimal to Integer rounds to even, so 1.55 becomes 16 and
            ' comes back as 1.6.
            If i = 98 Then
                TrackBars(i - 98).Value = dev.Value
            Else
                ' For example, 2.5 in NumericUpDown100 sets TrackBar97 to 25.
                TrackBars(i - 98).Value = dev.Value * 10
            End If
        End If
    End Sub
    ''' <summary>
    ''' Bar side for TrackBar95 to 98. It converts tenths back for the box and its label, then
    ''' stores the raw bar value.
    ''' </summary>
    Private Sub TBMultiSwitch_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar98.ValueChanged, TrackBar97.ValueChanged, TrackBar96.ValueChanged, TrackBar95.ValueChanged
        Dim i As Byte
        Dim dev As TrackBar
        Dim NumUD(3) As NumericUpDown
        ' Each bar has its own label, indexed like the boxes by bar number minus 95.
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
            ' For example, TrackBar97 gives index 2, which is NumericUpDown100 and Label443.
            If i = 95 Then
                ' TrackBar95 keeps a one-to-one value and shows it as a time.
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

    ''' <summary>
    ''' Two flags with no panel to enable. The LoadReady check keeps loading code from writing them
    ''' back.
    ''' </summary>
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

    ''' <summary>
    ''' Loads the temperature page straight from IndataConfig. While LoadReady is True, the bar
    ''' assignments also run TBMultiCommon_Scroll, which writes the same values back to slots 208 to
    ''' 210.
    ''' </summary>
    Private Sub ReadValueTemp()
        ' The slots are 127 + 68 = 195, 128 + 68 = 196 and 63 + 144 = 207. The bars below read
        ' slots 208 to 210.
        ComboBox10.SelectedIndex = IndataConfig(127 + 68)
        ComboBox11.SelectedIndex = IndataConfig(128 + 68)
        ' A nonzero value checks the box. Panel27 follows it only through
        ' CheckBoxMulti_CheckedChanged, which acts only while LoadReady is True.
        CheckBox35.Checked = IndataConfig(63 + 144)

        ' TrackBar99 to 101 read slots 208 to 210, the same slots their SliderRows rows write.
        TrackBar99.Value = IndataConfig(63 + 145)
        TrackBar100.Value = IndataConfig(63 + 146)
        TrackBar101.Value = IndataConfig(63 + 147)

        ' These are the same formats that TBMultiCommon_Scroll uses for these three rows ("C",
        ' "C", "T"), so the labels match whether or not that handler runs.
        Label452.Text = CToFChange(TrackBar99.Value)
        Label454.Text = CToFChange(TrackBar100.Value)
        Label456.Text = DisTime(TrackBar101.Value, 1)
    End Sub
    ''' <summary>
    ''' Box side for the temperature, pressure and related boxes. It only moves the bar.
    ''' TBMultiCommon_Scroll then formats the label and stores the value through SliderRows.
    ''' </summary>
    Private Sub NUDMultiTemp_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown104.ValueChanged, NumericUpDown103.ValueChanged, NumericUpDown102.ValueChanged, NumericUpDown109.ValueChanged, NumericUpDown108.ValueChanged, NumericUpDown107.ValueChanged, NumericUpDown106.ValueChanged, NumericUpDown105.ValueChanged, NumericUpDown120.ValueChanged, NumericUpDown119.ValueChanged, NumericUpDown118.ValueChanged, NumericUpDown117.ValueChanged, NumericUpDown116.ValueChanged, NumericUpDown126.ValueChanged, NumericUpDown125.ValueChanged, NumericUpDown124.ValueChanged, NumericUpDown123.ValueChanged, NumericUpDown122.ValueChanged, NumericUpDown121.ValueChanged
        Dim i As Byte
        Dim dev As NumericUpDown
        ' 25 entries, so that the highest box, NumericUpDown126, lands at index 24, which is
        ' TrackBar123.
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

    ''' <summary>
    ''' 滑块、数值框、显示标签、配置索引与显示方式一一对应（索引见 Fun_Name_init）。显示方式：T 时间，
    ''' V1/F2 市电额定电压/频率的百分比，V87 发电额定电压的百分比，C 温度，P 压力，% 百分比，
    ''' V 电压，DV 0.1V（其数值框一位小数，由 NUDMultiEngineMulti 换算），N 数值。
    ''' </summary>
    Private Function SliderRows() As Object()()
        ' One row for each linked bar: bar, box, label, IndataConfig slot and format code. A new
        ' array is built on every call from the current control fields. Rows with slots 339 to 351
        ' are shifted by SensorSlot for the second programmable sensor.
        Return New Object()() { _
            New Object() {TrackBar7, NumericUpDown8, Label33, 9, "V1"}, _
            New Object() {TrackBar8, NumericUpDown9, Label34, 10, "V1"}, _
            New Object() {TrackBar9, NumericUpDown10, Label35, 11, "T"}, _
            New Object() {TrackBar10, NumericUpDown11, Label38, 13, "V1"}, _
            New Object() {TrackBar11, NumericUpDown12, Label77, 14, "V1"}, _
            New Object() {TrackBar12, NumericUpDown13, Label88, 15, "T"}, _
            New Object() {TrackBar13, NumericUpDown14, Label98, 17, "F2"}, _
            New Object() {TrackBar14, NumericUpDown15, Label99, 18, "F2"}, _
            New Object() {TrackBar15, NumericUpDown16, Label100, 19, "T"}, _
            New Object() {TrackBar16, NumericUpDown17, Label110, 21, "F2"}, _
            New Object() {TrackBar17, NumericUpDown18, Label111, 22, "F2"}, _
            New Object() {TrackBar18, NumericUpDown19, Label112, 23, "T"}, _
            New Object() {TrackBar19, NumericUpDown20, Label127, 27, "T"}, _
            New Object() {TrackBar20, NumericUpDown21, Label128, 29, "T"}, _
            New Object() {TrackBar21, NumericUpDown22, Label130, 30, "T"}, _
            New Object() {TrackBar22, NumericUpDown23, Label132, 31, "T"}, _
            New Object() {TrackBar23, NumericUpDown24, Label134, 32, "T"}, _
            New Object() {TrackBar24, NumericUpDown25, Label137, 33, "T"}, _
            New Object() {TrackBar25, NumericUpDown26, Label143, 34, "T"}, _
            New Object() {TrackBar26, NumericUpDown27, Label151, 28, "T"}, _
            New Object() {TrackBar27, NumericUpDown28, Label157, 35, "T"}, _
            New Object() {TrackBar28, NumericUpDown29, Label159, 36, "T"}, _
            New Object() {TrackBar29, NumericUpDown30, Label162, 37, "T"}, _
            New Object() {TrackBar30, NumericUpDown31, Label166, 38, "T"}, _
            New Object() {TrackBar31, NumericUpDown32, Label170, 39, "T"}, _
            New Object() {TrackBar54, NumericUpDown57, Label262, 70, "DV"}, _
            New Object() {TrackBar55, NumericUpDown58, Label263, 71, "DV"}, _
            New Object() {TrackBar56, NumericUpDown59, Label264, 72, "T"}, _
            New Object() {TrackBar57, NumericUpDown60, Label277, 44, "T"}, _
            New Object() {TrackBar62, NumericUpDown65, Label298, 92, "V"}, _
            New Object() {TrackBar63, NumericUpDown66, Label300, 93, "V"}, _
            New Object() {TrackBar64, NumericUpDown67, Label305, 95, "V87"}, _
            New Object() {TrackBar65, NumericUpDown68, Label306, 96, "T"}, _
            New Object() {TrackBar66, NumericUpDown69, Label313, 107, "V87"}, _
            New Object() {TrackBar67, NumericUpDown70, Label314, 108, "V87"}, _
            New Object() {TrackBar68, NumericUpDown71, Label315, 109, "T"}, _
            New Object() {TrackBar107, NumericUpDown111, Label86, 146, "T"}, _
            New Object() {TrackBar108, NumericUpDown112, Label484, 145, "%"}, _
            New Object() {TrackBar109, NumericUpDown113, Label488, 144, "%"}, _
            New Object() {TrackBar110, NumericUpDown114, Label494, 151, "T"}, _
            New Object() {TrackBar111, NumericUpDown115, Label497, 150, "%"}, _
            New Object() {TrackBar112, NumericUpDown137, Label501, 149, "%"}, _
            New Object() {TrackBar158, NumericUpDown159, Label68, 156, "T"}, _
            New Object() {TrackBar159, NumericUpDown160, Label691, 155, "%"}, _
            New Object() {TrackBar160, NumericUpDown161, Label731, 154, "%"}, _
            New Object() {TrackBar99, NumericUpDown102, Label452, 208, "C"}, _
            New Object() {TrackBar100, NumericUpDown103, Label454, 209, "C"}, _
            New Object() {TrackBar101, NumericUpDown104, Label456, 210, "T"}, _
            New Object() {TrackBar102, NumericUpDown105, Label464, 198, "C"}, _
            New Object() {TrackBar103, NumericUpDown106, Label466, 199, "T"}, _
            New Object() {TrackBar104, NumericUpDown107, Label468, 204, "C"}, _
            New Object() {TrackBar105, NumericUpDown108, Label476, 205, "C"}, _
            New Object() {TrackBar106, NumericUpDown109, Label478, 206, "T"}, _
            New Object() {TrackBar139, NumericUpDown138, Label623, 240, "T"}, _
            New Object() {TrackBar140, NumericUpDown139, Label624, 238, "C"}, _
            New Object() {TrackBar141, NumericUpDown140, Label633, 239, "C"}, _
            New Object() {TrackBar142, NumericUpDown141, Label641, 244, "T"}, _
            New Object() {TrackBar143, NumericUpDown142, Label642, 242, "C"}, _
            New Object() {TrackBar144, NumericUpDown143, Label645, 243, "C"}, _
            New Object() {TrackBar113, NumericUpDown116, Label508, 252, "P"}, _
            New Object() {TrackBar114, NumericUpDown117, Label510, 253, "T"}, _
            New Object() {TrackBar115, NumericUpDown118, Label512, 259, "P"}, _
            New Object() {TrackBar116, NumericUpDown119, Label522, 260, "P"}, _
            New Object() {TrackBar117, NumericUpDown120, Label524, 261, "T"}, _
            New Object() {TrackBar118, NumericUpDown121, Label531, 302, "%"}, _
            New Object() {TrackBar119, NumericUpDown122, Label533, 303, "%"}, _
            New Object() {TrackBar120, NumericUpDown123, Label535, 304, "T"}, _
            New Object() {TrackBar121, NumericUpDown124, Label544, 332, "%"}, _
            New Object() {TrackBar122, NumericUpDown125, Label546, 333, "%"}, _
            New Object() {TrackBar123, NumericUpDown126, Label548, 334, "T"}, _
            New Object() {TrackBar124, NumericUpDown127, Label560, 339, "N"}, _
            New Object() {TrackBar125, NumericUpDown128, Label562, 340, "T"}, _
            New Object() {TrackBar126, NumericUpDown129, Label568, 342, "N"}, _
            New Object() {TrackBar127, NumericUpDown130, Label570, 343, "T"}, _
            New Object() {TrackBar128, NumericUpDown131, Label576, 345, "N"}, _
            New Object() {TrackBar129, NumericUpDown132, Label578, 346, "N"}, _
            New Object() {TrackBar130, NumericUpDown133, Label580, 347, "T"}, _
            New Object() {TrackBar131, NumericUpDown134, Label588, 349, "N"}, _
            New Object() {TrackBar132, NumericUpDown135, Label590, 350, "N"}, _
            New Object() {TrackBar133, NumericUpDown136, Label592, 351, "T"}}
    End Function
    ''' <summary>
    ''' Linear search by reference over SliderRows, matching either the bar or the box. It returns
    ''' the first matching row, or Nothing for a control with no row. Every control in the Handles
    ''' lists of NUDMultiCommon_ValueChanged and TBMultiCommon_Scroll has a row.
    ''' </summary>
    Private Function SliderRow(ByVal dev As Control) As Object()
        For Each Row() As Object In SliderRows()
            If Row(0) Is dev Or Row(1) Is dev Then Return Row
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Box side of the table-driven pairs. Only the bar moves here, and the bar handler does the
    ''' rest. NumericUpDown57 to 60 have rows but are not in this list.
    ''' </summary>
    Private Sub NUDMultiCommon_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown8.ValueChanged, NumericUpDown9.ValueChanged, NumericUpDown10.ValueChanged, NumericUpDown11.ValueChanged, NumericUpDown12.ValueChanged, NumericUpDown13.ValueChanged, NumericUpDown14.ValueChanged, NumericUpDown15.ValueChanged, _
    NumericUpDown16.ValueChanged, NumericUpDown17.ValueChanged, NumericUpDown18.ValueChanged, NumericUpDown19.ValueChanged, NumericUpDown20.ValueChanged, NumericUpDown21.ValueChanged, NumericUpDown22.ValueChanged, NumericUpDown23.ValueChanged, _
    NumericUpDown24.ValueChanged, NumericUpDown25.ValueChanged, NumericUpDown26.ValueChanged, NumericUpDown27.ValueChanged, NumericUpDown28.ValueChanged, NumericUpDown29.ValueChanged, NumericUpDown30.ValueChanged, NumericUpDown31.ValueChanged, _
    NumericUpDown32.ValueChanged, NumericUpDown65.ValueChanged, NumericUpDown66.ValueChanged, NumericUpDown67.ValueChanged, NumericUpDown68.ValueChanged, NumericUpDown69.ValueChanged, NumericUpDown70.ValueChanged, NumericUpDown71.ValueChanged, _
    NumericUpDown111.ValueChanged, NumericUpDown112.ValueChanged, NumericUpDown113.ValueChanged, NumericUpDown114.ValueChanged, NumericUpDown115.ValueChanged, NumericUpDown137.ValueChanged, NumericUpDown159.ValueChanged, NumericUpDown160.ValueChanged, _
    NumericUpDown161.ValueChanged, NumericUpDown138.ValueChanged, NumericUpDown139.ValueChanged, NumericUpDown140.ValueChanged, NumericUpDown141.ValueChanged, NumericUpDown142.ValueChanged, NumericUpDown143.ValueChanged, NumericUpDown127.ValueChanged, _
    NumericUpDown128.ValueChanged, NumericUpDown129.ValueChanged, NumericUpDown130.ValueChanged, NumericUpDown131.ValueChanged, NumericUpDown132.ValueChanged, NumericUpDown133.ValueChanged, NumericUpDown134.ValueChanged, NumericUpDown135.ValueChanged, _
    NumericUpDown136.ValueChanged
        ' Returns before the lookup, so during loading the bar is left as it is.
        If Not LoadReady Then Exit Sub
        Dim Row() As Object = SliderRow(sender)
        Dim dev As NumericUpDown = sender
        ' A value outside the bar's range throws ArgumentOutOfRangeException, as in the
        ' hand-written groups.
        CType(Row(0), TrackBar).Value = dev.Value
    End Sub
    ''' <summary>
    ''' Bar side of the table-driven pairs. It formats the row's label by its code, mirrors the bar
    ''' into the box, then stores the value.
    ''' </summary>
    Private Sub TBMultiCommon_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar7.ValueChanged, TrackBar8.ValueChanged, TrackBar9.ValueChanged, TrackBar10.ValueChanged, TrackBar11.ValueChanged, TrackBar12.ValueChanged, TrackBar13.ValueChanged, TrackBar14.ValueChanged, _
    TrackBar15.ValueChanged, TrackBar16.ValueChanged, TrackBar17.ValueChanged, TrackBar18.ValueChanged, TrackBar19.ValueChanged, TrackBar20.ValueChanged, TrackBar21.ValueChanged, TrackBar22.ValueChanged, _
    TrackBar23.ValueChanged, TrackBar24.ValueChanged, TrackBar25.ValueChanged, TrackBar26.ValueChanged, TrackBar27.ValueChanged, TrackBar28.ValueChanged, TrackBar29.ValueChanged, TrackBar30.ValueChanged, _
    TrackBar31.ValueChanged, TrackBar54.ValueChanged, TrackBar55.ValueChanged, TrackBar56.ValueChanged, TrackBar57.ValueChanged, TrackBar62.ValueChanged, TrackBar63.ValueChanged, TrackBar64.ValueChanged, _
    TrackBar65.ValueChanged, TrackBar66.ValueChanged, TrackBar67.ValueChanged, TrackBar68.ValueChanged, TrackBar107.ValueChanged, TrackBar108.ValueChanged, TrackBar109.ValueChanged, TrackBar110.ValueChanged, _
    TrackBar111.ValueChanged, TrackBar112.ValueChanged, TrackBar158.ValueChanged, TrackBar159.ValueChanged, TrackBar160.ValueChanged, TrackBar99.ValueChanged, TrackBar100.ValueChanged, TrackBar101.ValueChanged, _
    TrackBar102.ValueChanged, TrackBar103.ValueChanged, TrackBar104.ValueChanged, TrackBar105.ValueChanged, TrackBar106.ValueChanged, TrackBar139.ValueChanged, TrackBar140.ValueChanged, TrackBar141.ValueChanged, _
    TrackBar142.ValueChanged, TrackBar143.ValueChanged, TrackBar144.ValueChanged, TrackBar113.ValueChanged, TrackBar114.ValueChanged, TrackBar115.ValueChanged, TrackBar116.ValueChanged, TrackBar117.ValueChanged, _
    TrackBar118.ValueChanged, TrackBar119.ValueChanged, TrackBar120.ValueChanged, TrackBar121.ValueChanged, TrackBar122.ValueChanged, TrackBar123.ValueChanged, TrackBar124.ValueChanged, TrackBar125.ValueChanged, _
    TrackBar126.ValueChanged, TrackBar127.ValueChanged, TrackBar128.ValueChanged, TrackBar129.ValueChanged, TrackBar130.ValueChanged, TrackBar131.ValueChanged, TrackBar132.ValueChanged, TrackBar133.ValueChanged
        ' With LoadReady False, the label, box and slot all stay unchanged.
        If Not LoadReady Then Exit Sub
        Dim Row() As Object = SliderRow(sender)
        Dim dev As TrackBar = sender
        Dim Lab As Label = Row(2)
        ' Row(4) is compared as a string. For example, "V1" with IndataConfig(1) at 230 and the
        ' bar at 85 gives 195.5, which CLng rounds to even, showing "85%(196V)".
        Select Case Row(4)
            Case "T"
                Lab.Text = DisTime(dev.Value, 1)
            Case "V1"
                Lab.Text = dev.Value & "%" & "(" & CLng(IndataConfig(1) * dev.Value / 100) & "V)"
            Case "F2"
                ' IndataConfig(2) is in tenths of a hertz. For example, 500 at 95 gives 47.5 and
                ' shows "95%(47.5Hz)".
                Lab.Text = dev.Value & "%" & "(" & Format(IndataConfig(2) * dev.Value / (10 * 100), "0.0") & "Hz)"
            Case "V87"
                Lab.Text = dev.Value & "%" & "(" & CLng(IndataConfig(87) * dev.Value / 100) & "V)"
            Case "C"
                Lab.Text = CToFChange(dev.Value)
            Case "P"
                Lab.Text = kPaToPChange(dev.Value)
            Case "%"
                Lab.Text = dev.Value & "%"
            Case "V"
                Lab.Text = dev.Value & "V"
            Case "DV"
                ' For example, 123 shows "12.3V".
                Lab.Text = Format(dev.Value / 10, "0.0") & "V"
            ' "N" rows land here and show the bare number.
            Case Else
                Lab.Text = dev.Value
        End Select
        If Row(4) = "DV" Then
            ' The formatted string converts to Decimal, so a bar value of 123 puts 12.3 in the
            ' box. That box is not in NUDMultiCommon_ValueChanged's list.
            CType(Row(1), NumericUpDown).Value = Format(dev.Value / 10, "0.0")
        Else
            ' The box's ValueChanged then sets this bar to its current value, which raises nothing
            ' further.
            CType(Row(1), NumericUpDown).Value = dev.Value
        End If
        ' 下限可为负的滑块（温度）按 16 位补码存放
        IndataConfig(SensorSlot(Row(3))) = Cuint16(dev.Value)
    End Sub
    ''' <summary>
    ''' 可编程传感器 1、2 由 TabControl1 选页：传感器 2 的 43 个字紧接在传感器 1（335-377）之后。
    ''' </summary>
    Private Function SensorSlot(ByVal Index As Integer) As Integer
        ' For example, slot 339 with the second page selected (index 1) becomes 382. Slot 208 is
        ' returned unchanged on any page.
        If Index >= 335 And Index <= 377 Then Return Index + 43 * TabControl1.SelectedIndex
        Return Index
    End Function
    ''' <summary>
    ''' Reloads the programmable-sensor controls from the slots of the page just selected, so the
    ''' same controls edit sensor 1 or sensor 2.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The four arrays run in parallel. Flags(i) belongs to Checks(i) and Words(i) to Bars(i),
        ' matching the rows in CheckRows and SliderRows.
        Dim Checks() As CheckBox = {CheckBox44, CheckBox45, CheckBox46, CheckBox47}
        Dim Bars() As TrackBar = {TrackBar124, TrackBar125, TrackBar126, TrackBar127, TrackBar128, TrackBar129, TrackBar130, TrackBar131, TrackBar132, TrackBar133}
        Dim Words() As Integer = {339, 340, 342, 343, 345, 346, 347, 349, 350, 351}
        Dim Flags() As Integer = {338, 341, 344, 348}
        If Not LoadReady Then Exit Sub
        Try
            ' On the second page, slots 335 to 337 become 378 to 380.
            ComboBox18.SelectedIndex = IndataConfig(SensorSlot(335))
            ComboBox16.SelectedIndex = IndataConfig(SensorSlot(336))
            ComboBox17.SelectedIndex = IndataConfig(SensorSlot(337))
            For i As Integer = 0 To 3
                CompareSetValue(Checks(i), IndataConfig(SensorSlot(Flags(i))), SensorSlot(Flags(i)))
            Next
            For i As Integer = 0 To 9
                CompareSetValue(Bars(i), IndataConfig(SensorSlot(Words(i))), SensorSlot(Words(i)))
            Next
            ' Slot 368 becomes 411 on the second page.
            TextBox1.Text = Get_Word(SensorSlot(368))
        Catch ex As Exception
            ' Any exception shows one message and stops the reload. Controls already set keep
            ' their new values.
            MsgBox(Common.Info(ParaSet.info_Text.读取配置数据错误), MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' 使能选框：勾选时其参数面板可编辑，配置项存 1/0（索引见 Fun_Name_init）。
    ''' </summary>
    Private Sub CheckBoxMulti_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged, CheckBox7.CheckedChanged, CheckBox12.CheckedChanged, CheckBox13.CheckedChanged, CheckBox14.CheckedChanged, CheckBox15.CheckedChanged, _
    CheckBox16.CheckedChanged, CheckBox17.CheckedChanged, CheckBox18.CheckedChanged, CheckBox35.CheckedChanged, CheckBox36.CheckedChanged, CheckBox37.CheckedChanged, CheckBox40.CheckedChanged, CheckBox41.CheckedChanged, _
    CheckBox42.CheckedChanged, CheckBox43.CheckedChanged, CheckBox44.CheckedChanged, CheckBox45.CheckedChanged, CheckBox46.CheckedChanged, CheckBox47.CheckedChanged, CheckBox50.CheckedChanged, CheckBox53.CheckedChanged, _
    CheckBox54.CheckedChanged, CheckBox55.CheckedChanged, CheckBox56.CheckedChanged, CheckBox52.CheckedChanged, CheckBox59.CheckedChanged, CheckBox60.CheckedChanged
        ' Setting Checked from code while LoadReady is False changes no panel and no slot.
        If Not LoadReady Then Exit Sub
        Dim Dev As CheckBox = sender
        ' The loop does not stop at the match. Each handled box appears in exactly one row, so
        ' exactly one row is applied.
        For Each Row() As Object In CheckRows()
            If Row(0) Is Dev Then
                CType(Row(1), Control).Enabled = Dev.Checked
                ' CheckBox44 to 47 store through SensorSlot, so on the second page slot 338
                ' becomes 381. Every other flag slot lies outside 335 to 377 and is unchanged.
                IndataConfig(SensorSlot(Row(2))) = IIf(Dev.Checked, 1, 0)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Thirty rows, each a box, the control it enables and its flag slot. Most enable a panel,
    ''' while CheckBox52, 59 and 60 enable a single numeric box or combo.
    ''' </summary>
    Private Function CheckRows() As Object()()
        Return New Object()() { _
            New Object() {CheckBox4, Panel2, 8}, New Object() {CheckBox5, Panel3, 12}, New Object() {CheckBox6, Panel6, 16}, New Object() {CheckBox7, Panel7, 20}, _
            New Object() {CheckBox12, Panel12, 46}, New Object() {CheckBox13, Panel10, 61}, New Object() {CheckBox14, Panel11, 65}, New Object() {CheckBox15, Panel13, 52}, _
            New Object() {CheckBox16, Panel14, 49}, New Object() {CheckBox17, Panel28, 56}, New Object() {CheckBox18, Panel47, 69}, _
            New Object() {CheckBox35, Panel27, 207}, New Object() {CheckBox36, Panel30, 197}, New Object() {CheckBox37, Panel29, 203}, New Object() {CheckBox55, Panel64, 237}, New Object() {CheckBox56, Panel65, 241}, _
            New Object() {CheckBox40, Panel34, 251}, New Object() {CheckBox41, Panel33, 258}, New Object() {CheckBox42, Panel36, 301}, New Object() {CheckBox43, Panel35, 331}, _
            New Object() {CheckBox44, Panel39, 338}, New Object() {CheckBox45, Panel38, 341}, New Object() {CheckBox46, Panel40, 344}, New Object() {CheckBox47, Panel41, 348}, _
            New Object() {CheckBox53, Panel58, 143}, New Object() {CheckBox54, Panel61, 148}, New Object() {CheckBox50, Panel67, 153}, _
            New Object() {CheckBox52, NumericUpDown1, 713}, New Object() {CheckBox59, ComboBox75, 759}, New Object() {CheckBox60, ComboBox76, 763}}
    End Function

    ''' <summary>
    ''' 曲线按钮：记下所在组的传感器类型、标题与曲线下拉框，把该传感器的 8 个点（X 电阻在前、Y 值在后，
    ''' 见 Fun_Name_init）取入 DisCurve 并画出。
    ''' </summary>
    Private Sub ButtonCurve_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click, Button5.Click, Button6.Click, Button7.Click
        ' Index 0 to 3 of the clicked button in this list. It selects the matching entry in each
        ' array below.
        Dim Group As Integer = Array.IndexOf(New Object() {Button4, Button5, Button6, Button7}, sender)
        Dim Boxes() As ComboBox = {ComboBox10, ComboBox12, ComboBox14, ComboBox16}
        Dim Captions() As GroupBox = {GroupBox36, GroupBox43, GroupBox46, GroupBox48}
        ' First slot of each sensor's curve: eight X values, then eight Y values. 352 is shifted
        ' to 395 on the second programmable-sensor page, and the other bases never shift.
        Dim Points() As Integer = {211, 262, 305, 352}
        ' 温度、压力、液位各为类型 1-3；可编程传感器取其所选类型
        Curve_Type = IIf(Group = 3, ComboBox18.SelectedIndex, Group + 1)
        ' Curve_CommBox and Curve_Caption are class fields, so they keep the last clicked group
        ' after this method returns.
        Curve_CommBox = Boxes(Group)
        Curve_Caption = Captions(Group).Text & " " & Curve_CommBox.Text
        ' DisCurve.Points is replaced on each click. DrawCurve reads it on every paint, so any
        ' open curve window redraws with the points of the latest click.
        ReDim DisCurve.Points(7)
        For i As Integer = 0 To 7
            ' For example, Button4 reads X from slots 211 to 218 and Y from slots 219 to 226.
            DisCurve.Points(i).X = Cint16(IndataConfig(SensorSlot(Points(Group)) + i))
            DisCurve.Points(i).Y = Cint16(IndataConfig(SensorSlot(Points(Group)) + 8 + i))
        Next
        ' A plain form built in code. It is shown owned by the panel's form, so it stays above
        ' that form and closes with it.
        Dim Frm As New Form
        Frm.Text = Curve_Caption
        Frm.ClientSize = New Size(400, 300)
        AddHandler Frm.Paint, AddressOf DrawCurve
        ' Show is modeless, so the panel stays usable while the curve window is open.
        Frm.Show(Me.FindForm)
    End Sub
    ''' <summary>
    ''' Scales the eight points into the form's client area, joins them with straight lines and
    ''' labels each point with its raw values.
    ''' </summary>
    Private Sub DrawCurve(ByVal sender As Object, ByVal e As PaintEventArgs)
        Dim Area As Rectangle = CType(sender, Form).ClientRectangle
        Dim MinX, MaxX, MinY, MaxY As Integer
        Dim Pts(7) As PointF
        ' Leaves a margin of 40 pixels left and right and 30 pixels top and bottom. The 400 × 300
        ' client area gives a 320 × 240 plot.
        Area.Inflate(-40, -30)
        ' Starting from point 0 gives the min/max scan real values to compare against.
        MinX = DisCurve.Points(0).X : MaxX = MinX : MinY = DisCurve.Points(0).Y : MaxY = MinY
        For Each P As Point In DisCurve.Points
            MinX = Math.Min(MinX, P.X) : MaxX = Math.Max(MaxX, P.X) : MinY = Math.Min(MinY, P.Y) : MaxY = Math.Max(MaxY, P.Y)
        Next
        e.Graphics.DrawRectangle(Pens.Gray, Area)
        For i As Integer = 0 To 7
            ' X grows to the right and Y grows upward, so Y is subtracted from Area.Bottom.
            ' Math.Max(1, …) keeps the divisor nonzero when all X or all Y are equal, which puts
            ' every point on the left or bottom edge. For example, with X from 0 to 100, X = 50
            ' maps to Area.Left + 160.
            Pts(i) = New PointF(Area.Left + Area.Width * (DisCurve.Points(i).X - MinX) / Math.Max(1, MaxX - MinX), Area.Bottom - Area.Height * (DisCurve.Points(i).Y - MinY) / Math.Max(1, MaxY - MinY))
            ' Each label is drawn with its top-left corner at the point.
            e.Graphics.DrawString("(" & DisCurve.Points(i).X & "," & DisCurve.Points(i).Y & ")", Me.Font, Brushes.Black, Pts(i))
        Next
        ' Points are joined in stored order, not sorted by X.
        e.Graphics.DrawLines(Pens.Blue, Pts)
    End Sub
End Class
