Imports NPOI.HSSF.UserModel

' 第3页状态记录（J29–J32）：经程序自己的按钮处理与add_State_Record/DBSelect，数据库为测试自己新建的DataReport.db
Public Class StateRecordTests

    ' 启动目录放好建表文件与打印模板，删去旧数据库，得到未显示的主窗体
    Private Shared Function NewForm(Optional ByVal ctl As StandInController = Nothing) As Frm_Main
        ' Without a controller, startup comes from the Init.ini alone and Button14 records
        ' whatever the globals hold; with one, Connect fills those globals from the controller.
        If ctl Is Nothing Then
            PrepareStartupPath("模块=HGM8150" & vbCrLf & "语言=0" & vbCrLf & "端口=/dev/ttyUSB17" & vbCrLf)
            ReadInitValue()
            Work()
        Else
            Connect(ctl)
        End If
        For Each name As String In {"DataReport.sql", "State_Print_Mod.xls"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name), Path.Combine(Application.StartupPath, name), True)
        Next
        ' Deleting the database makes each test start from an empty DataReport.db.
        File.Delete(Path.Combine(Application.StartupPath, "DataReport.db"))
        ' A new form rather than the default instance, so each test gets its own grid and timers.
        Return New Frm_Main
    End Function

    Private Shared Function Shown(ByVal frm As Frm_Main) As DataTable
        Return frm.DataGridView3.DataSource
    End Function

    <Fact>
    Public Sub AddStoresTheControllerReadingsAndState()
        Using ctl As New StandInController("HGM8150")
            Dim frm As Frm_Main = NewForm(ctl)
            Raise(frm.Button14, "OnClick", EventArgs.Empty)
            BitData(0) = BitData(0) Or &H6        ' 公共停机报警与公共警告报警同时在：记重者
            Raise(frm.Button14, "OnClick", EventArgs.Empty)
            Dim rows As DataRowCollection = Shown(frm).Rows
            Assert.Equal(2, rows.Count)
            ' The number column comes back as a Long, hence 1L.
            Assert.Equal(1L, rows(0)("机组编号"))
            Assert.Equal("机组正常", rows(0)("运行状态"))
            ' 398 and 50 are the controller readings that MonitorTests sees as 398V and 50.00Hz.
            Assert.Equal(398.0, rows(0)("发电Uab"))
            Assert.Equal(50.0, rows(0)("发电频率"))
            ' The date is stored as two-digit year, month and day, followed by the time.
            Assert.Matches("^\d\d-\d\d-\d\d \d\d:\d\d:\d\d$", CStr(rows(0)("数据日期")))
            Assert.Equal("停机报警", rows(1)("运行状态"))
        End Using
    End Sub

    <Fact>
    Public Sub QueriesByStateNumberAndDateShowTheMatchingRows()
        Dim frm As Frm_Main = NewForm()
        Raise(frm.Button14, "OnClick", EventArgs.Empty)
        ' Only the warning bit is set, so the second record is a warning.
        BitData(0) = &H4                          ' 公共警告报警
        Raise(frm.Button14, "OnClick", EventArgs.Empty)
        frm.ComboBox127.SelectedIndex = 2         ' 机组状态：列出六种状态
        Assert.Equal(6, frm.ComboBox128.Items.Count)
        frm.ComboBox128.SelectedIndex = 1
        Raise(frm.Button12, "OnClick", EventArgs.Empty)
        ' State index 1 selects the warning row alone.
        Assert.Equal(1, Shown(frm).Rows.Count)
        Assert.Equal("警告报警", Shown(frm).Rows(0)("运行状态"))
        frm.ComboBox127.SelectedIndex = 0         ' 记录编号：无此号
        frm.ComboBox128.Text = "99"
        Raise(frm.Button12, "OnClick", EventArgs.Empty)
        Assert.Equal(0, Shown(frm).Rows.Count)
        frm.ComboBox127.SelectedIndex = 3         ' 记录时间
        frm.DateTimePicker2.Value = Now.AddHours(-1)
        ' A two-hour window around now catches both records.
        frm.DateTimePicker3.Value = Now.AddHours(1)
        Raise(frm.Button12, "OnClick", EventArgs.Empty)
        Assert.Equal(2, Shown(frm).Rows.Count)
    End Sub

    ''' <summary>
    ''' Sleeps in 20 ms slices while DoEvents lets the form's timer fire, then Button13 reloads the
    ''' grid and the row count is returned.
    ''' </summary>
    Private Shared Function RecordsAfter(ByVal frm As Frm_Main, ByVal ms As Integer) As Integer
        Dim t As Date = Now.AddMilliseconds(ms)
        Do While Now < t
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Raise(frm.Button13, "OnClick", EventArgs.Empty)
        Return Shown(frm).Rows.Count
    End Function

    <Fact>
    Public Sub PeriodicRecordingAddsRowsOnlyWhileChecked()
        Dim frm As Frm_Main = NewForm()
        ' Keeps the picker's date and sets its time of day to 00:00:01; the 2 to 3 rows expected
        ' within 2.6 s match one record per second.
        frm.DateTimePicker1.Value = frm.DateTimePicker1.Value.Date.AddSeconds(1)
        frm.CheckBox153.Checked = True
        Dim n As Integer = RecordsAfter(frm, 2600)
        Assert.InRange(n, 2, 3)
        frm.CheckBox153.Checked = False
        ' Once the box is unchecked, no rows are added during 1.5 s.
        Assert.Equal(n, RecordsAfter(frm, 1500))
    End Sub

    <Fact>
    Public Sub PrintWritesTheShownRowsAndOpensStatePrint()
        Dim frm As Frm_Main = NewForm()
        Raise(frm.Button14, "OnClick", EventArgs.Empty)
        ' Printing writes the shown rows to State_Print.xls and opens exactly one State_Print
        ' form.
        Raise(frm.Button18, "OnClick", EventArgs.Empty)
        Dim prn As State_Print = Application.OpenForms.OfType(Of State_Print).Single
        Try
            Dim grid As DataGridView = prn.Controls.OfType(Of DataGridView).Single
            Assert.Equal(1, CType(grid.DataSource, DataTable).Rows.Count)
            Using fs As FileStream = File.OpenRead(Path.Combine(Application.StartupPath, "State_Print.xls"))
                Dim sheet = New HSSFWorkbook(fs).GetSheetAt(0)
                Assert.Equal("运行状态", sheet.GetRow(0).GetCell(2).StringCellValue)
                Assert.Equal("机组正常", sheet.GetRow(1).GetCell(2).StringCellValue)
                ' Row 0 is the header and row 1 the single record, so no row 2 exists.
                Assert.Null(sheet.GetRow(2))
            End Using
        Finally
            ' Closed in Finally so that the open form cannot carry over into later tests.
            prn.Close()
        End Try
    End Sub
End Class
