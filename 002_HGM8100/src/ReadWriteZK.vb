''' <summary>
''' Builds and writes the device's character font and Unicode tables over the serial link, and trims
''' text boxes to a byte limit. WriteZiKu collects characters that are not yet in StrWord or
''' OtherStrWord and turns each input character into a code in MenuString. GetZiku turns one
''' character into a 48-hex-digit glyph taken from the embedded hzk12f.dat resource. ClrFlashZK,
''' WriteFlashZK and WriteUcode send that data through ReadWriteZiKu, which splits it into
''' CRC-checked frames. All of these share the module's public fields, so ByteNum, OtherStrWord and
''' the flags must be filled before the write routines run.
''' </summary>
Module ReadWriteZK
    Public ZK_Num_HZ As Integer
    ''' <summary>
    ''' Count of characters that WriteZiKu appends to OtherStrWord; ZK_Num_Label is the matching
    ''' count for LabelStrWord.
    ''' </summary>
    Public ZK_Num_OHZ As Integer
    Public ZK_Num_OASC As Integer
    Public ZK_Num_Label As Integer
    Public OtherStrWord As String
    Public OtherStrAsc As String
    Public LabelStrWord As String
    Public MenuString As String
    ''' <summary>
    ''' Holds 4 hex digits for each character in OtherStrWord, in the same order, and is written by
    ''' WriteUcode.
    ''' </summary>
    Public OtherStrWordUcode As String
    Public OtherStrAscUcode As String
    Public LabelStrWordUcode As String
    Public StrWordUcode As String

    Public WriteChinese As Boolean
    Public WriteOther As Boolean
    ''' <summary>
    ''' Shared buffer: WriteZiKu appends raw new characters to it, WriteFlashZK and WriteUcode
    ''' overwrite it with hex text to send, and WriteFlashZK empties it when it finishes.
    ''' </summary>
    Public ByteNum As String = ""
    Public Wi As Short = 0
    Public Si As Short = 0
    Public Oi As Short = 0
    Public Qi As Short = 0
    Public WriteZiKuFlag As Boolean = True
    ''' <summary>
    ''' GetZiku sets this only when the font resource cannot be read; WriteFlashZK checks it only
    ''' while encoding StrWord.
    ''' </summary>
    Public MissZKFlag As Boolean = False
    Public Sub ClrFlashZK()
        Dim I As Integer
        If WriteChinese = True Then
            For I = 0 To 3
                ' Each step moves the bar forward by 2 and stores what is left in RemainBarValue,
                ' so the next step adds to the current position.
                Frm_Main.ProgressBar1.Value = 100 - RemainBarValue + 2
                RemainBarValue = 100 - Frm_Main.ProgressBar1.Value
                ' Each of the four regions, 2048 apart from Chinese_Addr+6144, gets a function-9
                ' frame with length 0 and then one with length 1; any failure sets WorkNum to 0
                ' and stops the sequence.
                If Not ReadWriteZiKu(0, 9, Chinese_Addr + 6144 + 2048 * I, 0) Then
                    WorkNum = 0
                    Exit Sub
                End If
                If Not ReadWriteZiKu(0, 9, Chinese_Addr + 6144 + 2048 * I, 1) Then
                    WorkNum = 0
                    Exit Sub
                End If
            Next
            If Not ReadWriteZiKu(0, 9, Other_Addr, 0) Then WorkNum = 0 : Exit Sub
            If Not ReadWriteZiKu(0, 9, Other_Addr, 1) Then WorkNum = 0 : Exit Sub
            Frm_Main.ProgressBar1.Value = 100 - RemainBarValue + 5
            RemainBarValue = 100 - Frm_Main.ProgressBar1.Value
        ElseIf WriteOther = True Then
            If Not ReadWriteZiKu(0, 9, Other_Addr, 0) Then WorkNum = 0 : Exit Sub
            If Not ReadWriteZiKu(0, 9, Other_Addr, 1) Then WorkNum = 0 : Exit Sub
        End If
    End Sub
    Public Sub WriteFlashZK()
        Dim I As UShort
        If WriteChinese = True Then
            ByteNum = ""
            ' Only characters from position 257 of StrWord onward are encoded, followed by all of
            ' OtherStrWord and LabelStrWord; each GetZiku result adds 48 hex digits.
            For I = 257 To Len(StrWord)
                ByteNum = ByteNum & GetZiku(AscW(Mid(StrWord, I, 1)))
                If MissZKFlag = True Then WorkNum = 0 : Exit Sub
            Next
            For I = 1 To Len(OtherStrWord)
                ByteNum = ByteNum & GetZiku(AscW(Mid(OtherStrWord, I, 1)))
            Next
            For I = 1 To Len(LabelStrWord)
                ByteNum = ByteNum & GetZiku(AscW(Mid(LabelStrWord, I, 1)))
            Next
            ' DataLeng is a count of hex characters, so 10 glyphs (480 digits) become 240 bytes,
            ' sent in frames of 52 bytes.
            If Not ReadWriteZiKu(0, &HA, Chinese_Addr + 6144, Len(ByteNum), ByteNum) Then
                WorkNum = 0
                Exit Sub
            End If
            Frm_Main.ProgressBar1.Value = 100 - RemainBarValue + 10
            RemainBarValue = 100 - Frm_Main.ProgressBar1.Value
            ' After the data, a function-9 frame with length 2 is sent to the same address.
            If Not ReadWriteZiKu(0, 9, Chinese_Addr + 6144, 2, "0") Then
                WorkNum = 0
                Exit Sub
            End If
            Frm_Main.ProgressBar1.Value = 100 - RemainBarValue + 3
            RemainBarValue = 100 - Frm_Main.ProgressBar1.Value
        ElseIf WriteOther = True Then
            ' Sends ByteNum exactly as it is at this point.
            If Not ReadWriteZiKu(0, &HA, Other_Addr, Len(ByteNum), ByteNum) Then
                WorkNum = 0
                Exit Sub
            End If
            If Not ReadWriteZiKu(0, 9, Other_Addr, 2, "0") Then WorkNum = 0 : Exit Sub
        End If
        ByteNum = ""
    End Sub
    Public Sub WriteUcode()
        ' Three character counts, each as 4 zero-padded hex digits: adding 65536 forces a 5-digit
        ' hex value, and Mid drops its leading 1, so a count of 5 gives "10005", which becomes
        ' "0005".
        ByteNum = Mid(Hex(Len(OtherStrWord) + 65536), 2, 4) & Mid(Hex(Len(OtherStrAsc) + 65536), 2, 4) & Mid(Hex(Len(LabelStrWord) + 65536), 2, 4)
        Dim Addr As UShort = 2
        If Not ReadWriteZiKu(0, &HA, ChineseUcode_Addr + Addr, Len(ByteNum), ByteNum) Then
            MsgBox(Info(ParaSet.info_Text.写入数据失败))
            WorkNum = 0
            Exit Sub
        End If
        Frm_Main.ProgressBar1.Value = 100 - RemainBarValue + 7
        RemainBarValue = 100 - Frm_Main.ProgressBar1.Value
        ByteNum = OtherStrWordUcode & LabelStrWordUcode
        ' The character codes are written after Len(StrWord)*2+8 bytes; for example, a StrWord of
        ' 300 characters places them at ChineseUcode_Addr+608.
        Addr = Len(StrWord) * 2 + 4 + 4
        If Len(ByteNum) > 0 Then
            If Not ReadWriteZiKu(0, &HA, ChineseUcode_Addr + Addr, Len(ByteNum), ByteNum) Then '16进制写
                MsgBox(Info(ParaSet.info_Text.写入数据失败))
                WorkNum = 0
                Exit Sub
            End If
            Frm_Main.ProgressBar1.Value = 100 - RemainBarValue + 3
            RemainBarValue = 100 - Frm_Main.ProgressBar1.Value
        End If
        ' Reached only when every write succeeded, because each failure exits early.
        ComCmd.ReadUcode = True
    End Sub
    ''' <summary>
    ''' Reads up to 22 slots of DataGridstr and pads with spaces past its end. A non-ASCII character
    ''' at or above code 247 takes two slots and, if it is new, is registered in OtherStrWord or
    ''' LabelStrWord. For non-label text, each character also adds its code to MenuString.
    ''' </summary>
    Public Sub WriteZiKu(ByVal DataGridstr As String, Optional ByVal LabelStr As Boolean = False)
        Dim I As Integer = 1
        Dim Z As Integer
        Dim ZiKu As String
        For Z = 1 To 22
            If Len(DataGridstr) < I Then
                ZiKu = " "
            Else
                ZiKu = Mid(DataGridstr, I, 1)
                I = I + 1
            End If
            ' Asc can return a negative value for double-byte characters, so both tests are needed
            ' to catch non-ASCII input.
            If Asc(ZiKu) < 0 Or AscW(ZiKu) >= 128 Then
                ' Characters with codes from 128 to 246 skip registration and go straight to the
                ' MenuString encoding.
                If Asc(ZiKu) = 128 Or AscW(ZiKu) < 247 Then GoTo JumpHere
                '数据表里有的字
                If Z = 22 Then ZiKu = " "
                ' A wide character uses two of the 22 slots, which is also why one in the last
                ' slot is replaced by a space.
                Z = Z + 1
                If InStr(StrWord, ZiKu, CompareMethod.Binary) = 0 And InStr(OtherStrWord, ZiKu, CompareMethod.Binary) = 0 Then
                    If LabelStr = False Then
                        OtherStrWord = OtherStrWord & ZiKu
                        OtherStrWordUcode = OtherStrWordUcode & Mid(Hex(AscW(ZiKu) + 65536), 2, 4)
                        ByteNum = ByteNum & ZiKu
                        ZK_Num_OHZ = ZK_Num_OHZ + 1
                        Wi += 1
                    Else
                        ' Label characters are checked again against LabelStrWord with a text
                        ' comparison, so each one is added only once.
                        If InStr(LabelStrWord, ZiKu, CompareMethod.Text) = 0 Then
                            LabelStrWord = LabelStrWord & ZiKu
                            LabelStrWordUcode = LabelStrWordUcode & Mid(Hex(AscW(ZiKu) + 65536), 2, 4)
                            ByteNum = ByteNum & ZiKu
                            ZK_Num_Label = ZK_Num_Label + 1
                            Wi += 1
                        End If
                    End If
                End If
                ' Any registered wide character, whether new or already present, marks the Chinese
                ' font as needing to be written.
                WriteChinese = True
            End If
JumpHere:           '数据表里没有的字
            If LabelStr = False Then
                If InStr(StrWord, ZiKu, CompareMethod.Binary) > 0 Then
                    ' StrWord is searched first. Position 1 gives Hex(64000) = "FA00", and a
                    ' character at position q of OtherStrWord continues after StrWord with
                    ' Hex(q+63999+Len(StrWord)). Any other character uses its own code, such as
                    ' "41" for "A".
                    MenuString = MenuString & Hex(InStr(StrWord, ZiKu, CompareMethod.Binary) + 64000 - 1)
                ElseIf InStr(OtherStrWord, ZiKu, CompareMethod.Binary) > 0 Then
                    MenuString = MenuString & Hex(InStr(OtherStrWord, ZiKu, CompareMethod.Binary) + 64000 + Len(StrWord) - 1)
                Else
                    MenuString = MenuString & Hex(Asc(ZiKu))
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sends StartAddr and the data in frames of at most 104 hex characters. Function 9 sends a
    ''' fixed 10-byte frame, and function &amp;HA sends the address, a byte count and the data
    ''' bytes. The reply must match the frame's length and pass the CRC check. Returns True only
    ''' when every frame is acknowledged, and sets ComData_Err to the opposite result.
    ''' </summary>
    Public Function ReadWriteZiKu(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, _
        ByVal DataLeng As UShort, Optional ByVal ByteNum As String = "0") As Boolean
        Dim Data(9) As Byte
        Dim DataLen As UShort = 0
        Dim I As UShort
        Dim ReadLength As UShort
        Dim RxLeng As UShort
        Dim RetryCount As Byte = 3
        Dim Addr_Temp As UShort
        Dim DataLeng_Temp As UShort
        Dim CommReadResult As Boolean
        Addr_Temp = 0
        DataLeng_Temp = 0
        On Error GoTo ErrorHandle
        ' Com_Hold stays True for the whole transfer and is cleared on every exit path, including
        ' errors.
        Com_Hold = True
        Do While True        '每次读取数据的长度
            RxLeng = 104
            ' For example, DataLeng 250 is sent as 104, 104 and then 42 characters.
            If DataLeng > RxLeng Then
                ReadLength = RxLeng ' 长度
            Else
                ReadLength = DataLeng
            End If
            Do While True
                CommReadResult = False
                If Com_Err = True Then GoTo ErrorHandle
                '功能代码9表示写数据,只返回应答,不返回数据码..
                If FunNum = &H9 Then
                    ' Frame: Addr, FunNum, StartAddr as 4 big-endian bytes, length as 2 bytes,
                    ' then CRC. Both registers start at &HFF, and the low register is placed
                    ' first.
                    ReDim Data(9)
                    Data(0) = Addr
                    Data(1) = FunNum
                    Data(2) = StartAddr >> 24
                    Data(3) = (StartAddr >> 16) And &HFF
                    Data(4) = (StartAddr >> 8) And &HFF
                    Data(5) = StartAddr And &HFF
                    Data(6) = ReadLength >> 8
                    Data(7) = ReadLength And &HFF
                    CRCH = &HFF
                    CRCL = &HFF
                    For I = 0 To 7
                        Calc_CRC(Data(I))
                    Next I
                    Data(8) = CRCL
                    Data(9) = CRCH

                    '功能代码10表示写数据,只返回应答,不返回数据码..
                ElseIf FunNum = &HA Then
                    ReDim Data(7 + ReadLength / 2 + 1)
                    Data(0) = Addr
                    Data(1) = FunNum
                    ' DataLeng_Temp counts hex characters already sent, so halving it gives the
                    ' byte offset; for example, the second frame writes at StartAddr+52.
                    Data(2) = (StartAddr + DataLeng_Temp / 2) >> 24
                    Data(3) = ((StartAddr + DataLeng_Temp / 2) >> 16) And &HFF
                    Data(4) = ((StartAddr + DataLeng_Temp / 2) >> 8) And &HFF
                    Data(5) = (StartAddr + DataLeng_Temp / 2) And &HFF
                    ' The byte count is half the number of hex characters; each pair of digits
                    ' from ByteNum is parsed with "&h" into one data byte.
                    Data(6) = ReadLength / 2
                    If ReadLength = 0 Then
                        Data(7) = "&h" & ByteNum.Substring(2 * DataLeng_Temp, 2)   '写一个密码
                    ElseIf ReadLength / 2 >= 1 Then
                        For I = 0 To CUShort(ReadLength / 2 - 1)
                            Data(7 + I) = "&h" & ByteNum.Substring(2 * I + DataLeng_Temp, 2)
                        Next
                    End If
                    CRCH = &HFF
                    CRCL = &HFF
                    For I = 0 To 6 + ReadLength / 2
                        Calc_CRC(Data(I))
                    Next I
                    Data(7 + ReadLength / 2) = CRCL
                    Data(8 + ReadLength / 2) = CRCH
                End If

                COM.WriteTimeout = 100
                COM.ReadTimeout = 100
                COM.DiscardOutBuffer()
                COM.DiscardInBuffer()
                COM.Write(Data, 0, Data.Length) '发送数据
                ' The buffer is resized to the length of the frame just sent, because the reply
                ' must have exactly that length.
                ReDim Data(9)
                If FunNum = &HA Then
                    ReDim Data(7 + ReadLength / 2 + 1)
                End If

                Tmr_Rxd_Flag = False
                Tmr_Rxd.Interval = 1000
                Tmr_Rxd.Enabled = True
                ' Polls until exactly that many bytes are waiting or Tmr_Rxd_Flag turns True; the
                ' timer is started again with an interval of 1000 for each attempt.
                Do Until Tmr_Rxd_Flag = True
                    If COM.BytesToRead = Data.Length Then Exit Do
                    Application.DoEvents()
                Loop
                Tmr_Rxd.Enabled = False
                COM.Read(Data, 0, Data.Length)
                COM.DiscardInBuffer()

                CRCH = &HFF
                CRCL = &HFF
                For I = 0 To Data.Length - 3
                    Calc_CRC(Data(I)) : Application.DoEvents()
                Next
                ' The CRC is recomputed over all but the last two reply bytes and compared with
                ' them, low byte first.
                If Data(Data.Length - 2) = CRCL And Data(Data.Length - 1) = CRCH Then CommReadResult = True  'CRC校验

                If CommReadResult = True Then Exit Do
                ' The budget of three retries is shared by every frame of one call and is not
                ' reset for each frame.
                RetryCount = RetryCount - 1
                If RetryCount <= 0 Then GoTo ErrorHandle
            Loop
            ' A Com_Err, a runtime error or running out of retries leaves CommReadResult False
            ' when control reaches ErrorHandle.
            If DataLeng <= RxLeng Then Exit Do '数据长度取完跳出
            DataLeng_Temp = DataLeng_Temp + RxLeng
            DataLeng = DataLeng - RxLeng
        Loop
        CommReadResult = True
ErrorHandle:
        If CommReadResult = False Then ComData_Err = True Else ComData_Err = False
        Com_Hold = False
        Return CommReadResult
    End Function
    ''' <summary>
    ''' Reads 24 bytes at offset code×24 from the embedded font resource and rearranges their bits
    ''' into 24 new bytes, returned as 48 hex digits. If the code lies past the end of the file, or
    ''' the resource cannot be read, it returns 48 zeros instead.
    ''' </summary>
    Public Function GetZiku(ByVal StrUcode As UShort) As String
        Dim Ucode As UShort
        Ucode = StrUcode
        Dim highByteData As Byte
        highByteData = (Ucode And &HFF00) / 256
        Dim lowByteData As Byte
        lowByteData = Ucode And &HFF
        Dim i As UInteger
        i = (Ucode - 0) * 24
        Dim Vdata() As Byte, zf As System.Text.StringBuilder
        zf = New System.Text.StringBuilder
        Dim strZiKuName As String
        Dim mVariable() As String
        Dim mVariable1() As String
        Dim ZiKuData() As Byte
        Dim f() As Byte
        ReDim mVariable(47)
        ReDim mVariable1(47)
        ReDim Vdata(23)
        Dim a As Integer = 0
        Dim j As Integer = 0
        MissZKFlag = False
        strZiKuName = My.Application.Info.AssemblyName & ".hzk12f.dat"

        Try
            Dim svarAry As System.IO.Stream
            Dim i8 As Long '获得文件长度
            ' The whole resource is loaded again on every call, once for each character encoded.
            svarAry = System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream(strZiKuName)
            i8 = svarAry.Length
            ReDim f(i8 - 1)
            svarAry.Read(f, 0, f.Length)
            svarAry.Close()
            If i >= f.Length Then
                GetZiku = "000000000000000000000000000000000000000000000000" : Exit Function
            End If
        Catch ex As Exception
            ' Callers receive the zero glyph. Only the StrWord loop in WriteFlashZK stops on
            ' MissZKFlag.
            MsgBox(Info(ParaSet.info_Text.缺少字库文件_请与厂家联系))
            MissZKFlag = True
            Return "000000000000000000000000000000000000000000000000"
        End Try

        ReDim ZiKuData(23)
        For j = 0 To 23
            Vdata(j) = f(i + j)
        Next j
        ' Output byte b (0 to 7) collects bit 7-b of source bytes 10, 8, 6, 4, 2 and 0 in that
        ' order. Multiplying by 4 then moves them to bits 7 down to 2, so bit 7 of byte 0 ends up
        ' in bit 2 of output byte 0.
        For b As Byte = 0 To 7
            ZiKuData(b) = 0
            For a = 0 To 5
                ZiKuData(b) = ZiKuData(b) * 2 + (Vdata((5 - a) * 2) And (2 ^ (7 - b))) / (2 ^ (7 - b))
            Next
            ZiKuData(b) = ZiKuData(b) * 4
        Next
        ' Output bytes 8 to 11 take bits 7 to 4 of the odd source bytes 11 down to 1, with the
        ' same shift by 2.
        For b As Byte = 8 To 11
            ZiKuData(b) = 0
            For a = 0 To 5
                ZiKuData(b) = ZiKuData(b) * 2 + (Vdata((5 - a) * 2 + 1) And (2 ^ (15 - b))) / (2 ^ (15 - b))
            Next
            ZiKuData(b) = ZiKuData(b) * 4
        Next
        ' Output bytes 12 to 23 take the same bits from source bytes 12 to 23, but without the
        ' final shift, so they fill bits 5 down to 0.
        For b As Byte = 12 To 19
            ZiKuData(b) = 0
            For a = 0 To 5
                ZiKuData(b) = ZiKuData(b) * 2 + (Vdata((3 - a) * 2 + 16) And (2 ^ (19 - b))) / (2 ^ (19 - b))
            Next
        Next
        For b As Byte = 20 To 23
            ZiKuData(b) = 0
            For a = 0 To 5
                ZiKuData(b) = ZiKuData(b) * 2 + (Vdata((3 - a) * 2 + 17) And (2 ^ (27 - b))) / (2 ^ (27 - b))
            Next
        Next
        ' Each byte is padded to two hex digits, so the result always has 48 characters.
        For b As Byte = 0 To 23
            If Len(Hex(ZiKuData(b))) = 1 Then
                zf.Append("0" & Hex(ZiKuData(b)))
            ElseIf Len(Hex(ZiKuData(b))) = 2 Then
                zf.Append(Hex(ZiKuData(b)))
            End If
        Next
        GetZiku = zf.ToString
    End Function
    ''' <summary>
    ''' Measures sender.Text in the system default encoding. If it is longer than MaxByte bytes, the
    ''' text is cut to the first prefix that reaches exactly MaxByte bytes, or to one character less
    ''' if that prefix goes over. The caret position is then restored.
    ''' </summary>
    Public Sub ChkTxtMaxByte(ByVal sender As Object, Optional ByVal MaxByte As Integer = 20)
        Dim s As Object
        Dim iL As Integer
        Dim iP As Integer, iA As Integer
        '获取控件原始数据
        s = System.Text.Encoding.Default.GetBytes(sender.Text)
        '初始判断
        If s.Length <= MaxByte Then
            Exit Sub
        End If
        '记录当前光标位置
        iP = sender.SelectionStart
        '中间截取并循环试它的方法
        For iL = Int(MaxByte / 2) To MaxByte
            '先截取，再判断
            iA = System.Text.Encoding.Default.GetBytes(Left(sender.Text, iL)).Length
            ' The search starts at Int(MaxByte/2) characters; when every character takes at most
            ' two bytes, that prefix cannot exceed the limit. For example, with MaxByte 20 and 15
            ' two-byte characters, 10 characters are kept.
            If iA = MaxByte Then
                '达到字节数
                sender.Text = Left(sender.Text, iL)
                sender.SelectionStart = iP
                Exit Sub
            ElseIf iA > MaxByte Then
                '已超出最大字节数
                sender.Text = Left(sender.Text, iL - 1)
                sender.SelectionStart = iP
                Exit Sub
            End If
        Next
    End Sub
End Module
