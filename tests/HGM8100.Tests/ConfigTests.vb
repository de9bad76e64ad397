' 配置：读、写（经替身控制器）、输入口标签、配置文件的存取
Public Class ConfigTests
    Implements IDisposable

    ' 程序按中文系统写成：Asc 要中文代码页（936）才把汉字当双字节
    Private ReadOnly Culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New()
        ' xUnit builds a new instance for each test, so every test runs under zh-CN and Dispose
        ' restores the previous culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("zh-CN")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = Culture
    End Sub

    ' 面板与型号界面如程序所建（TabPage2 上的 Monitor，TabPage5 上的面板）；未填的下拉框补足选项（面板另有填充时不动）
    Private Shared Function Panel() As ConfigPanel
        ' The Monitor is added only once across tests, while the panel is rebuilt on every call.
        If Main.TabPage2.Controls.Count = 0 Then Main.TabPage2.Controls.Add(New Monitor)
        configP = New ConfigPanel
        Main.TabPage5.Controls.Clear()
        Main.TabPage5.Controls.Add(configP)
        ' The model layout is applied after the panel is hosted.
        Change_Interface(ControlType)
        For Each c As Control In All(configP)
            ' Empty combos get "0".."299" so any index up to 299 can be selected. Combos the panel
            ' already filled keep their items.
            If TypeOf c Is ComboBox AndAlso CType(c, ComboBox).Items.Count = 0 Then
                For i As Integer = 0 To 299
                    CType(c, ComboBox).Items.Add(CStr(i))
                Next
            End If
        Next
        Return configP
    End Function

    Private Shared Iterator Function All(ByVal p As Control) As IEnumerable(Of Control)
        ' This walks depth-first, yielding each control before its children, and covers all
        ' descendants.
        For Each c As Control In p.Controls
            Yield c
            For Each d As Control In All(c)
                Yield d
            Next
        Next
    End Function

    Private Shared ReadOnly Property Main As Frm_Main
        Get
            Return HGM8100.My.MyProject.Forms.Frm_Main
        End Get
    End Property

    ' 如 case 6：读配置，InData 装入 IndataConfig/ModConfig
    Private Shared Sub ReadConfigAsCase6()
        ' RConfig is set only around ReadConfig. InData then goes into both arrays, as after a
        ' real read.
        ComCmd.RConfig = True
        Assert.True(ReadConfig())
        InData.CopyTo(IndataConfig, 0)
        InData.CopyTo(ModConfig, 0)
        ComCmd.RConfig = False
    End Sub

    Private Shared Sub InvokeWriteValue(ByVal box As TextBox, ByVal input As Integer)
        ' WriteValue is private; its arguments are the text box and its input number.
        GetType(ConfigPanel).GetMethod("WriteValue", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(configP, New Object() {box, input})
    End Sub

    <Fact>
    Public Sub ReadConfigShowsTheControllerValuesInThePanel()
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            ' After the read, the snapshot with only word 98 changed must equal the whole read, so
            ' no other word moved.
            Dim regs() As UInt16 = CType(ModConfig.Clone(), UInt16())   ' case 2 读到的替身寄存器
            Assert.True(ReadWriteData(0, 6, 1313, 85))    ' idx 98 = 1300 + 13
            regs(98) = 85
            ReadConfigAsCase6()
            Assert.Equal(regs, IndataConfig)
            Panel().ReadValueAll()
            ' Both the slider and its number box show the value that was read.
            Assert.Equal(85, configP.TrackBar69.Value)
            Assert.Equal(85D, configP.NumericUpDown72.Value)
        End Using
    End Sub

    ' 滑块行（母排电压 idx 9）、使能选框（idx 12）与先装入的转速滑块（idx 42）的数字框都随读到的字
    <Fact>
    Public Sub ReadConfigShowsSliderRowsEnableBoxesAndNumberBoxes()
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            ' Function 6 writes the single registers 1009, 1012 and 1202 before the read.
            Assert.True(ReadWriteData(0, 6, 1009, 115))
            Assert.True(ReadWriteData(0, 6, 1012, 0))
            Assert.True(ReadWriteData(0, 6, 1202, 1800))
            ReadConfigAsCase6()
            ' The snapshot is taken after the read, because ReadValueAll must fill the controls
            ' without writing back into IndataConfig.
            Dim regs() As UInt16 = CType(IndataConfig.Clone(), UInt16())
            Panel().ReadValueAll()
            Assert.Equal(regs, IndataConfig)
            Assert.Equal(115, configP.TrackBar7.Value)
            Assert.Equal(115D, configP.NumericUpDown8.Value)
            Assert.Equal("115%(" & CLng(IndataConfig(1) * 115 / 100) & "V)", configP.Label33.Text)
            ' An enable word of 0 clears CheckBox5 and disables Panel3.
            Assert.False(configP.CheckBox5.Checked)
            Assert.False(configP.Panel3.Enabled)
            Assert.Equal(1800, configP.TrackBar32.Value)
            Assert.Equal(1800D, configP.NumericUpDown34.Value)
            Assert.Equal("1800r/min", configP.Label174.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ValueChangedInThePanelIsWrittenAndReadBack()
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            ReadConfigAsCase6()
            Panel().ReadValueAll()
            ' Moving the slider updates IndataConfig(98) at once, before any write.
            configP.TrackBar69.Value = 77
            Assert.Equal(77, CInt(IndataConfig(98)))
            Assert.True(WriteConfig())
            ' A function 3 read of one word at register 1313 shows the controller holds 77.
            Assert.True(ReadWriteData(ModAddr, 3, 1313, 1))
            Assert.Equal(77, CInt(InData(0)))
            ' Zeroing the local copy proves that 77 comes from the re-read.
            IndataConfig(98) = 0
            ReadConfigAsCase6()
            Assert.Equal(77, CInt(IndataConfig(98)))
        End Using
    End Sub

    ' ReadWriteData 的块偏移与 WriteConfig 的地址表一致：每块首尾各改一字，写后读回全等
    <Fact>
    Public Sub IndexRegisterMapOfReadAndWriteAgree()
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            ReadConfigAsCase6()
            WriteSync = True
            ' The list holds the first and last index of each block. (old + 1 + i) And &HFFFF
            ' never equals old, since 1 + i ranges from 1 to 767. For example, i = 0 gives old +
            ' 1, so 65535 wraps to 0.
            For Each i As Integer In {0, 26, 27, 39, 40, 84, 85, 123, 124, 157, 158, 164, 165, 175, 176, 193, 194, 420, 421, 555, 556, 641, 642, 651, 652, 661, 662, 671, 672, 758, 759, 766}
                IndataConfig(i) = (IndataConfig(i) + 1 + i) And &HFFFF
            Next
            Assert.True(WriteConfig())
            WriteSync = False
            ComCmd.RConfig = True
            Assert.True(ReadModConfig())
            ComCmd.RConfig = False
            ' Words 0–766 are compared, which covers every block edge changed above.
            Assert.Equal(IndataConfig.Take(767), InData.Take(767))
        End Using
    End Sub

    ' 输入口标签（fonts.h 的字）经控制器往返
    <Fact>
    Public Sub InputLabelRoundTripsThroughTheController()
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            ReadConfigAsCase6()
            Panel().TextBox24.Text = "1#油压低"
            ' TextBox24 is written as input number 1.
            InvokeWriteValue(configP.TextBox24, 1)
            Assert.True(WriteConfig())
            ReadConfigAsCase6()
            configP.TextBox24.Text = ""
            configP.ReadValueAll()
            ' ReadValueAll must rebuild the label from the controller's words.
            Assert.Equal("1#油压低", configP.TextBox24.Text)
            ' 字节数为单的标签也以空格补满十个字，前一标签的字不留下
            configP.TextBox24.Text = "1234567890ABCDEFGHIJ"
            InvokeWriteValue(configP.TextBox24, 1)
            configP.TextBox24.Text = "#油"
            InvokeWriteValue(configP.TextBox24, 1)
            Assert.True(WriteConfig())
            ' Reading back exactly "#油" shows that no byte of the 20-character label remained.
            ReadConfigAsCase6()
            configP.ReadValueAll()
            Assert.Equal("#油", configP.TextBox24.Text)
        End Using
    End Sub

    ' 8110A：表外的字经 case 12–14 写入控制器（字模取自内嵌的 hzk12f.dat），码表随后
    <Fact>
    Public Sub NewLabelCharactersGoToTheControllerOn8110A()
        Using ctl As New StandInController("HGM8110A")
            Connect(ctl)
            ReadConfigAsCase6()
            Panel().TextBox24.Text = "鑫淼"
            InvokeWriteValue(configP.TextBox24, 1)
            Assert.Equal("鑫淼", ReadWriteZK.LabelStrWord)
            ' Only the character write is pending; the config write is turned off.
            ComCmd.WriteFlag = True : ComCmd.WriteChars = True : ComCmd.WConfig = False
            Main.ProgressBar1.Value = 5 : RemainBarValue = 95     ' 如 case 7
            WorkNum = 11
            For i As Integer = 1 To 3
                HGM_Main()
            Next
            Assert.False(MissZKFlag)
            Assert.True(ReadWriteData(ModAddr, 3, ChineseUcode_Addr + 3 + Len(StrWord) + 1, 2))
            ' The read words must equal AscW of the two new characters.
            Assert.Equal({AscW("鑫"), AscW("淼")}, {CInt(InData(0)), CInt(InData(1))})
        End Using
    End Sub

    ' 配置文件：存后再读还原；194–420 的负值以有符号数存；别种文件不装入
    <Fact>
    Public Sub HgmFileSavesAndLoadsAndRefusesOtherFiles()
        PrepareStartupPath("模块=HGM8130" & vbCrLf & "语言=0" & vbCrLf)
        ReadInitValue()
        Work()
        Panel()
        ' Index 80 lies outside 194–420, while 200 and 300 lie inside it.
        IndataConfig(80) = 65535 : IndataConfig(200) = 65535 : IndataConfig(300) = 32768
        Dim saved() As UInt16 = CType(IndataConfig.Clone(), UInt16())
        Dim fn As String = Path.Combine(Path.GetTempPath(), "cfgcore.hgm")
        ' FreeFile supplies the file number that SaveHgm writes through.
        Main.SaveHgm(FreeFile(), fn)
        Dim lines() As String = File.ReadAllLines(fn)
        ' Line n + 2 holds index n. 65535 at index 80 stays unsigned, 65535 at index 200 becomes
        ' -1, and 32768 at index 300 is written as 32768.
        Assert.EndsWith("=65535", lines(82))
        Assert.EndsWith("=-1", lines(202))
        Assert.EndsWith("=32768", lines(302))
        Array.Clear(IndataConfig, 0, IndataConfig.Length)
        ' Clearing IndataConfig and switching ControlType makes the load prove that it restores
        ' both.
        ControlType = ConType.HGM8150
        Assert.True(Main.LoadHgm(fn))
        Assert.Equal(ConType.HGM8130, ControlType)
        Assert.Equal(saved, IndataConfig)
        ' Even with a Ver line, a file naming model HGM9999 is refused and IndataConfig keeps the
        ' loaded values.
        File.WriteAllText(fn, "Ver=1" & vbCrLf & "控制器型号=HGM9999" & vbCrLf & "x=1" & vbCrLf)
        Assert.False(Main.LoadHgm(fn))
        Assert.Equal(saved, IndataConfig)
    End Sub
End Class
