Imports Microsoft.Office.Interop

Partial Public Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' 把IndataConfig装入面板（读配置后、打开配置文件后、面板建立时）。装入时LoadReady为False的
    ''' 部分不回写；其后LoadReady为True，输出口装完才置LoadOutput，输入口装完才置LoadInput。
    ''' </summary>
    Friend Sub ReadValueAll()
        ' Fills every editing control of the panel from the IndataConfig word array in a fixed
        ' order. Section readers run first, some while LoadReady is False. Table rows then set
        ' each control from its stored index and call that control's own handler with the control
        ' as sender, so linked number boxes, labels and panels update even when the value is
        ' unchanged. One Try covers the table loads, while the tab-page refreshes and the output
        ' and input loads after it run regardless. LoadOutput and LoadInput are raised only once
        ' their own loads are done.
        Dim ActCheck() As CheckBox = {CheckBox23, CheckBox25, CheckBox27, CheckBox29}
        Dim ActBox() As ComboBox = {ComboBox78, ComboBox79, ComboBox80, ComboBox81}
        Dim ActIdx() As Integer = {106, 110, 114, 118}
        Dim i As Integer
        ' Clearing all three flags together keeps a reload from leaving the previous load's flags
        ' True while the sections are rewritten.
        LoadReady = False : LoadOutput = False : LoadInput = False
        ReadValueEngine()
        ReadValueModuleConfig()
        ReadValueStart()
        ReadValueTemp()
        ' The four readers above run with LoadReady False; ReadValueLoad and everything after it
        ' run with LoadReady True.
        LoadReady = True
        ReadValueLoad()
        ' 其余编辑控件按表装入，再调其处理程序：值未变时数字框、标签与所启用的面板也随之。各组处理程序在前，
        ' 其后为控件与索引；先前在 LoadReady 为 False 时装入的滑块也在此，其数字框随之
        Dim Groups()() As Object = { _
            New Object() {New EventHandler(AddressOf TBMultiEngine_Scroll), TrackBar32, 42, TrackBar33, 43, TrackBar34, 75, TrackBar35, 76, TrackBar36, 77}, _
            New Object() {New EventHandler(AddressOf TBMultiEngineOverSpeed_Scroll), TrackBar37, 47, TrackBar38, 48, TrackBar39, 53, TrackBar47, 54, TrackBar48, 55}, _
            New Object() {New EventHandler(AddressOf TBMultiEngineBat_Scroll), TrackBar40, 60, TrackBar41, 62, TrackBar42, 63, TrackBar43, 64, TrackBar44, 66, TrackBar45, 67, TrackBar46, 68}, _
            New Object() {New EventHandler(AddressOf TBMultiEngineLowSpeed_Scroll), TrackBar49, 50, TrackBar50, 51, TrackBar51, 57, TrackBar52, 58, TrackBar53, 59}, _
            New Object() {New EventHandler(AddressOf TBMultiGenLLowVolt_Scroll), TrackBar69, 98, TrackBar70, 99, TrackBar71, 111, TrackBar72, 112, TrackBar73, 113}, _
            New Object() {New EventHandler(AddressOf TBMultiGenLOverFreq_Scroll), TrackBar74, 101, TrackBar75, 102, TrackBar76, 115, TrackBar77, 116, TrackBar78, 117}, _
            New Object() {New EventHandler(AddressOf TBMultiGenLowFreq_Scroll), TrackBar79, 104, TrackBar80, 105, TrackBar81, 119, TrackBar82, 120, TrackBar83, 121}, _
            New Object() {New EventHandler(AddressOf TBMultiLoadPower_Scroll), TrackBar89, 134, TrackBar90, 135, TrackBar91, 136, TrackBar92, 139, TrackBar93, 140, TrackBar94, 141}, _
            New Object() {New EventHandler(AddressOf TBMultiSwitch_Scroll), TrackBar95, 158, TrackBar96, 159, TrackBar97, 160, TrackBar98, 161}, _
            New Object() {New EventHandler(AddressOf TrackBar153_Scroll), TrackBar153, 166}, New Object() {New EventHandler(AddressOf TrackBar154_Scroll), TrackBar154, 183}, _
            New Object() {New EventHandler(AddressOf TrackBar155_Scroll), TrackBar155, 193}, New Object() {New EventHandler(AddressOf TrackBar156_Scroll), TrackBar156, 185}, _
            New Object() {New EventHandler(AddressOf CheckBox21_CheckedChanged), CheckBox19, 122, CheckBox20, 123, CheckBox21, 91}, _
            New Object() {New EventHandler(AddressOf CheckBoxGenMulti_Click), CheckBox22, 94, CheckBox24, 97, CheckBox26, 100, CheckBox28, 103}, _
            New Object() {New EventHandler(AddressOf CheckBoxLoadMulti_Click), CheckBox31, 133, CheckBox32, 138}, _
            New Object() {New EventHandler(AddressOf CheckBoxATSMMutli_CheckedChanged), CheckBox33, 163, CheckBox34, 162}, _
            New Object() {New EventHandler(AddressOf CheckBox145_CheckedChanged), CheckBox145, 187}, New Object() {New EventHandler(AddressOf CheckBox146_CheckedChanged), CheckBox146, 184}, _
            New Object() {New EventHandler(AddressOf NUDMultiValue_ValueChanged), NumericUpDown110, 721, NumericUpDown1, 714, HScrollBar13, 719, HScrollBar14, 720, HScrollBar2, 674, HScrollBar3, 675}, _
            New Object() {New EventHandler(AddressOf ComboBox4_SelectedIndexChanged), ComboBox4, 85}, New Object() {New EventHandler(AddressOf ComboBox8_SelectedIndexChanged), ComboBox8, 137}, _
            New Object() {New EventHandler(AddressOf ComboBox9_SelectedIndexChanged), ComboBox9, 142}, New Object() {New EventHandler(AddressOf ComboBox124_SelectedIndexChanged), ComboBox124, 191}, _
            New Object() {New EventHandler(AddressOf ComboBox125_SelectedIndexChanged), ComboBox125, 192}, New Object() {New EventHandler(AddressOf ComboBox126_SelectedIndexChanged), ComboBox126, 186}}
        Try
            ' Slider rows take their config index from column 3 through SensorSlot and pass the
            ' slider as sender to the shared TBMultiCommon_Scroll. Check rows use column 2 and
            ' combo rows column 1. Combo rows only set SelectedIndex and call no handler.
            For Each Row() As Object In SliderRows()
                CompareSetValue(Row(0), IndataConfig(SensorSlot(Row(3))), SensorSlot(Row(3)))
                TBMultiCommon_Scroll(Row(0), EventArgs.Empty)
            Next
            For Each Row() As Object In CheckRows()
                CompareSetValue(Row(0), IndataConfig(SensorSlot(Row(2))), SensorSlot(Row(2)))
                CheckBoxMulti_CheckedChanged(Row(0), EventArgs.Empty)
            Next
            For Each Row() As Object In ComboRows()
                CType(Row(0), ComboBox).SelectedIndex = IndataConfig(SensorSlot(Row(1)))
            Next
            For Each Row() As Object In Groups
                ' Pairs start at column 1, with the control at k and its index at k+1. For the
                ' CheckBox21 group: k=1 loads CheckBox19 from 122, k=3 loads CheckBox20 from 123,
                ' and k=5 loads CheckBox21 from 91.
                For k As Integer = 1 To Row.Length - 1 Step 2
                    ' TypeName gives the runtime class name, so dispatch follows the real control
                    ' type. TrackBars and CheckBoxes fall to Case Else. The members are reached
                    ' through Object by late binding.
                    Select Case TypeName(Row(k))
                        Case "ComboBox"
                            Row(k).SelectedIndex = IndataConfig(Row(k + 1))
                        Case "NumericUpDown", "HScrollBar"
                            Row(k).Value = IndataConfig(Row(k + 1))
                        Case Else
                            CompareSetValue(Row(k), IndataConfig(Row(k + 1)), Row(k + 1))
                    End Select
                    ' Called once per pair, after that pair's control is set, with that control as
                    ' sender.
                    CType(Row(0), EventHandler)(Row(k), EventArgs.Empty)
                Next
            Next
            ' 动作选框：字为 0 不勾选，为 n 时勾选并选下拉框第 n 项；ComboBox5 存所示的数
            For i = 0 To 3
                ' A word of 3 selects item 2 and checks the box. A word of 0 or below leaves the
                ' combo's earlier selection and unchecks the box.
                If IndataConfig(ActIdx(i)) > 0 Then ActBox(i).SelectedIndex = IndataConfig(ActIdx(i)) - 1
                ActCheck(i).Checked = IndataConfig(ActIdx(i)) > 0
                CheckBoxGenMulti_Click(ActCheck(i), EventArgs.Empty)
            Next
            ' The stored number is converted to text, so the combo shows it even if it is not one
            ' of its items.
            ComboBox5.Text = IndataConfig(86)
            ' 开机、停机锁定：周期类型重建日期列表，再按所存的日（每月，1 号为第 0 项）或星期（每周）选定
            For Each Row() As Object In {New Object() {ComboBox118, ComboBox119, 178, New EventHandler(AddressOf ComboBox118_SelectedIndexChanged)}, New Object() {ComboBox122, ComboBox123, 188, New EventHandler(AddressOf ComboBox122_SelectedIndexChanged)}}
                ' Day and Week come from the two words after the type word. For ComboBox118 these
                ' are 178 (type), 179 (day) and 180 (week), so a stored day of 15 gives index 14.
                ' They are read before the type handler rebuilds the date list. Types other than 0
                ' and 1 leave the rebuilt list unselected.
                Dim Day As Integer = IndataConfig(Row(2) + 1) - 1, Week As Integer = IndataConfig(Row(2) + 2)
                Row(0).SelectedIndex = IndataConfig(Row(2))
                CType(Row(3), EventHandler)(Row(0), EventArgs.Empty)
                If Row(0).SelectedIndex = 0 Then Row(1).SelectedIndex = Day
                If Row(0).SelectedIndex = 1 Then Row(1).SelectedIndex = Week
            Next
        Catch ex As Exception
            ' For example, a stored index beyond a list's items makes SelectedIndex throw. The
            ' rest of the Try block is skipped, but the code after End Try still runs.
            MsgBox(Info(ParaSet.info_Text.读取配置数据错误), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        End Try
        ' 可编程传感器（含名称）、额定配置与输入口取当前页
        TabControl1_SelectedIndexChanged(TabControl1, EventArgs.Empty)
        TabControl16_Click(TabControl16, EventArgs.Empty)
        '时间段、组合输出取当前页的序号
        Label620.Text = TabControl14.SelectedIndex + 1
        Label599.Text = TabControl15.SelectedIndex + 1
        ReadValueOutputTime(Val(Label620.Text))
        ReadValueOutputCombin(Val(Label599.Text))
        ReadValueOutput()
        ' Set only after the time, combination and output readers have finished.
        LoadOutput = True
        TabControl12_SelectedIndexChanged(TabControl12, EventArgs.Empty)
        ' Set only after the TabControl12 handler has loaded the input page.
        LoadInput = True
    End Sub

    ''' <summary>
    ''' The full load runs each time the UserControl raises Load.
    ''' </summary>
    Private Sub ConfigPanel_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ReadValueAll()
    End Sub
End Class
