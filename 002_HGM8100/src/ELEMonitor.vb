''' <summary>
''' Edits which quantities the engine and electric meter panels show, and their ranges, then stores
''' and applies the choice. Load copies the globals into the controls: four engine combos, the
''' selected-electric list ListBox1, three pools of unselected quantities and the paired range
''' boxes. Add and remove move display-name strings between a pool and ListBox1, so each item is
''' known only by its DataName(1, k) text and is turned back into a DataNum by NameIndex. Confirm
''' writes the controls back into the globals, calls SaveConfig, then rebuilds both meter layouts on
''' Frm_Main and calls ChangeAw.
''' </summary>
Public Class ELEMonitor
    ''' <summary>
    ''' 仪表设置：发动机仪表的数量与显示量、电量仪表的显示量（至多 12 个）和各类量程，确定后存入 Config.ini 并重排仪表。
    ''' </summary>
    Private Sub ELEMonitor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim i As Integer
        NumericUpDown1.Value = EngineWatchNum
        For i = 0 To 3
            ' Each combo lists Fuel_Value..Charge_Volt in order, so a list position equals DataNum
            ' − Fuel_Value. Confirm adds Fuel_Value back.
            Dim cb As ComboBox = GroupBox4.Controls("ComboBox" & (i + 1))
            For k As Integer = DataNum.Fuel_Value To DataNum.Charge_Volt
                cb.Items.Add(DataName(1, k))
            Next
            cb.SelectedIndex = EngineDispNum(i) - DataNum.Fuel_Value
        Next
        For i = 0 To ElectricWatchNum - 1
            ListBox1.Items.Add(DataName(1, ElectricDispNum(i)))
        Next
        ' Only quantities 0..Gen_Var that are not already selected go into a pool.
        For k As Integer = 0 To DataNum.Gen_Var
            If Not ListBox1.Items.Contains(DataName(1, k)) Then ItemList(k).Items.Add(DataName(1, k))
        Next
        ' Range i uses boxes 3+2i and 4+2i (i = 0 gives 3 and 4). A stored value outside a box's
        ' limits makes the assignment throw.
        For i = 0 To Range.总数 - 1
            CType(GroupBox6.Controls("NumericUpDown" & (3 + 2 * i)), NumericUpDown).Value = WatchRange(0, i)
            CType(GroupBox6.Controls("NumericUpDown" & (4 + 2 * i)), NumericUpDown).Value = WatchRange(1, i)
        Next
        Label7.Text = ListBox1.Items.Count
    End Sub

    '可选项目所在的列表：市电（母排）、分相功率、发电
    Private Function ItemList(ByVal k As Integer) As ListBox
        ' Mains voltages and frequency go to ListBox2, phase 1–3 kW/kVA go to ListBox4, and
        ' everything else (totals, kvar and the rest) goes to ListBox3.
        Select Case k
            Case DataNum.Mains_ULL1 To DataNum.Mains_ULL3, DataNum.Mains_ULN1 To DataNum.Mains_ULN3, DataNum.Mains_Freq
                Return ListBox2
            Case DataNum.Gen_PW1 To DataNum.Gen_PW3, DataNum.Gen_PVA1 To DataNum.Gen_PVA3
                Return ListBox4
        End Select
        Return ListBox3
    End Function

    Private Function NameIndex(ByVal name As String) As Integer
        ' This is a linear search by text that returns the first match. With no match the function
        ' ends without Return and gives 0.
        For k As Integer = 0 To DataNum.总数 - 1
            If DataName(1, k) = name Then Return k
        Next
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        For Each lb As ListBox In New ListBox() {ListBox2, ListBox3, ListBox4}
            ' The first visible pool with a selection wins; hidden pools are skipped.
            If lb.SelectedItem IsNot Nothing And lb.Visible Then
                ' When ListBox1 already holds ElectricDispNum.Length items, the click does nothing
                ' and no message appears.
                If ListBox1.Items.Count < ElectricDispNum.Length Then
                    ListBox1.Items.Add(lb.SelectedItem)
                    lb.Items.Remove(lb.SelectedItem)
                    Label7.Text = ListBox1.Items.Count
                End If
                Exit Sub
            End If
        Next
        MsgBox(Info(info_Text.请选择要增加的项目), MsgBoxStyle.Information, Info(info_Text.提示))
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ListBox1.SelectedItem Is Nothing Then
            MsgBox(Info(info_Text.请选择要移除的项目), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        ' The item goes back to the pool that ItemList chooses for its DataNum, the same pool it
        ' was loaded into.
        ItemList(NameIndex(ListBox1.SelectedItem)).Items.Add(ListBox1.SelectedItem)
        ListBox1.Items.Remove(ListBox1.SelectedItem)
        Label7.Text = ListBox1.Items.Count
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim i As Integer
        EngineWatchNum = NumericUpDown1.Value
        For i = 0 To 3
            EngineDispNum(i) = CType(GroupBox4.Controls("ComboBox" & (i + 1)), ComboBox).SelectedIndex + DataNum.Fuel_Value
        Next
        ' Only the first ElectricWatchNum entries are rewritten. Later entries keep their old
        ' values and are not read by the load loop.
        ElectricWatchNum = ListBox1.Items.Count
        For i = 0 To ListBox1.Items.Count - 1
            ElectricDispNum(i) = NameIndex(ListBox1.Items(i))
        Next
        For i = 0 To Range.总数 - 1
            WatchRange(0, i) = CType(GroupBox6.Controls("NumericUpDown" & (3 + 2 * i)), NumericUpDown).Value
            WatchRange(1, i) = CType(GroupBox6.Controls("NumericUpDown" & (4 + 2 * i)), NumericUpDown).Value
        Next
        ' The globals must be set before saving, and before the meter rebuild reads them.
        SaveConfig()
        Frm_Main.SetWatchEngineDisLoad()
        Frm_Main.SetWatchElectricDisLoad()
        ChangeAw()
    End Sub
End Class
