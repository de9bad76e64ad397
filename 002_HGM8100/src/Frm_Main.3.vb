' Frm_Main's polling loop, tab switching, panel layout and a local SQLite log of unit states.
' TmrMain_Tick creates the Monitor2, ELEMonitor and ConfigPanel pages if they are missing. Once
' TabControl1_Click has set Timer_Frm, or a config read or write is pending, each tick polls
' through HGM_Main and shows the result or placeholders through SubDispData. add_State_Record
' writes one row per call from manual or timed recording. Every database call opens its own
' connection through OpenStateDB, which creates DataReport.db from DataReport.sql when the file is
' absent. DBSelect fills DataGridView3, and Button18_Click copies that grid into Excel for
' printing.
Imports System.Type
Imports Microsoft.Office.Interop
Imports System.Data.SqlClient
Partial Public Class Frm_Main
   Inherits System.Windows.Forms.Form

   Public WithEvents Date_Label As System.Windows.Forms.Label
   Public WithEvents Time_Label As System.Windows.Forms.Label
   Public WithEvents Label10 As System.Windows.Forms.Label
   Public WithEvents Label14 As System.Windows.Forms.Label
   Public WithEvents _Run_Label_2 As System.Windows.Forms.Label
   Public WithEvents _Run_Label_1 As System.Windows.Forms.Label
   Public WithEvents _Run_Label_0 As System.Windows.Forms.Label

#Region "'定时调度"
   ''' <summary>
   ''' Creating the panels here means they exist even if their tabs are never opened.
   ''' Change_Interface runs only when elemon is created on this path. The early exits return with
   ''' the timer still running, so polling starts on a later tick once its conditions hold.
   ''' </summary>
   Private Sub TmrMain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrMain.Tick
      If configP Is Nothing Then
         configP = New ConfigPanel
         configP.Dock = DockStyle.Fill
         TabPage5.Controls.Add(configP)
      End If

      If monP2 Is Nothing Then
         monP2 = New Monitor2
         monP2.Dock = DockStyle.Fill
         TabPage12.Controls.Add(monP2)
      End If

      If elemon Is Nothing Then
         elemon = New ELEMonitor
         elemon.Dock = DockStyle.Fill
         TabPage13.Controls.Add(elemon)
         Change_Interface(ControlType)
      End If

      If Timer_Frm = False And ComCmd.RConfig = False And ComCmd.WConfig = False Then Exit Sub
      ' 未勾选自动连接串口时，在第7页选了端口才开始通讯
      If BAutoCom = 0 And ConfigS.Comb_COM.SelectedItem Is Nothing Then Exit Sub
      ' The timer is stopped around the poll, so the next interval is counted from the end of
      ' HGM_Main and its display work, not from its start.
      TmrMain.Stop()

      HGM_Main()


      If ComData_Err Or Com_Err Then
         Button1.Enabled = False
         Button3.Enabled = False
         ToolStripButton16.Enabled = False
         ToolStripButton17.Enabled = False
         PictureBox3.BackColor = Color.Red
         Label18.ForeColor = Color.Red
         Label18.Text = Info(ParaSet.info_Text.通讯失败)

         ' On a communication error, every reading label shows a placeholder instead of the last
         ' value received.
         Date_Label.Text = "XX-XX-XX"
         Time_Label.Text = "XX:XX:XX"
         _Run_Label_0.Text = "XX:XX:XX"
         _Run_Label_1.Text = "---"
         _Run_Label_2.Text = "---"
         Label10.Text = "---"
         Label14.Text = "---"

         SubDispData()
      Else   '----有通讯
         ' WorkNum picks the polling rate: 2 gives 500 ms, 0 gives 600 ms, and any other value
         ' gives 50 ms.
         If WorkNum = 2 Then
            TmrMain.Interval = 500
         ElseIf WorkNum = 0 Then
            TmrMain.Interval = 600
         Else
            TmrMain.Interval = 50
         End If

         PictureBox3.BackColor = Color.LawnGreen
         Label18.ForeColor = Color.LawnGreen
         Label18.Text = "通讯正常"
         Label131.Text = "-" & GetConName(Connect_ConType)

         Button1.Enabled = True
         Button3.Enabled = True
         ToolStripButton16.Enabled = True
         ToolStripButton17.Enabled = True

         ' Each "00-" pattern pads to two digits and appends the separator, so registers 5, 3 and
         ' 9 give "05-03-09".
         Date_Label.Text = Format$(RealTimeData(177), "00-") + Format$(RealTimeData(178), "00-") + Format$(RealTimeData(179), "00")
         Time_Label.Text = Format$(RealTimeData(181), "00:") + Format$(RealTimeData(182), "00:") + Format$(RealTimeData(183), "00")
         ' "######0:" lets the hour field grow past two digits, while minutes and seconds stay
         ' padded to two.
         _Run_Label_0.Text = Format$(RealTimeData(151), "######0:") + Format$(RealTimeData(152), "00:") + Format$(RealTimeData(153), "00")

         _Run_Label_1.Text = Format$(RealTimeData(154), "00")
         ' Two 16-bit registers form one 32-bit count in tenths. A high word of 1 and a low word
         ' of 100 give (65536+100)/10, shown as 6563.6kWh.
         _Run_Label_2.Text = Format$(Val(RealTimeData(156) * 65536 + RealTimeData(155)) / 10, "0.0") + "kWh"
         Label10.Text = Format$(Val(RealTimeData(158) * 65536 + RealTimeData(157)) / 10, "0.0") + "kvarh"
         Label14.Text = Format$(Val(RealTimeData(160) * 65536 + RealTimeData(159)) / 10, "0.0") + "kVAh"


         SubDispData()               '显示数据子程序
      End If
      TmrMain.Start()            '将定时器接通
   End Sub
   Private Sub TmrPCTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrPCTime.Tick
      LblPCTime.Text = Format$(Now.Hour, "00") + ":" + Format$(Now.Minute, "00") + ":" + Format$(Now.Second, "00")
      ' Shows the same run-time registers as _Run_Label_0, but "#####00:" pads the hours to at
      ' least two digits.
      Label3.Text = Format$(RealTimeData(151), "#####00:") + Format$(RealTimeData(152), "00:") + Format$(RealTimeData(153), "00")
   End Sub

   Private Sub SubDispData()    '显示数据子程序
      ' DispData receives "---" for every index while any communication error flag is set, so
      ' stale values are never shown. Monitor2 then redraws from DispData.
      For k As Integer = 0 To DataNum.总数 - 1
         If ComData_Err Or Com_Err Then
            DispData(k) = "---"
         Else
            DispData(k) = DispValue(k)
         End If
      Next
      If monP2 IsNot Nothing Then monP2.ShowData()
   End Sub

#End Region
   Private Sub GetDisplayModule()
      ' Reads the current screen mode into DisplayModuleWHBF: width, height, colour bit depth and
      ' refresh rate, in slots 0 to 3.
      ddSet = dxSet.DirectDrawCreate("")     '显示设置句柄

      '枚举所有显示设置
      DisModesEnum = ddSet.GetDisplayModesEnum(DxVBLib.CONST_DDEDMFLAGS.DDEDM_DEFAULT, dds2)

      '取得显示设置
      ddSet.GetDisplayMode(dds2)
      DisplayModuleWHBF(0) = dds2.lWidth
      DisplayModuleWHBF(1) = dds2.lHeight
      DisplayModuleWHBF(2) = dds2.ddpfPixelFormat.lRGBBitCount
      DisplayModuleWHBF(3) = dds2.lRefreshRate

   End Sub

#Region "'1=主  据"
   '-------监控-显示控制----------------
   Friend Sub SetWatchEngineDisLoad()
      ' Shows the first EngineWatchNum of the four WatchEngine controls and hides the rest, with
      ' Label19 to Label22 following their gauges.
      Dim i As Byte
      '------设置凸轮显示个数-----
      For i = 0 To 3
         If i <= EngineWatchNum - 1 Then
            WatchEngine(i).Visible = True
            Select Case i
               Case 0
                  Label19.Visible = True
               Case 1
                  Label20.Visible = True
               Case 2
                  Label21.Visible = True
               Case 3
                  Label22.Visible = True
            End Select

         Else
            WatchEngine(i).Visible = False
            Select Case i
               Case 0
                  Label19.Visible = False
               Case 1
                  Label20.Visible = False
               Case 2
                  Label21.Visible = False
               Case 3
                  Label22.Visible = False
            End Select

         End If
      Next
   End Sub


   Friend Sub SetWatchElectricDisLoad()
      Dim i As Byte
      '-----设置电量显示个数-----
      For i = 0 To 11
         Select Case ElectricWatchNum
            Case 1, 2, 3, 4, 5
               ' For one to five gauges, a single row is drawn. Size shrinks as the count grows,
               ' and the gauges are centred vertically in a 250-pixel band starting at y=501. For
               ' 4 gauges, size 188 gives Top 501+31=532, and gauge 2 has Left 241+2*185=611.
               If ElectricWatchNum <= 3 Then
                  WatchElectric(i).Height = 250
               ElseIf ElectricWatchNum = 4 Then
                  WatchElectric(i).Height = 188
               ElseIf ElectricWatchNum = 5 Then
                  WatchElectric(i).Height = 150
               End If
               WatchElectric(i).Width = WatchElectric(i).Height

               WatchElectric(i).Top = 500 + 1 + ((250 - WatchElectric(i).Height) / 2)
               WatchElectric(i).Left = 241 + i * (WatchElectric(i).Height - 3)

            ' Zero, or more than five gauges, gives 125-pixel gauges in two rows of six. The
            ' second row starts at 501+122=623, and its Left restarts from index 6.
            Case Else
               WatchElectric(i).Height = 125
               WatchElectric(i).Width = 125
               If i < 6 Then
                  WatchElectric(i).Top = 500 + 1
                  WatchElectric(i).Left = 241 + i * (WatchElectric(i).Height - 3)
               Else
                  WatchElectric(i).Top = 500 + 1 + 125 - 3
                  WatchElectric(i).Left = 241 + (i - 6) * (WatchElectric(i).Height - 3)
               End If

         End Select


         If i > ElectricWatchNum - 1 Then
            WatchElectric(i).Visible = False
         Else
            WatchElectric(i).Visible = True
         End If
      Next
   End Sub
#End Region

#Region "'7-IO"
   Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
      Button6.Visible = False
      ToolStrip1.Visible = False

      ' Timer_Frm opens TmrMain's gate, so polling is enabled after the first tab change.
      Timer_Frm = True


      With TabControl1
         ' Tab 9 acts as an exit. The previously shown tab, Step_cope, is reselected, which raises
         ' this handler again for that tab, and then the form closes.
         If .SelectedIndex = 9 Then
            .SelectedIndex = Step_cope
            Me.Close()
         Else

            ' Timer_Num tells the rest of the program which page is being served. Tabs without
            ' live data set it to 0.
            Select Case .SelectedIndex
               Case 0
                  Timer_Num = 1
               Case 1     '实时
                  If monP2 Is Nothing Then
                     monP2 = New Monitor2
                     monP2.Dock = DockStyle.Fill
                     TabPage12.Controls.Add(monP2)
                     Change_Interface(ControlType)
                  End If

                  Timer_Num = 2
                  ' If the page is still empty, a fresh Monitor2 is added. This control is not
                  ' stored in monP2.
                  If TabPage12.Controls.Count = 0 Then
                     Dim mon As New Monitor2
                     mon.Dock = DockStyle.Fill
                     TabPage12.Controls.Add(mon)
                  End If

               Case 2
                  If elemon Is Nothing Then
                     elemon = New ELEMonitor
                     elemon.Dock = DockStyle.Fill
                     TabPage13.Controls.Add(elemon)
                     Change_Interface(ControlType)
                  End If

                  Timer_Num = 3
                  If TabPage13.Controls.Count = 0 Then
                     Dim con As New ELEMonitor
                     con.Dock = DockStyle.Fill
                     TabPage13.Controls.Add(con)
                  End If

               Case 3      '历史
                  Timer_Num = 0

               Case 4
                  Timer_Num = 0

               Case 5      '状态配置

                  If configP Is Nothing Then
                     configP = New ConfigPanel
                     configP.Dock = DockStyle.Fill
                     TabPage5.Controls.Add(configP)
                     Change_Interface(ControlType)
                  End If

                  Timer_Num = 0
                  Button6.Visible = True


               Case 6
                  Timer_Num = 7
                  DateTimePicker4.Value = Now
                  DateTimePicker5.Value = Now
                  TabControl2.SelectedIndex = 0

               Case 7
                  Timer_Num = 0
                  ' The shared Define.ConfigS panel is attached to TabPage7 only the first time,
                  ' while the page has no controls.
                  If TabPage7.Controls.Count = 0 Then
                     Define.ConfigS.Dock = DockStyle.Fill
                     TabPage7.Controls.Add(Define.ConfigS)
                  End If

               Case 8     '关于
                  Timer_Num = 0
                  HGM8130_Only.SetAbout()
            End Select
         End If
      End With
      Step_cope = TabControl1.SelectedIndex

      ' TmrSyn runs only while tab 6 is shown. Leaving that tab turns it off.
      If TabControl1.SelectedIndex <> 6 Then TmrSyn.Enabled = False
   End Sub


#End Region

#Region "'7-11  数据库使用"

   '-----------查询记录-------------------
   '--------增加记录---------
   Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
      ' The button is disabled while the row is inserted, and the grid is then reloaded with the
      ' full table, so the new record is visible.
      Button14.Enabled = False
      add_State_Record()
      Button13_Click(sender, e)

      Button14.Enabled = True
   End Sub

   Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
      If ComboBox127.SelectedIndex = 0 Then          '查询记录编号
         Dim SerchNo As Integer

         ' Val converts the typed text to a number, so empty or non-numeric text searches for 0.
         SerchNo = Val(ComboBox128.Text)
         DBSelect("select * from DataReport where 记录编号 = " & SerchNo)
      ElseIf ComboBox127.SelectedIndex = 1 Then      '查询机组编号
         Dim SerchNo As Integer

         SerchNo = Val(ComboBox128.Text)
         DBSelect("select * from DataReport where 机组编号 = " & SerchNo)
      ElseIf ComboBox127.SelectedIndex = 2 Then      '查询机组状态
         ' These six status strings must stay in the same order as the list that
         ' ComboBox127_SelectedIndexChanged puts into ComboBox128.
         If ComboBox128.SelectedIndex = 0 Then
            DBSelect("select * from DataReport where 运行状态 = '机组正常'")
         ElseIf ComboBox128.SelectedIndex = 1 Then
            DBSelect("select * from DataReport where 运行状态 = '警告报警'")
         ElseIf ComboBox128.SelectedIndex = 2 Then
            DBSelect("select * from DataReport where 运行状态 = '停机报警'")
         ElseIf ComboBox128.SelectedIndex = 3 Then
            DBSelect("select * from DataReport where 运行状态 = '跳闸停机'")
         ElseIf ComboBox128.SelectedIndex = 4 Then
            DBSelect("select * from DataReport where 运行状态 = '跳闸不停机'")
         ElseIf ComboBox128.SelectedIndex = 5 Then
            DBSelect("select * from DataReport where 运行状态 = '指示报警'")
         End If

      ElseIf ComboBox127.SelectedIndex = 3 Then      '查询记录时间

         ' The range bounds use the same "yy-MM-dd HH:mm:ss" text that add_State_Record stores in
         ' 数据日期.
         DBSelect("select * from DataReport where 数据日期 between '" & Format$(DateTimePicker2.Value, "yy-MM-dd HH:mm:ss") & "' and '" & Format$(DateTimePicker3.Value, "yy-MM-dd HH:mm:ss") & "'")

      End If
   End Sub

   Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
      DBSelect("select * from DataReport order by 记录编号")
   End Sub

   '--------记录机组当前状态：轮询所得读数与公共报警位---------
   Private Sub add_State_Record()
      ' The default divisors are 100 for frequency and 1000 for power factor. The four
      ' HGM8110/8120 types switch to 10 and 100.
      Dim f As Integer = 100, pf As Integer = 1000
      ' 频率、功率因数的倍率同Monitor显示：HGM8110/8120为0.1Hz、两位小数
      If Connect_ConType = ConType.HGM8110A Or Connect_ConType = ConType.HGM8120A Or Connect_ConType = ConType.HGM8110B Or Connect_ConType = ConType.HGM8120B Then
         f = 10 : pf = 100
      End If
      ' 状态取BitData(0)的公共报警位（GetActionName(0~4)），重者优先；只有公共报警时记为指示报警
      If BitDataN(0, 3) Then
         StrModuleState = "跳闸停机"
      ElseIf BitDataN(0, 1) Then
         StrModuleState = "停机报警"
      ElseIf BitDataN(0, 4) Then
         StrModuleState = "跳闸不停机"
      ElseIf BitDataN(0, 2) Then
         StrModuleState = "警告报警"
      ElseIf BitDataN(0, 0) Then
         StrModuleState = "指示报警"
      Else
         StrModuleState = "机组正常"
      End If
      ' These 15 values map by position to @p0 through @p14, so the array order must match the
      ' column list in the insert.
      Dim values() As Object = {ModAddr, StrModuleState, Format$(Now, "yy-MM-dd HH:mm:ss"), _
         RealTimeData(27), RealTimeData(28), RealTimeData(29), RealTimeData(30), RealTimeData(31), RealTimeData(32), _
         RealTimeData(36) / f, RealTimeData(47) / 10, RealTimeData(48) / 10, RealTimeData(49) / 10, _
         ((CInt(RealTimeData(62)) << 16) + RealTimeData(61)) / 10, Cint16(RealTimeData(82)) / pf}
      ' Using disposes the connection after the insert, so each record opens and closes the
      ' database once.
      Using conn As Mono.Data.Sqlite.SqliteConnection = OpenStateDB()
         Dim cmd As New Mono.Data.Sqlite.SqliteCommand("insert into DataReport (机组编号, 运行状态, 数据日期, 发电Uab, 发电Ubc, 发电Uca, 发电Ua, 发电Ub, 发电Uc, 发电频率, 电流Ia, 电流Ib, 电流Ic, 总有功功率, 功率因数) " & _
            "values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14)", conn)
         For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
         Next
         cmd.ExecuteNonQuery()
      End Using
   End Sub

   '--------执行查询，结果显示在DataGridView3---------
   Private Sub DBSelect(ByVal sql As String)
      Dim table As New DataTable
      ' The connection is closed before binding. The grid holds a detached DataTable, so no
      ' database connection stays open while it is shown.
      Using conn As Mono.Data.Sqlite.SqliteConnection = OpenStateDB()
         Dim adapter As New Mono.Data.Sqlite.SqliteDataAdapter(sql, conn)
         adapter.Fill(table)
      End Using
      DataGridView3.DataSource = table
   End Sub

   ' 数据库文件在程序目录；不存在时新建并按DataReport.sql建表
   Private Function OpenStateDB() As Mono.Data.Sqlite.SqliteConnection
      Dim file As String = System.IO.Path.Combine(Application.StartupPath, "DataReport.db")
      ' Whether the file exists is tested before opening, because opening a SQLite connection
      ' creates a missing file. Only a new file runs the DataReport.sql schema script. The caller
      ' owns the open connection and must dispose it.
      Dim isNew As Boolean = Not System.IO.File.Exists(file)
      OpenStateDB = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
      OpenStateDB.Open()
      If isNew Then
         Dim cmd As New Mono.Data.Sqlite.SqliteCommand(System.IO.File.ReadAllText(System.IO.Path.Combine(Application.StartupPath, "DataReport.sql")), OpenStateDB)
         cmd.ExecuteNonQuery()
      End If
   End Function

   '--------查询类别：机组状态时列出Button12_Click的六种状态---------
   Private Sub ComboBox127_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox127.Click, ComboBox127.SelectedIndexChanged
      ' 单击而类别未变时不动ComboBox128
      If ComboBox127.SelectedIndex = 2 Then
         If ComboBox128.Items.Count = 0 Then
            ComboBox128.Items.AddRange(New Object() {"机组正常", "警告报警", "停机报警", "跳闸停机", "跳闸不停机", "指示报警"})
            ComboBox128.SelectedIndex = 0
         End If
      ElseIf ComboBox128.Items.Count > 0 Then
         ComboBox128.Items.Clear()
         ComboBox128.Text = ""
      End If
   End Sub

   ' 记录编号、机组编号只收数字；机组状态只从列表选
   Private Sub ComboBox128_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles ComboBox128.KeyPress
      ' In status mode all keystrokes are blocked. Otherwise only digits and backspace pass
      ' through.
      If ComboBox127.SelectedIndex = 2 Or (Not Char.IsDigit(e.KeyChar) And e.KeyChar <> vbBack) Then
         e.Handled = True
      End If
   End Sub

   '--------自动记录：勾选CheckBox153后每隔DateTimePicker1所示时分秒记录一次---------
   Private NextStateTime As Date

   Private Sub CheckBox153_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox153.CheckedChanged, DateTimePicker1.ValueChanged
      ' The picker's time of day is used as an interval from now. A value of 00:30:00 records
      ' every half hour, and 00:00:00 makes every Timer1 tick due.
      NextStateTime = Now.Add(DateTimePicker1.Value.TimeOfDay)
   End Sub

   Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
      If CheckBox153.Checked And Now >= NextStateTime Then
         add_State_Record()
         ' The next due time is measured from the actual recording moment, so late ticks shift
         ' later records rather than catching up.
         NextStateTime = Now.Add(DateTimePicker1.Value.TimeOfDay)
      End If
   End Sub

   '--------打印：显示中的记录经Excel写入State_Print.xls，再在打印窗体中显示---------
   Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
      Dim file As String = Application.StartupPath & "\State_Print.xls"
      ' FileCopy overwrites State_Print.xls with the template each time, so no earlier printout
      ' remains.
      FileCopy(Application.StartupPath & "\State_Print_Mod.xls", file)
      excelapp = New Excel.ApplicationClass
      excelworkbook = excelapp.Workbooks.Open(file)
      excelsheet = excelworkbook.Sheets(1)
      ' Excel cells are 1-based. Row 1 holds the grid headers, and grid row i goes to sheet row
      ' i+2.
      For j As Integer = 0 To DataGridView3.Columns.Count - 1
         excelsheet.Cells(1, j + 1) = DataGridView3.Columns(j).HeaderText
         For i As Integer = 0 To DataGridView3.Rows.Count - 1
            excelsheet.Cells(i + 2, j + 1) = DataGridView3.Rows(i).Cells(j).Value
         Next
      Next
      excelworkbook.Save()
      excelworkbook.Close()
      ' The workbook is saved and Excel is quit before State_Print opens, so the form reads the
      ' finished file.
      excelapp.Quit()
      excelapp = Nothing
      Dim frm As New State_Print
      frm.Show(Me)
   End Sub

#End Region
End Class
