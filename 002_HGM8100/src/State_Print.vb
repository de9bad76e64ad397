' A form that, on load, shows the owner main form's DataGridView3 data in a read-only grid filling
' the form, and on closing ends every running process whose name contains "EXCEL".
Partial Public Class State_Print
    Inherits Form


    '退出时释放资源
    Private Sub State_Print_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Every process on the machine is checked, not only ones this form started.
        Dim ps() As Process = Process.GetProcesses
        For Each p As Process In ps
            Try
                If p.ProcessName.Contains("EXCEL") Then
                    p.Kill()
                End If
            Catch ex As Exception
                ' A failure on one process only shows its message, and the loop goes on to the
                ' next process.
                MsgBox(ex.Message)
            End Try
        Next
    End Sub

    Private Sub State_Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 显示主窗体记录表中的记录（打印文件State_Print.xls已按同样内容写好）
        Dim grid As New DataGridView
        grid.Dock = DockStyle.Fill
        grid.ReadOnly = True
        grid.AllowUserToAddRows = False
        ' Owner must be a Frm_Main, or this cast throws.
        grid.DataSource = CType(Owner, Frm_Main).DataGridView3.DataSource
        Me.Controls.Add(grid)
    End Sub


End Class
