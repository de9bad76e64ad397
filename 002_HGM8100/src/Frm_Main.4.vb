' Exports the controller configuration held in IndataConfig to Excel, and displays, saves and
' clears the event log. The print handler copies a template workbook to a path the user picks and
' opens it through Excel interop. It then writes each setting into a fixed row of column B or E,
' turns coded values into text through lookup arrays and the *_C helpers, and removes or blanks
' the sections that do not apply to the current ControlType. It saves, quits Excel and opens the
' file. The event log buttons set a ComCmd flag and WorkNum for the background work, and ReadLog
' fills DataGridView1 from the EventLog array.
Imports System.IO
Imports System.IO.Ports
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Win32

Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

#Region " Code "


    ''' <summary>
    ''' The template Config_Print_Mod.xls in the startup folder is copied rather than opened, so the
    ''' template itself is never written. Most blocks follow one pattern: a loop writes raw
    ''' IndataConfig values in pairs, the even index to column B and the odd index to column E, and
    ''' later lines overwrite the coded cells with text.
    ''' </summary>
    Private Sub ToolStripButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton18.Click
        Dim savedig As New SaveFileDialog
        Try
            With savedig
                .FileName = "Config_Print.xls"
                .Filter = "Config_Print.xls|*.xls"
                ' The dialog starts in Print_File under the current directory, while the template
                ' is read from Application.StartupPath, so the two folders can differ.
                .InitialDirectory = Directory.GetCurrentDirectory & "\Print_File"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    FileCopy(Application.StartupPath & "\Config_Print_Mod.xls", .FileName)
                    excelapp = New Excel.ApplicationClass
                    ' excelapp, excelworkbook and excelsheet are form-level fields, so the Catch
                    ' block below can reach them.
                    excelworkbook = excelapp.Workbooks.Open(.FileName)
                    excelsheet = excelworkbook.Sheets(1)
                    ' data turns a 0/1 flag into "disabled"/"enabled" text by index, so every
                    ' data(IndataConfig(n)) lookup expects exactly 0 or 1. Any exception in the
                    ' Try block goes to the Catch, which closes the workbook without saving.
                    Dim data() As String = {"不使能", "使能"}

                    ' i and j are Bytes. The largest offset built from them below is 24 for i and
                    ' 135 for j, so both stay within range.
                    Dim i As Byte = 1, j As Byte = 0
                    Dim pos As Int16 = 4

                    ' Only the heading in A3 depends on the model. For any other ControlType the
                    ' template's heading stays.
                    Select Case ControlType
                        Case ConType.HGM8150
                            excelsheet.Cells(pos - 1, 1) = "母排参数配置"
                        Case ConType.HGM8130, ConType.HGM8110A, ConType.HGM8120A, ConType.HGM8110B, ConType.HGM8120B
                            excelsheet.Cells(pos - 1, 1) = "市电参数配置"
                    End Select

                    For i = 0 To 12
                        excelsheet.Cells(pos + i, 2) = IndataConfig(j) : excelsheet.Cells(pos + i, 5) = IndataConfig(j + 1) : j += 2
                    Next

                    ' B5 is stored in tenths, so a raw 2300 prints as 230.
                    excelsheet.Cells(4, 2) = MainsType_C(IndataConfig(0)) : excelsheet.Cells(5, 2) = IndataConfig(2) / 10 : excelsheet.Cells(6, 5) = data(IndataConfig(5))
                    excelsheet.Cells(8, 2) = data(IndataConfig(8))
                    excelsheet.Cells(10, 2) = data(IndataConfig(12))
                    excelsheet.Cells(12, 2) = data(IndataConfig(16))
                    excelsheet.Cells(14, 2) = data(IndataConfig(20))
                    excelsheet.Cells(16, 2) = data(IndataConfig(24))
                    excelsheet.Cells(16, 5) = data(IndataConfig(25))

                    ' Row 17 holds a value only for HGM8130. For every other model its label in
                    ' A17 is blanked.
                    If ControlType = ConType.HGM8130 Then
                        excelsheet.Cells(17, 2) = data(IndataConfig(26))
                    Else
                        excelsheet.Cells(17, 1) = ""
                    End If

                    ' Rows 19–24 take indices 27–38 in pairs.
                    pos = 19
                    j = 0
                    For i = 0 To 5
                        excelsheet.Cells(pos + i, 2) = IndataConfig(27 + j) : excelsheet.Cells(pos + i, 5) = IndataConfig(27 + j + 1)
                        j += 2
                    Next

                    ' IndataConfig(740) is in tenths and is formatted to one decimal, so 125
                    ' prints as "12.5".
                    excelsheet.Cells(25, 2) = IndataConfig(39) : excelsheet.Cells(25, 5) = Format(IndataConfig(740) / 10, "0.0")

                    ' Rows 28–46 take indices 40–77. The lines after it overwrite the coded
                    ' entries among them.
                    j = 0 : pos = 28
                    For i = 0 To 18
                        excelsheet.Cells(pos + i, 2) = IndataConfig(40 + j) : excelsheet.Cells(pos + i, 5) = IndataConfig(40 + j + 1)
                        j += 2
                    Next

                    excelsheet.Cells(28, 2) = EngineType_C(IndataConfig(40)) : excelsheet.Cells(30, 5) = Action_C(IndataConfig(45)) : excelsheet.Cells(31, 2) = data(IndataConfig(46)) : excelsheet.Cells(32, 5) = data(IndataConfig(49))
                    excelsheet.Cells(34, 2) = data(IndataConfig(52)) : excelsheet.Cells(36, 2) = data(IndataConfig(56))
                    excelsheet.Cells(38, 2) = Format(IndataConfig(60) / 10, "0.0") : excelsheet.Cells(38, 5) = data(IndataConfig(61)) : excelsheet.Cells(40, 5) = data(IndataConfig(65))
                    excelsheet.Cells(42, 5) = data(IndataConfig(69))
                    ' Unlike the lines around it, these two values are not divided by ten, so a
                    ' raw 5 prints as "5.0".
                    excelsheet.Cells(43, 2) = Format(IndataConfig(70), "0.0") : excelsheet.Cells(43, 5) = Format(IndataConfig(71), "0.0")

                    ' B45 already holds the raw IndataConfig(74) from the loop. A value outside
                    ' 0–6 matches no case and keeps that number.
                    Select Case Val(IndataConfig(74))
                        Case 0 : excelsheet.Cells(45, 2) = "频率"
                        Case 1 : excelsheet.Cells(45, 2) = "速度"
                        Case 2 : excelsheet.Cells(45, 2) = "速度(+频率)"
                        Case 3 : excelsheet.Cells(45, 2) = "油压"
                        Case 4 : excelsheet.Cells(45, 2) = "油压(+频率)"
                        Case 5 : excelsheet.Cells(45, 2) = "油压(+速度)"
                        Case 6 : excelsheet.Cells(45, 2) = "油压(+速度 + 频率)"
                    End Select

                    ' IIf maps any nonzero value to "enabled", so these two cells cannot go out of
                    ' range the way the plain data() lookups can.
                    excelsheet.Cells(47, 2) = data(IIf(IndataConfig(82) = 0, 0, 1)) : excelsheet.Cells(47, 5) = data(IIf(IndataConfig(83) = 0, 0, 1))
                    excelsheet.Cells(48, 2) = IndataConfig(84)

                    ' Rows 50–68 take indices 85–122. pos is still 50 afterwards, so the next line
                    ' replaces B50 with its mains-type text.
                    j = 0 : pos = 50
                    For i = 0 To 18
                        excelsheet.Cells(pos + i, 2) = IndataConfig(85 + j) : excelsheet.Cells(pos + i, 5) = IndataConfig(85 + j + 1)
                        j += 2
                    Next

                    excelsheet.Cells(pos, 2) = MainsType_C(IndataConfig(85))

                    excelsheet.Cells(52, 2) = IndataConfig(89) / 10 : excelsheet.Cells(53, 2) = data(IndataConfig(91))
                    excelsheet.Cells(54, 5) = data(IndataConfig(94))
                    excelsheet.Cells(56, 2) = data(IndataConfig(97)) : excelsheet.Cells(57, 5) = data(IndataConfig(100))
                    excelsheet.Cells(59, 2) = data(IndataConfig(103)) : excelsheet.Cells(60, 5) = data(IndataConfig(106))
                    excelsheet.Cells(62, 5) = data(IndataConfig(110))
                    excelsheet.Cells(64, 5) = data(IndataConfig(114))
                    excelsheet.Cells(66, 5) = data(IndataConfig(118))
                    excelsheet.Cells(68, 5) = data(IndataConfig(122))
                    excelsheet.Cells(69, 2) = data(IndataConfig(123))


                    ' Rows 72–88 take indices 124–157.
                    j = 0 : pos = 72
                    For i = 0 To 16
                        excelsheet.Cells(pos + i, 2) = IndataConfig(124 + j) : excelsheet.Cells(pos + i, 5) = IndataConfig(124 + j + 1)
                        j += 2
                    Next
                    excelsheet.Cells(73, 5) = data(IndataConfig(127)) : excelsheet.Cells(74, 5) = Action_C(IndataConfig(129))
                    ' The single-line If applies to the delay type. With type 0, B76 is blanked.
                    ' With any other type, E75 is blanked instead. E76 is written on the next line
                    ' in both cases.
                    excelsheet.Cells(75, 2) = DelayType_C(IndataConfig(130)) : If IndataConfig(130) = 0 Then excelsheet.Cells(76, 2) = "" Else excelsheet.Cells(75, 5) = ""
                    excelsheet.Cells(76, 5) = data(IndataConfig(133))
                    excelsheet.Cells(78, 5) = Action_C(IndataConfig(137))
                    excelsheet.Cells(79, 2) = data(IndataConfig(138))
                    excelsheet.Cells(81, 2) = Action_C(IndataConfig(142)) : excelsheet.Cells(81, 5) = data(IndataConfig(143))
                    excelsheet.Cells(83, 5) = Action_C(IndataConfig(147))
                    excelsheet.Cells(84, 2) = data(IndataConfig(148))
                    excelsheet.Cells(86, 2) = Action_C(IndataConfig(152)) : excelsheet.Cells(86, 5) = data(IndataConfig(153))
                    excelsheet.Cells(88, 5) = Action_C(IndataConfig(157))

                    ' Rows 91–92 take indices 158–161 in tenths. B91 is then rewritten with the
                    ' unscaled IndataConfig(158).
                    j = 0 : pos = 91
                    For i = 0 To 1
                        excelsheet.Cells(pos + i, 2) = IndataConfig(158 + j) / 10 : excelsheet.Cells(pos + i, 5) = IndataConfig(158 + j + 1) / 10
                        j += 2
                    Next
                    excelsheet.Cells(pos, 2) = IndataConfig(158)

                    excelsheet.Cells(93, 2) = data(IndataConfig(162)) : excelsheet.Cells(93, 5) = data(IndataConfig(163))
                    ' Zero prints "no action" and any other value prints "trip".
                    excelsheet.Cells(94, 2) = IIf(IndataConfig(164) = 0, "不动作", "跳闸")

                    j = 0 : pos = 97
                    ' Com_Type maps 0 to "2" and 1 to "1". In Bar_Rate, the E99 lookup adds one to
                    ' its index, so a stored 0 there prints "250K" while the same 0 in B99 prints
                    ' "500".
                    Dim Com_Type() As String = {"2", "1"}
                    Dim Bar_Rate() As String = {"500", "250K", "125K", "50K"}

                    excelsheet.Cells(pos, 2) = ShangDianModule_C(IndataConfig(165)) : excelsheet.Cells(pos, 5) = IndataConfig(166)
                    excelsheet.Cells(pos + 1, 2) = Language_C(IndataConfig(167)) : excelsheet.Cells(pos + 1, 5) = ModComm_C(IndataConfig(169))
                    excelsheet.Cells(pos + 2, 2) = Bar_Rate(IndataConfig(172)) : excelsheet.Cells(pos + 2, 5) = Bar_Rate(IndataConfig(173) + 1)
                    excelsheet.Cells(pos + 3, 2) = Com_Type(IndataConfig(174))

                    ' Rows 105–115 describe the first sensor. Raw numbers go to rows 107–115
                    ' first, then the type, temperature unit, alarm action and enable flags are
                    ' written as text.
                    pos = 105
                    excelsheet.Cells(pos + 2, 2) = IndataConfig(198) : excelsheet.Cells(pos + 2, 5) = IndataConfig(199)
                    excelsheet.Cells(pos + 3, 5) = IndataConfig(204)
                    excelsheet.Cells(pos + 4, 2) = IndataConfig(205) : excelsheet.Cells(pos + 4, 5) = IndataConfig(206)
                    excelsheet.Cells(pos + 5, 5) = IndataConfig(208)
                    excelsheet.Cells(pos + 6, 2) = IndataConfig(209) : excelsheet.Cells(pos + 6, 5) = IndataConfig(210)
                    excelsheet.Cells(pos + 7, 5) = IndataConfig(238)
                    excelsheet.Cells(pos + 8, 2) = IndataConfig(239) : excelsheet.Cells(pos + 8, 5) = IndataConfig(240)
                    excelsheet.Cells(pos + 9, 5) = IndataConfig(242)
                    excelsheet.Cells(pos + 10, 2) = IndataConfig(243) : excelsheet.Cells(pos + 10, 5) = IndataConfig(244)

                    ' Arlm_Data maps the alarm action code: 0 is warning, 1 is alarm shutdown, 2
                    ' is no action.
                    Dim Arlm_Data() As String = {"警告", "报警停机", "无动作"}

                    excelsheet.Cells(pos, 2) = SensorType_C(IndataConfig(194)) : excelsheet.Cells(pos, 5) = Temperature_C(IndataConfig(195))
                    excelsheet.Cells(pos + 1, 2) = Arlm_Data(IndataConfig(196)) : excelsheet.Cells(pos + 1, 5) = data(IndataConfig(197))
                    excelsheet.Cells(pos + 3, 2) = data(IndataConfig(203))
                    excelsheet.Cells(pos + 5, 2) = data(IndataConfig(207))
                    excelsheet.Cells(pos + 7, 2) = data(IndataConfig(237))
                    excelsheet.Cells(pos + 9, 2) = data(IndataConfig(241))

                    ' Rows 118–122 describe the second sensor, which uses the same layout as the
                    ' first but with a pressure unit.
                    pos = 118
                    excelsheet.Cells(pos, 2) = SensorType_C(IndataConfig(245)) : excelsheet.Cells(pos, 5) = Pressure_C(IndataConfig(246))
                    excelsheet.Cells(pos + 1, 2) = Arlm_Data(IndataConfig(247)) : excelsheet.Cells(pos + 1, 5) = data(IndataConfig(251))

                    excelsheet.Cells(pos + 2, 2) = IndataConfig(252) : excelsheet.Cells(pos + 2, 5) = IndataConfig(253)
                    excelsheet.Cells(pos + 3, 2) = data(IndataConfig(258)) : excelsheet.Cells(pos + 3, 5) = IndataConfig(259)
                    excelsheet.Cells(pos + 4, 2) = IndataConfig(260) : excelsheet.Cells(pos + 4, 5) = IndataConfig(261)

                    ' Rows 125–130 describe the third sensor, which uses a percentage unit.
                    pos = 125
                    excelsheet.Cells(pos, 2) = SensorType_C(IndataConfig(288)) : excelsheet.Cells(pos, 5) = Percentage_C(IndataConfig(289))
                    excelsheet.Cells(pos + 1, 2) = Arlm_Data(IndataConfig(290)) : excelsheet.Cells(pos + 1, 5) = data(IndataConfig(301))

                    excelsheet.Cells(pos + 2, 2) = IndataConfig(302) : excelsheet.Cells(pos + 2, 5) = IndataConfig(303)
                    excelsheet.Cells(pos + 3, 2) = IndataConfig(304) : excelsheet.Cells(pos + 3, 5) = data(IndataConfig(331))
                    excelsheet.Cells(pos + 4, 2) = IndataConfig(332) : excelsheet.Cells(pos + 4, 5) = IndataConfig(333)
                    excelsheet.Cells(pos + 5, 2) = IndataConfig(334)

                    ' Rows 133–140 take indices 335–350. B133 is then replaced with the sensor
                    ' type text.
                    j = 0 : pos = 133
                    For i = 0 To 7
                        excelsheet.Cells(pos + i, 2) = IndataConfig(335 + j) : excelsheet.Cells(pos + i, 5) = IndataConfig(335 + j + 1)
                        j += 2
                    Next
                    excelsheet.Cells(pos, 2) = SensorType_C(IndataConfig(335))
                    ' The unit text in E133 depends on the sensor type: 0 prints "not used", 1 a
                    ' temperature unit, 2 a pressure unit and 3 a percentage. Any other type keeps
                    ' the raw IndataConfig(336) from the loop.
                    Select Case IndataConfig(335)
                        Case 0
                            excelsheet.Cells(pos, 5) = "不使用"
                        Case 1
                            excelsheet.Cells(pos, 5) = Temperature_C(IndataConfig(336))
                        Case 2
                            excelsheet.Cells(pos, 5) = Pressure_C(IndataConfig(336))
                        Case 3
                            excelsheet.Cells(pos, 5) = Percentage_C(IndataConfig(336))
                    End Select
                    excelsheet.Cells(pos + 1, 2) = Arlm_Data(IndataConfig(337)) : excelsheet.Cells(pos + 1, 5) = data(IndataConfig(338))
                    excelsheet.Cells(pos + 3, 2) = data(IndataConfig(341))
                    excelsheet.Cells(pos + 4, 5) = data(IndataConfig(344))
                    excelsheet.Cells(pos + 6, 5) = data(IndataConfig(348))
                    excelsheet.Cells(pos + 8, 2) = IndataConfig(351) : excelsheet.Cells(pos + 8, 5) = Get_Word(368, -1)

                    ' Rows 144–152 hold two scheduled blocks, the first from indices 176–187 and
                    ' the second from 188–193.
                    pos = 144
                    excelsheet.Cells(pos, 2) = data(IndataConfig(176)) : excelsheet.Cells(pos, 5) = DaiZai_C(IndataConfig(177))
                    excelsheet.Cells(pos + 1, 2) = Cycle_C(IndataConfig(178))
                    ' Cycle type 0 shows the day number with the "号" suffix and blanks the weekday
                    ' cell. Type 1 shows the weekday and blanks the day cell. Any other type
                    ' leaves both template cells as they are.
                    If IndataConfig(178) = 0 Then
                        excelsheet.Cells(pos + 1, 5) = CStr(IndataConfig(179)) & "号"
                        excelsheet.Cells(pos + 2, 2) = ""
                    ElseIf IndataConfig(178) = 1 Then
                        excelsheet.Cells(pos + 1, 5) = ""
                        excelsheet.Cells(pos + 2, 2) = Week_C(IndataConfig(180))
                    End If
                    excelsheet.Cells(pos + 2, 5) = IndataConfig(181)
                    excelsheet.Cells(pos + 3, 2) = IndataConfig(182) : excelsheet.Cells(pos + 3, 5) = IndataConfig(183)
                    excelsheet.Cells(pos + 4, 2) = data(IndataConfig(184)) : excelsheet.Cells(pos + 4, 5) = IndataConfig(185)
                    excelsheet.Cells(pos + 5, 2) = Action_C(IndataConfig(186)) : excelsheet.Cells(pos + 5, 5) = data(IndataConfig(187))
                    excelsheet.Cells(pos + 6, 2) = Cycle_C(IndataConfig(188))
                    If IndataConfig(188) = 0 Then
                        excelsheet.Cells(pos + 6, 5) = CStr(IndataConfig(189)) & "号"
                        excelsheet.Cells(pos + 7, 2) = ""
                    ElseIf IndataConfig(188) = 1 Then
                        excelsheet.Cells(pos + 6, 5) = ""
                        excelsheet.Cells(pos + 7, 2) = Week_C(IndataConfig(190))
                    End If
                    excelsheet.Cells(pos + 7, 5) = IndataConfig(191)
                    excelsheet.Cells(pos + 8, 2) = IndataConfig(192) : excelsheet.Cells(pos + 8, 5) = IndataConfig(193)
                    j = 0
                    pos = 155
                    ' Writes nine inputs (i = 0, 3 … 24), three rows each, from row 155 to row
                    ' 181. Each input uses 15 indices starting at 421, so the third input (i = 6,
                    ' j = 30) reads 451 onward into rows 161–163.
                    For i = 0 To 24 Step 3
                        excelsheet.Cells(pos + i, 2) = Input_C(IndataConfig(421 + j)) : excelsheet.Cells(pos + i, 5) = InputAv_C(IndataConfig(421 + j + 1))
                        ' The range, action, delay and the Get_Word value are shown only when the
                        ' input's first code is 0. Otherwise its two detail rows are cleared.
                        If IndataConfig(421 + j) = 0 Then
                            excelsheet.Cells(pos + 1 + i, 2) = InputRanage_C(IndataConfig(423 + j)) : excelsheet.Cells(pos + 1 + i, 5) = Action_C(IndataConfig(424 + j))
                            excelsheet.Cells(pos + 2 + i, 2) = IndataConfig(425 + j) / 10 : excelsheet.Cells(pos + 2 + i, 5) = Get_Word(426 + j, -1)
                        Else
                            excelsheet.Cells(pos + 1 + i, 2) = ""
                            excelsheet.Cells(pos + 1 + i, 5) = ""
                            excelsheet.Cells(pos + 2 + i, 2) = ""
                            excelsheet.Cells(pos + 2 + i, 5) = ""
                        End If
                        j += 15
                    Next

                    ' Rows 184–191 hold eight outputs from indices 556–571, a pair each.
                    j = 0 : pos = 184
                    For i = 0 To 7
                        excelsheet.Cells(pos + i, 2) = OutputAv_C(IndataConfig(556 + j)) : excelsheet.Cells(pos + i, 5) = Output_C(IndataConfig(556 + j + 1))
                        j += 2
                    Next
                    j = 0
                    pos = 195
                    ' Writes six time blocks (i = 0, 4 … 20), each four rows apart and five
                    ' indices wide starting at 576.
                    For i = 0 To 20 Step 4
                        Dim Ns_time As String = ""
                        For k As Byte = 0 To 15
                            ' Each set bit k of the word adds EnableTime_C(k) to the list. For
                            ' example, 5 (bits 0 and 2) lists periods 0 and 2. A word of zero
                            ' lists nothing, so the next line prints "no time period defined".
                            If (CType(IndataConfig(576 + j), UInt16) >> k) Mod 2 = 1 Then
                                Ns_time &= EnableTime_C(k) & "  "
                            End If
                        Next
                        If Ns_time = "" Then Ns_time = "没有定义时间段"
                        excelsheet.Cells(pos + i, 2) = Ns_time : excelsheet.Cells(pos + 1 + i, 2) = IndataConfig(577 + j) : excelsheet.Cells(pos + 1 + i, 5) = IndataConfig(578 + j)
                        excelsheet.Cells(pos + 2 + i, 2) = OutputA_C(IndataConfig(579 + j)) : excelsheet.Cells(pos + 2 + i, 5) = Output_C(IndataConfig(580 + j))
                        j += 5
                        Ns_time = ""
                    Next

                    j = 0 : pos = 220
                    ' Writes six groups of three rows (i = 0, 3 … 15), rows 220–237, each from six
                    ' indices starting at 606. Each row pairs OutputA_C in B with Output_C in E.
                    For i = 0 To 15 Step 3
                        excelsheet.Cells(pos + i, 2) = OutputA_C(IndataConfig(606 + j)) : excelsheet.Cells(pos + i, 5) = Output_C(IndataConfig(607 + j))
                        excelsheet.Cells(pos + 1 + i, 2) = OutputA_C(IndataConfig(608 + j)) : excelsheet.Cells(pos + 1 + i, 5) = Output_C(IndataConfig(609 + j))
                        excelsheet.Cells(pos + 2 + i, 2) = OutputA_C(IndataConfig(610 + j)) : excelsheet.Cells(pos + 2 + i, 5) = Output_C(IndataConfig(611 + j))
                        j += 6
                    Next
                    j = 0 : pos = 241
                    ' Writes three blocks (i = 0, 7, 14) of five rows, at rows 242–246, 249–253
                    ' and 256–260. Each block uses ten indices from 642. The raw pairs are written
                    ' first, then the flag, type and tenths cells are replaced.
                    For i = 0 To 14 Step 7
                        Dim n As Byte = 0
                        For row As Byte = 1 To 5
                            excelsheet.Cells(pos + i + row, 2) = IndataConfig(642 + j + n) : excelsheet.Cells(pos + i + row, 5) = IndataConfig(642 + j + n + 1)
                            n += 2
                        Next
                        excelsheet.Cells(pos + i + 1, 2) = data(IIf(IndataConfig(642 + j) = 0, 0, 1))
                        excelsheet.Cells(pos + i + 1, 5) = MainsType_C(IndataConfig(643 + j))
                        excelsheet.Cells(pos + i + 2, 2) = MainsType_C(IndataConfig(644 + j))
                        excelsheet.Cells(pos + i + 3, 5) = Format(IndataConfig(647 + j) / 10, "0.0")
                        excelsheet.Cells(pos + i + 4, 2) = Format(IndataConfig(648 + j) / 10, "0.0")
                        j += 10
                    Next
                    ' Rows 264–265 are filled only for HGM8130 and HGM8150. For other models the
                    ' clearing below blanks them.
                    If ControlType = ConType.HGM8130 Or ControlType = ConType.HGM8150 Then
                        pos = 264
                        excelsheet.Cells(pos, 2) = data(IndataConfig(759)) : excelsheet.Cells(pos, 5) = RemoteContral_C(IndataConfig(760))
                        excelsheet.Cells(pos + 1, 2) = data(IndataConfig(763)) : excelsheet.Cells(pos + 1, 5) = RemoteContral_C(IndataConfig(764))
                    End If
                    ' HGM8150 fills rows 268–278. The other models clear the unused tail and
                    ' delete whole sections.
                    pos = 268
                    Select Case ControlType
                        Case ConType.HGM8150
                            excelsheet.Cells(pos, 2) = Format(IndataConfig(672) / 10, "0.0")
                            excelsheet.Cells(pos, 5) = Format(IndataConfig(673) / 10, "0.0")
                            excelsheet.Cells(pos + 1, 2) = Format(IndataConfig(674) / 10, "0.0")
                            ' This value is divided by -10, so a stored 25 prints as "-2.5".
                            excelsheet.Cells(pos + 1, 5) = Format(IndataConfig(675) / -10, "0.0")
                            excelsheet.Cells(pos + 2, 2) = IndataConfig(676) : excelsheet.Cells(pos + 2, 5) = TimingType_C(IndataConfig(678))
                            excelsheet.Cells(pos + 3, 2) = data(IndataConfig(681)) : excelsheet.Cells(pos + 3, 5) = BoosterType_C(IndataConfig(686))
                            excelsheet.Cells(pos + 4, 2) = data(IndataConfig(689)) : excelsheet.Cells(pos + 4, 5) = LoadActing_C(IndataConfig(710))
                            excelsheet.Cells(pos + 5, 2) = LoadActing_C(IndataConfig(711)) : excelsheet.Cells(pos + 5, 5) = IndataConfig(714)
                            excelsheet.Cells(pos + 6, 2) = Format(IndataConfig(715) / 10, "0.0") : excelsheet.Cells(pos + 6, 5) = Format(IndataConfig(716) / 10, "0.0")
                            excelsheet.Cells(pos + 7, 2) = NotSyncActing_C(IndataConfig(717)) : excelsheet.Cells(pos + 7, 5) = IIf(IndataConfig(718) = 0, "全部开机", "按需求开机")
                            excelsheet.Cells(pos + 8, 2) = IndataConfig(719) : excelsheet.Cells(pos + 8, 5) = IndataConfig(720)
                            excelsheet.Cells(pos + 9, 2) = IndataConfig(721) : excelsheet.Cells(pos + 9, 5) = ComLessActing_C(IndataConfig(722))
                            excelsheet.Cells(pos + 10, 2) = IndataConfig(733) : excelsheet.Cells(pos + 10, 5) = IndataConfig(734)
                        Case ConType.HGM8130
                            excelsheet.Range("A" & (pos - 1) & " :D300").Value = ""
                            excelsheet.Range("A3:E17").Delete()
                        ' Delete moves the remaining cells into the gap. Because the ranges are
                        ' deleted from the bottom up, each address still points at the template's
                        ' original rows. Reordering these lines would remove the wrong sections.
                        Case ConType.HGM8110A, ConType.HGM8110B
                            excelsheet.Range("A261:E300").Value = ""
                            excelsheet.Range("A190:E191").Delete()
                            excelsheet.Range("A173:E181").Delete()
                            excelsheet.Range("A82:E88").Delete()
                            excelsheet.Range("D25:E25").Value = ""
                            excelsheet.Range("A3:E17").Delete()
                        Case ConType.HGM8120A, ConType.HGM8120B
                            excelsheet.Range("A261:E300").Value = ""
                            excelsheet.Range("A190:E191").Delete()
                            excelsheet.Range("A173:E181").Delete()
                            excelsheet.Range("A82:E88").Delete()
                            excelsheet.Range("D25:E25").Value = ""
                    End Select
                    ' The workbook is saved and this Excel instance closed before Process.Start,
                    ' so the file is no longer held open when the system opens it with the program
                    ' registered for .xls.
                    excelworkbook.Save()
                    excelworkbook.Close()
                    excelapp.Quit()
                    excelsheet = Nothing : excelworkbook = Nothing
                    excelapp = Nothing
                    Process.Start(.FileName)

                End If
            End With
        Catch ex As Exception
            ' The workbook may not exist if the failure came before Open, hence the check. The
            ' copied file is left on disk unsaved, still in its template state.
            If Not excelworkbook Is Nothing Then
                excelworkbook.Close(False)
                excelapp.Quit()
                excelworkbook = Nothing
            End If
            excelapp = Nothing
            MsgBox(ex.Message)
        End Try
    End Sub


#End Region

    '显示读到的历史记录：EventLog按读出的顺序（最新在前），第一列为序号
    Public Sub ReadLog()
        ' The grid is cleared first, so repeated calls replace the rows instead of appending to
        ' them.
        DataGridView1.Rows.Clear()
        For i As Integer = 0 To EventLog.GetUpperBound(0)
            If EventLog(i, 1) Is Nothing Then Exit For '读记录时遇到空名称就停止了
            ' Columns 0 to 3 of EventLog fill the four grid columns after the sequence number.
            DataGridView1.Rows.Add(i + 1, EventLog(i, 0), EventLog(i, 1), EventLog(i, 2), EventLog(i, 3))
        Next
    End Sub

    '读历史记录，交给MainWork第8步
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The button stays disabled after this handler, so the request cannot be issued twice
        ' while the read is pending.
        DataGridView1.Rows.Clear()
        Button1.Enabled = False
        ComCmd.ReadEventLog = True
        WorkNum = 7
    End Sub

    '保存历史记录：表格中的每条记录一行，各列用Tab分开
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Nothing is written and no dialog is shown when the grid is empty.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox(Common.Info(ParaSet.info_Text.没有要保存的内容), MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))
            Exit Sub
        End If
        Dim savedig As New SaveFileDialog
        savedig.FileName = "EventLog.txt"
        savedig.Filter = "EventLog.txt|*.txt"
        If savedig.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            ' False overwrites any existing file. Using closes the writer even when a write
            ' throws, and the exception then goes to the message box.
            Using sw As New StreamWriter(savedig.FileName, False, System.Text.Encoding.UTF8)
                For Each row As DataGridViewRow In DataGridView1.Rows
                    ' Concatenating with & turns an empty cell into an empty string, so every line
                    ' always has five Tab-separated fields.
                    sw.WriteLine(row.Cells(0).Value & vbTab & row.Cells(1).Value & vbTab & row.Cells(2).Value & vbTab & row.Cells(3).Value & vbTab & row.Cells(4).Value)
                Next
            End Using
            MsgBox(Common.Info(ParaSet.info_Text.保存历史记录成功), MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    '清除历史记录，确认后交给MainWork第9步（第9步先要密码）
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Only an explicit Yes continues. Any other answer leaves the log and the button
        ' untouched.
        If MsgBox(Common.Info(ParaSet.info_Text.清除历史记录提示), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Common.Info(ParaSet.info_Text.警告)) <> MsgBoxResult.Yes Then Exit Sub
        Button3.Enabled = False
        ComCmd.ClrEventLog = True
        WorkNum = 8
    End Sub

End Class
