''' <summary>
''' Handles the software settings page. The radio pair lists the engine or electric meters currently
''' chosen. The port combo stores the port and restarts the link. The checkbox and the two unit
''' combos write BAutoCom, Oil_Unit and Temp_Unit, which DispValue uses to pick units. Load copies
''' those globals into the controls, which raises the change handlers and writes the same values
''' back.
''' </summary>
Public Class SoftConfig

    '切换模组：RadioButton1 发动机仪表，RadioButton2 电量仪表（名称随型号，InitList 的 DataName）；列出该组显示的仪表
    Public Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click, RadioButton2.Click
        ' sender is an Object, so Checked is set late-bound; both radio buttons share this
        ' handler.
        sender.Checked = True
        ListBox1.Items.Clear()
        If sender Is RadioButton1 Then
            For i As Integer = 0 To EngineWatchNum - 1
                ListBox1.Items.Add(DataName(1, EngineDispNum(i)))
            Next
        Else
            For i As Integer = 0 To ElectricWatchNum - 1
                ListBox1.Items.Add(DataName(1, ElectricDispNum(i)))
            Next
        End If
    End Sub

    Private Sub Comb_COM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comb_COM.SelectedIndexChanged
        InitValue(2) = Comb_COM.SelectedItem    '端口，退出时存入 Init.ini
        '换了端口就重新连接：HGM_Main 的第 1 步按新端口 OpenCom
        Com_Err = False
        ' Clearing Com_Err and setting WorkNum to 0 restarts the sequence from its first step with
        ' the new port.
        WorkNum = 0
    End Sub

    'Config.ini 中的设置（OpenConfig 读出，退出时 SaveConfig 存入）
    Private Sub SoftConfig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        CheckBox1.Checked = (BAutoCom = 1)
        ' Oil_Unit and Temp_Unit must be valid indexes for their combos, or SelectedIndex throws.
        ComboBox1.SelectedIndex = Val(Oil_Unit)
        ComboBox2.SelectedIndex = Val(Temp_Unit)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        BAutoCom = IIf(CheckBox1.Checked, 1, 0)
    End Sub

    '压力单位 Unit_Oil
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Oil_Unit = ComboBox1.SelectedIndex
    End Sub

    '温度单位 Unit_Temp
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Temp_Unit = ComboBox2.SelectedIndex
    End Sub
End Class
