''' <summary>
''' 公司校准页（TabPage19）。表格列出轮询读到的校准字9001～9056（JZSJData(1～56)），选中一个字、
''' 调整数值后由MainWork第5步（WriteJZData/JZDataBuf，先要密码）写回它的寄存器。
''' </summary>
Public Class Calibrate

    ''' <summary>
    ''' Rows are added in order, so row r (0-based) shows address CompanyJZAddr + r + 1 and later
    ''' holds JZSJData(r + 1). The selection and write handlers both rely on this mapping.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        For i As Integer = 1 To 56
            DataGridView1.Rows.Add(CompanyJZAddr + i, "")
        Next
    End Sub

    Private Sub Calibrate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub

    '显示最近一次读到的校准字
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Until a poll has filled JZSJData, the value column stays empty.
        If JZSJData Is Nothing Then Exit Sub
        For i As Integer = 1 To 56
            DataGridView1.Rows(i - 1).Cells(1).Value = JZSJData(i)
        Next
    End Sub

    '选中一个校准字时，数值框取它的当前值
    Private Sub DataGridView1_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.CurrentCellChanged
        If JZSJData Is Nothing OrElse DataGridView1.CurrentCell Is Nothing Then Exit Sub
        ' Row 4 selects JZSJData(5). A stored value outside NumericUpDown1's Minimum–Maximum makes
        ' this assignment throw.
        NumericUpDown1.Value = JZSJData(DataGridView1.CurrentCell.RowIndex + 1)
    End Sub

    '写入选中的校准字：和水平滚动条一样只写一个字，交给MainWork第5步
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComData_Err Or Com_Err Then
            '枚举项“通讯正常”对应的文字是“通讯正常后才能校准数据！”
            MsgBox(Info(ParaSet.info_Text.通讯正常), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
            Exit Sub
        End If
        If DataGridView1.CurrentCell Is Nothing Then Exit Sub
        ' The buffer has one element, so only the selected word is written.
        ReDim JZDataBuf(0)
        JZDataBuf(0) = NumericUpDown1.Value
        ComCmd.WriteJZData = CompanyJZAddr + DataGridView1.CurrentCell.RowIndex + 1
        ComCmd.WJZData = True
        ' This only queues the write through WJZData and WorkNum; nothing is sent from here. Row
        ' 4, for example, targets CompanyJZAddr + 5.
        WorkNum = 4
    End Sub
End Class
