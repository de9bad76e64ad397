''' <summary>
''' 写配置前的确认：确定置IfWriteConfig为True，取消或关闭为False。
''' </summary>
Public Class FrmWarning

    Private Sub FrmWarning_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is reset on every load, so closing by the title bar leaves it False.
        IfWriteConfig = False
        Me.Text = Info(ParaSet.info_Text.警告)
        Label1.Text = Info(ParaSet.info_Text.确认将配置写入模块_非专业人员请勿操作)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only this button makes it True.
        IfWriteConfig = True
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        IfWriteConfig = False
        Me.Close()
    End Sub
End Class
