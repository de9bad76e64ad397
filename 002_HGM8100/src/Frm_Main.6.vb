Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    '程序启动
    Private Sub Frm_Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ReadInitValue()
        Work()
        ConfigS.Comb_COM.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames)
        ConfigS.Comb_COM.SelectedItem = InitValue(2)   '端口
        Dim MyM As New Monitor
        MyM.Dock = DockStyle.Fill
        TabPage2.Controls.Add(MyM)
        Obj_Calibrate = New Calibrate
        Obj_Calibrate.Dock = DockStyle.Fill
        TabPage19.Controls.Add(Obj_Calibrate)
        GetDisplayModule()
        SetWatchEngineDisLoad()
        SetWatchElectricDisLoad()
        Change_Interface(ControlType)
        select_MenuItem(ControlType)
        TmrMain.Enabled = True
        TmrPCTime.Enabled = True
    End Sub

    Friend Sub select_MenuItem(ByVal num As ConType)

    End Sub
End Class
