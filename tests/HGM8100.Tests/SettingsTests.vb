' 右键菜单与软件设置：型号、语言、Init.ini、停止位与端口
Public Class SettingsTests

    ' 程序的默认窗体实例（先碰 Define，再取窗体，次序同程序启动）
    Private ReadOnly Property Main As Frm_Main
        Get
            Return HGM8100.My.MyProject.Forms.Frm_Main
        End Get
    End Property

    ' 程序启动的前几步（不显示窗体）；Change_Interface 要求 TabPage2 上有 Monitor
    Private Sub Start(ByVal initIni As String)
        PrepareStartupPath(initIni)
        ReadInitValue()
        Work()
        ' Only one Monitor is ever added, however many tests call Start on the shared default
        ' form.
        If Main.TabPage2.Controls.Count = 0 Then Main.TabPage2.Controls.Add(New Monitor)
    End Sub

    <Fact>
    Public Sub ModelMenuItemLoadsThatModelsDefaultsAndTicksIt()
        Start("模块=HGM8150" & vbCrLf & "语言=0" & vbCrLf)
        ' A nonzero word here shows that the menu reloads the defaults instead of keeping the old
        ' data.
        IndataConfig(0) = 3
        Main.HGM8110ToolStripMenuItem.PerformClick()
        Assert.Equal(ConType.HGM8110A, ControlType)
        Assert.Equal("HGM8110A", InitValue(0))
        Assert.Equal(1, CInt(IndataConfig(114)))   '过频警告使能：8110/8120 默认开
        Assert.Equal(0, CInt(IndataConfig(0)))
        ' The model's defaults also become the working configuration.
        Assert.Equal(InitConfig, ModConfig)
        Assert.StartsWith("HGM8110A-", Main.Label16.Text)
        Assert.True(Main.HGM8110ToolStripMenuItem.Checked)
        Assert.False(Main.HGM8150ToolStripMenuItem.Checked)
        ' The first input name follows the model: mains for HGM8110A, busbar for HGM8150.
        Assert.Equal("市电Ua", ConfigS.ListBox1.Items(0))
        Main.HGM8150ToolStripMenuItem.PerformClick()
        Assert.Equal(0, CInt(IndataConfig(114)))
        Assert.Equal("母排Ua", ConfigS.ListBox1.Items(0))
    End Sub

    <Fact>
    Public Sub ModelAndLanguageSurviveARestartThroughInitIni()
        Start("模块=HGM8150" & vbCrLf & "语言=0" & vbCrLf & "端口=/dev/ttyUSB9" & vbCrLf)
        Main.HGM8130ToolStripMenuItem.PerformClick()
        Main.EnglishToolStripMenuItem.PerformClick()
        Try
            ' The English item stores 1 as the language value and switches the UI culture to en.
            Assert.Equal("1", InitValue(1))
            Assert.True(Main.EnglishToolStripMenuItem.Checked)
            Assert.Equal("en", Threading.Thread.CurrentThread.CurrentUICulture.Name)
            WriteInitValue()
            ' Both values are overwritten in memory so that only the saved file can restore them.
            ControlType = ConType.HGM8150
            InitValue(1) = "0"
            ReadInitValue()
            Work()
            Assert.Equal(ConType.HGM8130, ControlType)
            Assert.Equal("1", InitValue(1))
            Assert.Equal("/dev/ttyUSB9", InitValue(2))
        Finally
            ' Switching back to Chinese in Finally keeps later tests in the original culture even
            ' when an assert fails.
            Main.中文ToolStripMenuItem.PerformClick()
        End Try
        Assert.Equal("0", InitValue(1))
        Assert.False(Main.EnglishToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Public Sub ChosenPortAndStopBitsAreUsedAtTheNextOpen()
        Using ctl As New StandInController()
            Start("模块=HGM8150" & vbCrLf & "语言=0" & vbCrLf)
            Main.Stop2.PerformClick()
            Try
                Assert.True(Main.Stop2.Checked)
                Assert.False(Main.Stop1.Checked)
                ' With Com_Err set, the next steps reopen the port using the current settings.
                Com_Err = True                      '上一个端口打开失败
                ConfigS.Comb_COM.Items.Clear()
                ConfigS.Comb_COM.Items.Add(ctl.Port)
                ConfigS.Comb_COM.SelectedItem = ctl.Port
                ' Choosing the port in ConfigS also stores it as InitValue(2).
                Assert.Equal(ctl.Port, InitValue(2))
                For i As Integer = 1 To 3
                    HGM_Main()
                Next
                Assert.True(COM.IsOpen)
                Assert.Equal(ctl.Port, COM.PortName)
                Assert.Equal(IO.Ports.StopBits.Two, COM.StopBits)
            Finally
                ' Restored in Finally so that later tests open ports with one stop bit.
                Main.Stop1.PerformClick()
            End Try
            Assert.Equal(1, CInt(Stop_bit))
        End Using
    End Sub

    ' 程序启动（Frm_Main_Load）与主定时器的轮询：只有勾选了自动连接串口才连 Init.ini 的端口
    <Fact>
    Public Sub StartConnectsToTheSavedPortOnlyWithAutoConnect()
        Using ctl As New StandInController()
            For Each auto As Byte In {0, 1}
                Start("模块=HGM8150" & vbCrLf & "语言=0" & vbCrLf & "端口=" & ctl.Port & vbCrLf)
                BAutoCom = auto
                ' Saved so that Frm_Main_Load reads this BAutoCom back.
                SaveConfig()
                ' The port is closed and the list emptied before OnLoad, so any open must come
                ' from the Init.ini port.
                If COM.IsOpen Then COM.Close()
                ConfigS.Comb_COM.Items.Clear()
                Raise(Main, "OnLoad", EventArgs.Empty)
                Main.TmrPCTime.Stop()
                ' Zeroing word 169 means that 8150 afterwards proves a poll got through.
                RealTimeData(169) = 0
                For i As Integer = 1 To 4
                    Raise(Main.TmrMain, "OnTick", EventArgs.Empty)
                Next
                Main.TmrMain.Stop()
                Assert.Equal(auto = 1, COM.IsOpen)
                Assert.Equal(If(auto = 1, 8150, 0), CInt(RealTimeData(169)))
            Next
        End Using
    End Sub
End Class
