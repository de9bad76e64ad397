''' <summary>
''' 操作密码对话框。按输入的密码设置 OperatePower（MainWork 的 case 5、7、9、10 据此放行）：
''' 工程师 OperatePW(1,0) 给 1，各处都能写；技术员1 OperatePW(0,0) 给 2，能写配置、清记录，
''' 不能写参数和 F1/F2；技术员2 OperatePW(0,1) 给 3，能写参数、F1/F2、清记录，不能写配置。
''' 空的、不符的密码或取消不改变 OperatePower；对话框只在当前权限不够时打开，所以仍然无权写入。
''' 没有设的密码（空）谁也对不上。
''' </summary>
Public Class InPW

    Friend Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text <> "" Then
            If TextBox1.Text = Define.OperatePW(1, 0) Then
                Define.OperatePower = 1
            ElseIf TextBox1.Text = Define.OperatePW(0, 0) Then
                Define.OperatePower = 2
            ElseIf TextBox1.Text = Define.OperatePW(0, 1) Then
                Define.OperatePower = 3
            End If
        End If
        TextBox1.Text = ""
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = ""
    End Sub
End Class
