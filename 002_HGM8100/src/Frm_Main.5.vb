Partial Public Class Frm_Main
    Inherits Form
#Region "水平滚动条"
    ''' <summary>
    ''' Handles the thirteen sliders of the first synchronisation page. A user-driven change updates
    ''' the slider's label, the local copy JZCSData and the stored configuration IndataConfig, then
    ''' queues a one-register write to the controller. Nothing happens until TmrSyn_Tick has loaded
    ''' the page and set SyncHScrollChangeFlag, and TabControl3_Click clears that flag again.
    ''' </summary>
    Private Sub HScrollBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged, HScrollBar2.ValueChanged, HScrollBar3.ValueChanged, HScrollBar4.ValueChanged, HScrollBar5.ValueChanged, HScrollBar6.ValueChanged, HScrollBar7.ValueChanged, HScrollBar8.ValueChanged, HScrollBar9.ValueChanged, HScrollBar10.ValueChanged, HScrollBar11.ValueChanged, HScrollBar12.ValueChanged, HScrollBar13.ValueChanged
        If SyncHScrollChangeFlag = True Then
            Dim HScrollBar As HScrollBar = sender
            ' The handler acts only when Tag is 1 and resets it to 0, so a later change does
            ' nothing until Tag is set back to 1.
            If HScrollBar.Tag = 1 Then
                HScrollBar.Tag = 0
                ' WJZData together with WorkNum 4 is the write request; the Select Case below
                ' fills in the address and the one-value buffer during the same handler call.
                ComCmd.WJZData = True
                ' ReDim without Preserve discards the previous buffer and leaves one element for
                ' the single value queued below.
                ReDim JZDataBuf(0)
                WorkNum = 4
                ' Bars are matched by control Name, and each of the thirteen bars in the Handles
                ' list has its own Case.
                Select Case HScrollBar.Name
                    Case HScrollBar1.Name  '发电机参数设置-----频率小数点后两位
                        ' The value is stored in hundredths of a hertz; e.g. 5000 shows "50.00Hz".
                        Label64.Text = Format(HScrollBar1.Value / 100, "###0.00") & "Hz"
                        ' Each slider keeps one mapping: JZCSData(n), write address 4300+n and
                        ' IndataConfig(676+n−4); e.g. n=5 → 4305 and 677. All three must change
                        ' together.
                        JZCSData(5) = HScrollBar1.Value
                        JZDataBuf(0) = HScrollBar1.Value
                        ComCmd.WriteJZData = 4305
                        IndataConfig(340 + 21 * 16 + 1) = HScrollBar1.Value
                    Case HScrollBar2.Name
                        Label59.Text = HScrollBar2.Value & "%"
                        JZCSData(11) = HScrollBar2.Value
                        JZDataBuf(0) = HScrollBar2.Value
                        ComCmd.WriteJZData = 4311
                        IndataConfig(340 + 21 * 16 + 7) = HScrollBar2.Value
                    Case HScrollBar3.Name
                        Label43.Text = HScrollBar3.Value & "%"
                        JZCSData(19) = HScrollBar3.Value
                        JZDataBuf(0) = HScrollBar3.Value
                        ComCmd.WriteJZData = 4319
                        IndataConfig(340 + 21 * 16 + 15) = HScrollBar3.Value
                    Case HScrollBar4.Name
                        Label61.Text = HScrollBar4.Value & "%"
                        JZCSData(10) = HScrollBar4.Value
                        JZDataBuf(0) = HScrollBar4.Value
                        ComCmd.WriteJZData = 4310
                        IndataConfig(340 + 21 * 16 + 6) = HScrollBar4.Value
                    Case HScrollBar5.Name
                        Label45.Text = HScrollBar5.Value & "%"
                        JZCSData(18) = HScrollBar5.Value
                        JZDataBuf(0) = HScrollBar5.Value
                        ComCmd.WriteJZData = 4318
                        IndataConfig(340 + 21 * 16 + 14) = HScrollBar5.Value
                    Case HScrollBar6.Name
                        Label55.Text = Format(HScrollBar6.Value / 100, "0.00") & "Hz"
                        JZCSData(25) = HScrollBar6.Value
                        JZDataBuf(0) = HScrollBar6.Value
                        ComCmd.WriteJZData = 4325
                        IndataConfig(340 + 21 * 16 + 21) = HScrollBar6.Value
                    Case HScrollBar7.Name
                        ' The delay is stored in hundredths of a second; e.g. 150 shows "1.50s".
                        Label50.Text = Format(HScrollBar7.Value / 100, "0.00") & "s"
                        JZCSData(24) = HScrollBar7.Value
                        JZDataBuf(0) = HScrollBar7.Value
                        ComCmd.WriteJZData = 4324
                        IndataConfig(340 + 21 * 16 + 20) = HScrollBar7.Value
                    Case HScrollBar8.Name
                        Label36.Text = Format(HScrollBar8.Value / 100, "0.00") & "Hz"
                        JZCSData(33) = HScrollBar8.Value
                        JZDataBuf(0) = HScrollBar8.Value
                        ComCmd.WriteJZData = 4333
                        IndataConfig(340 + 21 * 16 + 29) = HScrollBar8.Value
                    Case HScrollBar9.Name
                        Label33.Text = Format(HScrollBar9.Value / 100, "0.00") & "s"
                        JZCSData(32) = HScrollBar9.Value
                        JZDataBuf(0) = HScrollBar9.Value
                        ComCmd.WriteJZData = 4332
                        IndataConfig(340 + 21 * 16 + 28) = HScrollBar9.Value
                    Case HScrollBar10.Name
                        ' The value is stored in tenths of a percent; e.g. 125 shows "12.5 %".
                        Label49.Text = Format(HScrollBar10.Value / 10, "0.0") & " %"
                        JZCSData(22) = HScrollBar10.Value
                        JZDataBuf(0) = HScrollBar10.Value
                        ComCmd.WriteJZData = 4322
                        IndataConfig(340 + 21 * 16 + 18) = HScrollBar10.Value
                    Case HScrollBar11.Name
                        Label53.Text = HScrollBar11.Value & " %"
                        JZCSData(23) = HScrollBar11.Value
                        JZDataBuf(0) = HScrollBar11.Value
                        ComCmd.WriteJZData = 4323
                        IndataConfig(340 + 21 * 16 + 19) = HScrollBar11.Value
                    Case HScrollBar12.Name
                        Label34.Text = Format(HScrollBar12.Value / 10, "0.0") & " %"
                        JZCSData(30) = HScrollBar12.Value
                        JZDataBuf(0) = HScrollBar12.Value
                        ComCmd.WriteJZData = 4330
                        IndataConfig(340 + 21 * 16 + 26) = HScrollBar12.Value
                    Case HScrollBar13.Name
                        Label40.Text = HScrollBar13.Value & " %"
                        JZCSData(31) = HScrollBar13.Value
                        JZDataBuf(0) = HScrollBar13.Value
                        ComCmd.WriteJZData = 4331
                        IndataConfig(340 + 21 * 16 + 27) = HScrollBar13.Value
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Re-lays out the load-setting panel for the selected operating mode. Mode 0 uses rated values
    ''' ModConfig(733) and (734), mode 1 uses ModConfig(736) and (737) through CommanSub, and mode 2
    ''' only hides groups. The user raises it, and TmrSyn_Tick also calls it directly once the load
    ''' settings are loaded.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Changes made while SyncLoadFlag is False are neither shown nor stored.
        If Not SyncLoadFlag Then Exit Sub
        Dim ModUb, ModWb As Single

        ' Mode index 2 only hides these groups. No power values are worked out for it, but the
        ' index is still stored at the end.
        If ComboBox1.SelectedIndex = 2 Then '互供
            GroupBox30.Visible = False
            GroupBox23.Visible = False
            GroupBox22.Visible = False
            GroupBox25.Visible = False
            GroupBox24.Visible = False
            GroupBox27.Visible = False
        Else '母联或其他
            GroupBox30.Visible = True
            GroupBox23.Visible = True
            GroupBox22.Visible = True
            GroupBox25.Visible = True
            GroupBox24.Visible = True
            GroupBox27.Visible = True
        End If

        If ComboBox1.SelectedIndex = 0 Then    '单机
            Me.Label71.Visible = False
            Me.Label72.Visible = False
            ' Mode 0 allows no negative active setting, so the lower limit goes back to 0.
            Me.HScrollBar16.Minimum = 0
            ' Slider values are thousandths of rated; e.g. ModConfig(733)=500 with value 800 shows
            ' "80.0%(400.0 KW)".
            Me.Label65.Text = Format(HScrollBar14.Value / 10, "###0.0") & "%(" & Format(ModConfig(733) * HScrollBar14.Value / 1000, "0.0") & " KW)"
            Me.Label73.Text = Format(Me.HScrollBar16.Value / 10, "###0.0") & "%(" & Format(ModConfig(733) * Me.HScrollBar16.Value / 1000, "0.0") & "KW)"
            ' ModWb is the rated reactive power for mode 0 and feeds both the kVar figure and the
            ' power factor below.
            ModWb = ModConfig(734)

            ' If both active and reactive terms are zero, ModUb stays 0 instead of forming 0/0.
            If HScrollBar16.Value * ModConfig(733) <> 0 Or HScrollBar15.Value * ModWb <> 0 Then
                ' Power factor = P/√(P²+Q²); e.g. P 400 kW, Q 300 kVar → 0.80.
                ModUb = (HScrollBar16.Value * ModConfig(733) / 1000) / Math.Sqrt((HScrollBar16.Value * ModConfig(733) / 1000) ^ 2 + (ModWb * HScrollBar15.Value / 1000) ^ 2)
            End If
            Label68.Text = Format(HScrollBar15.Value / 10, "###0.0") & "%(" & Format(ModWb * HScrollBar15.Value / 1000, "0.0") & "kVar " & Format(ModUb, "0.00") & " lag)"
            ' CInt rounds to the nearest integer, with halves going to the even number, so H7Value
            ' keeps three decimals.
            H7Value = CInt(ModUb * 1000) / 1000
        ElseIf ComboBox1.SelectedIndex = 1 Then '主备机

            Me.Label71.Visible = True
            Me.Label72.Visible = True
            ' Master/standby allows a negative active setting, down to −100.0%.
            Me.HScrollBar16.Minimum = -1000
            ' Keeps the square root away from 0/0 when both rated values are zero; ModUb and ModWb
            ' then stay 0.
            If ModConfig(736) <> 0 Or ModConfig(737) <> 0 Then
                ModUb = (ModConfig(736) / Math.Sqrt(ModConfig(736) ^ 2 + ModConfig(737) ^ 2))
                If (ModConfig(736) ^ 2 / ModUb ^ 2 - ModConfig(736) ^ 2 <> 0) And ModUb <> 0 Then ModWb = Math.Sqrt(ModConfig(736) ^ 2 / ModUb ^ 2 - ModConfig(736) ^ 2)
            End If
            ' Master/standby percentages are scaled against ModConfig(736) instead of
            ' ModConfig(733); e.g. 736=400 with slider 500 shows "50.0%(200.0 KW)".
            Me.Label65.Text = Format(HScrollBar14.Value / 10, "###0.0") & "%(" & Format(ModConfig(736) * Me.HScrollBar14.Value / 1000, "0.0") & " KW)"
            Me.Label73.Text = Format(Me.HScrollBar16.Value / 10, "###0.0") & "%(" & Format(ModConfig(736) * Me.HScrollBar16.Value / 1000, "0.0") & "KW)"
            ' CommanSub takes reactive (WuGong) first and active (YouGong) second.
            CommanSub(ModConfig(737), ModConfig(736))
        End If
        ' The mode index is stored for all three modes, at IndataConfig(723).
        Define.IndataConfig(340 + 23 * 16 + 15) = Me.ComboBox1.SelectedIndex
    End Sub
    ''' <summary>
    ''' Shared reactive-power display for master/standby. From the rated reactive (WuGong) and
    ''' active (YouGong) values and the two sliders, it fills Label68 and H7Value: lagging when
    ''' RadioButton3 is checked, leading when RadioButton4 is. With neither checked it changes
    ''' nothing.
    ''' </summary>
    Private Sub CommanSub(ByVal WuGong As Integer, ByVal YouGong As Integer)
        '无功
        Dim ModWb As Single
        Dim ModUb As Single
        If RadioButton3.Checked Then  '滞后
            '有功
            ModWb = WuGong
            ' Skips the ratio when both terms are zero, so ModUb stays 0 and the label shows 0.00.
            If HScrollBar16.Value * YouGong <> 0 Or HScrollBar15.Value * ModWb <> 0 Then
                ModUb = (HScrollBar16.Value * YouGong / 1000) / Math.Sqrt((HScrollBar16.Value * YouGong / 1000) ^ 2 + (ModWb * HScrollBar15.Value / 1000) ^ 2)
            End If
            Label68.Text = Format(HScrollBar15.Value / 10, "###0.0") & "%(" & Format(ModWb * HScrollBar15.Value / 1000, "0.0") & "kVar " & Format(ModUb, "0.00") & " lag)"
            ' CInt rounds to a whole number, so H7Value keeps three decimals; e.g. 0.7999 becomes
            ' 800/1000 = 0.8.
            H7Value = CInt(ModUb * 1000) / 1000
        ElseIf RadioButton4.Checked Then
            ' Leading mode reads HScrollBar15 as a power factor in thousandths and derives Q =
            ' P×√(1/PF² − 1); e.g. 400 kW at 800 → 300 kVar.
            If (HScrollBar16.Value * YouGong) ^ 2 / (HScrollBar15.Value / 1000) ^ 2 - (HScrollBar16.Value * YouGong) ^ 2 <> 0 And HScrollBar15.Value / 1000 <> 0 Then ModWb = Math.Sqrt((HScrollBar16.Value * YouGong / 1000) ^ 2 / (HScrollBar15.Value / 1000) ^ 2 - (HScrollBar16.Value * YouGong / 1000) ^ 2)
            ' A zero rated reactive value shows "---" and leaves H7Value unchanged, which avoids
            ' dividing by zero.
            If WuGong <> 0 Then
                ' The share of rated reactive power picks the branch: up to 100% it is shown as
                ' computed, and above 100% the active setting is pulled back.
                If ModWb / WuGong * 100 <= 100 Then
                    Label68.Text = Format(HScrollBar15.Value / 1000, "0.00") & " lag(" & Format(ModWb, "0.0") & " kVar" & ":" & Format(ModWb / WuGong * 100, "0.0") & "%)"
                    ' In leading mode H7Value holds reactive power as a fraction of WuGong, not a
                    ' power factor; e.g. 150/300 → 0.5.
                    H7Value = CInt(ModWb / WuGong * 1000) / 1000
                ElseIf ModWb / WuGong * 100 > 100 Then
                    ' A slider value of 1000 makes the square root zero, so this guard keeps the
                    ' division by zero out.
                    If YouGong <> 0 And HScrollBar15.Value <> 1000 Then
                        ' When the value changes, setting HScrollBar16.Value raises
                        ' HScrollBar16_ValueChanged. That handler stores the new value and, in
                        ' master/standby leading mode, calls CommanSub again before this call goes
                        ' on.
                        If HScrollBar16.Value > 0 Then
                            ' In leading mode the active-power slider is pulled back so reactive
                            ' power equals the rated WuGong. With H15 = PF×1000 this gives
                            ' WuGong×PF×1000/(YouGong×√(1−PF²)); e.g. WuGong 300, YouGong 500,
                            ' slider 800 → 800 (80.0%, 400 kW, 300 kVar). The result must lie
                            ' between the slider's Minimum and Maximum or the assignment throws.
                            HScrollBar16.Value = CInt(WuGong * HScrollBar15.Value * 1000.0 / (YouGong * Math.Sqrt(1000000 - (HScrollBar15.Value * HScrollBar15.Value))))
                        ElseIf HScrollBar16.Value < 0 Then
                            ' Keeps the sign of a negative active setting, which is possible only
                            ' in master/standby, where Minimum is -1000.
                            HScrollBar16.Value = -CInt(WuGong * HScrollBar15.Value * 1000.0 / (YouGong * Math.Sqrt(1000000 - (HScrollBar15.Value * HScrollBar15.Value))))
                        End If
                    End If
                    If (HScrollBar16.Value * YouGong) ^ 2 / (HScrollBar16.Value / 1000) ^ 2 - (HScrollBar16.Value * YouGong) ^ 2 <> 0 And HScrollBar15.Value / 1000 <> 0 Then ModWb = Math.Sqrt((HScrollBar16.Value * YouGong / 1000) ^ 2 / (HScrollBar15.Value / 1000) ^ 2 - (HScrollBar16.Value * YouGong / 1000) ^ 2)
                    ' The capped case is reported as 100.0% of rated, and H7Value is set to 1 for
                    ' it.
                    Label68.Text = Format(HScrollBar15.Value / 1000, "0.00") & " lag(" & Format(ModWb, "0.0") & " kVar" & ": 100.0%)"
                    H7Value = 1
                End If
            Else
                Label68.Text = "---"
            End If
        End If
    End Sub


    ''' <summary>
    ''' Active-power setting for register 4340. The label shows tenths of a percent and kW against
    ''' the mode's rated active power; e.g. rated 500 with slider 800 shows "80.0%(400.0 KW)". The
    ''' value waits in IndataConfig(712) until Button9 sends it.
    ''' </summary>
    Private Sub HScrollBar14_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar14.ValueChanged
        If Not SyncLoadFlag Then Exit Sub
        If ComboBox1.SelectedIndex = 0 Then
            Me.Label65.Text = Format(HScrollBar14.Value / 10, "###0.0") & "%(" & Format(ModConfig(733) * HScrollBar14.Value / 1000, "0.0") & " KW)"
        ElseIf ComboBox1.SelectedIndex = 1 Then
            Me.Label65.Text = Format(HScrollBar14.Value / 10, "###0.0") & "%(" & Format(ModConfig(736) * HScrollBar14.Value / 1000, "0.0") & " KW)"
        End If
        ' Stored even in mode 2, where the label is not updated.
        Define.IndataConfig(340 + 23 * 16 + 4) = Me.HScrollBar14.Value
    End Sub
    ''' <summary>
    ''' Second active-power slider (register 4352). It stores the value, refreshes Label73, and
    ''' recomputes the reactive display and H7Value. Mode 0 uses ModConfig(733) and (734); mode 1
    ''' lagging computes inline, and mode 1 leading hands over to CommanSub.
    ''' </summary>
    Private Sub HScrollBar16_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar16.ValueChanged
        Dim ModWb, ModUb As Single
        If Not SyncLoadFlag Then Exit Sub
        ' Stored before any recalculation. A later automatic correction of this slider re-enters
        ' the handler and stores again.
        Define.IndataConfig(340 + 23 * 16 + 16) = Me.HScrollBar16.Value And &HFFFF
        If ComboBox1.SelectedIndex = 0 Then
            If Me.RadioButton3.Checked = True Then  '滞后
                '有功
                ModWb = ModConfig(734)
                If HScrollBar16.Value * ModConfig(733) <> 0 Or HScrollBar15.Value * ModWb <> 0 Then
                    ModUb = (HScrollBar16.Value * ModConfig(733) / 1000) / Math.Sqrt((HScrollBar16.Value * ModConfig(733) / 1000) ^ 2 + (HScrollBar15.Value * ModWb / 1000) ^ 2)
                End If
                Label73.Text = Format(HScrollBar16.Value / 10, "###0.0") & "%(" & Format(ModConfig(733) * HScrollBar16.Value / 1000, "0.0") & "KW)"
                Label68.Text = Format(HScrollBar15.Value / 10, "###0.0") & "%(" & Format(ModWb * HScrollBar15.Value / 1000, "0.0") & "kVar " & Format(ModUb, "0.00") & " lag)"
                H7Value = CInt(ModUb * 1000) / 1000
            ElseIf Me.RadioButton4.Checked = True Then  '进相
                ' Reactive power is derived as √(P²/PF² − P²), with P in kW and HScrollBar15 as
                ' power factor in thousandths; e.g. rated 500, slider 800 (P = 400) and
                ' power-factor slider 800 give 300 kVar.
                If (HScrollBar16.Value * ModConfig(733)) ^ 2 / (HScrollBar15.Value / 100) ^ 2 - (HScrollBar16.Value * ModConfig(733)) ^ 2 <> 0 And HScrollBar15.Value / 100 <> 0 Then ModWb = Math.Sqrt((HScrollBar16.Value * ModConfig(733) / 1000) ^ 2 / (HScrollBar15.Value / 1000) ^ 2 - (HScrollBar16.Value * ModConfig(733) / 1000) ^ 2)
                Label73.Text = Format(HScrollBar16.Value / 10, "###0.0") & "%(" & Format(ModConfig(733) * HScrollBar16.Value / 1000, "0.0") & "KW)"
                If ModConfig(734) <> 0 Then '设置的额定无功不能为0
                    If ModWb / ModConfig(734) * 100 <= 100 Then
                        Label68.Text = Format(HScrollBar15.Value / 1000, "0.00") & " lag(" & Format(ModWb, "0.0") & " kVar" & ":" & Format(ModWb / ModConfig(734) * 100, "0.0") & "%)"
                        H7Value = CInt(ModWb / ModConfig(734) * 1000) / 1000
                    ElseIf ModWb / ModConfig(734) * 100 > 100 Then
                        If ModConfig(733) <> 0 And HScrollBar15.Value <> 100 Then
                            ' Pulls the active setting back so reactive power stays at rated. The
                            ' assignment re-enters this handler, which stores and redraws for the
                            ' new value before this call continues.
                            HScrollBar16.Value = CInt(ModConfig(734) * HScrollBar15.Value * 1000.0 / (ModConfig(733) * Math.Sqrt(1000000 - HScrollBar15.Value * HScrollBar15.Value)))
                        End If
                        ' ModWb here is still the figure computed before the correction, since the
                        ' nested call has its own locals.
                        If ModWb <= ModConfig(734) Then
                            If (HScrollBar16.Value * ModConfig(733)) ^ 2 / (HScrollBar15.Value / 100) ^ 2 - (HScrollBar16.Value * ModConfig(733)) ^ 2 <> 0 And HScrollBar15.Value / 100 <> 0 Then ModWb = Math.Sqrt((HScrollBar16.Value * ModConfig(733) / 1000) ^ 2 / (HScrollBar15.Value / 1000) ^ 2 - (HScrollBar16.Value * ModConfig(733) / 1000) ^ 2)
                            Label68.Text = Format(HScrollBar15.Value / 1000, "0.00") & " lag(" & Format(ModWb, "0.0") & " kVar" & ": 100.0%)"
                            H7Value = 1
                        Else
                            ' With ModWb above rated, the label shows the rated ModConfig(734)
                            ' instead of the computed value.
                            Label68.Text = Format(HScrollBar15.Value / 1000, "0.00") & " lag(" & Format(ModConfig(734), "0.0") & " kVar" & ": 100.0%)"
                            H7Value = 1
                        End If

                    End If

                Else
                    Label68.Text = "---"
                End If
            End If
        ElseIf ComboBox1.SelectedIndex = 1 Then
            If Me.RadioButton3.Checked = True Then  '滞后
                '有功
                If HScrollBar16.Value <= 0 Then HScrollBar15.Value = 0
                ModWb = ModConfig(737)
                If HScrollBar16.Value * ModConfig(736) <> 0 Or HScrollBar15.Value * ModWb <> 0 Then
                    ModUb = (HScrollBar16.Value * ModConfig(736) / 1000) / Math.Sqrt((HScrollBar16.Value * ModConfig(736) / 1000) ^ 2 + (HScrollBar15.Value * ModWb / 1000) ^ 2)
                End If
                Label73.Text = Format(HScrollBar16.Value / 10, "###0.0") & "%(" & Format(ModConfig(736) * HScrollBar16.Value / 1000, "0.0") & "KW)"
                ' Negative active power gives a negative factor, so the label shows its magnitude
                ' while H7Value keeps the sign, to four decimals.
                Label68.Text = Format(HScrollBar15.Value / 10, "###0.0") & "%(" & Format(ModWb * HScrollBar15.Value / 1000, "0.0") & "kVar " & Format(Math.Abs(ModUb), "0.00") & " lag)"
                H7Value = CInt(ModUb * 10000) / 10000
            ElseIf Me.RadioButton4.Checked = True Then
                Label73.Text = Format(HScrollBar16.Value / 10, "###0.0") & "%(" & Format(ModConfig(736) * HScrollBar16.Value / 1000, "0.0") & "KW)"
                ' Leading mode in master/standby goes through CommanSub, with rated reactive
                ' ModConfig(737) and rated active ModConfig(736).
                CommanSub(ModConfig(737), ModConfig(736))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reactive slider handler. In lagging mode the slider is a share of rated reactive power in
    ''' thousandths, and the power factor follows from it. In leading mode the slider is a power
    ''' factor in thousandths, and reactive power follows from it. Where it reaches the storing
    ''' steps, it writes the lag/lead flag and value to IndataConfig(725) and (726) for Button15;
    ''' RadioButton3_Click also calls it directly.
    ''' </summary>
    Private Sub HScrollBar15_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar15.ValueChanged
        Dim ModWb, ModUb As Single
        Dim ModWg As UShort
        Dim ModMgYg As UShort
        If Not SyncLoadFlag Then Exit Sub
        ' This default remains only when neither radio button is checked or, in leading mode, when
        ' rated reactive power is zero.
        Me.H7Value = Me.HScrollBar15.Value / 1000
        Dim ModPf As Single
        If RadioButton3.Checked Then  '滞后
            '有功
            If ComboBox1.SelectedIndex = 0 Then
                ModWb = ModConfig(734)
                If HScrollBar16.Value * ModConfig(733) <> 0 Or HScrollBar15.Value * ModWb <> 0 Then
                    ModUb = (HScrollBar16.Value * ModConfig(733) / 1000) / Math.Sqrt((HScrollBar16.Value * ModConfig(733) / 1000) ^ 2 + (ModWb * HScrollBar15.Value / 1000) ^ 2)
                End If
            ElseIf ComboBox1.SelectedIndex = 1 Then
                ModWb = ModConfig(737)
                If HScrollBar16.Value * ModConfig(736) <> 0 Or HScrollBar15.Value * ModWb <> 0 Then
                    ModUb = (HScrollBar16.Value * ModConfig(736) / 1000) / Math.Sqrt((HScrollBar16.Value * ModConfig(736) / 1000) ^ 2 + (ModWb * HScrollBar15.Value / 1000) ^ 2)
                End If
            End If
            ' In mode 2 neither branch above runs, so ModWb and ModUb stay 0 and the label shows
            ' 0.0 kVar and 0.00.
            Me.Label68.Text = Format(HScrollBar15.Value / 10, "###0.0") & "%(" & Format(ModWb * HScrollBar15.Value / 1000, "0.0") & "kVar " & Format(ModUb, "0.00") & " lag)"
            ' H7Value keeps four decimals here, against three in the mode 0 handlers; e.g. 0.79999
            ' becomes 8000/10000 = 0.8.
            H7Value = CInt(ModUb * 10000) / 10000

            ' Flag 0 marks lagging and the raw slider value is stored; flag 1 below marks leading
            ' and H7Value×1000 is stored.
            Define.IndataConfig(340 + 23 * 16 + 17) = 0
            Define.IndataConfig(340 + 23 * 16 + 18) = Me.HScrollBar15.Value
        ElseIf Me.RadioButton4.Checked = True Then  '进相

            If ComboBox1.SelectedIndex = 0 Then
                ' ModWg and ModMgYg hold the rated reactive and active power of the selected mode;
                ' in mode 2 both stay 0.
                ModWg = ModConfig(734)
                ModMgYg = ModConfig(733)
            ElseIf ComboBox1.SelectedIndex = 1 Then
                ModWg = ModConfig(737)
                ModMgYg = ModConfig(736)
            End If

            If HScrollBar16.Value * ModMgYg <> 0 Or ModMgYg <> 0 Then
                ' ModPf is the power factor at which reactive power equals its rated value for the
                ' current active setting.
                ModPf = HScrollBar16.Value * ModMgYg / 1000 / Math.Sqrt((HScrollBar16.Value * ModMgYg / 1000) ^ 2 + ModWg ^ 2)
                ' Raises the power-factor slider to at least the factor at rated reactive power,
                ' P/√(P²+Qrated²); e.g. 400 kW with 300 kVar rated gives 0.80, so the slider
                ' becomes at least 800. The assignment re-enters this handler, and the inner call
                ' runs in full before this one continues.
                If ModPf * 1000 > HScrollBar15.Value Then HScrollBar15.Value = CInt(ModPf * 1000)
                ' Reactive power is derived from the possibly raised power factor as √(P²/PF² −
                ' P²); e.g. P 400 kW at 0.800 gives 300 kVar.
                If (HScrollBar16.Value * ModMgYg) ^ 2 / (HScrollBar15.Value / 100) ^ 2 - (HScrollBar16.Value * ModMgYg) ^ 2 <> 0 And HScrollBar15.Value / 100 <> 0 Then ModWb = Math.Sqrt((HScrollBar16.Value * ModMgYg / 1000) ^ 2 / (HScrollBar15.Value / 1000) ^ 2 - (HScrollBar16.Value * ModMgYg / 1000) ^ 2)
            End If
            ' In mode 2 ModWg stays 0, so only "---" is shown and nothing is stored.
            If ModWg <> 0 Then
                If ModWb / ModWg * 100 <= 100 Then
                    Label68.Text = Format(HScrollBar15.Value / 1000, "0.00") & " lag(" & Format(ModWb, "0.0") & " kVar" & ":" & Format(ModWb / ModWg * 100, "0.0") & "%)"
                    ' Leading-mode H7Value is the reactive share of rated, to four decimals; e.g.
                    ' 150 of 300 kVar gives 0.5.
                    H7Value = CInt(ModWb / ModWg * 10000) / 10000
                ElseIf ModWb / ModWg * 100 > 100 Then
                    If ModMgYg <> 0 And HScrollBar15.Value <> 100 Then
                        ' This assignment raises HScrollBar16_ValueChanged before the rest of this
                        ' handler runs. A negative master/standby setting keeps its sign, as in CommanSub.
                        HScrollBar16.Value = Math.Sign(HScrollBar16.Value) * CInt(ModWg * HScrollBar15.Value * 1000.0 / (ModMgYg * Math.Sqrt(1000000 - HScrollBar15.Value * HScrollBar15.Value)))
                    End If
                    ' ModWb is still the value from before HScrollBar16 was corrected.
                    If ModWb <= ModWg Then
                        If (HScrollBar16.Value * ModMgYg) ^ 2 / (HScrollBar15.Value / 100) ^ 2 - (HScrollBar16.Value * ModMgYg) ^ 2 <> 0 And HScrollBar15.Value / 100 <> 0 Then ModWb = Math.Sqrt((HScrollBar16.Value * ModMgYg / 1000) ^ 2 / (HScrollBar15.Value / 1000) ^ 2 - (HScrollBar16.Value * ModMgYg / 1000) ^ 2)
                        Label68.Text = Format(HScrollBar15.Value / 1000, "0.00") & " lag(" & Format(ModWb, "0.0") & " kVar" & ": 100.0%)"
                        H7Value = 1
                    Else
                        ' Above rated, the label shows the rated reactive power ModWg and 100.0%.
                        Label68.Text = Format(HScrollBar15.Value / 1000, "0.00") & " lag(" & Format(ModWg, "0.0") & " kVar" & ": 100.0%)"
                        H7Value = 1
                    End If
                End If

                Define.IndataConfig(340 + 23 * 16 + 17) = 1
                ' H7Value is at most 1 in this branch, so the stored value runs up to 1000; e.g.
                ' 0.5 is stored as 500.
                Define.IndataConfig(340 + 23 * 16 + 18) = CInt(Me.H7Value * 1000)
            Else
                Label68.Text = "---"
            End If
        End If
    End Sub
#End Region
#Region "参数设置"
    '时间、运行时间、次数、电能及8150模块参数：由HGM_Main的第5步写入（Data_Set_Arg），权限在那里检查
    Private Sub SetJZData(ByVal Num As Data_Set_Arg)
        ' Queues a parameter-group write. JZDataNum names the group, and WriteJZData is set to 0
        ' instead of a 4300+n address. WJZData with WorkNum 4 is the same request flag pair that
        ' the slider writes use.
        JZDataNum = Num
        ComCmd.WriteJZData = 0
        ComCmd.WJZData = True
        WorkNum = 4
    End Sub
    ''' <summary>
    ''' The buttons in this region differ only in the Data_Set_Arg group they pass to SetJZData.
    ''' </summary>
    Private Sub TimeSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeSet_Command.Click
        SetJZData(Data_Set_Arg.Parameter1)
    End Sub
    Private Sub PCTime_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCTime_Command.Click
        SetJZData(Data_Set_Arg.Parameter2)
    End Sub
    Private Sub RuntimeSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RuntimeSet_Command.Click
        SetJZData(Data_Set_Arg.Parameter3)
    End Sub
    Private Sub RunNumSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunNumSet_Command.Click
        SetJZData(Data_Set_Arg.Parameter4)
    End Sub
    '电能：kWh（NumericUpDown2）、kvarh（NumericUpDown3）、kVAh（NumericUpDown4）
    Private Sub RunEnergySet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunEnergySet_Command.Click
        SetJZData(Data_Set_Arg.Parameter5)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        SetJZData(Data_Set_Arg.Parameter6)
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        SetJZData(Data_Set_Arg.Parameter7)
    End Sub
    '8150：模块地址（NumericUpDown8，4359）、优先级（NumericUpDown7，4360）
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        SetJZData(Data_Set_Arg.Parameter8)
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        SetJZData(Data_Set_Arg.Parameter9)
    End Sub
    Private Sub NumericUpDown8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown8.ValueChanged
        ' Only the local copy IndataConfig(731) is updated, offset 59 as in register 4359; nothing
        ' is queued for the controller here.
        IndataConfig(672 + 59) = NumericUpDown8.Value
    End Sub
    Private Sub NumericUpDown7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown7.ValueChanged
        ' Updates only IndataConfig(732), offset 60 as in register 4360, without queuing a write.
        IndataConfig(672 + 60) = NumericUpDown7.Value
    End Sub
#End Region
#Region "同步参数"
    '同步滑块与其寄存器4300+n：HScrollBar1~13同HScrollBar1_ValueChanged；HScrollBar17~32（TabPage17/18）取写配置时
    '同样保留（WriteSync）而其余页面未用的偏移7、8、12、13、15、16、20、21、26~29、34~37，按与TabPage15相同的布局对应
    Private ReadOnly SyncRegs() As Integer = {5, 11, 19, 10, 18, 25, 24, 33, 32, 22, 23, 30, 31, 20, 21, 35, 37, 34, 36, 27, 26, 29, 28, 12, 13, 15, 16, 7, 8}
    ''' <summary>
    ''' Builds a new array on each call. Position i pairs with SyncRegs(i), and TmrSyn_Tick pairs it
    ''' with the same index in its label, divisor and unit arrays, all 29 long. Reordering one list
    ''' means reordering all of them.
    ''' </summary>
    Private Function SyncBars() As HScrollBar()
        Return New HScrollBar() {HScrollBar1, HScrollBar2, HScrollBar3, HScrollBar4, HScrollBar5, HScrollBar6, HScrollBar7, HScrollBar8, HScrollBar9, HScrollBar10, HScrollBar11, HScrollBar12, HScrollBar13, _
            HScrollBar17, HScrollBar18, HScrollBar19, HScrollBar20, HScrollBar21, HScrollBar22, HScrollBar23, HScrollBar24, HScrollBar25, HScrollBar26, HScrollBar27, HScrollBar28, HScrollBar29, HScrollBar30, HScrollBar31, HScrollBar32}
    End Function
    '用户拖动滑块时置Tag=1，ValueChanged只对此写入控制器；程序装入数值时不写
    Private Sub HScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll, HScrollBar2.Scroll, HScrollBar3.Scroll, HScrollBar4.Scroll, HScrollBar5.Scroll, HScrollBar6.Scroll, HScrollBar7.Scroll, HScrollBar8.Scroll, HScrollBar9.Scroll, HScrollBar10.Scroll, HScrollBar11.Scroll, HScrollBar12.Scroll, HScrollBar13.Scroll, _
        HScrollBar17.Scroll, HScrollBar18.Scroll, HScrollBar19.Scroll, HScrollBar20.Scroll, HScrollBar21.Scroll, HScrollBar22.Scroll, HScrollBar23.Scroll, HScrollBar24.Scroll, HScrollBar25.Scroll, HScrollBar26.Scroll, HScrollBar27.Scroll, HScrollBar28.Scroll, HScrollBar29.Scroll, HScrollBar30.Scroll, HScrollBar31.Scroll, HScrollBar32.Scroll
        ' Scroll is raised before the value changes, so comparing NewValue with the current Value
        ' marks only real user moves. Values set from code do not pass through here and leave Tag
        ' as it is.
        If e.NewValue <> CType(sender, HScrollBar).Value Then CType(sender, HScrollBar).Tag = 1
    End Sub
    ''' <summary>
    ''' Handles sliders 17 to 32 generically. The bar's position in SyncBars picks its offset n from
    ''' SyncRegs, and the write goes to register 4300+n and IndataConfig(672+n); e.g. HScrollBar17
    ''' is position 13, so n = 20, register 4320 and IndataConfig(692). Its label is redrawn by
    ''' TmrSyn_Tick from JZCSData, which is updated here.
    ''' </summary>
    Private Sub HScrollBar17_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar17.ValueChanged, HScrollBar18.ValueChanged, HScrollBar19.ValueChanged, HScrollBar20.ValueChanged, HScrollBar21.ValueChanged, HScrollBar22.ValueChanged, HScrollBar23.ValueChanged, HScrollBar24.ValueChanged, _
        HScrollBar25.ValueChanged, HScrollBar26.ValueChanged, HScrollBar27.ValueChanged, HScrollBar28.ValueChanged, HScrollBar29.ValueChanged, HScrollBar30.ValueChanged, HScrollBar31.ValueChanged, HScrollBar32.ValueChanged
        Dim HScrollBar As HScrollBar = sender
        Dim n As Integer
        If SyncHScrollChangeFlag = True And HScrollBar.Tag = 1 Then
            HScrollBar.Tag = 0
            ' Every bar this handler is attached to is in SyncBars, so IndexOf finds a valid
            ' position.
            n = SyncRegs(Array.IndexOf(SyncBars(), HScrollBar))
            JZCSData(n) = HScrollBar.Value
            ReDim JZDataBuf(0)
            JZDataBuf(0) = HScrollBar.Value
            ComCmd.WriteJZData = 4300 + n
            IndataConfig(672 + n) = HScrollBar.Value
            ComCmd.WJZData = True
            WorkNum = 4
        End If
    End Sub
    Private Sub TabControl3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl3.Click
        ' Clearing both flags makes the next TmrSyn tick do three things: reload the sliders
        ' without writing, reload the load settings once, and then re-enable user writes.
        SyncHScrollChangeFlag = False
        SyncLoadFlag = False
        TmrSyn.Enabled = True
    End Sub
    '把控制器的值（第3步在本页读入JZCSData，4300起）显示到滑块和标签上
    Private Sub TmrSyn_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrSyn.Tick
        Dim Bars() As HScrollBar = SyncBars()
        Dim Lbls() As Label = {Label64, Label59, Label43, Label61, Label45, Label55, Label50, Label36, Label33, Label49, Label53, Label34, Label40, _
            Label75, Label79, Label82, Label84, Label86, Label87, Label92, Label94, Label96, Label98, Label103, Label104, Label106, Label107, Label122, Label124}
        '增益、稳定度为%，不工作区为0.1 %，继电器稳定、响应为0.01（同TabPage15）；AVR、GOV输出中心与范围为原值
        Dim Divs() As Integer = {100, 1, 1, 1, 1, 100, 100, 100, 100, 10, 1, 10, 1, 1, 1, 1, 100, 10, 100, 1, 10, 100, 100, 1, 1, 1, 1, 1, 1}
        Dim Units() As String = {"Hz", "%", "%", "%", "%", "Hz", "s", "Hz", "s", " %", " %", " %", " %", "%", "%", " %", "Hz", " %", "s", " %", " %", "Hz", "s", "%", "%", "", "", "", ""}
        Dim i As Integer
        If Connect_ConType <> ConType.HGM8150 Then Exit Sub
        For i = 0 To Bars.Length - 1
            ' Clamping keeps the assignment within Minimum and Maximum, outside which
            ' ScrollBar.Value throws. Because only a user scroll sets Tag to 1, values loaded here
            ' are not written back.
            Bars(i).Value = Math.Max(Bars(i).Minimum, Math.Min(Bars(i).Maximum, CInt(JZCSData(SyncRegs(i)))))
            ' The divisor picks the decimals: 100 gives "0.00", 10 gives "0.0" and 1 gives "0";
            ' e.g. 150 with divisor 100 and unit "s" shows "1.50s".
            Lbls(i).Text = Format(Bars(i).Value / Divs(i), IIf(Divs(i) = 1, "0", IIf(Divs(i) = 10, "0.0", "0.00"))) & Units(i)
        Next
        ' From here the first page's sliders may write again; the first tick after
        ' TabControl3_Click loads the values while the flag is still False.
        SyncHScrollChangeFlag = True
        '负载设定（4340、4351~4354）只在进入页面时装入一次，之后由Button9/10/11/15写入
        If Not SyncLoadFlag Then
            NumericUpDown8.Value = Math.Min(NumericUpDown8.Maximum, JZCSData(59))
            NumericUpDown7.Value = Math.Min(NumericUpDown7.Maximum, JZCSData(60))
            If JZCSData(51) < ComboBox1.Items.Count Then ComboBox1.SelectedIndex = JZCSData(51)
            HScrollBar14.Value = Math.Min(HScrollBar14.Maximum, CInt(JZCSData(40)))
            ' The negative lower limit must be set before the value, so that a master/standby
            ' setting below zero can be loaded.
            If JZCSData(51) = 1 Then HScrollBar16.Minimum = -1000
            ' Register 4352 holds a signed 16-bit word; e.g. 65036 is read back as -500, that is
            ' -50.0%.
            HScrollBar16.Value = Math.Max(HScrollBar16.Minimum, Math.Min(HScrollBar16.Maximum, CInt(IIf(JZCSData(52) > 32767, JZCSData(52) - 65536, JZCSData(52)))))
            ' Flag 1 means leading; any other value loads as lagging.
            RadioButton4.Checked = (JZCSData(53) = 1)
            RadioButton3.Checked = Not RadioButton4.Checked
            HScrollBar15.Value = Math.Min(HScrollBar15.Maximum, CInt(JZCSData(54)))
            SyncLoadFlag = True
            ' Called directly for two reasons: the SelectedIndex set above ran while the handler
            ' was still disabled, and setting the same index raises no event.
            If ComboBox1.SelectedIndex >= 0 Then ComboBox1_SelectedIndexChanged(ComboBox1, EventArgs.Empty)
        End If
        ' These read-back labels are refreshed on every tick from the controller values,
        ' independent of the sliders; e.g. JZCSData(54)=800 shows "0.800".
        Label66.Text = Format(JZCSData(40) / 10, "0.0") & "%"
        If JZCSData(51) < ComboBox1.Items.Count Then Label70.Text = ComboBox1.Items(JZCSData(51))
        Label67.Text = Format(IIf(JZCSData(52) > 32767, JZCSData(52) - 65536, JZCSData(52)) / 10, "0.0") & "%"
        Label69.Text = Format(JZCSData(54) / 1000, "0.000")
    End Sub
    ''' <summary>
    ''' Switching lag/lead reruns the reactive-slider handler, so the label, H7Value and the stored
    ''' flag follow the new mode.
    ''' </summary>
    Private Sub RadioButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.Click, RadioButton4.Click
        HScrollBar15_ValueChanged(HScrollBar15, e)
    End Sub
    '负载设定写入控制器：HScrollBar14→4340，ComboBox1→4351，HScrollBar16→4352，滞后/进相和HScrollBar15→4353、4354
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click, Button10.Click, Button11.Click, Button15.Click
        ' One-register writes serve Button9, Button10 and Button11; Button15 widens the buffer to
        ' two.
        ReDim JZDataBuf(0)
        Select Case CType(sender, Button).Name
            Case Button9.Name
                ComCmd.WriteJZData = 4340
            Case Button10.Name
                ComCmd.WriteJZData = 4351
            Case Button11.Name
                ComCmd.WriteJZData = 4352
            Case Button15.Name
                ReDim JZDataBuf(1)
                ComCmd.WriteJZData = 4353
                ' Button15 sends the lag/lead flag (4353) and its value (4354) together: element 0
                ' from IndataConfig(725), element 1 from IndataConfig(726).
                JZDataBuf(1) = IndataConfig(672 + 54)
        End Select
        ' The register address maps back to the stored setting by subtracting 4300 and adding 672;
        ' e.g. 4352 reads IndataConfig(724), where HScrollBar16_ValueChanged stores its value.
        JZDataBuf(0) = IndataConfig(ComCmd.WriteJZData - 4300 + 672)
        ' The write request is raised only after the address and buffer have been filled.
        ComCmd.WJZData = True
        WorkNum = 4
    End Sub
#End Region
End Class
