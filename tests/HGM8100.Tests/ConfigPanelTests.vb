' 配置面板：所填下拉框的选项、所接控件写入的配置索引、输入口/时间段页签所选的序号
Public Class ConfigPanelTests

    ' 启动后建面板（如同 Change_Interface 之后），并像读完配置后那样打开编辑
    Private Shared Function BuildPanel() As ConfigPanel
        PrepareStartupPath("模块=HGM8150" & vbCrLf & "语言=0" & vbCrLf & "端口=/dev/null" & vbCrLf)
        ' Startup runs as in Frm_Main_Load, with ReadInitValue then Work, before the panel exists.
        ReadInitValue()
        Work()
        configP = New ConfigPanel
        ' TabPage5 is cleared first so that only this panel is hosted.
        Dim Host As TabPage = HGM8100.My.MyProject.Forms.Frm_Main.TabPage5    '如程序一样放在第5页
        Host.Controls.Clear()
        Host.Controls.Add(configP)
        ' 页签只在有窗口句柄后才报告切换
        Host.CreateControl()
        For Each Tabs As TabControl In {configP.TabControl12, configP.TabControl14}
            Tabs.CreateControl()
            ' The assert confirms that a handle was actually created.
            Assert.NotEqual(IntPtr.Zero, Tabs.Handle)
        Next
        Change_Input_Output_String()
        ' These private flags are set by reflection, as after a config read, and the panel
        ' handlers then write into IndataConfig.
        For Each Flag As String In {"LoadReady", "LoadOutput", "LoadInput"}
            GetType(ConfigPanel).GetField(Flag, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(configP, True)
        Next
        Return configP
    End Function

    <Fact>
    Public Sub FilledCombosOfferTheListOfTheirIndex()
        Dim p As ConfigPanel = BuildPanel()
        Assert.Equal(Action_C, p.ComboBox45.Items.Cast(Of String).ToArray())
        Assert.Equal(InputRanage_C, p.ComboBox34.Items.Cast(Of String).ToArray())
        Assert.Equal(GenActive_C, p.ComboBox79.Items.Cast(Of String).ToArray())
    End Sub

    <Fact>
    Public Sub JoinedControlsWriteTheirIndex()
        Dim p As ConfigPanel = BuildPanel()
        ' NumericUpDown8, TrackBar7 and IndataConfig(9) move together. With IndataConfig(1) = 400,
        ' the label reads "117%(468V)".
        p.NumericUpDown8.Value = 117
        Assert.Equal(117, p.TrackBar7.Value)
        Assert.Equal(117US, IndataConfig(9))
        Assert.Equal("117%(" & CLng(IndataConfig(1) * 117 / 100) & "V)", p.Label33.Text)
        p.ComboBox45.SelectedIndex = 2
        Assert.Equal(2US, IndataConfig(45))
        p.CheckBox13.Checked = Not p.CheckBox13.Checked
        ' Checked stores 1 and unchecked stores 0, at index 61.
        Assert.Equal(CUShort(IIf(p.CheckBox13.Checked, 1, 0)), IndataConfig(61))
        p.TrackBar143.Value = -20
        Assert.Equal(Cuint16(-20), IndataConfig(242))
    End Sub

    ' 转速控制信号方式：三框都不勾时离开该组，勾上的 CheckBox11 即所存的方式（0）
    <Fact>
    Public Sub SpeedControlLeftWithNoBoxCheckedStoresTheBoxThatIsChecked()
        Dim p As ConfigPanel = BuildPanel()
        p.CheckBox9.Checked = False : p.CheckBox10.Checked = False : p.CheckBox11.Checked = False
        Raise(p.CheckBox9, "OnClick", EventArgs.Empty)
        ' With no box checked, the click alone stores 1.
        Assert.Equal(1US, IndataConfig(74))
        Raise(p.CheckBox9, "OnClick", EventArgs.Empty)
        Raise(p.GroupBox11, "OnMouseLeave", EventArgs.Empty)
        Assert.True(p.CheckBox11.Checked)
        Assert.Equal(0US, IndataConfig(74))
    End Sub

    <Fact>
    Public Sub InputTabPicksInputsFourToSix()
        Dim p As ConfigPanel = BuildPanel()
        ' Input blocks are 15 words long, starting at 421. Input 4 (number 3) starts at 466, so
        ' its +1 word is 467 and its delay at +4 is 470, while input 1's delay at 425 stays
        ' unchanged.
        IndataConfig(421 + 15 * 3 + 1) = 1
        p.TabControl12.SelectedIndex = 1
        Assert.Equal(1, p.ComboBox30.SelectedIndex)
        Dim Delay1 As UShort = IndataConfig(425)
        p.TrackBar135.Value = 55
        Assert.Equal(55US, IndataConfig(421 + 15 * 3 + 4))
        Assert.Equal(Delay1, IndataConfig(425))
    End Sub

    <Fact>
    Public Sub TimePeriodTabPicksItsSlot()
        Dim p As ConfigPanel = BuildPanel()
        ' The third tab shows "3" and writes slot 3's delay at 556 plus its enum offset.
        p.TabControl14.SelectedIndex = 2
        Assert.Equal("3", p.Label620.Text)
        p.TrackBar134.Value = 77
        Assert.Equal(77US, IndataConfig(556 + CInt(HGM_Config_Output.自定义时间段配置内容3延时输出时间)))
    End Sub
End Class
