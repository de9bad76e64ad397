' Loads and saves two settings files beside the executable, talks to the controller over the
' serial port COM with CRC-checked request and reply frames, and decodes the 16-bit registers it
' gets back into text, bits and display strings. Work must run first: it sizes the shared arrays,
' reads Config.ini, resolves ControlType and copies InitConfig into IndataConfig and ModConfig,
' which the decoders read. ReadModConfig drives ReadWriteData block by block, and ReadWriteData
' unpacks each reply into InData. Com_Hold, Com_Err, ComData_Err and Data_err_num carry link state
' between calls, and OpenCom and later transfers consult them. Change_Interface reshapes the forms
' for a controller model and finishes through Change_Input_Output_String, which refills the option
' lists.
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports HGM8100.ParaSet
Partial Module Common
    ''' <summary>
    ''' Win32 imports that take the window handle and message arguments as 32-bit Integers.
    ''' ReleaseCapture drops any mouse capture and SendMessage delivers a message synchronously, and
    ''' together with the two constants below they let a caller send a system-command move request
    ''' to a window.
    ''' </summary>
    Public Declare Function ReleaseCapture Lib "user32" () As Integer
    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Public Const WM_SYSCOMMAND As Integer = &H112
    Public Const SC_MOVE As Integer = &HF012
    ''' <summary>
    ''' One-shot receive timeout for ReadWriteData, armed at 1000 ms for each reply. Its Tick
    ''' handler sets Tmr_Rxd_Flag and disables the timer, which ends the polling loop. Tick is
    ''' raised from the message loop, so any code waiting on it must keep pumping messages.
    ''' </summary>
    Public WithEvents Tmr_Rxd As New Timer
    ''' <summary>
    ''' Drives the blink started by HScroll_Flash: each 200 ms tick toggles FlashHScroll, and Tag
    ''' counts the ticks so the blink stops after a fixed number.
    ''' </summary>
    Public WithEvents Tmr_FlashScroll As New Timer
    ''' <summary>
    ''' The control currently blinking. HScroll_Flash sets it, and the tick handler resets it to
    ''' Nothing once the blink ends.
    ''' </summary>
    Public FlashHScroll As Control
    ''' <summary>
    ''' Startup sequence. It allocates the shared arrays, loads Config.ini, resolves the controller
    ''' model, builds the name tables, sets default serial framing, loads the character table, and
    ''' seeds both working copies of the configuration from InitConfig. InitValue(0) must already
    ''' hold a ConType member name, such as the one ReadInitValue stores, or Enum.Parse throws and
    ''' the rest of the sequence never runs.
    ''' </summary>
    Public Sub Work()
        ' ReDim takes upper bounds, so each array gets one more slot than the number shown. The
        ' 768-word arrays (0 to 767) match the packing ReadWriteData uses for the configuration
        ' blocks, whose last single word lands at index 767, and AllConfig gets the 49 slots that
        ' SaveConfig writes as lines.
        ReDim DataName(1, 31)
        ReDim AllConfig(48)
        ReDim IndataConfig(767)
        ReDim ModConfig(767)
        ReDim BitData(47)
        ReDim RealTimeData(189)
        ReDim GetName(767)
        ReDim InitConfig(767)
        ' 87 slots, filled below from InitConfig 672 to 758.
        ReDim JZCSData(86)
        OpenConfig()
        ' ControlType must be set before InitList runs, because InitList chooses label texts by
        ' model.
        ControlType = [Enum].Parse(GetType(ConType), InitValue(0))
        IndataConfig_Init()
        AlarmName()
        InitList()
        ' Default framing of 9600 baud and 8 data bits, with the integer 1 converting to one stop
        ' bit. OpenCom sets these again and takes the stop bits from Stop_bit, so the value here
        ' only holds until the port is opened.
        COM.BaudRate = 9600
        COM.DataBits = 8
        COM.StopBits = 1
        ' Fills StrWord, the character table that Get_Word and Get_Word_Mod index into.
        ReadWords()
        ' Both working copies start equal to InitConfig. CopyTo needs each destination to be at
        ' least as long as the source, and the 768-word ReDims above provide that.
        InitConfig.CopyTo(IndataConfig, 0)
        InitConfig.CopyTo(ModConfig, 0)
        ' 672 to 758 is 87 words, the same span the 4300 block of ReadWriteData maps to (offset
        ' 672, 87 registers). So JZCSData(0) is InitConfig(672) and JZCSData(86) is
        ' InitConfig(758).
        For i As Integer = 672 To 758
            JZCSData(i - 672) = InitConfig(i)
        Next
    End Sub
    ''' <summary>
    ''' Loads Init.ini beside the executable into InitValue, one value per line in a fixed slot
    ''' order: model name, language, port, then three password strings. From those values it sets
    ''' Connect_ConType, the three OperatePW entries and OperatePower. A missing file leaves
    ''' Connect_ConType untouched. Any read or parse error restores the default model and "0" for
    ''' slots 1 and 2, then returns before the Nothing-to-empty step below.
    ''' </summary>
    Public Sub ReadInitValue()
        Dim SrPath As String
        Dim m_fileNumber As Integer
        Dim StrHold As String = ""
        Dim MyByte As Byte
        SrPath = Application.StartupPath & "\Init.ini"
        If (Not IO.File.Exists(SrPath)) Then
            InitValue(0) = GetConName(ConType.HGM8150)
            InitValue(1) = "0"
            InitValue(2) = "0"
        Else
            Try
                m_fileNumber = FreeFile()
                FileOpen(m_fileNumber, SrPath, OpenMode.Input)
                While Not EOF(m_fileNumber)
                    ' Input reads one field, ending at a comma or a line break, so each slot
                    ' receives one such field.
                    Input(m_fileNumber, StrHold)
                    ' Keeps the text after the first "=". With no "=" present, IndexOf gives -1,
                    ' so Substring(0) keeps the whole field. Example: "端口=3" becomes "3". The key
                    ' text itself is never checked; only the field's position matters.
                    StrHold = StrHold.Substring(StrHold.IndexOf("=") + 1)
                    ' MyByte counts fields from 0, so the first field fills slot 0, the second
                    ' fills slot 1, and so on.
                    InitValue(MyByte) = StrHold
                    MyByte += 1
                End While
                '最后关闭文件
                FileClose(m_fileNumber)
                ' Parse throws if the stored name is not a ConType member, which sends control to
                ' the Catch and restores the defaults.
                Connect_ConType = [Enum].Parse(GetType(ConType), InitValue(0))
                ' Slots 3 to 5 map to OperatePW(0,0), (0,1) and (1,0); WriteInitValue writes them
                ' back to the same slots.
                OperatePW(0, 0) = InitValue(3)
                OperatePW(0, 1) = InitValue(4)
                OperatePW(1, 0) = InitValue(5)
            Catch ex As Exception
                ' FileClose releases the file number even when the failure happened after
                ' FileOpen. The defaults set here mirror the missing-file branch.
                FileClose(m_fileNumber)
                InitValue(0) = GetConName(ConType.HGM8150)
                InitValue(1) = "0"
                InitValue(2) = "0"
                Return
            End Try
        End If
        ' Replaces Nothing with empty strings so that Val and later comparisons see text. This
        ' also covers the missing-file path, which never assigns these entries.
        If OperatePW(0, 0) Is Nothing Then OperatePW(0, 0) = ""
        If OperatePW(0, 1) Is Nothing Then OperatePW(0, 1) = ""
        If OperatePW(1, 0) Is Nothing Then OperatePW(1, 0) = ""
        ' Val of an empty or non-numeric string is 0, and any value of 3 or more leaves
        ' OperatePower as it was. Example: "2" sets 2, "" sets 0, and "5" changes nothing.
        If Val(OperatePW(0, 1)) < 3 Then OperatePower = Val(OperatePW(0, 1))
    End Sub
    ''' <summary>
    ''' Rewrites Init.ini as "key=value" lines, one per InitStr entry, in the slot order
    ''' ReadInitValue expects. It first refreshes slot 0 from ControlType and slots 3 to 5 from
    ''' OperatePW; slots 1 and 2 are written as they stand. OpenMode.Output truncates the file, and
    ''' since there is no Try here, an IO error reaches the caller.
    ''' </summary>
    Public Sub WriteInitValue()
        Dim SrPath As String
        Dim m_fileNumber As Integer
        Dim StrHold As String = ""
        Dim MyByte As Byte
        SrPath = Application.StartupPath & "\Init.ini"
        m_fileNumber = FreeFile()
        FileOpen(m_fileNumber, SrPath, OpenMode.Output)
        InitValue(0) = GetConName(ControlType)
        InitValue(3) = OperatePW(0, 0)
        InitValue(4) = OperatePW(0, 1)
        InitValue(5) = OperatePW(1, 0)

        ' ReadInitValue discards everything up to the first "=", so these key labels can change
        ' freely as long as none contains "=" or a comma.
        InitStr(0) = "模块"
        InitStr(1) = "语言"
        InitStr(2) = "端口"
        InitStr(3) = "技术员1"
        InitStr(4) = "技术员2"
        InitStr(5) = "工程师"
        For MyByte = 0 To UBound(InitStr)
            ' Print adds no line ending of its own, hence the explicit vbCrLf.
            Print(m_fileNumber, InitStr(MyByte) & "=" & InitValue(MyByte) & vbCrLf)
        Next
        FileClose(m_fileNumber)
    End Sub
    ''' <summary>
    ''' Loads Config.ini, one value per line, into AllConfig and unpacks it into the display
    ''' settings. The layout is six scalars at 0 to 5, then EngineDispNum, then ElectricDispNum,
    ''' then nine lower/upper pairs for WatchRange. SaveConfig writes the same layout, so the two
    ''' must change together. A missing file and any error (unreadable file, more than 49 lines, a
    ''' value that fails to convert) both apply the same built-in defaults, which appear twice and
    ''' must be kept identical.
    ''' </summary>
    Public Sub OpenConfig()
        Dim SrPath As String
        Dim m_fileNumber As Integer
        Dim StrHold As String = ""
        Dim num As Integer
        SrPath = Application.StartupPath & "\Config.ini"
        If (Not IO.File.Exists(SrPath)) Then
            BAutoCom = 0
            Oil_Unit = 0
            Temp_Unit = 0
            EngineWatchNum = 4
            ElectricWatchNum = 12
            ElectricWatchDispNum = 12
            EngineDispNum(0) = 27
            EngineDispNum(1) = 28
            EngineDispNum(2) = 29
            EngineDispNum(3) = 30
            ElectricDispNum(0) = 6
            ElectricDispNum(1) = 7
            ElectricDispNum(2) = 8
            ElectricDispNum(3) = 15
            ElectricDispNum(4) = 12
            ElectricDispNum(5) = 13
            ElectricDispNum(6) = 9
            ElectricDispNum(7) = 10
            ElectricDispNum(8) = 11
            ElectricDispNum(9) = 16
            ElectricDispNum(10) = 14
            ElectricDispNum(11) = 20
            ' Row 0 of WatchRange holds the lower value and row 1 the upper value of each of the
            ' nine entries; for example, entry 7 spans 45 to 55.
            WatchRange(0, 0) = 0
            WatchRange(1, 0) = 3000
            WatchRange(0, 1) = 0
            WatchRange(1, 1) = 140
            WatchRange(0, 2) = 0
            WatchRange(1, 2) = 1200
            WatchRange(0, 3) = 0
            WatchRange(1, 3) = 40
            WatchRange(0, 4) = 0
            WatchRange(1, 4) = 500
            WatchRange(0, 5) = 0
            WatchRange(1, 5) = 300
            WatchRange(0, 6) = 0
            WatchRange(1, 6) = 500
            WatchRange(0, 7) = 45
            WatchRange(1, 7) = 55
            WatchRange(0, 8) = 0
            WatchRange(1, 8) = 500
        Else
            Try
                m_fileNumber = FreeFile()
                FileOpen(m_fileNumber, SrPath, OpenMode.Input)
                num = 0
                While Not EOF(m_fileNumber)
                    Input(m_fileNumber, StrHold)
                    ' AllConfig has 49 slots, so a 50th line throws and lands in the Catch.
                    AllConfig(num) = StrHold
                    num += 1
                End While
                BAutoCom = AllConfig(0)
                Oil_Unit = AllConfig(1)
                Temp_Unit = AllConfig(2)
                EngineWatchNum = AllConfig(3)
                ElectricWatchNum = AllConfig(4)
                ElectricWatchDispNum = AllConfig(5)
                ' Offsets depend on the array lengths. With 4 engine and 12 electric entries,
                ' EngineDispNum reads indices 6 to 9 and ElectricDispNum reads 10 to 21.
                For num = 0 To EngineDispNum.Length - 1
                    EngineDispNum(num) = AllConfig(6 + num)
                Next
                For num = 0 To ElectricDispNum.Length - 1
                    ElectricDispNum(num) = AllConfig(6 + EngineDispNum.Length + num)
                Next
                For num = 0 To 8
                    ' The pairs start after both lists. With the lengths above, entry n reads
                    ' index 22 + 2n for the lower value and 23 + 2n for the upper, so entry 8 uses
                    ' 38 and 39.
                    WatchRange(0, num) = AllConfig(6 + ElectricDispNum.Length + EngineDispNum.Length + 2 * num)
                    WatchRange(1, num) = AllConfig(6 + ElectricDispNum.Length + EngineDispNum.Length + 2 * num + 1)
                Next
                '最后关闭文件
                FileClose(m_fileNumber)
            Catch ex As Exception
                FileClose(m_fileNumber)
                BAutoCom = 0
                Oil_Unit = 0
                Temp_Unit = 0
                EngineWatchNum = 4
                ElectricWatchNum = 12
                ElectricWatchDispNum = 12
                EngineDispNum(0) = 27
                EngineDispNum(1) = 28
                EngineDispNum(2) = 29
                EngineDispNum(3) = 30
                ElectricDispNum(0) = 6
                ElectricDispNum(1) = 7
                ElectricDispNum(2) = 8
                ElectricDispNum(3) = 15
                ElectricDispNum(4) = 12
                ElectricDispNum(5) = 13
                ElectricDispNum(6) = 9
                ElectricDispNum(7) = 10
                ElectricDispNum(8) = 11
                ElectricDispNum(9) = 16
                ElectricDispNum(10) = 14
                ElectricDispNum(11) = 20
                WatchRange(0, 0) = 0
                WatchRange(1, 0) = 3000
                WatchRange(0, 1) = 0
                WatchRange(1, 1) = 140
                WatchRange(0, 2) = 0
                WatchRange(1, 2) = 1200
                WatchRange(0, 3) = 0
                WatchRange(1, 3) = 40
                WatchRange(0, 4) = 0
                WatchRange(1, 4) = 500
                WatchRange(0, 5) = 0
                WatchRange(1, 5) = 300
                WatchRange(0, 6) = 0
                WatchRange(1, 6) = 500
                WatchRange(0, 7) = 45
                WatchRange(1, 7) = 55
                WatchRange(0, 8) = 0
                WatchRange(1, 8) = 500
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Makes sure COM is open on the port selected in ConfigS.Comb_COM, and returns True if so. An
    ''' open port is reused unless the selection changed or ComData_Err reports repeated bad
    ''' replies; in either case the port is closed and reopened. After a failed open, Com_Err stays
    ''' set and later calls for the same port return False at once, so trying again needs a
    ''' different port or Com_Err cleared elsewhere.
    ''' </summary>
    Public Function OpenCom() As Boolean
        On Error GoTo ErrHandler
        ' With nothing selected, the list is rebuilt from the ports present and the last one is
        ' chosen. On Error Resume Next makes this step ignore its own errors, and the handler is
        ' re-armed afterwards.
        If ConfigS.Comb_COM.SelectedItem Is Nothing Then
            On Error Resume Next
            ConfigS.Comb_COM.Items.Clear()
            ConfigS.Comb_COM.Items.AddRange(SerialPort.GetPortNames)
            If ConfigS.Comb_COM.Items.Count > 0 Then
                ConfigS.Comb_COM.SelectedIndex = ConfigS.Comb_COM.Items.Count - 1
            End If
            On Error GoTo ErrHandler
        End If

        If COM.IsOpen = True Then
            ' Open on a different port: close it and fall through to reopen on the selected one.
            If COM.PortName <> ConfigS.Comb_COM.SelectedItem Then
                COM.Close()
            ElseIf ComData_Err Then
                ' Reply errors have piled up on this port, so close it and let the reopen below
                ' start fresh.
                Com_Err = False
                COM.Close()
            Else
                ' A healthy port is already open on the selected name, so there is nothing to do.
                Com_Err = False
                Return True
            End If
        Else
            ' The port is closed and its last open failed on this same name, so skip the attempt
            ' and report False.
            If Com_Err = True And COM.PortName = ConfigS.Comb_COM.SelectedItem Then
                Return False
            End If
        End If
        ' If the list is still empty, SelectedItem is Nothing, and setting PortName raises an
        ' error that lands in ErrHandler.
        COM.PortName = ConfigS.Comb_COM.SelectedItem
        COM.BaudRate = 9600
        COM.DataBits = 8
        COM.StopBits = Stop_bit
        COM.Open()
        Com_Err = False
        Return True
' Any failure above shows the message, sets Com_Err so the next call on the same port returns
' False at once, and returns False.
ErrHandler:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        Com_Err = True
        Return False
    End Function
    ''' <summary>
    ''' Packs the current display settings into AllConfig in the layout OpenConfig reads, then
    ''' writes every slot from 0 to UBound as one line each. With the 49-slot array from Work, the
    ''' file always gets 49 lines, including unused tail slots. Errors are shown in a message box,
    ''' not raised.
    ''' </summary>
    Public Sub SaveConfig()
        Dim SrPath As String
        Dim m_fileNumber As Integer
        Dim StrHold As String = ""
        Dim MyByte As Byte
        SrPath = Application.StartupPath & "\Config.ini"
        m_fileNumber = FreeFile()
        Try
            FileOpen(m_fileNumber, SrPath, OpenMode.Output)
            AllConfig(0) = BAutoCom
            AllConfig(1) = Oil_Unit
            AllConfig(2) = Temp_Unit
            AllConfig(3) = EngineWatchNum
            AllConfig(4) = ElectricWatchNum
            AllConfig(5) = ElectricWatchDispNum
            For MyByte = 0 To EngineDispNum.Length - 1
                AllConfig(6 + MyByte) = EngineDispNum(MyByte)
            Next
            For MyByte = 0 To ElectricDispNum.Length - 1
                AllConfig(6 + EngineDispNum.Length + MyByte) = ElectricDispNum(MyByte)
            Next
            For MyByte = 0 To 8
                AllConfig(6 + ElectricDispNum.Length + EngineDispNum.Length + 2 * MyByte) = WatchRange(0, MyByte)
                AllConfig(6 + ElectricDispNum.Length + EngineDispNum.Length + 2 * MyByte + 1) = WatchRange(1, MyByte)
            Next
            For MyByte = 0 To UBound(AllConfig)
                Print(m_fileNumber, CStr(AllConfig(MyByte)) & vbCrLf)
            Next

            FileClose(m_fileNumber)
        Catch ex As Exception
            FileClose(m_fileNumber)
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Fills row 1 of DataName with the display name of each of the 32 measurement slots. Slots 0
    ''' to 2, 6 to 8 and 15 take bus (母排) names for the model in the first Case and mains (市电) names
    ''' for the models in the second. A ConType in neither Case leaves those seven slots unchanged.
    ''' The remaining slots get the same names for every model.
    ''' </summary>
    Public Sub InitList()
        Select Case ControlType
            Case ConType.HGM8150
                DataName(1, 0) = "母排Uab"
                DataName(1, 1) = "母排Ubc"
                DataName(1, 2) = "母排Uca"
                DataName(1, 6) = "母排Ua"
                DataName(1, 7) = "母排Ub"
                DataName(1, 8) = "母排Uc"
                DataName(1, 15) = "母排频率"
            Case ConType.HGM8130, ConType.HGM8110A, ConType.HGM8120A, ConType.HGM8110B, ConType.HGM8120B
                DataName(1, 0) = "市电Uab"
                DataName(1, 1) = "市电Ubc"
                DataName(1, 2) = "市电Uca"
                DataName(1, 6) = "市电Ua"
                DataName(1, 7) = "市电Ub"
                DataName(1, 8) = "市电Uc"
                DataName(1, 15) = "市电频率"
        End Select

        DataName(1, 3) = "发电Uab"
        DataName(1, 4) = "发电Ubc"
        DataName(1, 5) = "发电Uca"
        DataName(1, 9) = "发电Ua"
        DataName(1, 10) = "发电Ub"
        DataName(1, 11) = "发电Uc"
        DataName(1, 12) = "电流Ia"
        DataName(1, 13) = "电流Ib"
        DataName(1, 14) = "电流Ic"
        DataName(1, 16) = "发电频率"
        DataName(1, 17) = "A相有功"
        DataName(1, 18) = "B相有功"
        DataName(1, 19) = "C相有功"
        DataName(1, 20) = "总有功功率"
        DataName(1, 21) = "A相视在功率"
        DataName(1, 22) = "B相视在功率"
        DataName(1, 23) = "C相视在功率"
        DataName(1, 24) = "总视在功率"
        DataName(1, 25) = "总无功功率"
        DataName(1, 26) = "液位"
        DataName(1, 27) = "转速"
        DataName(1, 28) = "水温"
        DataName(1, 29) = "油压"
        DataName(1, 30) = "电池电压"
        DataName(1, 31) = "充电机电压"
    End Sub
    ''' <summary>
    ''' Reads the controller's parameter area at ModAddr in 17 blocks through ReadWriteData, moving
    ''' Frm_Main.ProgressBar1 up by 25 steps from its starting value. Only the first block is
    ''' required: if it fails, the function returns False at once. A failed later block only skips
    ''' its progress step, and the result is still True. With ComCmd.RConfig or ComCmd.RModeConfig
    ''' set, ReadWriteData places the blocks one after another, filling InData 0 to 767.
    ''' </summary>
    Public Function ReadModConfig() As Boolean
        Dim Baohudu As Byte
        ReadModConfig = False
        ' Com_Hold is set while ReadWriteData is mid-transfer. Because that loop pumps messages,
        ' this call could otherwise start a second transfer on top of the first, so it returns
        ' False instead.
        If Com_Hold Then Exit Function
        '保护进度条
        If Frm_Main.ProgressBar1.Value <= 75 Then
            ' The base is capped so that base + 25 never exceeds 100. A bar at 60 stays at 60 and
            ' ends at 85, while a bar at 80 is pulled back to 70 and ends at 95.
            Baohudu = Frm_Main.ProgressBar1.Value
        Else
            Baohudu = 70
        End If
        ' Block 1000 (&H3E8), 27 words, fills InData 0 to 26.
        If ReadWriteData(ModAddr, &H3, &H3E8, 27) Then
            Frm_Main.ProgressBar1.Value = Baohudu + 1
        Else
            ' RemainBarValue records the part of the bar left unused.
            RemainBarValue = 100 - Frm_Main.ProgressBar1.Value
            Exit Function
        End If

        ' Each offset is the previous offset plus the previous block's count. 1100 holds 13 words
        ' at 27 (27 + 13 = 40, where 1200 starts); 1200 holds 45 at 40; 1300 holds 39 at 85; 1400
        ' holds 34 at 124; 1500 holds 7 at 158; 1600 holds 11 at 165; 1900 holds 18 at 176; and
        ' 2000 holds 227 at 194.
        If ReadWriteData(ModAddr, &H3, &H44C, 13) Then Frm_Main.ProgressBar1.Value = Baohudu + 3
        If ReadWriteData(ModAddr, &H3, &H4B0, 45) Then Frm_Main.ProgressBar1.Value = Baohudu + 5
        If ReadWriteData(ModAddr, &H3, &H514, 39) Then Frm_Main.ProgressBar1.Value = Baohudu + 7
        If ReadWriteData(ModAddr, &H3, &H578, 34) Then Frm_Main.ProgressBar1.Value = Baohudu + 9
        If ReadWriteData(ModAddr, &H3, &H5DC, 7) Then Frm_Main.ProgressBar1.Value = Baohudu + 11
        If ReadWriteData(ModAddr, &H3, &H640, 11) Then Frm_Main.ProgressBar1.Value = Baohudu + 13
        If ReadWriteData(ModAddr, &H3, &H76C, 18) Then Frm_Main.ProgressBar1.Value = Baohudu + 15
        ' 227 words exceed the 120-register chunk limit, so ReadWriteData splits this block into
        ' 120 and 107.
        If ReadWriteData(ModAddr, &H3, &H7D0, 227) Then Frm_Main.ProgressBar1.Value = Baohudu + 16
        ' 2500 holds 135 words at 421 (split into 120 and 15), 3000 holds 86 at 556, and 4000,
        ' 4100 and 4200 hold 10 each at 642, 652 and 662.
        If ReadWriteData(ModAddr, &H3, &H9C4, 135) Then Frm_Main.ProgressBar1.Value = Baohudu + 17
        If ReadWriteData(ModAddr, &H3, &HBB8, 86) Then Frm_Main.ProgressBar1.Value = Baohudu + 18
        If ReadWriteData(ModAddr, &H3, &HFA0, 10) Then Frm_Main.ProgressBar1.Value = Baohudu + 19
        If ReadWriteData(ModAddr, &H3, 4100, 10) Then Frm_Main.ProgressBar1.Value = Baohudu + 20
        If ReadWriteData(ModAddr, &H3, 4200, 10) Then Frm_Main.ProgressBar1.Value = Baohudu + 21
        ' 4300 holds 87 words at 672, ending at 758, the span Work copies into JZCSData. 4500
        ' holds 8 at 759, and the single word at CompanyJZAddr lands at 767, the last index.
        If ReadWriteData(ModAddr, &H3, 4300, 87) Then Frm_Main.ProgressBar1.Value = Baohudu + 22
        If ReadWriteData(ModAddr, &H3, 4500, 8) Then Frm_Main.ProgressBar1.Value = Baohudu + 23
        If ReadWriteData(ModAddr, &H3, CompanyJZAddr, 1) Then Frm_Main.ProgressBar1.Value = Baohudu + 24


        ' The bar is forced to base + 25 even when some later blocks failed.
        Frm_Main.ProgressBar1.Value = Baohudu + 25
        RemainBarValue = 100 - Frm_Main.ProgressBar1.Value
        Return True
    End Function
    ''' <summary>
    ''' Sends one request frame per chunk. For function codes 3, 5 and 6, or when ByteNum gives the
    ''' expected reply length, it waits for the reply, checks its CRC and unpacks its big-endian
    ''' words into InData. Reads (code 3) longer than 120 registers are split into 120-register
    ''' chunks at increasing addresses, each tried up to three times, and the returned Res is that
    ''' of the last chunk. Com_Hold is held throughout, and the outcome updates Data_err_num and
    ''' ComData_Err, which OpenCom watches.
    ''' </summary>
    Public Function ReadWriteData(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As UInt16, ByVal DataLeng As UInt16, Optional ByVal ByteNum As UInt16 = 0) As Boolean
        '发送命令，功能码为3时读取数据，发送十六进制格式系列
        '在完成设定后死掉，100ms（可设定）无响应，最多重试三次，设定错误，通信故障
        Dim ComBuf() As Byte
        Dim StartAdd As UInt16
        Dim ByteCount As UInt16
        Dim Leng As UInt16
        Dim InDataStartAdd As UInt16
        Dim Res As Boolean
        Dim RetryNum As Byte
        Dim Ofset As UInt16
        Dim DataStart As Byte
        Dim TotalLeng As UInt16
        Dim i As UInt16
        ReadWriteData = False
        Ofset = 0
        StartAdd = 0
        DataStart = 3
        InDataStartAdd = 0
        TotalLeng = DataLeng
        ' Com_Hold stays True until Lab_Data_Err, so ReadModConfig refuses to start another
        ' transfer in the meantime.
        Try
            '基数
            Com_Hold = True
            Do

                ' Chunk size in registers. Only code 3 is capped; other codes send DataLeng
                ' unchanged in bytes 4 and 5.
                ByteCount = 120
                ' Three attempts per chunk.
                RetryNum = 3
                If DataLeng > ByteCount And FunNum = 3 Then
                    Leng = ByteCount
                Else
                    Leng = DataLeng
                End If
                Do
                    Res = False
                    If Com_Err Then GoTo Lab_Data_Err
                    If ByteNum = 0 Then
                        If FunNum = 3 Then
                            '命令或读数据成功时返回数据字节数（不包括CRC）
                            ByteNum = Leng * 2 + 5
                            ' A reply to a read is address, function, byte count, 2 x Leng data
                            ' bytes, then the 2-byte CRC. Example: Leng 120 gives ByteNum 245 and
                            ' StartAdd 240 data bytes, starting at index 3.
                            StartAdd = ByteNum - 5
                            DataStart = 3
                        ElseIf FunNum = 5 Then
                            '命令或写数据成功时返回数据字节数（不包括CRC）
                            ByteNum = 8
                            ' A code 5 or 6 reply is 8 bytes long. StartAdd 2 means one word is
                            ' copied, taken from index 4 for code 5 and from index 3 for code 6.
                            StartAdd = ByteNum - 6
                            DataStart = 4
                        ElseIf FunNum = 6 Then
                            '命令或写数据成功时返回数据字节数（不包括CRC）
                            ByteNum = 8
                            StartAdd = ByteNum - 6
                            DataStart = 3
                        End If
                    Else

                        ' With a caller-given ByteNum, code 12 takes data from index 2 with a
                        ' 4-byte overhead, and every other code assumes the 5-byte overhead of a
                        ' read.
                        If FunNum = 12 Then
                            StartAdd = ByteNum - 4
                            DataStart = 2
                        Else
                            StartAdd = ByteNum - 5
                            DataStart = 3
                        End If
                    End If

                    ReDim ComBuf(7)
                    ComBuf(0) = Addr '发送的地址
                    ComBuf(1) = FunNum '功能码
                    ' Start register, high byte first, moved on by Ofset for later chunks; the
                    ' second chunk of a 227-word read at 2000 asks for 2120.
                    ComBuf(2) = CByte((StartAddr + Ofset) >> 8)
                    ComBuf(3) = CByte((StartAddr + Ofset) And 255)

                    ComBuf(4) = CByte(Leng >> 8)
                    ComBuf(5) = CByte(Leng And 255)
                    ' CRC seed is &HFFFF, and bytes 6 and 7 carry the result low byte first.
                    CRCH = 255 : CRCL = 255
                    Calc_CRC(ComBuf(0))
                    Calc_CRC(ComBuf(1))
                    Calc_CRC(ComBuf(2))
                    Calc_CRC(ComBuf(3))
                    Calc_CRC(ComBuf(4))
                    Calc_CRC(ComBuf(5))
                    ComBuf(6) = CRCL
                    ComBuf(7) = CRCH
                    ' These 100 ms limits apply to each write and read call; the wait for the
                    ' whole reply is governed by Tmr_Rxd.
                    COM.WriteTimeout = 100
                    COM.ReadTimeout = 100
                    ' Clearing both buffers drops stale bytes, so BytesToRead counts only this
                    ' reply.
                    COM.DiscardOutBuffer()
                    COM.DiscardInBuffer()
                    COM.Write(ComBuf, 0, 8)

                    ' No known reply length (a code other than 3, 5 or 6 without ByteNum): the
                    ' request has gone out and the function returns False without reading.
                    If ByteNum = 0 Then Exit Function
                    ' The buffer is sized to exactly the expected reply length.
                    ReDim ComBuf(ByteNum - 1)
                    Tmr_Rxd_Flag = False
                    Tmr_Rxd.Interval = 1000
                    Tmr_Rxd.Enabled = True
                    ' Waits until exactly ByteNum bytes are queued or the 1000 ms timer fires.
                    ' DoEvents keeps the window responsive and also lets Tmr_Rxd raise its Tick,
                    ' which is dispatched through the message loop.
                    While Not Tmr_Rxd_Flag
                        If COM.BytesToRead = ByteNum Then Exit While
                        Application.DoEvents()
                    End While
                    Tmr_Rxd.Enabled = False
                    ' Read returns whatever is queued, which may be short after a timeout; that
                    ' gives a CRC mismatch and a retry. With nothing queued, Read throws a
                    ' TimeoutException after the 100 ms ReadTimeout, which jumps to Lab_Data_Err
                    ' with Res False and skips any remaining attempts.
                    COM.Read(ComBuf, 0, ByteNum)
                    ' Drops anything that arrived beyond ByteNum.
                    COM.DiscardInBuffer()
                    '起始字节
                    CRCH = 255 : CRCL = 255
                    ' The CRC covers everything except the two trailing CRC bytes, which it is
                    ' then compared with, low byte first.
                    For i = 0 To ByteNum - 3
                        Calc_CRC(ComBuf(i))
                        Application.DoEvents()
                    Next
                    '校验
                    If StartAddr >= ChineseUcode_Addr Then
                        ' InData is sized for the target area before unpacking, with the tests
                        ' checked in this order. From ChineseUcode_Addr upwards it gets exactly
                        ' TotalLeng words at offset 0; from 10000 upwards it gets 398 words at
                        ' offset 0; anything lower gets the 768-word layout. ReDim Preserve keeps
                        ' existing words but drops any beyond a smaller new bound.
                        ReDim Preserve InData(TotalLeng - 1)
                        InDataStartAdd = 0
                    ElseIf StartAddr >= 10000 Then
                        ReDim Preserve InData(397)
                        InDataStartAdd = 0
                    Else
                        ReDim Preserve InData(767)
                    End If
                    ' Only a reply whose CRC matches is unpacked; a mismatch leaves Res False and
                    ' the chunk is retried.
                    If ComBuf(ByteNum - 2) = CRCL And ComBuf(ByteNum - 1) = CRCH Then
                        '计算偏移量
                        If ComCmd.RConfig Or ComCmd.RModeConfig Then
                            ' With ComCmd.RConfig or ComCmd.RModeConfig set, each configuration
                            ' block's start address maps to its place in the 768-word image. Each
                            ' offset is the previous offset plus the register count ReadModConfig
                            ' reads for that previous block; for example, 1100 maps to 27 because
                            ' block 1000 is 27 words long. An address not listed keeps the offset
                            ' already in InDataStartAdd.
                            Select Case StartAddr
                                Case 0, JianKongAddr, 1000
                                    InDataStartAdd = 0
                                Case 1100
                                    InDataStartAdd = 27
                                Case 1200
                                    InDataStartAdd = 40
                                Case 1300
                                    InDataStartAdd = 85
                                Case 1400
                                    InDataStartAdd = 124
                                Case 1500
                                    InDataStartAdd = 158
                                Case 1600
                                    InDataStartAdd = 165
                                Case 1900
                                    InDataStartAdd = 176
                                Case 2000
                                    InDataStartAdd = 194
                                Case 2500
                                    InDataStartAdd = 421
                                Case 3000
                                    InDataStartAdd = 556
                                Case 4000
                                    InDataStartAdd = 642
                                Case 4100
                                    InDataStartAdd = 652
                                Case 4200
                                    InDataStartAdd = 662
                                Case 4300
                                    InDataStartAdd = 672
                                Case 4500
                                    InDataStartAdd = 759
                                Case CompanyJZAddr
                                    InDataStartAdd = 767
                            End Select
                        End If
                        ' Two bytes make one word, high byte first: bytes &H12 and &H34 give
                        ' &H1234 (4660). The index adds Ofset for later chunks, so word 0 of the
                        ' second chunk of the 2000 block lands at 194 + 120 = 314.
                        For i = 0 To StartAdd - 1 Step 2
                            InData(InDataStartAdd + i \ 2 + Ofset) = ComBuf(i + DataStart)
                            InData(InDataStartAdd + i \ 2 + Ofset) = (InData(InDataStartAdd + i \ 2 + Ofset) << 8) + ComBuf(i + DataStart + 1)
                            Application.DoEvents()
                        Next
                        Res = True
                    End If
                    ' Leaves the retry loop on success; otherwise RetryNum counts down from 3.
                    If Res Then Exit Do
                    RetryNum -= 1
                Loop While RetryNum > 0
                '正确的情况下，读数递增地址，若全部完成或出错则退出。
                '单个寄存器功能码，最大读写数为1
                If DataLeng > ByteCount And FunNum <> 1 And FunNum <> 5 And FunNum <> 6 Then
                    ' Another chunk follows only for codes other than 1, 5 and 6 while more than
                    ' 120 registers remain. Ofset advances by 120, DataLeng shrinks by 120, and
                    ' ByteNum is cleared so the next reply length is derived again. Example: 135
                    ' registers at 2500 become chunks of 120 and 15.
                    Ofset += ByteCount
                    DataLeng -= ByteCount
                    ByteNum = 0
                Else
                    Exit Do
                End If
            Loop
        Catch ex As Exception
            ' Any exception, including a read timeout, ends the transfer with the current Res.
            GoTo Lab_Data_Err
        End Try
Lab_Data_Err:
        ' Success clears the error count. Each failure adds one, and once the count is above 3 it
        ' is reset to 3 before the increment and ComData_Err is raised. Counting from 0, the fifth
        ' failure in a row is the first to set ComData_Err, and every later failure keeps it set
        ' until a success.
        If Res Then
            ComData_Err = False
            Data_err_num = 0
        Else
            If Data_err_num > 3 Then Data_err_num = 3 : ComData_Err = True
            Data_err_num += 1
        End If
        ' Released on every path that reaches this label.
        Com_Hold = False

        Return Res
    End Function

    ''' <summary>
    ''' Ends the wait in ReadWriteData and disables itself, so each arming gives a single tick.
    ''' </summary>
    Sub Tmr_Rxd_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tmr_Rxd.Tick
        Tmr_Rxd_Flag = True : Tmr_Rxd.Enabled = False
    End Sub
    '双字节循环冗余校验算法
    Public Sub Calc_CRC(ByVal Va As Byte)
        ' CRC-16 held as two bytes, CRCH:CRCL. The byte is XORed into the low half; then eight
        ' rounds each shift the 16-bit value right by one and, when the bit shifted out was 1, XOR
        ' in &HA001 (&HA0 into the high byte, &H01 into the low). With the &HFFFF seed set by
        ' callers, this is the CRC-16 used by Modbus RTU, sent low byte first.
        CRCL = CRCL Xor Va
        For i = 0 To 7
            ' The low bit is tested before the shift because that is the bit the shift discards.
            If (CRCL And &H1) = 1 Then
                ShiftR(CRCH, CRCL)
                CRCH = CRCH Xor &HA0
                CRCL = CRCL Xor &H1
            Else
                ShiftR(CRCH, CRCL)
            End If
        Next

    End Sub
    Public Sub ShiftR(ByRef VH As Byte, ByRef VL As Byte)
        ' Shifts the 16-bit pair right by one, moving bit 0 of VH into bit 7 of VL. Example: VH
        ' &H01 and VL &H02 become VH &H00 and VL &H81.
        VL = VL \ 2
        If (VH And &H1) = 1 Then VL = VL Or &H80
        VH = VH \ 2
    End Sub
    Public Function Cint16(ByVal Data As UInt16) As Int16
        ' Reads a 16-bit register as two's complement: 65535 gives -1, 32768 gives -32768, and
        ' 32767 stays 32767.
        If Data >= 32768 Then
            Cint16 = Data - 65536
        Else
            Cint16 = Data
        End If
    End Function

    Public Function Cuint16(ByVal Data As Int32) As UInt16
        ' Inverse of Cint16: -1 gives 65535 and -32768 gives 32768. Inputs below -65536 or above
        ' 65535 fall outside 0 to 65535 and raise an OverflowException.
        If Data < 0 Then
            Cuint16 = 65536 + Data
        Else
            Cuint16 = Data
        End If
    End Function
    Public Function CToFChange(ByVal Temp As Int16) As String
        ' Fahrenheit is 32 + 1.8 x Celsius, rounded to a whole number by the "###" format: 25
        ' gives "25°C(77°F)" and 100 gives "100°C(212°F)".
        CToFChange = CStr(Temp) & "°C" & "(" & Format(32 + Temp * 1.8, "###") & "°F" & ")"
    End Function
    Public Function kPaToPChange(ByVal p As Int16) As String
        ' 1 kPa is taken as 0.145 psi and 100 kPa as 1 bar, so 300 gives
        ' "300kPa(43.50Psi,3.00Bar)".
        kPaToPChange = CStr(p) & "kPa(" & Format(p * 0.145, "0.00") & "Psi," & Format(p / 100, "0.00") & "Bar)"
    End Function
    Public Function DisTime(ByVal Sec As UInt32, Optional ByVal multiple As Decimal = 1) As String
        Dim Times As Decimal
        ' The product may be fractional, and any fraction is kept in the seconds part.
        Times = multiple * Sec
        ' Below a minute the value is printed as it is: 45 gives "45s", and multiple 0.1 with Sec
        ' 7 gives "0.7s".
        If Times < 60 Then
            DisTime = Times & "s"
        ElseIf Times < 3600 Then
            ' Whole minutes print without seconds and keep a trailing space: 120 gives "2min ",
            ' 125 gives "2min 5s", and 125.5 gives "2min 5.5s".
            If Times Mod 60 = 0 Then
                DisTime = CLng(Int(Times)) \ 60 & "min "
            Else
                DisTime = CLng(Int(Times)) \ 60 & "min " & Times Mod 60 & "s"
            End If
        ElseIf Times < 86400 Then
            ' Under a day, a zero minute part is left out: 3600 gives "1h ", 3605 gives "1h 5s",
            ' 3725 gives "1h 2min 5s", and 7320 gives "2h 2min ".
            If (CLng(Int(Times Mod 3600))) \ 60 = 0 Then
                If Times Mod 3600 Mod 60 = 0 Then
                    DisTime = CLng(Int(Times)) \ 3600 & "h "
                Else
                    DisTime = CLng(Int(Times)) \ 3600 & "h " & Times Mod 3600 Mod 60 & "s"
                End If
            Else
                If Times Mod 3600 Mod 60 = 0 Then
                    DisTime = CLng(Int(Times)) \ 3600 & "h " & (CLng(Int(Times Mod 3600))) \ 60 & "min "
                Else
                    DisTime = CLng(Int(Times)) \ 3600 & "h " & (CLng(Int(Times Mod 3600))) \ 60 & "min " & Times Mod 3600 Mod 60 & "s"
                End If
            End If
        Else
            ' From a day upwards, all four parts always print: 86400 gives "1d 0h 0min 0s" and
            ' 90061 gives "1d 1h 1min 1s".
            DisTime = CLng(Int(Times)) \ 86400 & "d " & (CLng(Int(Times Mod 86400))) \ 3600 & "h " & (CLng(Int(Times Mod 86400 Mod 3600))) \ 60 & "min " & Times Mod 86400 Mod 3600 Mod 60 & "s"
        End If
    End Function
    ''' <summary>
    ''' Turns an event record's two codes into text. Group 0 has eleven fixed start reasons for Num1
    ''' 0 to 10, with anything else giving an empty string. Groups 1 and 2 look up GetActionName at
    ''' 16 + Num1 and 192 + Num1, so group 2 with Num1 3 asks for 195. Any other group gives a
    ''' single space.
    ''' </summary>
    Public Function EventLogName(ByVal num As Byte, ByVal Num1 As Byte) As String
        EventLogName = ""
        Select Case num
            Case 0
                Select Case Num1
                    Case 0
                        EventLogName = "手动开机"
                    Case 1
                        EventLogName = "手动停机"
                    Case 2
                        EventLogName = "自动停机"
                    Case 3
                        EventLogName = "远端不带载开机"
                    Case 4
                        EventLogName = "远端带载开机"
                    Case 5
                        EventLogName = "输入口市电异常开机"
                    Case 6
                        EventLogName = "市电异常开机"
                    Case 7
                        EventLogName = "调度不带载开机"
                    Case 8
                        EventLogName = "调度带载开机"
                    Case 9
                        EventLogName = "需求开机"
                    Case 10
                        EventLogName = "孤岛开机"
                End Select
            Case 1
                EventLogName = GetActionName(16 + Num1)
            Case 2
                EventLogName = GetActionName(192 + Num1)
            Case Else
                EventLogName = " "
        End Select
    End Function
    Public Function Info(ByVal inftxt As info_Text) As String
        ' info_Text members index info_Text_C directly, so that array's order must match the enum.
        Info = info_Text_C(inftxt)
    End Function
    Public Function BitSet(ByVal Checked As Boolean, ByVal a As UInt16, ByVal b As UInt16) As UInt16
        ' Sets or clears one bit of a, with b taken modulo 16. Examples: a = 5, b = 1 and Checked
        ' gives 7; a = 5, b = 2 and unchecked gives 1; b = 17 acts on bit 1. IIf evaluates both
        ' branches before choosing.
        Return IIf(Checked, a Or 1 << (b And 15), a And Not 1 << (b And 15))
    End Function
    ''' <summary>
    ''' Reads byte Num of a byte string packed high byte first into IndataConfig words, starting at
    ''' the HGM_Config_GSM offset. Even Num takes the high byte of word Num \ 2 and odd Num takes
    ''' the low byte, so with word &amp;H4142, Num 0 gives &amp;H41 and Num 1 gives &amp;H42.
    ''' </summary>
    Public Function ByteData(ByVal InDataStart As HGM_Config_GSM, ByVal Num As Byte) As Byte
        If Num Mod 2 = 0 Then
            Return IndataConfig(InDataStart + Num \ 2) >> 8
        Else
            Return IndataConfig(InDataStart + Num \ 2) And 255
        End If
    End Function
    ''' <summary>
    ''' Same word indexing as ByteData but low byte first: with word &amp;H4142, Num 0 gives
    ''' &amp;H42 and Num 1 gives &amp;H41.
    ''' </summary>
    Public Function ByteDataG(ByVal InDataStart As HGM_Config_GSM, ByVal Num As Byte) As Byte
        If Num Mod 2 = 0 Then
            Return IndataConfig(InDataStart + Num \ 2) And 255
        Else
            Return IndataConfig(InDataStart + Num \ 2) >> 8
        End If
    End Function
    ''' <summary>
    ''' Decodes a name stored in the ten words starting at Item_Num into at most twenty characters,
    ''' reading IndataConfig when type is -1 and ModConfig otherwise. Each word is byte-swapped
    ''' first. Plain bytes become Chr characters, while two-byte codes at or above the model's
    ''' threshold pick one character from the table string A. A code may straddle two words, and zm2
    ''' carries it across iterations. Item_Num + 9 must stay inside the 768-word arrays.
    ''' </summary>
    Public Function Get_Word(ByVal Item_Num As UInt16, Optional ByVal type As Int32 = -1) As String
        Dim A As String
        Get_Word = ""
        Dim zm1 As UInt16
        Dim zm2 As UInt16
        Dim Hold As UInt16
        Dim halfword As UInt16
        Dim Quyu As UInt16
        zm1 = 0
        zm2 = 0
        Hold = 0
        ' For the four models listed, codes start at lead byte 250 (words from 64000, which is
        ' &HFA00) and index the three joined tables. Every other model uses lead byte 128 (words
        ' from &H8000) and StrWord alone.
        If Connect_ConType = ConType.HGM8110A Or Connect_ConType = ConType.HGM8120A Or Connect_ConType = ConType.HGM8110B Or Connect_ConType = ConType.HGM8120B Then
            halfword = 250
            Quyu = 64000
            A = StrWord & OtherStrWord & LabelStrWord
        Else
            halfword = 128
            Quyu = &H8000
            A = StrWord
        End If
        For Num As Integer = 0 To 9

            If type = -1 Then Hold = IndataConfig(Item_Num + Num) Else Hold = ModConfig(Item_Num + Num)
            ' Swaps the two bytes of the stored word, so &H4241 becomes &H4142.
            zm1 = (Hold And &HFF) * 256 + (Hold >> 8)
            If zm2 = 0 Then
                ' A whole word at or above Quyu is one code, and its table index is (lead -
                ' halfword) x 256 + second byte, read 1-based by Mid. Example with halfword 128:
                ' &H8105 gives (129 - 128) x 256 + 5 = 261, which is character 262 of A. An index
                ' past the end of A yields an empty string.
                If zm1 >= Quyu Then
                    Hold = ((zm1 >> 8) - halfword) * 256 + (zm1 And 255)
                    Get_Word = Get_Word & Mid(A, Hold + 1, 1)
                Else
                    ' Otherwise the first byte is a character on its own: &H4142 appends "A" here
                    ' and "B" below. A zero byte still appends Chr(0).
                    Get_Word = Get_Word & Chr(zm1 >> 8)
                    ' A second byte at or above halfword starts a code that the next word's first
                    ' byte finishes, so it is held in zm2 instead of printed.
                    If (zm1 And 255) >= halfword Then

                        zm2 = (zm1 And 255)
                    Else
                        Get_Word = Get_Word & Chr(zm1 And 255)
                        zm2 = 0
                    End If
                End If
            Else
                ' Finishes a straddled code: the held lead byte and this word's first byte form
                ' the index. Example: halfword 128, zm2 &H82 and first byte &H10 give 2 x 256 + 16
                ' = 528. This word's second byte is then treated like a fresh one.
                Hold = (zm2 - halfword) * 256 + (zm1 >> 8)
                Get_Word = Get_Word & Mid(A, Hold + 1, 1)
                If (zm1 And 255) >= halfword Then

                    zm2 = (zm1 And 255)
                Else
                    Get_Word = Get_Word & Chr(zm1 And 255)
                    zm2 = 0
                End If
            End If
        Next
    End Function
    Public Sub ReadWords()
        Dim SrPath As String
        Dim m_fileNumber As Short
        Dim StrHold As String = ""
        Dim noteflag As Boolean    ' 注释行标识

        noteflag = False

        Try
            SrPath = Application.StartupPath & "\fonts.h"
            m_fileNumber = FreeFile()
            FileOpen(m_fileNumber, SrPath, OpenMode.Input)
            ' Cleared before reading, so a repeated call does not append to an earlier table.
            StrWord = ""

            While Not (EOF(m_fileNumber))
                ' Keeps the window responsive while a large file is read.
                My.Application.DoEvents()
                Input(m_fileNumber, StrHold)
                '判断注释行
                If InStr(StrHold, "/*") > 0 Then
                    noteflag = True
                ElseIf noteflag = True Then
                    If InStr(StrHold, "*/") > 0 Then
                        noteflag = False
                    End If
                    StrWord = StrWord + Trim(StrHold)
                End If

            End While
            FileClose(m_fileNumber)

        Catch ex As Exception
            MsgBox(Info(info_Text.字库不正确_请与厂家联系), MsgBoxStyle.Critical)
            FileClose(m_fileNumber)
        End Try

    End Sub
    Public Function OutItemStr(ByVal data As UInt16) As String
        '起始值
        Static StrNum As UInt16 = 0
        Try
            ' Output_C entries start with three digits and a space, such as "046 母排电压正常输出", so
            ' Substring(4) returns just the text. An out-of-range data falls back to entry StrNum,
            ' which stays 0.
            OutItemStr = Output_C(data).Substring(4)
        Catch ex As Exception
            OutItemStr = Output_C(StrNum).Substring(4)
        End Try
    End Function
    ''' <summary>
    ''' Returns the text for the input function stored in ModConfig(data). A value of 0 at one of
    ''' the nine slots 421, 436, ..., 541 (stride 15) first tries the custom name that Get_Word_Mod
    ''' decodes from the ten words at data + 5, and uses it when it is not blank. Otherwise, and for
    ''' every non-zero value, the matching Input_C entry is returned without its first three
    ''' characters. Any exception returns entry 0.
    ''' </summary>
    Public Function DInItemStr(ByVal data As UInt16) As String
        '起始值
        Static StrNum As UInt16 = 0
        Dim TempStr As String
        Try
            If ModConfig(data) = 0 Then
                Select Case data
                    Case 421
                        ' For slot 436, for example, the name comes from ModConfig 441 to 450.
                        TempStr = Get_Word_Mod(data + 5)
                        If Trim(TempStr) <> "" Then Return TempStr
                        Return Input_C(ModConfig(data)).Substring(3)
                    Case 436
                        TempStr = Get_Word_Mod(data + 5)
                        If Trim(TempStr) <> "" Then Return TempStr
                        Return Input_C(ModConfig(data)).Substring(3)
                    Case 451
                        TempStr = Get_Word_Mod(data + 5)
                        If Trim(TempStr) <> "" Then Return TempStr
                        Return Input_C(ModConfig(data)).Substring(3)
                    Case 466
                        TempStr = Get_Word_Mod(data + 5)
                        If Trim(TempStr) <> "" Then Return TempStr
                        Return Input_C(ModConfig(data)).Substring(3)
                    Case 481
                        TempStr = Get_Word_Mod(data + 5)
                        If Trim(TempStr) <> "" Then Return TempStr
                        Return Input_C(ModConfig(data)).Substring(3)
                    Case 496
                        TempStr = Get_Word_Mod(data + 5)
                        If Trim(TempStr) <> "" Then Return TempStr
                        Return Input_C(ModConfig(data)).Substring(3)
                    Case 511
                        TempStr = Get_Word_Mod(data + 5)
                        If Trim(TempStr) <> "" Then Return TempStr
                        Return Input_C(ModConfig(data)).Substring(3)
                    Case 526
                        TempStr = Get_Word_Mod(data + 5)
                        If Trim(TempStr) <> "" Then Return TempStr
                        Return Input_C(ModConfig(data)).Substring(3)
                    Case 541
                        TempStr = Get_Word_Mod(data + 5)
                        If Trim(TempStr) <> "" Then Return TempStr
                        Return Input_C(ModConfig(data)).Substring(3)
                    Case Else
                        Return Input_C(StrNum).Substring(3)

                End Select
            Else
                ' Input_C entries such as "15 市电合闸状态输入" carry a two-digit prefix and a space, so
                ' Substring(3) leaves just the text.
                Return Input_C(ModConfig(data)).Substring(3)
            End If
        Catch ex As Exception
            Return Input_C(StrNum).Substring(3)
        End Try
    End Function
    ''' <summary>
    ''' Same decoding as Get_Word with a type other than -1, always reading ModConfig, so the two
    ''' bodies must be kept in step. DInItemStr uses it for custom input names.
    ''' </summary>
    Public Function Get_Word_Mod(ByVal Item_Num As UInt16) As String
        Dim A As String
        Get_Word_Mod = ""
        Dim zm1 As UInt16
        Dim zm3 As UInt16
        Dim Hold As UInt16
        Dim halfword As UInt16
        Dim Quyu As UInt16
        zm1 = 0
        zm3 = 0
        Hold = 0
        If Connect_ConType = ConType.HGM8110A Or Connect_ConType = ConType.HGM8120A Or Connect_ConType = ConType.HGM8110B Or Connect_ConType = ConType.HGM8120B Then
            halfword = 250
            Quyu = 64000
            A = StrWord & OtherStrWord & LabelStrWord
        Else
            halfword = 128
            Quyu = &H8000
            A = StrWord
        End If
        For Num As Integer = 0 To 9

            Hold = ModConfig(Item_Num + Num)
            zm1 = (Hold And &HFF) * 256 + (Hold >> 8)
            If zm3 = 0 Then
                If zm1 >= Quyu Then
                    Hold = ((zm1 >> 8) - halfword) * 256 + (zm1 And 255)
                    Get_Word_Mod = Get_Word_Mod & Mid(A, Hold + 1, 1)
                Else
                    Get_Word_Mod = Get_Word_Mod & Chr(zm1 >> 8)
                    If (zm1 And 255) >= halfword Then

                        zm3 = (zm1 And 255)
                    Else
                        Get_Word_Mod = Get_Word_Mod & Chr(zm1 And 255)
                        zm3 = 0
                    End If
                End If
            Else
                Hold = (zm3 - halfword) * 256 + (zm1 >> 8)
                Get_Word_Mod = Get_Word_Mod & Mid(A, Hold + 1, 1)
                If (zm1 And 255) >= halfword Then

                    zm3 = (zm1 And 255)

                Else
                    Get_Word_Mod = Get_Word_Mod & Chr(zm1 And 255)
                    zm3 = 0
                End If
            End If
        Next


    End Function

    ''' <summary>
    ''' LedDisplayN1, LedDisplayN0 and DigitalDisplayN each show the closed-switch image when
    ''' BitDataN(Bit, bit1) is set and the open-switch image otherwise. LedDisplayN0 sets a button's
    ''' background image instead of a picture box image.
    ''' </summary>
    Public Sub LedDisplayN1(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.开关_合
        Else
            Pbox.Image = My.Resources.开关_断
        End If
    End Sub
    Public Sub LedDisplayN0(ByRef Pbox As Button, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.BackgroundImage = My.Resources.开关_合
        Else
            Pbox.BackgroundImage = My.Resources.开关_断
        End If
    End Sub
    Public Function BitDataN(ByVal D As UInt16, ByVal d1 As UInt16) As Boolean
        ' Tests bit d1 modulo 16 of status word D; for example, BitData(2) = &H0010 with d1 = 4
        ' gives True. D must be 0 to 47, the range Work allocates.
        Return IIf(((BitData(D) >> (d1 And 15)) And 1) = 1, True, False)
    End Function
    Public Sub DigitalDisplayN(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.开关_合
        Else
            Pbox.Image = My.Resources.开关_断
        End If
    End Sub

    ''' <summary>
    ''' Reconfigures the forms for controller model num, or for ControlType when num is omitted. Tab
    ''' pages are inserted or removed, texts switch between bus and mains wording, and option
    ''' controls are shown, hidden or locked. configP, elemon, Obj_Calibrate and monP2 are each
    ''' checked for Nothing, and the Contains checks let repeated calls run without duplicating
    ''' pages. A num outside the four Cases changes no form and leaves an empty name in the title.
    ''' </summary>
    Public Sub Change_Interface(Optional ByVal num As ConType = -1)
        If num = -1 Then num = ControlType
        Dim MyM As Monitor
        Dim TempStr As String = ""

        ' The first control on the main form's TabPage2 must be the Monitor instance; otherwise
        ' this assignment fails.
        MyM = Frm_Main.TabPage2.Controls(0)
        Select Case num
            Case ConType.HGM8150
                TempStr = "HGM8150"
                ' Bus-side model: the four action combos are enabled and visible, the check boxes
                ' read as actions with the 35-pixel layout, and the cycle, bus-setting,
                ' fault-output, manual-start and TabPage39 pages are present.
                If configP IsNot Nothing Then
                    '启动连续过压
                    configP.ComboBox44.Enabled = True
                    '启用恢复延时
                    '过压
                    configP.ComboBox78.Enabled = True
                    configP.ComboBox78.Visible = True
                    configP.Label785.Visible = True
                    configP.CheckBox23.Text = "过压动作"
                    configP.FlowLayoutPanel1.Top = 35
                    '欠压
                    configP.ComboBox79.Enabled = True
                    configP.ComboBox79.Visible = True
                    configP.Label786.Visible = True
                    configP.CheckBox25.Text = "欠压动作"
                    configP.FlowLayoutPanel2.Top = 35
                    '过频
                    configP.ComboBox80.Enabled = True
                    configP.ComboBox80.Visible = True
                    configP.Label787.Visible = True
                    configP.CheckBox27.Text = "过频动作"
                    configP.FlowLayoutPanel3.Top = 35
                    '欠频
                    configP.ComboBox81.Enabled = True
                    configP.ComboBox81.Visible = True
                    configP.Label788.Visible = True
                    configP.CheckBox29.Text = "欠频动作"
                    configP.FlowLayoutPanel4.Top = 35


                    '显示周波控制
                    If (Not configP.TabControl8.Contains(configP.TabPage40)) Then configP.TabControl8.TabPages.Insert(2, configP.TabPage40)
                    If (configP.TabControl11.Contains(configP.TabPage41)) Then configP.TabControl11.TabPages.Remove(configP.TabPage41)
                    ' Every Insert or Remove is guarded by Contains, so running this again for the
                    ' same model leaves each page once.
                    If (Not configP.TabControl2.Contains(configP.TabPage6)) Then configP.TabControl2.TabPages.Insert(0, configP.TabPage6)
                    ' TabControl3 is emptied and refilled, so its three pages always end up in the
                    ' order 21, 22, 23, whatever the previous model left there.
                    configP.TabControl3.TabPages.Clear()
                    If (Not configP.TabControl3.Contains(configP.TabPage21)) Then configP.TabControl3.TabPages.Insert(0, configP.TabPage21)
                    If (Not configP.TabControl3.Contains(configP.TabPage22)) Then configP.TabControl3.TabPages.Insert(1, configP.TabPage22)
                    If (Not configP.TabControl3.Contains(configP.TabPage23)) Then configP.TabControl3.TabPages.Insert(2, configP.TabPage23)
                    With configP
                        .TabPage6.Text = "母排设置"
                        .TabPage21.Text = "母排选项"
                        .TabPage22.Text = "母排电压"
                        .TabPage23.Text = "母排频率"
                        .GroupBox6.Text = "母排选项"
                        .CheckBox4.Text = "母排过压"
                        .CheckBox5.Text = "母排欠压"
                        .CheckBox6.Text = "母排过频"
                        .CheckBox7.Text = "母排欠频"
                        .GroupBox89.Text = "母排"
                        .Panel84.Visible = True
                        .GroupBox6.Height = 185
                        .GroupBox1.Top = 196
                        .CheckBox51.Visible = False
                        .CheckBox51.Visible = False
                        .GroupBox63.Text = "模块继电器输出（直流供电输出）"
                        .GroupBox61.Text = "模块继电器输出（无源输出）"
                        .Label445.Visible = False
                        .NumericUpDown98.Visible = False
                        .Label448.Visible = False
                        .TrackBar95.Visible = False
                        .Label439.Visible = False
                        .Label446.Visible = False
                        .Label444.Visible = False
                        .NumericUpDown101.Visible = False
                        .Label435.Visible = False
                        .TrackBar98.Visible = False
                        .Label447.Visible = False
                        .Label437.Visible = False
                        .Label506.Visible = False
                        .ComboBox70.Visible = False
                        .CheckBox34.Visible = False
                        .Label49.Visible = False
                        .Label48.Visible = False
                    End With
                    configP.GroupBox40.Visible = True
                    configP.GroupBox68.Visible = True
                    configP.GroupBox84.Visible = True
                    If (Not Frm_Main.TabPage5.Controls(0).Contains(configP.TabPage3)) Then configP.TabControl5.TabPages.Add(configP.TabPage3)
                    '故障停机输出
                    If (Not configP.TabControl9.Contains(configP.TabPage11)) Then configP.TabControl9.TabPages.Insert(2, configP.TabPage11)
                    '人工启动输入
                    If (Not configP.TabControl12.Contains(configP.TabPage27)) Then configP.TabControl12.TabPages.Insert(2, configP.TabPage27)
                    configP.Panel85.Visible = True
                    ' TabPage39 is appended after whatever pages are present, so it is always
                    ' last.
                    If Not configP.TabControl2.Contains(configP.TabPage39) Then configP.TabControl2.TabPages.Insert(configP.TabControl2.TabCount, configP.TabPage39)
                End If
                If Not Frm_Main.TabControl2.Contains(Frm_Main.TabPage1) Then Frm_Main.TabControl2.TabPages.Insert(2, Frm_Main.TabPage1)
                If elemon IsNot Nothing Then
                    With elemon
                        .GroupBox1.Visible = True
                        .GroupBox1.Text = "母排"
                        .GroupBox1.Visible = True
                        .GroupBox10.Visible = True
                    End With
                End If
                '改变Monitor中控件文字
                MyM.Label10.Visible = True
                MyM.Label6.Visible = True
                ' ChangeText follows Connect_ConType, not num, so these two labels reflect the
                ' connected model.
                ChangeText(MyM.Label6)
                ChangeText(MyM.Label10)
                '校正
                If Obj_Calibrate IsNot Nothing Then
                    Obj_Calibrate.GroupBox2.Visible = True
                    Obj_Calibrate.GroupBox2.Text = "母排电压"
                    Obj_Calibrate.Label67.Visible = False
                    Obj_Calibrate.Label68.Visible = False
                    Obj_Calibrate.NumericUpDown14.Visible = False
                    Obj_Calibrate.Button45.Visible = False
                    Obj_Calibrate.Button43.Enabled = True
                End If
                If monP2 IsNot Nothing Then
                    monP2.Label123.Visible = True
                    monP2.Label138.Visible = True
                End If
            Case ConType.HGM8130
                TempStr = "HGM8130"
                ' Mains-side model with optional mains detection. It keeps the same active combos
                ' as the first Case, but the cycle page, TabPage3 and the main form's TabPage1 are
                ' removed, and TabPage6 returns only when IndataConfig(26) is 1.
                If configP IsNot Nothing Then

                    '启动连续过压
                    configP.ComboBox44.Enabled = True
                    '启用恢复延时
                    '过压
                    configP.ComboBox78.Enabled = True
                    configP.ComboBox78.Visible = True
                    configP.Label785.Visible = True
                    configP.CheckBox23.Text = "过压动作"
                    configP.FlowLayoutPanel1.Top = 35
                    '欠压
                    configP.ComboBox79.Enabled = True
                    configP.ComboBox79.Visible = True
                    configP.Label786.Visible = True
                    configP.CheckBox25.Text = "欠压动作"
                    configP.FlowLayoutPanel2.Top = 35
                    '过频
                    configP.ComboBox80.Enabled = True
                    configP.ComboBox80.Visible = True
                    configP.Label787.Visible = True
                    configP.CheckBox27.Text = "过频动作"
                    configP.FlowLayoutPanel3.Top = 35
                    '欠频
                    configP.ComboBox81.Enabled = True
                    configP.ComboBox81.Visible = True
                    configP.Label788.Visible = True
                    configP.CheckBox29.Text = "欠频动作"
                    configP.FlowLayoutPanel4.Top = 35


                    '不显示周波控制
                    If configP.TabControl8.Contains(configP.TabPage40) Then configP.TabControl8.TabPages.Remove(configP.TabPage40)

                    If (configP.TabControl11.Contains(configP.TabPage41)) Then configP.TabControl11.TabPages.Remove(configP.TabPage41)

                    With configP
                        .GroupBox89.Text = "市电"
                        .Panel84.Visible = False
                        .CheckBox51.Visible = True
                        .GroupBox40.Visible = False
                        .GroupBox68.Visible = True
                        .GroupBox84.Visible = True
                        .GroupBox63.Text = "模块继电器输出（直流供电输出）"
                        .GroupBox61.Text = "模块继电器输出（无源输出）"
                        With configP
                            .Label445.Visible = False
                            .NumericUpDown98.Visible = False
                            .Label448.Visible = False
                            .TrackBar95.Visible = False
                            .Label439.Visible = False
                            .Label446.Visible = False
                            .Label444.Visible = False
                            .NumericUpDown101.Visible = False
                            .Label435.Visible = False
                            .TrackBar98.Visible = False
                            .Label447.Visible = False
                            .Label437.Visible = False
                            .Label506.Visible = False
                            .ComboBox70.Visible = False
                            .CheckBox34.Visible = False
                            .Label49.Visible = False
                            .Label48.Visible = False
                        End With
                    End With
                    ' This is the same IndataConfig(26) test ShowMains uses. Here it brings
                    ' TabPage6 back with mains wording and the short 49-pixel options group.
                    If (IndataConfig(26) = 1) Then
                        If Not configP.TabControl2.Contains(configP.TabPage6) Then configP.TabControl2.TabPages.Insert(0, configP.TabPage6)
                        '恢复为"市电设置"
                        With configP
                            .TabPage6.Text = "市电设置"
                            .TabPage21.Text = "市电选项"
                            .GroupBox6.Text = "市电选项"
                            .GroupBox6.Height = 49
                            .GroupBox1.Top = 60
                        End With
                    End If
                    If configP.TabControl5.Contains(configP.TabPage3) Then configP.TabControl5.TabPages.Remove(configP.TabPage3)

                    '故障停机输出
                    If (Not configP.TabControl9.Contains(configP.TabPage11)) Then configP.TabControl9.TabPages.Insert(2, configP.TabPage11)
                    '人工启动输入
                    If (Not configP.TabControl12.Contains(configP.TabPage27)) Then configP.TabControl12.TabPages.Insert(2, configP.TabPage27)
                    configP.Panel85.Visible = True
                    If Not configP.TabControl2.Contains(configP.TabPage39) Then configP.TabControl2.TabPages.Insert(configP.TabControl2.TabCount, configP.TabPage39)

                End If

                If Frm_Main.TabControl2.Contains(Frm_Main.TabPage1) Then Frm_Main.TabControl2.TabPages.Remove(Frm_Main.TabPage1)

                If configP IsNot Nothing Then
                    ' For this model, only TabPage21 can remain in TabControl3.
                    If configP.TabControl3.Contains(configP.TabPage22) Then configP.TabControl3.TabPages.Remove(configP.TabPage22)
                    If configP.TabControl3.Contains(configP.TabPage23) Then configP.TabControl3.TabPages.Remove(configP.TabPage23)
                End If
                If elemon IsNot Nothing Then
                    With elemon
                        .GroupBox1.Text = "市电"
                        .GroupBox1.Visible = True
                        .GroupBox10.Visible = False
                    End With
                End If
                MyM.Label10.Visible = True
                MyM.Label6.Visible = True
                '校正
                If Obj_Calibrate IsNot Nothing Then
                    Obj_Calibrate.GroupBox2.Visible = True
                    Obj_Calibrate.GroupBox2.Text = "市电电压"
                    Obj_Calibrate.Label67.Visible = False
                    Obj_Calibrate.Label68.Visible = False
                    Obj_Calibrate.NumericUpDown14.Visible = False
                    Obj_Calibrate.Button45.Visible = False
                    Obj_Calibrate.Button43.Enabled = True
                End If
                MyM.Label10.Visible = True
                MyM.Label6.Visible = True
                If monP2 IsNot Nothing Then
                    monP2.Label123.Visible = True
                    monP2.Label138.Visible = True
                End If
                ' ShowMains repeats the IndataConfig(26) test and can then hide elemon.GroupBox1
                ' and the two monP2 labels that were just made visible above.
                ShowMains()
            Case ConType.HGM8110A, ConType.HGM8110B
                ' Warning-only models. The four action combos are set to their first item,
                ' disabled and hidden, and the check boxes read as warnings. The bus-setting,
                ' TabPage3, fault-output, manual-start and TabPage39 pages are removed, and the
                ' system-voltage controls are shown.
                TempStr = GetConName(num)
                If configP IsNot Nothing Then
                    With configP
                        '修改默认选项
                        If .ComboBox44.Items.Count > 0 Then
                            ' Index 0 is chosen before disabling, so the hidden combo holds a
                            ' fixed value; an empty list is left alone.
                            .ComboBox44.SelectedIndex = 0
                            ' 关闭二处隐藏的ComboBox 不可选
                            .ComboBox44.Enabled = False
                        End If
                        If .ComboBox78.Items.Count > 0 Then
                            .ComboBox78.SelectedIndex = 0
                            ' 关闭二处隐藏的ComboBox 不可选
                            .ComboBox78.Enabled = False
                        End If
                        '隐藏恢复延时（市电正常）
                        '过压警告
                        .ComboBox78.Visible = False
                        .Label785.Visible = False
                        .CheckBox23.Text = "过压警告"
                        '欠压警告
                        If .ComboBox79.Items.Count > 0 Then
                            .ComboBox79.SelectedIndex = 0
                            ' 关闭二处隐藏的ComboBox 不可选
                            .ComboBox79.Enabled = False
                        End If
                        .ComboBox79.Visible = False
                        .Label786.Visible = False
                        .CheckBox25.Text = "欠压警告"
                        '过频警告
                        If .ComboBox80.Items.Count > 0 Then
                            .ComboBox80.SelectedIndex = 0
                            ' 关闭二处隐藏的ComboBox 不可选
                            .ComboBox80.Enabled = False
                        End If
                        .ComboBox80.Visible = False
                        .Label787.Visible = False
                        .CheckBox27.Text = "过频警告"
                        '欠频警告
                        If .ComboBox81.Items.Count > 0 Then
                            .ComboBox81.SelectedIndex = 0
                            ' 关闭二处隐藏的ComboBox 不可选
                            .ComboBox81.Enabled = False
                        End If
                        .ComboBox81.Visible = False
                        .Label788.Visible = False
                        .CheckBox29.Text = "欠频警告"
                        .FlowLayoutPanel1.Top = 3
                        .FlowLayoutPanel2.Top = 3
                        .FlowLayoutPanel3.Top = 3
                        .FlowLayoutPanel4.Top = 3
                        '修改继电器输出标题
                        .GroupBox63.Text = "模块继电器输出"
                        .GroupBox61.Text = "模块继电器输出"
                        .GroupBox40.Visible = False
                        .GroupBox68.Visible = False
                        .GroupBox84.Visible = False
                        '关闭故障类型判断选项
                        If .TabControl8.Contains(.TabPage40) Then .TabControl8.TabPages.Remove(.TabPage40)
                        ' TabPage41 is added only for the A variant; for the B variant
                        ' TabControl11 is left as it was.
                        If num = ConType.HGM8110A Then If (Not .TabControl11.Contains(.TabPage41)) Then .TabControl11.TabPages.Insert(2, .TabPage41)

                        If .TabControl2.Contains(.TabPage6) Then .TabControl2.TabPages.Remove(.TabPage6)
                        If .TabControl5.Contains(.TabPage3) Then .TabControl5.TabPages.Remove(.TabPage3)
                        '故障停机输出
                        If .TabControl9.Contains(.TabPage11) Then .TabControl9.TabPages.Remove(.TabPage11)
                        '人工启动输入
                        If .TabControl12.Contains(.TabPage27) Then .TabControl12.TabPages.Remove(.TabPage27)
                        .Panel85.Visible = False

                        If .TabControl2.Contains(.TabPage39) Then .TabControl2.TabPages.Remove(.TabPage39)

                        '系统电压
                        With configP
                            .Label445.Visible = True
                            .NumericUpDown98.Visible = True
                            .Label448.Visible = True
                            .TrackBar95.Visible = True
                            .Label439.Visible = True
                            .Label446.Visible = True
                            .Label444.Visible = True
                            .NumericUpDown101.Visible = True
                            .Label435.Visible = True
                            .TrackBar98.Visible = True
                            .Label447.Visible = True
                            .Label437.Visible = True
                            .Label506.Visible = False
                            .ComboBox70.Visible = False
                            .CheckBox34.Visible = True
                            .Label49.Visible = True
                            .Label48.Visible = True
                        End With
                    End With
                End If
                If Frm_Main.TabControl2.Contains(Frm_Main.TabPage1) Then Frm_Main.TabControl2.TabPages.Remove(Frm_Main.TabPage1)
                If elemon IsNot Nothing Then
                    With elemon
                        .GroupBox1.Text = "市电"
                        .GroupBox1.Visible = True
                        .GroupBox10.Visible = False
                    End With
                End If
                MyM.Label10.Visible = True
                MyM.Label6.Visible = True
                '校正
                If Obj_Calibrate IsNot Nothing Then
                    Obj_Calibrate.GroupBox2.Visible = True
                    Obj_Calibrate.GroupBox2.Text = "市电电压"
                    Obj_Calibrate.Label67.Visible = True
                    Obj_Calibrate.Label68.Visible = True
                    Obj_Calibrate.NumericUpDown14.Visible = True
                    Obj_Calibrate.Button45.Visible = True
                    ' For these models, calibration shows the extra input and Button45, and
                    ' Button43 is disabled.
                    Obj_Calibrate.Button43.Enabled = False
                End If
                MyM.Label10.Visible = True
                MyM.Label6.Visible = True
                If monP2 IsNot Nothing Then
                    monP2.Label123.Visible = True
                    monP2.Label138.Visible = True
                End If
            Case ConType.HGM8120A, ConType.HGM8120B
                ' Mains-switching warning models. The combos are locked as in the previous Case,
                ' but the mains settings page and its three sub-pages return with mains wording,
                ' and the trip option controls Label506 and ComboBox70 are shown as well.
                TempStr = GetConName(num)
                If configP IsNot Nothing Then
                    With configP
                        '关闭故障类型判断选项
                        If .TabControl8.Contains(.TabPage40) Then .TabControl8.TabPages.Remove(.TabPage40)
                        '修改默认选项
                        If .ComboBox44.Items.Count > 0 Then
                            .ComboBox44.SelectedIndex = 0
                            ' 关闭二处隐藏的ComboBox 不可选
                            .ComboBox44.Enabled = False
                        End If
                        If .ComboBox78.Items.Count > 0 Then
                            .ComboBox78.SelectedIndex = 0
                            ' 关闭二处隐藏的ComboBox 不可选
                            .ComboBox78.Enabled = False
                        End If
                        '隐藏恢复延时（市电正常）
                        '过压警告
                        .ComboBox78.Visible = False
                        .Label785.Visible = False
                        .CheckBox23.Text = "过压警告"
                        '欠压警告
                        If .ComboBox79.Items.Count > 0 Then
                            .ComboBox79.SelectedIndex = 0
                            ' 关闭二处隐藏的ComboBox 不可选
                            .ComboBox79.Enabled = False
                        End If
                        .ComboBox79.Visible = False
                        .Label786.Visible = False
                        .CheckBox25.Text = "欠压警告"
                        '过频警告
                        If .ComboBox80.Items.Count > 0 Then
                            .ComboBox80.SelectedIndex = 0
                            ' 关闭二处隐藏的ComboBox 不可选
                            .ComboBox80.Enabled = False
                        End If
                        .ComboBox80.Visible = False
                        .Label787.Visible = False
                        .CheckBox27.Text = "过频警告"
                        '欠频警告
                        If .ComboBox81.Items.Count > 0 Then
                            .ComboBox81.SelectedIndex = 0
                            ' 关闭二处隐藏的ComboBox 不可选
                            .ComboBox81.Enabled = False
                        End If
                        .ComboBox81.Visible = False
                        .Label788.Visible = False
                        .CheckBox29.Text = "欠频警告"
                        .FlowLayoutPanel1.Top = 3
                        .FlowLayoutPanel2.Top = 3
                        .FlowLayoutPanel3.Top = 3
                        .FlowLayoutPanel4.Top = 3
                        '修改继电器输出标题
                        .GroupBox63.Text = "模块继电器输出"
                        .GroupBox61.Text = "模块继电器输出"
                        .GroupBox40.Visible = False
                        .GroupBox68.Visible = False
                        .GroupBox84.Visible = False
                        ' As in the previous Case, only the A variant gets TabPage41.
                        If num = ConType.HGM8120A Then If (Not .TabControl11.Contains(.TabPage41)) Then .TabControl11.TabPages.Insert(2, .TabPage41)

                        If (Not .TabControl2.Contains(.TabPage6)) Then .TabControl2.TabPages.Insert(0, .TabPage6)
                        .TabControl3.TabPages.Clear()
                        If (Not .TabControl3.Contains(.TabPage21)) Then .TabControl3.TabPages.Insert(0, .TabPage21)
                        If (Not .TabControl3.Contains(.TabPage22)) Then .TabControl3.TabPages.Insert(1, .TabPage22)
                        If (Not .TabControl3.Contains(.TabPage23)) Then .TabControl3.TabPages.Insert(2, .TabPage23)
                        '更改标签文字显示
                        With configP
                            .TabPage6.Text = "市电设置"
                            .TabPage21.Text = "市电选项"
                            .TabPage22.Text = "市电电压"
                            .TabPage23.Text = "市电频率"
                            .GroupBox6.Text = "市电选项"
                            .CheckBox4.Text = "市电过压"
                            .CheckBox5.Text = "市电欠压"
                            .CheckBox6.Text = "市电过频"
                            .CheckBox7.Text = "市电欠频"
                            .GroupBox89.Text = "市电"

                            .Panel84.Visible = True
                            .GroupBox6.Height = 185
                            .GroupBox1.Top = 196
                            .CheckBox51.Visible = False
                            .CheckBox51.Visible = False

                        End With
                        '市电电压
                        With configP
                            .Label445.Visible = True
                            .NumericUpDown98.Visible = True
                            .Label448.Visible = True
                            .TrackBar95.Visible = True
                            .Label439.Visible = True
                            .Label446.Visible = True
                            .Label444.Visible = True
                            .NumericUpDown101.Visible = True
                            .Label435.Visible = True
                            .TrackBar98.Visible = True
                            .Label447.Visible = True
                            .Label437.Visible = True
                            .Label506.Visible = True
                            .ComboBox70.Visible = True
                            .CheckBox34.Visible = True
                            .Label49.Visible = True
                            .Label48.Visible = True
                        End With
                        If (configP.TabControl5.Contains(configP.TabPage3)) Then configP.TabControl5.TabPages.Remove(configP.TabPage3)


                        '故障停机输出
                        If .TabControl9.Contains(.TabPage11) Then .TabControl9.TabPages.Remove(.TabPage11)
                        '人工启动输入
                        If .TabControl12.Contains(.TabPage27) Then .TabControl12.TabPages.Remove(.TabPage27)
                        .Panel85.Visible = False
                        If .TabControl2.Contains(.TabPage39) Then .TabControl2.TabPages.Remove(.TabPage39)

                    End With
                End If
                If Frm_Main.TabControl2.Contains(Frm_Main.TabPage1) Then Frm_Main.TabControl2.TabPages.Remove(Frm_Main.TabPage1)
                If elemon IsNot Nothing Then
                    With elemon
                        .GroupBox1.Text = "市电"
                        .GroupBox1.Visible = True
                        .GroupBox10.Visible = False
                    End With
                End If
                MyM.Label10.Visible = True
                MyM.Label6.Visible = True
                '校正
                If Obj_Calibrate IsNot Nothing Then
                    Obj_Calibrate.GroupBox2.Visible = True
                    Obj_Calibrate.GroupBox2.Text = "市电电压"
                    Obj_Calibrate.Label67.Visible = True
                    Obj_Calibrate.Label68.Visible = True
                    Obj_Calibrate.NumericUpDown14.Visible = True
                    Obj_Calibrate.Button45.Visible = True
                    Obj_Calibrate.Button43.Enabled = False
                End If
                MyM.Label10.Visible = True
                MyM.Label6.Visible = True
                If monP2 IsNot Nothing Then
                    monP2.Label123.Visible = True
                    monP2.Label138.Visible = True
                End If
        End Select
        ' The title shows the model name, or nothing when num matched no Case.
        Frm_Main.Label16.Text = TempStr & "-发电机组智能监控系统"
        ChangeAw()
        ' Runs the module-selection handler as if RadioButton2 had been clicked.
        ConfigS.RadioButton1_Click(ConfigS.RadioButton2, New System.EventArgs) '切换模组
        ' Note that this refill follows ControlType, not num.
        Change_Input_Output_String()
    End Sub
    ''' <summary>
    ''' Late-bound: it acts only on an object whose runtime type name is exactly "Label", so derived
    ''' classes are skipped. It swaps 市电 and 母排 in the text according to Connect_ConType; for the
    ''' model of the first Case, "市电电压" becomes "母排电压".
    ''' </summary>
    Public Sub ChangeText(ByRef obj) '改变Monitor中控件文字市电/母排
        Select Case Connect_ConType    '系统控制器型号
            Case ConType.HGM8150
                If obj.GetType().Name = "Label" Then
                    obj.text = Replace(obj.text, "市电", "母排")
                End If
            Case Else
                If obj.GetType().Name = "Label" Then
                    obj.text = Replace(obj.text, "母排", "市电")
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Shows or hides the mains parts of the forms. For the model tested in the first If, the
    ''' result follows IndataConfig(26), and nothing happens unless configP, elemon and monP2 all
    ''' exist. For every other model, the mains group and labels are shown, which requires elemon
    ''' and monP2 to exist.
    ''' </summary>
    Public Sub ShowMains()
        If ControlType = ConType.HGM8130 Then
            If Not configP Is Nothing And Not elemon Is Nothing And Not monP2 Is Nothing Then
                If IndataConfig(26) = 1 Then
                    ' TabPage6 is inserted only when it is not already first, which is checked by
                    ' comparing the first page's Name.
                    If configP.TabControl2.TabPages(0).Name <> configP.TabPage6.Name Then configP.TabControl2.TabPages.Insert(0, configP.TabPage6)  '为市电检测时 显示市电设置
                    '显示
                    elemon.GroupBox1.Visible = True
                    monP2.Label123.Visible = True
                    monP2.Label138.Visible = True
                Else
                    If configP.TabControl2.Contains(configP.TabPage6) Then configP.TabControl2.TabPages.Remove(configP.TabPage6)
                    '隐藏
                    elemon.GroupBox1.Visible = False
                    monP2.Label123.Visible = False
                    monP2.Label138.Visible = False
                End If
            End If
        Else
            elemon.GroupBox1.Visible = True
            monP2.Label123.Visible = True
            monP2.Label138.Visible = True
        End If
    End Sub
    Public Function CKtype(ByVal num As Byte) As String
        ' Maps 0 to 3 to four fixed names; any other value returns the same name as 0.
        Select Case num
            Case 0
                Return "HGM8150"
            Case 1
                Return "HGM8151"
            Case 2
                Return "HGM8152"
            Case 3
                Return "HGM8153"
        End Select
        Return "HGM8150"
    End Function
    ''' <summary>
    ''' Waits num milliseconds while pumping messages. A tick is 100 ns, hence num x 10000, so 50 ms
    ''' is 500000 ticks. Other event handlers, timer ticks included, can run during the wait, and
    ''' the loop keeps the CPU busy.
    ''' </summary>
    Public Sub DelayTime(ByVal num As Long)
        Dim BegTime, EndTime As Date
        BegTime = DateTime.Now
        Do
            My.Application.DoEvents()
            EndTime = DateTime.Now
        Loop While (EndTime.Ticks - BegTime.Ticks) < num * 10000
    End Sub
    Sub Tmr_FlashScroll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tmr_FlashScroll.Tick
        ' Each 200 ms tick flips visibility, and the blink stops on the first tick at or after the
        ' sixth that leaves the control visible. A control that starts visible is hidden on odd
        ' ticks and shown on even ones, so it stops on tick 6 after three blinks.
        Tmr_FlashScroll.Tag += 1
        FlashHScroll.Visible = Not FlashHScroll.Visible
        If Tmr_FlashScroll.Tag >= 6 And FlashHScroll.Visible Then
            Tmr_FlashScroll.Enabled = False
            FlashHScroll = Nothing
        End If
    End Sub
    Public Sub HScroll_Flash(ByVal tempHScroll As Control)
        If Not tempHScroll Is Nothing Then
            ' A blink still running on another control is cut short, so that control is made
            ' visible first rather than left hidden.
            If FlashHScroll IsNot Nothing Then FlashHScroll.Visible = True
            FlashHScroll = tempHScroll : Tmr_FlashScroll.Interval = 200
            ' Tag restarts at 0 so the new blink gets its full count of ticks.
            Tmr_FlashScroll.Tag = 0
            Tmr_FlashScroll.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Picks the input and output function name lists for ControlType, patches the entries whose
    ''' meaning differs by model, then refills configP's option combos from these and other lists.
    ''' Within each family, every Case overwrites the same indices: 46, 59 and 125 to 131 for the
    ''' first two, and 15, 16, 38, 39, 31, 46, 125 to 131 and 235 for the rest. The resulting texts
    ''' therefore do not depend on which model was applied before.
    ''' </summary>
    Public Sub Change_Input_Output_String()
        Select Case ControlType
            Case ConType.HGM8150
                Input_C = Input_C8150
                Output_C = Output_C8150
                Output_C(46) = "046 母排电压正常输出"
                Output_C(59) = "059 同步检测输出"
                Output_C(125) = "125 无母排电压"
                Output_C(126) = "126 母排过频"
                Output_C(127) = "127 母排过压"
                Output_C(128) = "128 母排欠频"
                Output_C(129) = "129 母排欠压"
                Output_C(130) = "130 母排逆相序"
                Output_C(131) = "131 母排缺相"
            Case ConType.HGM8130
                Input_C = Input_C8150
                Output_C = Output_C8150
                Output_C(46) = "046 母排电压正常输出"
                Output_C(59) = "059 同步检测输出"
                Output_C(125) = "125 无母排电压"
                Output_C(126) = "126 母排过频"
                Output_C(127) = "127 母排过压"
                Output_C(128) = "128 母排欠频"
                Output_C(129) = "129 母排欠压"
                Output_C(130) = "130 母排逆相序"
                Output_C(131) = "131 母排缺相"
            Case ConType.HGM8110A
                Input_C = Input_C8100
                Output_C = Output_C8100
                Input_C(15) = "15 保留"
                Input_C(16) = "16 保留"
                Input_C(38) = "38 保留"
                Input_C(39) = "39 保留"
                Output_C(31) = "031 保留"
                Output_C(46) = "046 保留"
                Output_C(125) = "125 保留"
                Output_C(126) = "126 保留"
                Output_C(127) = "127 保留"
                Output_C(128) = "128 保留"
                Output_C(129) = "129 保留"
                Output_C(130) = "130 保留"
                Output_C(131) = "131 保留"
                Output_C(235) = "235 保留"
            Case ConType.HGM8120A
                Input_C = Input_C8100
                Output_C = Output_C8100
                Input_C(15) = "15 市电合闸状态输入"
                Input_C(16) = "16 市电带载禁止"
                Input_C(38) = "38 保留"
                Input_C(39) = "39 保留"
                Output_C(31) = "031 市电合闸输出"
                Output_C(46) = "046 市电正常输出"
                Output_C(125) = "125 无市电"
                Output_C(126) = "126 市电过频"
                Output_C(127) = "127 市电过压"
                Output_C(128) = "128 市电欠频"
                Output_C(129) = "129 市电欠压"
                Output_C(130) = "130 市电相序错误"
                Output_C(131) = "131 市电缺相"
                Output_C(235) = "235 市电带载指示"
            Case ConType.HGM8110B
                Input_C = Input_C8100
                Output_C = Output_C8100
                Input_C(15) = "15 保留"
                Input_C(16) = "16 保留"
                Input_C(38) = "38 模拟发电合分闸按键"
                Input_C(39) = "39 保留"
                Output_C(31) = "031 保留"
                Output_C(46) = "046 保留"
                Output_C(125) = "125 保留"
                Output_C(126) = "126 保留"
                Output_C(127) = "127 保留"
                Output_C(128) = "128 保留"
                Output_C(129) = "129 保留"
                Output_C(130) = "130 保留"
                Output_C(131) = "131 保留"
                Output_C(235) = "235 保留"
            Case ConType.HGM8120B
                Input_C = Input_C8100
                Output_C = Output_C8100
                Input_C(15) = "15 市电合闸状态输入"
                Input_C(16) = "16 市电带载禁止"
                Input_C(38) = "38 模拟发电合分闸按键"
                Input_C(39) = "39 模拟市电合分闸按键"
                Output_C(31) = "031 市电合闸输出"
                Output_C(46) = "046 市电正常输出"
                Output_C(125) = "125 无市电"
                Output_C(126) = "126 市电过频"
                Output_C(127) = "127 市电过压"
                Output_C(128) = "128 市电欠频"
                Output_C(129) = "129 市电欠压"
                Output_C(130) = "130 市电相序错误"
                Output_C(131) = "131 市电缺相"
                Output_C(235) = "235 市电带载指示"
        End Select


        ' Pressure entry 10 gets a real name only for the four models of the second family.
        If ControlType = ConType.HGM8120A Or ControlType = ConType.HGM8110A Or ControlType = ConType.HGM8120B Or ControlType = ConType.HGM8110B Then
            Pressure_C(10) = "10 VDO 5bar"
        Else
            Pressure_C(10) = "10 保留"
        End If
        If configP IsNot Nothing Then
            With configP
                Dim comboAry() As ComboBox
                Dim tempCombo As ComboBox
                Dim DiCombo() As ComboBox
                Dim DiComboTemp As ComboBox
                ' The three combos here take input function names, and the twelve below take
                ' output function names.
                comboAry = New ComboBox() {.ComboBox27, .ComboBox28, .ComboBox29}
                For Each tempCombo In comboAry
                    tempCombo.Items.Clear()
                    tempCombo.Items.AddRange(Input_C)
                Next
                DiCombo = New ComboBox() {configP.ComboBox60, configP.ComboBox61, configP.ComboBox62, configP.ComboBox63, configP.ComboBox64, configP.ComboBox65, configP.ComboBox40, configP.ComboBox19, configP.ComboBox20, configP.ComboBox21, configP.ComboBox42, configP.ComboBox43}
                For Each DiComboTemp In DiCombo
                    DiComboTemp.Items.Clear()
                    DiComboTemp.Items.AddRange(Output_C)
                Next
                ' Items.Clear also clears the current selection, so selections must be set again
                ' after this method.
                .ComboBox12.Items.Clear()
                .ComboBox12.Items.AddRange(Pressure_C)
                ' 其余下拉框按其所编辑的配置项（与打印导出所用的列表相同）填入选项
                Dim Arlm_Data() As String = {"警告", "报警停机", "无动作"}
                Dim Bar_Rate() As String = {"500", "250K", "125K", "50K"}
                ' Hours holds 0 to 23 and Minutes 0 to 59, both filled by the single loop below.
                Dim Hours(23) As String, Minutes(59) As String
                For i As Integer = 0 To 59
                    If i < 24 Then Hours(i) = CStr(i)
                    Minutes(i) = CStr(i)
                Next
                ' Each row lists the items first, followed by every combo that shares them; adding
                ' a combo to a row is enough to give it that list.
                Dim ComboLists()() As Object = { _
                    New Object() {MainsType_C, .ComboBox1, .ComboBox4, .ComboBox72, .ComboBox73, .ComboBox74}, _
                    New Object() {New String() {"2", "4", "6", "8"}, .ComboBox5}, _
                    New Object() {Action_C, .ComboBox6, .ComboBox8, .ComboBox9, .ComboBox36, .ComboBox37, .ComboBox38, .ComboBox45, .ComboBox68, .ComboBox69, .ComboBox77, .ComboBox126}, _
                    New Object() {DelayType_C, .ComboBox7}, _
                    New Object() {Temperature_C, .ComboBox10, .ComboBox16}, _
                    New Object() {Arlm_Data, .ComboBox11, .ComboBox13, .ComboBox15, .ComboBox17}, _
                    New Object() {Percentage_C, .ComboBox14}, _
                    New Object() {SensorType_C, .ComboBox18}, _
                    New Object() {OutputAv_C, .ComboBox54, .ComboBox55, .ComboBox56, .ComboBox57, .ComboBox58, .ComboBox59, .ComboBox2, .ComboBox3}, _
                    New Object() {OutputA_C, .ComboBox41, .ComboBox22, .ComboBox39, .ComboBox23}, _
                    New Object() {InputAv_C, .ComboBox30, .ComboBox31, .ComboBox32}, _
                    New Object() {InputRanage_C, .ComboBox33, .ComboBox34, .ComboBox35}, _
                    New Object() {TimingType_C, .ComboBox24}, New Object() {BoosterType_C, .ComboBox26}, _
                    New Object() {LoadActing_C, .ComboBox25, .ComboBox47}, _
                    New Object() {New String() {"全部开机", "按需求开机"}, .ComboBox52}, _
                    New Object() {NotSyncActing_C, .ComboBox48}, New Object() {ComLessActing_C, .ComboBox53}, _
                    New Object() {EngineType_C, .ComboBox44}, _
                    New Object() {New String() {"不动作", "跳闸"}, .ComboBox70}, _
                    New Object() {ModComm_C, .ComboBox71}, _
                    New Object() {Bar_Rate, .ComboBox46}, New Object() {New String() {"250K", "125K", "50K"}, .ComboBox49}, _
                    New Object() {RemoteContral_C, .ComboBox75, .ComboBox76}, _
                    New Object() {GenActive_C, .ComboBox78, .ComboBox79, .ComboBox80, .ComboBox81}, _
                    New Object() {ShangDianModule_C, .ComboBox114}, New Object() {Language_C, .ComboBox115}, _
                    New Object() {New String() {"2", "1"}, .ComboBox116}, _
                    New Object() {DaiZai_C, .ComboBox117}, New Object() {Cycle_C, .ComboBox118, .ComboBox122}, _
                    New Object() {Hours, .ComboBox120, .ComboBox124}, New Object() {Minutes, .ComboBox121, .ComboBox125}}
                ' Element 0 of each row is the item array, and elements 1 onward are treated as
                ' ComboBoxes and refilled with it.
                For Each ComboList() As Object In ComboLists
                    For c As Integer = 1 To ComboList.Length - 1
                        tempCombo = ComboList(c)
                        tempCombo.Items.Clear()
                        tempCombo.Items.AddRange(ComboList(0))
                    Next
                Next
                ' 时间段、组合输出的当前序号随所选页签
                .Label620.Text = .TabControl14.SelectedIndex + 1
                ' These labels show the 1-based number of the tab selected in TabControl14 and
                ' TabControl15.
                .Label599.Text = .TabControl15.SelectedIndex + 1
            End With
        End If
    End Sub

    ''' <summary>
    ''' Loads raw register B into control A and writes back to IndataConfig(C) what the control
    ''' actually shows, so the stored value always matches the display. For a TrackBar, B is read as
    ''' signed and clamped to Minimum..Maximum; for example, 65535 is -1 and becomes 0 when Minimum
    ''' is 0. For a CheckBox, only 0 and 1 are accepted, and any other value unchecks it and stores
    ''' 0. Other control types change nothing.
    ''' </summary>
    Public Sub CompareSetValue(ByRef A As Control, ByVal B As UInt16, ByVal C As UInt16)
        Dim tempInt16 As Int16 = Cint16(B)
        Dim tempPidLookup As TrackBar, tempCheck As CheckBox
        Select Case TypeName(A)
            Case "TrackBar"
                tempPidLookup = A
                If tempInt16 > tempPidLookup.Maximum Then
                    tempPidLookup.Value = tempPidLookup.Maximum
                ElseIf tempInt16 < tempPidLookup.Minimum Then
                    tempPidLookup.Value = tempPidLookup.Minimum
                Else
                    tempPidLookup.Value = tempInt16
                End If
                IndataConfig(C) = Cuint16(tempPidLookup.Value)
            Case "CheckBox"
                tempCheck = A
                If (tempInt16 <> 0) And (tempInt16 <> 1) Then
                    tempCheck.Checked = False
                Else
                    tempCheck.Checked = IIf(tempInt16 = 1, True, False)
                End If
                IndataConfig(C) = IIf(tempCheck.Checked, 1, 0)
        End Select
    End Sub
    ''' <summary>
    ''' Writes default values into fixed InData positions: word 26, words 82 to 84, fifteen words
    ''' from 143 to 157, the 44 words 511 to 554 copied from InitConfig, the eight words 568 to 575
    ''' from InitConfig, and an explicit value for each of the 87 words 672 to 758. InData must
    ''' reach index 758, which the 768-word sizing in ReadWriteData provides.
    ''' </summary>
    Public Sub InData_initValue()
        Dim InDataConfigStart As UInt16
        Dim Bit As Short

        InData(26) = 0
        '上位机版本号
        InData(82) = 0
        InData(83) = 1
        InData(84) = 10
        InDataConfigStart = 124
        InData(InDataConfigStart + 19) = 0
        InData(InDataConfigStart + 20) = 10
        InData(InDataConfigStart + 21) = 5
        InData(InDataConfigStart + 22) = 5
        InData(InDataConfigStart + 23) = 0
        InData(InDataConfigStart + 24) = 0
        InData(InDataConfigStart + 25) = 10
        InData(InDataConfigStart + 26) = 5
        InData(InDataConfigStart + 27) = 5
        InData(InDataConfigStart + 28) = 0
        InData(InDataConfigStart + 29) = 0
        InData(InDataConfigStart + 30) = 10
        InData(InDataConfigStart + 31) = 5
        InData(InDataConfigStart + 32) = 5
        InData(InDataConfigStart + 33) = 0
        InDataConfigStart = 421
        For Bit = 90 To 133
            InData(InDataConfigStart + Bit) = InitConfig(InDataConfigStart + Bit)
        Next
        ' 511, 526 and 541 are then set to 0; they are three of the slots where DInItemStr,
        ' reading ModConfig, treats 0 as a request for the custom name.
        InData(InDataConfigStart + 90) = 0
        InData(InDataConfigStart + 105) = 0
        InData(InDataConfigStart + 120) = 0
        InDataConfigStart = 556
        For Bit = 12 To 19
            InData(InDataConfigStart + Bit) = InitConfig(InDataConfigStart + Bit)
        Next
        ' 672 to 758 is the 87-word span that Work mirrors into JZCSData.
        InDataConfigStart = 672
        InData(InDataConfigStart + 0) = 300
        InData(InDataConfigStart + 1) = 30
        InData(InDataConfigStart + 2) = 2
        InData(InDataConfigStart + 3) = 1
        InData(InDataConfigStart + 4) = 10
        InData(InDataConfigStart + 5) = 10
        InData(InDataConfigStart + 6) = 1
        InData(InDataConfigStart + 7) = 0
        InData(InDataConfigStart + 8) = 20
        InData(InDataConfigStart + 9) = 0
        InData(InDataConfigStart + 10) = 20
        InData(InDataConfigStart + 11) = 20
        InData(InDataConfigStart + 12) = 20
        InData(InDataConfigStart + 13) = 20
        InData(InDataConfigStart + 14) = 2
        InData(InDataConfigStart + 15) = 0
        InData(InDataConfigStart + 16) = 20
        InData(InDataConfigStart + 17) = 0
        InData(InDataConfigStart + 18) = 20
        InData(InDataConfigStart + 19) = 20
        InData(InDataConfigStart + 20) = 20
        InData(InDataConfigStart + 21) = 20
        InData(InDataConfigStart + 22) = 10
        InData(InDataConfigStart + 23) = 10
        InData(InDataConfigStart + 24) = 10
        InData(InDataConfigStart + 25) = 50
        InData(InDataConfigStart + 26) = 10
        InData(InDataConfigStart + 27) = 10
        InData(InDataConfigStart + 28) = 10
        InData(InDataConfigStart + 29) = 50
        InData(InDataConfigStart + 30) = 10
        InData(InDataConfigStart + 31) = 10
        InData(InDataConfigStart + 32) = 10
        InData(InDataConfigStart + 33) = 50
        InData(InDataConfigStart + 34) = 10
        InData(InDataConfigStart + 35) = 10
        InData(InDataConfigStart + 36) = 10
        InData(InDataConfigStart + 37) = 50
        InData(InDataConfigStart + 38) = 1
        InData(InDataConfigStart + 39) = 1
        InData(InDataConfigStart + 40) = 50
        InData(InDataConfigStart + 41) = 0
        InData(InDataConfigStart + 42) = 1
        InData(InDataConfigStart + 43) = 30
        InData(InDataConfigStart + 44) = 600
        InData(InDataConfigStart + 45) = 1
        InData(InDataConfigStart + 46) = 1
        InData(InDataConfigStart + 47) = 80
        InData(InDataConfigStart + 48) = 50
        InData(InDataConfigStart + 49) = 2
        InData(InDataConfigStart + 50) = 1
        InData(InDataConfigStart + 51) = 0
        InData(InDataConfigStart + 52) = 0
        InData(InDataConfigStart + 53) = 0
        InData(InDataConfigStart + 54) = 0
        InData(InDataConfigStart + 55) = 30
        InData(InDataConfigStart + 56) = 0
        InData(InDataConfigStart + 57) = 50
        InData(InDataConfigStart + 58) = 1
        InData(InDataConfigStart + 59) = 0
        InData(InDataConfigStart + 60) = 0
        InData(InDataConfigStart + 61) = 345
        InData(InDataConfigStart + 62) = 258
        InData(InDataConfigStart + 63) = 500
        InData(InDataConfigStart + 64) = 345
        InData(InDataConfigStart + 65) = 258
        InData(InDataConfigStart + 66) = 0
        InData(InDataConfigStart + 67) = 0
        InData(InDataConfigStart + 68) = 2
        InData(InDataConfigStart + 69) = 0
        InData(InDataConfigStart + 70) = 110 '计量过压
        InData(InDataConfigStart + 71) = 1
        InData(InDataConfigStart + 72) = 0
        InData(InDataConfigStart + 73) = 90 '计量欠压
        InData(InDataConfigStart + 74) = 1
        InData(InDataConfigStart + 75) = 0
        InData(InDataConfigStart + 76) = 101 '实测过压
        InData(InDataConfigStart + 77) = 1
        InData(InDataConfigStart + 78) = 0
        InData(InDataConfigStart + 79) = 94 '实测欠压
        InData(InDataConfigStart + 80) = 1
        InData(InDataConfigStart + 81) = 0
        InData(InDataConfigStart + 82) = 20
        InData(InDataConfigStart + 83) = 0
        InData(InDataConfigStart + 84) = 0
        InData(InDataConfigStart + 85) = 60
        InData(InDataConfigStart + 86) = 0
    End Sub

    ''' <summary>
    '''     啟動指定語系版本
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub changeLanguage(ByVal languageName As String, ByVal frm As Form)
        ' Applies languageName to frm and then to each of its MDI children; a form that is not an
        ' MDI container has none. Exceptions are passed on to the caller.
        Try
            '---------将当前MDI主窗体改变语言-----------
            LanguageHelper.SetLanguage(languageName, frm)
            '-----------将MDI主窗体包含的子窗体改变语言------------
            For Each frmChild As Form In frm.MdiChildren
                LanguageHelper.SetLanguage(languageName, frmChild)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Function GetConName(ByVal value As ConType)
        ' Returns the member name, or Nothing for a value that is not a defined ConType; with no
        ' As clause, the result is typed Object.
        Return [Enum].GetName(GetType(ConType), value)
    End Function

End Module
