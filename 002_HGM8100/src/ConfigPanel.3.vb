Imports Microsoft.Office.Interop

Partial Public Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' 把IndataConfig装入面板（读配置后、打开配置文件后、面板建立时）。装入时LoadReady为False的
    ''' 部分不回写；其后LoadReady为True，输出口装完才置LoadOutput，输入口装完才置LoadInput。
    ''' </summary>
    Friend Sub ReadValueAll()
        Dim InText() As TextBox = {TextBox24, TextBox25, TextBox26}
        Dim GenBar() As TrackBar = {TrackBar69, TrackBar70, TrackBar71, TrackBar72, TrackBar73, TrackBar74, TrackBar75, TrackBar76, TrackBar77, TrackBar78, TrackBar79, TrackBar80, TrackBar81, TrackBar82, TrackBar83}
        Dim GenIdx() As UInt16 = {98, 99, 111, 112, 113, 101, 102, 115, 116, 117, 104, 105, 119, 120, 121}
        Dim i As Integer
        LoadReady = False : LoadOutput = False : LoadInput = False
        ReadValueEngine()
        ReadValueModuleConfig()
        ReadValueStart()
        ReadValueTemp()
        LoadReady = True
        ReadValueLoad()
        '发电机组滑块：处理程序随之刷新数字框与标签
        For i = 0 To GenBar.Length - 1
            CompareSetValue(GenBar(i), IndataConfig(GenIdx(i)), GenIdx(i))
        Next
        '时间段、组合输出取当前页的序号
        Label620.Text = TabControl14.SelectedIndex + 1
        Label599.Text = TabControl15.SelectedIndex + 1
        ReadValueOutputTime(Val(Label620.Text))
        ReadValueOutputCombin(Val(Label599.Text))
        ReadValueOutput()
        LoadOutput = True
        For i = 0 To 2
            ReadValue(InText(i), TabControl12.SelectedIndex * 3 + i + 1)
        Next
        LoadInput = True
    End Sub

    Private Sub ConfigPanel_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ReadValueAll()
    End Sub
End Class
