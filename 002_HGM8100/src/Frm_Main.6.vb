Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    '程序启动
    Private Sub Frm_Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' ReadInitValue must run first, because the port and language steps below read
        ' InitValue(2) and InitValue(1).
        ReadInitValue()
        Work()
        ConfigS.Comb_COM.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames)
        ' Selecting a port that is in the list raises SoftConfig's SelectedIndexChanged, which
        ' clears Com_Err and sets WorkNum to 0.
        If BAutoCom = 1 Then ConfigS.Comb_COM.SelectedItem = InitValue(2)   '端口：勾选了自动连接串口才连上次的口
        Dim MyM As New Monitor
        MyM.Dock = DockStyle.Fill
        TabPage2.Controls.Add(MyM)
        ' The page is kept in Obj_Calibrate as well as being hosted on TabPage19.
        Obj_Calibrate = New Calibrate
        Obj_Calibrate.Dock = DockStyle.Fill
        TabPage19.Controls.Add(Obj_Calibrate)
        GetDisplayModule()
        SetWatchEngineDisLoad()
        SetWatchElectricDisLoad()
        ' The language switch comes after every page is added, so their resources are reapplied
        ' too.
        If Val(InitValue(1)) = 1 Then 中文ToolStripMenuItem_Click(EnglishToolStripMenuItem, e)  '语言
        Change_Interface(ControlType)
        select_MenuItem(ControlType)
        Button6.Visible = False     '配置工具栏按钮只在第5页显示（TabControl1_Click）
        ' The timers start last, once all pages exist.
        TmrMain.Enabled = True
        TmrPCTime.Enabled = True
    End Sub

    '型号菜单项，次序同 ConType（HGM8150, HGM8130, HGM8110A, HGM8120A, HGM8110B, HGM8120B）
    Private Function ModelItems() As ToolStripMenuItem()
        ' The order must match the ConType numbering, because an index into this array is used as
        ' the ConType.
        Return New ToolStripMenuItem() {HGM8150ToolStripMenuItem, HGM8130ToolStripMenuItem, HGM8110ToolStripMenuItem, HGM8120ToolStripMenuItem, HGM8110BToolStripMenuItem, HGM8120BToolStripMenuItem}
    End Function

    '勾选当前型号的菜单项；-1 表示当前的 ControlType
    Friend Sub select_MenuItem(ByVal num As ConType)
        ' -1 means keep the current ControlType.
        If num = -1 Then num = ControlType
        Dim items() As ToolStripMenuItem = ModelItems()
        For i As Integer = 0 To items.Length - 1
            ' Only the item whose index equals num stays checked. For example, HGM8110A (index 2)
            ' checks HGM8110ToolStripMenuItem.
            items(i).Checked = (i = num)
        Next
        ' A series parent is checked when either its A model or its B model is chosen.
        HGM8100ToolStripMenuItem.Checked = (num = ConType.HGM8110A Or num = ConType.HGM8120A)
        HGM8100BToolStripMenuItem.Checked = (num = ConType.HGM8110B Or num = ConType.HGM8120B)
    End Sub

    '右键菜单：选择控制器型号，载入该型号的默认配置（同 Work）
    Private Sub HGM8150ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HGM8150ToolStripMenuItem.Click, HGM8130ToolStripMenuItem.Click, HGM8110ToolStripMenuItem.Click, HGM8120ToolStripMenuItem.Click, HGM8110BToolStripMenuItem.Click, HGM8120BToolStripMenuItem.Click
        ' IndexOf depends on the ModelItems order; sender is the clicked menu item.
        ControlType = Array.IndexOf(ModelItems(), sender)
        InitValue(0) = GetConName(ControlType)
        ' The defaults are rebuilt, then copied into both IndataConfig and ModConfig so the edited
        ' copy and the module copy start equal.
        IndataConfig_Init()
        InitList()
        InitConfig.CopyTo(IndataConfig, 0)
        InitConfig.CopyTo(ModConfig, 0)
        ' This copies 87 words: InitConfig(672)..(758) go into JZCSData(0)..(86).
        For i As Integer = 672 To 758
            JZCSData(i - 672) = InitConfig(i)
        Next
        ' The form is disabled to block input while the interface is rebuilt.
        Me.Enabled = False
        Change_Interface(ControlType)
        select_MenuItem(ControlType)
        Me.Enabled = True
    End Sub

    '右键菜单：语言，InitValue(1) = 1 为英文（退出时存入 Init.ini）
    Private Sub 中文ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 中文ToolStripMenuItem.Click, EnglishToolStripMenuItem.Click
        If sender Is EnglishToolStripMenuItem Then
            InitValue(1) = "1"
            changeLanguage("en", Me)
        Else
            InitValue(1) = "0"
            changeLanguage("zh-CN", Me)
        End If
        ' Exactly one language item ends up checked.
        EnglishToolStripMenuItem.Checked = (sender Is EnglishToolStripMenuItem)
        中文ToolStripMenuItem.Checked = Not EnglishToolStripMenuItem.Checked
        '资源重新套用后，按当前型号再调整界面
        Change_Interface(ControlType)
    End Sub

    '右键菜单：PC 串口停止位，下次打开串口时生效（OpenCom）
    Private Sub Stop1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stop1.Click, Stop2.Click
        ' Both menu items share this handler. The clicked one becomes checked and sets Stop_bit to
        ' 1 or 2.
        Stop1.Checked = (sender Is Stop1)
        Stop2.Checked = (sender Is Stop2)
        If Stop1.Checked Then
            Stop_bit = 1
        Else
            Stop_bit = 2
        End If
    End Sub

    '右键菜单：窗口大小
    Private Sub Max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Max.Click, Moderate.Click
        ' Max and Moderate share this handler, and only the clicked one stays checked.
        Max.Checked = (sender Is Max)
        Moderate.Checked = (sender Is Moderate)
        If Max.Checked Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub Min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Min.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    '右键菜单：版本，转到“关于”页（程序版本）
    Private Sub Mode_Version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mode_Version.Click
        TabControl1.SelectedIndex = 8
    End Sub

    '右键菜单：退出，经 Frm_Main_FormClosing 询问并保存
    Private Sub Exit_soft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exit_soft.Click
        Me.Close()
    End Sub

    '点工具栏时，先让 ConfigPanel 中正在编辑的文本框失去焦点，使其内容生效（同 ToolStripButton17）
    Private Sub ToolStrip1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip1.Click
        ' Nothing happens before configP is created.
        If configP IsNot Nothing AndAlso configP.txtSetfocus = True Then configP.ComboBox16.Focus()
    End Sub

    '鼠标离开工具栏或点收起按钮，收起工具栏
    Private Sub ToolStrip1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip1.MouseLeave, ToolStripButton19.Click
        ToolStrip1.Visible = False
    End Sub

    '模块通信地址
    Private Sub ComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.TextChanged
        Dim Addr As Byte
        ' TryParse accepts only 0–255. Inputs such as "256", "" or "a" leave ModAddr unchanged.
        If Byte.TryParse(ComboBox2.Text, Addr) Then ModAddr = Addr
    End Sub
End Class
