Imports NPOI.HSSF.UserModel

' 配置导出到Excel打印模板（J14）：经程序自己的ToolStripButton18_Click；保存对话框与随后的提示框由计时器代按
Public Class ExportTests

    <Fact>
    Public Sub ExportWritesTheHGM8110ConfigurationIntoTheChosenFile()
        ' The Init.ini selects HGM8110A, so the export applies that model's row deletions, which
        ' are checked at the end.
        PrepareStartupPath("模块=HGM8110A" & vbCrLf & "语言=0" & vbCrLf & "端口=/dev/ttyUSB17" & vbCrLf)
        ReadInitValue()
        Work()
        Change_Input_Output_String()             ' 程序启动时Change_Interface按型号选的输入输出名称表
        ' The template is copied beside the startup path on every run, overwriting any older copy.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Config_Print_Mod.xls"), Path.Combine(Application.StartupPath, "Config_Print_Mod.xls"), True)
        ' A folder named after the process id keeps concurrent runs apart.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "export" & Process.GetCurrentProcess.Id)
        ' Removing the old output means the file opened below can only come from this export.
        File.Delete(Path.Combine(dir, "Print_File", "Config_Print.xls"))
        Directory.CreateDirectory(Path.Combine(dir, "Print_File"))
        Dim cwd As String = Directory.GetCurrentDirectory
        Directory.SetCurrentDirectory(dir)       ' 对话框的起始目录为 当前目录\Print_File
        Dim frm As New Frm_Main
        Dim dialogs As Integer = 0, ticks As Integer = 0
        Dim tmr As New Timer With {.Interval = 300}
        AddHandler tmr.Tick, Sub()
                                 ticks += 1
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToArray
                                     dialogs += 1
                                     ' Modal forms get their accept button clicked while ticks <
                                     ' 30, which is under about 9 s at 300 ms; after that, or
                                     ' without an accept button, they are closed so the test
                                     ' cannot hang.
                                     If f.AcceptButton IsNot Nothing And ticks < 30 Then f.AcceptButton.PerformClick() Else f.Close()
                                 Next
                             End Sub
        tmr.Start()
        Try
            Raise(frm.ToolStripButton18, "OnClick", EventArgs.Empty)
        Finally
            tmr.Stop()
            ' Restored in Finally so that a failed export does not leave later tests working in
            ' the temp folder.
            Directory.SetCurrentDirectory(cwd)
        End Try
        ' 保存对话框，然后是程序自己的出错提示：这里没有打开.xls的程序，Process.Start失败
        Assert.Equal(2, dialogs)
        Using fs As FileStream = File.OpenRead(Path.Combine(dir, "Print_File", "Config_Print.xls"))
            Dim sheet = New HSSFWorkbook(fs).GetSheetAt(0)
            ' HGM8110删去A3:E17（15行）等：第3行的市电标题已删，发动机类型（原B28）与发电额定电压（原B51）上移15行
            Assert.Null(sheet.GetRow(2).GetCell(0))
            ' Rows are zero-based: GetRow(12) is sheet row 13, the former row 28 moved up 15, and
            ' GetRow(35) is row 36, the former row 51.
            Assert.Equal("00 普通机组", sheet.GetRow(12).GetCell(1).StringCellValue)
            Assert.Equal(230.0, sheet.GetRow(35).GetCell(1).NumericCellValue)
        End Using
    End Sub
End Class
