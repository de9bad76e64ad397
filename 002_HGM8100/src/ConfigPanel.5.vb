' Moves the digital output and digital input settings between this panel's controls and the shared
' word array Define.IndataConfig. Each address is 556 or 421 plus the value of a Mod_ComProtocol
' enum member picked by name from a port number. Inputs 1-9 are shown three at a time, chosen by
' the TabControl12 tab. LoadReady and LoadInput gate every write, so filling controls from the
' array never writes back. Each input's label text is packed into ten 16-bit words of two bytes
' each: WriteValue encodes it, ReadValue decodes it, and InPortZK strips characters the character
' table lacks. Wide characters are stored as a lead byte plus a trail byte that index
' Define.StrWord, extended by the ReadWriteZK tables for the HGM8110A/8120A/8110B/8120B models.
Imports Microsoft.Office.Interop
Imports System.IO.Ports

Partial Public Class ConfigPanel
    Inherits UserControl

#Region "开出配置"

    ''' <summary>
    ''' Fills the eight output ports' two combo boxes from the config words. Each SelectedIndex is
    ''' the raw stored word, so a stored value outside a box's item range throws and lands in the
    ''' Catch.
    ''' </summary>
    Private Sub ReadValueOutput()
        ' The array position plus one is the port number used to build the enum member name, so
        ' the order of these boxes fixes which port each one shows.
        Dim mycard(7) As ComboBox
        mycard(0) = ComboBox54
        mycard(1) = ComboBox55
        mycard(2) = ComboBox56
        mycard(3) = ComboBox57
        mycard(4) = ComboBox58
        mycard(5) = ComboBox59
        mycard(6) = ComboBox2
        mycard(7) = ComboBox3

        ' The second group reads the other per-port member; it is the same ports 1-8 in the same
        ' order.
        Dim mycard1(7) As ComboBox
        mycard1(0) = ComboBox60
        mycard1(1) = ComboBox61
        mycard1(2) = ComboBox62
        mycard1(3) = ComboBox63
        mycard1(4) = ComboBox64
        mycard1(5) = ComboBox65
        mycard1(6) = ComboBox42
        mycard1(7) = ComboBox43
        Try
            Dim i As Integer = 0
            For Each ComBox1 As ComboBox In mycard

                i += 1
                ' i is incremented before use, so the first box maps to port 1, not port 0.
                ComBox1.SelectedIndex = Define.IndataConfig(556 + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Output), "开关量输出口" & i & "有效类型")))
            Next
            i = 0
            For Each ComBox1 As ComboBox In mycard1

                i += 1
                ComBox1.SelectedIndex = Define.IndataConfig(556 + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Output), "开关量输出口" & i & "设置")))
            Next
        Catch ex As Exception
            ' A failure stops the loop, so boxes after the failing one keep their old selection.
            MsgBox(Common.Info(ParaSet.info_Text.读取配置数据错误), MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))
        End Try
    End Sub
#End Region

#Region "开入配置"
    ''' <summary>
    ''' Decodes input inputindex's ten label words into text. It reads each word's low byte first,
    ''' and carries a wide character's lead byte across a word boundary in i.
    ''' </summary>
    Private Sub ReadValue(ByRef ComBox As TextBox, inputindex As Integer)
        Dim FindWord As String
        Dim FindFontByte As UShort
        Dim i, FindFontTypeByte As UShort
        i = 0
        Dim LiterByte As UShort = 0
        Dim sReadResult As String
        Dim TmpWord As UShort = 0
        sReadResult = ""
        ' These four models index a longer table, so the lead-byte threshold and the table differ.
        If Define.Connect_ConType = Define.ConType.HGM8110A Or Define.Connect_ConType = Define.ConType.HGM8120A Or Define.Connect_ConType = Define.ConType.HGM8110B Or Define.Connect_ConType = Define.ConType.HGM8120B Then
            FindFontByte = 250
            ' 64000 is 250 * 256, just as 32768 is 128 * 256, so comparing the whole swapped word
            ' tests only its high byte against FindFontByte.
            FindFontTypeByte = 40000 + 24000
            ' The three tables are concatenated in the same order WriteValue uses to compute its
            ' index, so one index reaches any of them.
            FindWord = Define.StrWord & ReadWriteZK.OtherStrWord & ReadWriteZK.LabelStrWord
        Else
            FindFontByte = 128
            FindFontTypeByte = 32768
            FindWord = Define.StrWord
        End If
        For g = 0 To 9
            ' Words g = 0..9 are contiguous after the first string word, which is why only the
            ' first enum member is looked up.
            LiterByte = Define.IndataConfig(421 + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Input), "开关量输入口" & inputindex & "显示字符串1")) + g)
            ' Swaps the bytes so the first stored character is in the high byte. Stored &H4241
            ' becomes &H4142, giving "A" then "B".
            TmpWord = (LiterByte And &HFF) * 256 + (LiterByte >> 8)
            If i = 0 Then
                ' A whole word is one wide character. Stored &H2B81 swaps to &H812B = 33067 ≥
                ' 32768, so the index is (129 - 128) * 256 + 43 = 299, and the result is
                ' Mid(FindWord, 300, 1).
                If TmpWord >= FindFontTypeByte Then
                    LiterByte = (((TmpWord >> 8) - FindFontByte) * 256 + (TmpWord And &HFF))
                    sReadResult = sReadResult & Mid(FindWord, LiterByte + 1, 1)
                Else
                    ' The high byte is a plain single-byte character; the low byte is then either
                    ' another plain character or a lead byte whose trail byte is in the next word.
                    sReadResult = sReadResult & CStr(Chr(TmpWord >> 8))
                    If (TmpWord And &HFF) >= FindFontByte Then
                        i = TmpWord And &HFF
                    Else
                        sReadResult = sReadResult & Chr(TmpWord And &HFF)
                        i = 0
                    End If
                End If
            Else
                ' A lead byte is pending from the previous word, so this word's first byte is its
                ' trail byte.
                LiterByte = ((i - FindFontByte) * 256 + (TmpWord >> 8))
                sReadResult = sReadResult & Mid(FindWord, LiterByte + 1, 1)
                If (TmpWord And &HFF) >= FindFontByte Then
                    i = TmpWord And &HFF
                Else
                    sReadResult = sReadResult & Chr(TmpWord And &HFF)
                    i = 0
                End If
            End If
        Next
        ' Trim removes the space padding WriteValue adds. If nothing is left, the grey prompt text
        ' is shown instead.
        ComBox.Text = Trim(sReadResult)
        ComBox.ForeColor = Color.Black
        If Len(Trim(ComBox.Text)) = 0 Then
            ComBox.Text = Common.Info(ParaSet.info_Text.输入显示内容)
            ComBox.ForeColor = Color.FromArgb(124, 124, 124)
        End If
    End Sub
    ''' <summary>
    ''' One handler for all twelve input combo boxes. The setting boxes 27-29 also show or hide the
    ''' rest of their row, and every box writes its index to the word for the input the current tab
    ''' shows.
    ''' </summary>
    Private Sub ComboBox27_Click(sender As Object, e As EventArgs) Handles ComboBox27.SelectedIndexChanged, ComboBox29.SelectedIndexChanged, ComboBox28.SelectedIndexChanged, _
    ComboBox31.SelectedIndexChanged, ComboBox30.SelectedIndexChanged, ComboBox32.SelectedIndexChanged, ComboBox34.SelectedIndexChanged, ComboBox33.SelectedIndexChanged, _
    ComboBox37.SelectedIndexChanged, ComboBox36.SelectedIndexChanged, ComboBox35.SelectedIndexChanged, ComboBox38.SelectedIndexChanged
        ' The guard keeps control creation and initial loading from running the logic below.
        If LoadReady = False Then
            Exit Sub
        End If
        Dim ComBox As ComboBox = sender
        Select Case ComBox.Name
            Case "ComboBox27"
                ' Any setting other than index 0 hides that row's other controls, including its
                ' label text box and delay bar.
                If ComboBox27.SelectedIndex > 0 Then
                    Label612.Visible = False
                    Label608.Visible = False
                    TrackBar135.Visible = False
                    Label613.Visible = False
                    TextBox24.Visible = False
                    ComboBox33.Visible = False
                    ComboBox36.Visible = False
                Else
                    Label612.Visible = True
                    Label608.Visible = True
                    TrackBar135.Visible = True
                    Label613.Visible = True
                    TextBox24.Visible = True
                    ComboBox33.Visible = True
                    ComboBox36.Visible = True

                End If
            Case "ComboBox28"
                If ComboBox28.SelectedIndex > 0 Then
                    Label609.Visible = False
                    Label611.Visible = False
                    TrackBar136.Visible = False
                    Label610.Visible = False
                    TextBox25.Visible = False
                    ComboBox34.Visible = False
                    ComboBox37.Visible = False
                Else
                    Label609.Visible = True
                    Label611.Visible = True
                    TrackBar136.Visible = True
                    Label610.Visible = True
                    TextBox25.Visible = True
                    ComboBox34.Visible = True
                    ComboBox37.Visible = True
                End If
            Case "ComboBox29"
                If ComboBox29.SelectedIndex > 0 Then
                    Label606.Visible = False
                    Label614.Visible = False
                    TrackBar137.Visible = False
                    Label607.Visible = False
                    TextBox26.Visible = False
                    ComboBox35.Visible = False
                    ComboBox38.Visible = False
                Else
                    Label606.Visible = True
                    Label614.Visible = True
                    TrackBar137.Visible = True
                    Label607.Visible = True
                    TextBox26.Visible = True
                    ComboBox35.Visible = True
                    ComboBox38.Visible = True
                End If
        End Select
        ' JC_ITEM runs before the write, so a duplicate that it reverts sets SelectedIndex back to
        ' Tag, which re-enters this handler. The outer write then stores the restored index.
        If LoadInput = True Then
            Select Case ComBox.Name
                Case "ComboBox27"
                    JC_ITEM(ComboBox27)
                Case "ComboBox28"
                    JC_ITEM(ComboBox28)
                Case "ComboBox29"
                    JC_ITEM(ComboBox29)
            End Select
            ' Each input takes 15 words: input n's setting is at 421 + 15 * (n - 1), with type,
            ' range and action at +1, +2 and +3. Tab 1 starts at input 4 (466), and tab 2 at input
            ' 7 (511).
            Select Case TabControl12.SelectedIndex
                Case 0
                    Select Case ComBox.Name
                        Case "ComboBox27"
                            Define.IndataConfig(421) = ComBox.SelectedIndex
                        Case "ComboBox28"
                            Define.IndataConfig(436) = ComBox.SelectedIndex
                        Case "ComboBox29"
                            Define.IndataConfig(451) = ComBox.SelectedIndex
                        Case "ComboBox30"
                            Define.IndataConfig(422) = ComBox.SelectedIndex
                        Case "ComboBox31"
                            Define.IndataConfig(437) = ComBox.SelectedIndex
                        Case "ComboBox32"
                            Define.IndataConfig(452) = ComBox.SelectedIndex
                        Case "ComboBox33"
                            Define.IndataConfig(423) = ComBox.SelectedIndex
                        Case "ComboBox34"
                            Define.IndataConfig(438) = ComBox.SelectedIndex
                        Case "ComboBox35"
                            Define.IndataConfig(453) = ComBox.SelectedIndex
                        Case "ComboBox36"
                            Define.IndataConfig(424) = ComBox.SelectedIndex
                        Case "ComboBox37"
                            Define.IndataConfig(439) = ComBox.SelectedIndex
                        Case "ComboBox38"
                            Define.IndataConfig(454) = ComBox.SelectedIndex
                    End Select
                Case 1
                    Select Case ComBox.Name
                        Case "ComboBox27"
                            Define.IndataConfig(466) = ComBox.SelectedIndex
                        Case "ComboBox28"
                            Define.IndataConfig(481) = ComBox.SelectedIndex
                        Case "ComboBox29"
                            Define.IndataConfig(496) = ComBox.SelectedIndex
                        Case "ComboBox30"
                            Define.IndataConfig(467) = ComBox.SelectedIndex
                        Case "ComboBox31"
                            Define.IndataConfig(482) = ComBox.SelectedIndex
                        Case "ComboBox32"
                            Define.IndataConfig(497) = ComBox.SelectedIndex
                        Case "ComboBox33"
                            Define.IndataConfig(468) = ComBox.SelectedIndex
                        Case "ComboBox34"
                            Define.IndataConfig(483) = ComBox.SelectedIndex
                        Case "ComboBox35"
                            Define.IndataConfig(498) = ComBox.SelectedIndex
                        Case "ComboBox36"
                            Define.IndataConfig(469) = ComBox.SelectedIndex
                        Case "ComboBox37"
                            Define.IndataConfig(484) = ComBox.SelectedIndex
                        Case "ComboBox38"
                            Define.IndataConfig(499) = ComBox.SelectedIndex
                    End Select

                Case 2
                    Select Case ComBox.Name
                        Case "ComboBox27"
                            Define.IndataConfig(511) = ComBox.SelectedIndex
                        Case "ComboBox28"
                            Define.IndataConfig(526) = ComBox.SelectedIndex
                        Case "ComboBox29"
                            Define.IndataConfig(541) = ComBox.SelectedIndex
                        Case "ComboBox30"
                            Define.IndataConfig(512) = ComBox.SelectedIndex
                        Case "ComboBox31"
                            Define.IndataConfig(527) = ComBox.SelectedIndex
                        Case "ComboBox32"
                            Define.IndataConfig(542) = ComBox.SelectedIndex
                        Case "ComboBox33"
                            Define.IndataConfig(513) = ComBox.SelectedIndex
                        Case "ComboBox34"
                            Define.IndataConfig(528) = ComBox.SelectedIndex
                        Case "ComboBox35"
                            Define.IndataConfig(543) = ComBox.SelectedIndex
                        Case "ComboBox36"
                            Define.IndataConfig(514) = ComBox.SelectedIndex
                        Case "ComboBox37"
                            Define.IndataConfig(529) = ComBox.SelectedIndex
                        Case "ComboBox38"
                            Define.IndataConfig(544) = ComBox.SelectedIndex
                    End Select
            End Select

        End If

    End Sub
    ''' <summary>
    ''' Rejects a setting index already used by another of the nine inputs. Index 0 is allowed on
    ''' any number of inputs. On rejection it restores the previous index kept in Tag; otherwise it
    ''' records the new one there.
    ''' </summary>
    Private Sub JC_ITEM(ByVal ComBox1 As ComboBox)
        '判断选择的项目，在其它地方是否已经选择 了 
        Dim mycard(2) As ComboBox
        mycard(0) = ComboBox27
        mycard(1) = ComboBox28
        mycard(2) = ComboBox29

        Dim I As Byte
        Dim InputArray(8) As Byte
        For I = 0 To 8
            ' These are the stored settings; the changed box's new value is not written yet, so
            ' its slot is replaced below.
            InputArray(I) = Define.IndataConfig(421 + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Input), "开关量输入口" & (I + 1) & "设置")))
        Next
        For I = 0 To 2
            ' On tab t, box k is input 3t + k + 1, so its slot in InputArray is k + 3t.
            If ComBox1 Is mycard(I) Then
                If TabControl12.SelectedIndex = 0 Then
                    InputArray(I) = ComBox1.SelectedIndex
                    Exit For
                ElseIf TabControl12.SelectedIndex = 1 Then
                    InputArray(I + 3) = ComBox1.SelectedIndex
                    I = I + 3
                    Exit For
                ElseIf TabControl12.SelectedIndex = 2 Then
                    InputArray(I + 6) = ComBox1.SelectedIndex
                    I = I + 6
                    Exit For
                Else
                    Exit For
                End If
            End If
        Next

        Dim x As Byte
        For x = 0 To 8
            If I <> x Then
                ' The check runs only when the index is above 0, so any number of inputs may share
                ' setting 0.
                If ComBox1.SelectedIndex = InputArray(x) AndAlso ComBox1.SelectedIndex > 0 Then
                    ' The message names the 1-based input number of the conflict.
                    MsgBox(Common.Info(ParaSet.info_Text.同样的设置已经存在输入口) & " " & x + 1, MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.警告))
                    ' Tag is set by the tab handler when loading and by JC_ITEM after each
                    ' accepted change, so this restores the last accepted value.
                    ComBox1.SelectedIndex = ComBox1.Tag
                    Exit Sub
                End If
            End If
        Next
        ComBox1.Tag = ComBox1.SelectedIndex
    End Sub
    ''' <summary>
    ''' Encodes the text into input inputindex's ten string words, two bytes per word, low byte
    ''' first. Plain characters take one byte and table characters take two (lead, then trail), and
    ''' the text is padded with spaces to 20 bytes.
    ''' </summary>
    Private Sub WriteValue(ByRef ComBox As TextBox, inputindex As Integer)
        Dim II, J As UShort
        Dim ReadData As String = ""
        Dim TmpWord As String = ""
        Dim FindWord, ReplaceWord As UShort '异码
        Dim FindLong, KK As UShort
        ' 511 cannot be a byte value, so it marks "no byte held" in FindWord (the pending low
        ' byte), KK (the next byte) and ReplaceWord (the leftover trail byte).
        FindWord = 511
        ReplaceWord = 511
        KK = 511
        FindLong = 0
        J = 0
        ' The placeholder text clears all ten words to spaces in the Else branch.
        If ComBox.Text <> ParaSet.info_Text_C(47) Then
            Dim WordSize As UShort
            If Define.Connect_ConType = Define.ConType.HGM8110A Or Define.Connect_ConType = Define.ConType.HGM8120A Or Define.Connect_ConType = Define.ConType.HGM8110B Or Define.Connect_ConType = Define.ConType.HGM8120B Then
                ' For these models ReadWriteZK.WriteZiKu is called with the text before any
                ' character is looked up.
                ReadWriteZK.WriteZiKu(ComBox.Text, True)
                WordSize = 250
            Else
                WordSize = 128
            End If
            For II = 1 To Len(ComBox.Text)
                ReadData = Mid(ComBox.Text, II, 1)
                ' A code at or above WordSize, or below zero, is treated as a table character.
                ' FindLong counts these extra bytes for the padding loop.
                If Asc(ReadData) >= WordSize Or (Asc(ReadData)) < 0 Then
                    FindLong = FindLong + 1
                    If Define.Connect_ConType = Define.ConType.HGM8110A Or Define.Connect_ConType = Define.ConType.HGM8120A Or Define.Connect_ConType = Define.ConType.HGM8110B Or Define.Connect_ConType = Define.ConType.HGM8120B Then
                        ' The index continues across StrWord, then OtherStrWord, then
                        ' LabelStrWord, matching ReadValue's concatenation. A sum equal to the
                        ' preceding length means "not found", and that becomes 0.
                        KK = InStr(Define.StrWord, ReadData, CompareMethod.Text)
                        If KK = 0 Then
                            KK = InStr(ReadWriteZK.OtherStrWord, ReadData, CompareMethod.Text) + Len(Define.StrWord)
                        End If
                        If KK = Len(Define.StrWord) Then
                            KK = InStr(ReadWriteZK.LabelStrWord, ReadData, CompareMethod.Text) + Len(Define.StrWord) + Len(ReadWriteZK.OtherStrWord)
                        End If
                        If KK = Len(Define.StrWord) + Len(ReadWriteZK.OtherStrWord) Then
                            KK = 0
                        End If
                    Else
                        KK = InStr(Define.StrWord, ReadData, CompareMethod.Text)
                    End If
                    ' A character missing from every table is stored as one space.
                    If KK = 0 Then
                        KK = &H20
                        ReplaceWord = &H20
                    Else
                        ' Splits the 0-based index into lead and trail bytes. With WordSize 128,
                        ' InStr 300 gives index 299, trail 299 Mod 256 = 43, lead 299 \ 256 + 128
                        ' = 129, which ReadValue decodes back to position 300.
                        KK = KK - 1
                        ReplaceWord = KK Mod 256
                        KK = KK \ 256 + WordSize
                    End If
                Else
                    ' A single-byte character leaves no leftover byte.
                    KK = Asc(ReadData)
                    ReplaceWord = 511
                End If
                ' With no low byte pending, this character's first byte becomes the low byte, and
                ' its trail byte (if any) becomes the high byte.
                If FindWord = 511 Then
                    FindWord = KK
                    KK = ReplaceWord
                    ReplaceWord = 511
                End If
                If KK <> 511 Then
                    ' A lead byte cannot end the last word, because its trail byte would have
                    ' nowhere to go, so it becomes a space.
                    If J = 9 Then
                        If KK >= WordSize Then
                            KK = &H20
                        End If
                    End If
                    ' The word is the high byte << 8 plus the low byte. "AB" is stored as &H4241.
                    Define.IndataConfig(421 + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Input), "开关量输入口" & inputindex & "显示字符串" & J + 1))) = (KK << 8) + FindWord
                    ' Ten words are full; returning here also skips the padding loop.
                    If J >= 9 Then
                        Exit Sub
                    End If
                    ' A trail byte that did not fit becomes the next word's low byte.
                    FindWord = ReplaceWord
                    KK = 511
                    ReplaceWord = 511
                    J = J + 1
                End If
            Next
            ' A text that ends on a full word leaves nothing pending, so padding starts with a
            ' space.
            If FindWord = 511 Then
                FindWord = &H20
            End If
            KK = &H20
            ReplaceWord = &H20
            ' After the loop II is Len + 1, and adding FindLong counts in bytes. For "AB", II runs
            ' 3..20 and writes at the even positions 4, 6, ... 20, filling string words 2-10 with
            ' &H2020. For "ABC", the first pad word is &H2043.
            For II = II + FindLong To 20
                If (II Mod 2) = 0 Then
                    Define.IndataConfig(421 + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Input), "开关量输入口" & inputindex & "显示字符串" & J + 1))) = (KK << 8) + FindWord
                    J = J + 1
                    FindWord = &H20
                End If
            Next

        Else
            ' The placeholder text is stored as ten words of two spaces each.
            For II = 1 To 10
                Define.IndataConfig(421 + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Input), "开关量输入口" & inputindex & "显示字符串" & II))) = &H2020
            Next
        End If
    End Sub
    ''' <summary>
    ''' Entering a box that shows the placeholder clears it, so the user types into an empty box.
    ''' </summary>
    Private Sub TextBox24_Click(sender As Object, e As EventArgs) Handles TextBox26.GotFocus, TextBox25.GotFocus, TextBox24.GotFocus, TextBox1.GotFocus
        Dim ComBox As TextBox = sender
        If ComBox.Text <> ParaSet.info_Text_C(47) Then
            ComBox.ForeColor = Color.Black
        Else
            ComBox.Text = ""
            ComBox.ForeColor = Color.Black
        End If
    End Sub
    Private Sub TextBox26_TextChanged(sender As Object, e As EventArgs) Handles TextBox26.TextChanged, TextBox25.TextChanged, TextBox24.TextChanged, TextBox1.TextChanged
        Dim ComBox As TextBox = sender
        ' 20 matches the 20 bytes WriteValue packs into ten words.
        If ComBox.Text <> Common.Info(ParaSet.info_Text.输入显示内容) And ComBox.Text <> "" Then
            ReadWriteZK.ChkTxtMaxByte(ComBox, 20)
            ComBox.ForeColor = Color.Black
        End If
    End Sub
    Private Sub TextBoxInputText_LostFocus(sender As Object, e As EventArgs) Handles TextBox26.LostFocus, TextBox25.LostFocus, TextBox24.LostFocus, TextBox1.LostFocus
        Dim ComBox As TextBox = sender
        ' The placeholder restore and the encode below are skipped until loading has finished.
        If LoadReady = False Then Exit Sub
        ' Empty text shows the grey prompt again.
        If Len(Trim(ComBox.Text)) = 0 Then
            ComBox.Text = Common.Info(ParaSet.info_Text.输入显示内容)
            ComBox.ForeColor = Color.FromArgb(124, 124, 124)
        ElseIf ComBox.Text = Common.Info(ParaSet.info_Text.输入显示内容) Then
            ComBox.ForeColor = Color.FromArgb(124, 124, 124)
        Else
            ComBox.ForeColor = Color.Black
        End If
        ComBox = sender
        ' The tab decides whether the box is input 1-3, 4-6 or 7-9. TextBox1 matches no Case here,
        ' so it is encoded only by TextBox1_LostFocus.
        If TabControl12.SelectedIndex = 0 Then
            Select Case ComBox.Name
                Case "TextBox24"
                    WriteValue(TextBox24, 1)
                Case "TextBox25"
                    WriteValue(TextBox25, 2)
                Case "TextBox26"
                    WriteValue(TextBox26, 3)
            End Select
        ElseIf TabControl12.SelectedIndex = 1 Then
            Select Case ComBox.Name
                Case "TextBox24"
                    WriteValue(TextBox24, 4)
                Case "TextBox25"
                    WriteValue(TextBox25, 5)
                Case "TextBox26"
                    WriteValue(TextBox26, 6)
            End Select
        ElseIf TabControl12.SelectedIndex = 2 Then
            Select Case ComBox.Name
                Case "TextBox24"
                    WriteValue(TextBox24, 7)
                Case "TextBox25"
                    WriteValue(TextBox25, 8)
                Case "TextBox26"
                    WriteValue(TextBox26, 9)
            End Select
        End If
    End Sub
    Private Sub TextBoxInputText_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox26.KeyUp, TextBox25.KeyUp, TextBox24.KeyUp, TextBox1.KeyUp
        Dim ComBox As TextBox = sender
        ' The text is checked after each key, so an unsupported character is removed as soon as it
        ' is typed.
        InPortZK(ComBox)
    End Sub
    ''' <summary>
    ''' For models other than the four extended ones, it deletes each character with code ≥ 128 or
    ''' &lt; 0 that Define.StrWord does not contain, warning for each one.
    ''' </summary>
    Private Sub InPortZK(ByVal ComBox As TextBox)
        ' The extended models are skipped here and rely on WriteValue's lookup across the extra
        ' tables.
        If Define.Connect_ConType = Define.ConType.HGM8110A Or Define.Connect_ConType = Define.ConType.HGM8120A Or Define.Connect_ConType = Define.ConType.HGM8110B Or Define.Connect_ConType = Define.ConType.HGM8120B Then
            Exit Sub
        End If
        Dim i As Integer
        Dim readstr As String
        For i = 1 To Len(ComBox.Text)
            readstr = Mid(ComBox.Text, i, 1)
            If Len(readstr) > 0 Then
                If (Asc(readstr) < 0 Or Asc(readstr) >= 128) Then
                    If InStr(Define.StrWord, readstr, CompareMethod.Text) = 0 Then   '有些汉字里面 以前版本没有 新的程序里面有，老的字库没有 这就比出来 字库没有
                        MsgBox(" <" & readstr & ">" & Common.Info(ParaSet.info_Text.字符不存在_请选用其它字符), MsgBoxStyle.Information)
                        ' Removing the first character keeps the text from position 2 on. If that
                        ' was the only character, the text becomes empty.
                        If i - 1 = 0 Then
                            If i + 1 <= Len(ComBox.Text) Then
                                ComBox.Text = ComBox.Text.Substring(i)
                                If (i >= 1) Then
                                    ' Setting i to 0 lets Next restart the scan at position 1 on
                                    ' the shortened text.
                                    i = 0
                                End If
                            Else
                                ComBox.Text = ""
                            End If
                        ElseIf i - 1 > 0 Then
                            ' Removes the single character at 1-based position i by joining the
                            ' parts before and after it.
                            ComBox.Text = ComBox.Text.Substring(0, i - 1) + ComBox.Text.Substring(i, Len(ComBox.Text) - i)
                            If (i >= 1) Then
                                i = 0
                            End If
                        End If
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' The tabs of TabControl12 hold inputs 1-3, 4-6 and 7-9; a switch shows the words of the chosen
    ''' three. LoadInput is held off meanwhile, so showing them writes nothing back.
    ''' </summary>
    Private Sub TabControl12_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl12.SelectedIndexChanged
        Dim Sets() As ComboBox = {ComboBox27, ComboBox28, ComboBox29}
        Dim Types() As ComboBox = {ComboBox30, ComboBox31, ComboBox32}
        Dim Ranges() As ComboBox = {ComboBox33, ComboBox34, ComboBox35}
        Dim Acts() As ComboBox = {ComboBox36, ComboBox37, ComboBox38}
        Dim Delays() As TrackBar = {TrackBar135, TrackBar136, TrackBar137}
        Dim Texts() As TextBox = {TextBox24, TextBox25, TextBox26}
        ' The caller's LoadInput value is restored at the end, even after an error, because the
        ' Catch does not rethrow.
        Dim OldInput As Boolean = LoadInput
        Dim n, First As Integer
        LoadInput = False
        Try
            For k As Integer = 0 To 2
                ' n is the 1-based input number: tab 2, row k = 1 gives input 8.
                n = TabControl12.SelectedIndex * 3 + k + 1
                First = 421 + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Input), "开关量输入口" & n & "设置"))
                Sets(k).SelectedIndex = Define.IndataConfig(First)
                ' Tag must hold the loaded index so JC_ITEM can revert a rejected choice to it.
                Sets(k).Tag = Sets(k).SelectedIndex
                Types(k).SelectedIndex = Define.IndataConfig(First + 1)
                Ranges(k).SelectedIndex = Define.IndataConfig(First + 2)
                Acts(k).SelectedIndex = Define.IndataConfig(First + 3)
                CompareSetValue(Delays(k), Define.IndataConfig(First + 4), First + 4)
                ' The delay handler is called directly so the delay label updates even when the
                ' bar's value did not change and ValueChanged did not fire.
                TrackBarInputDelay_Scroll(Delays(k), EventArgs.Empty)
                ReadValue(Texts(k), n)
            Next
        Catch ex As Exception
            MsgBox(Common.Info(ParaSet.info_Text.读取配置数据错误), MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))
        End Try
        LoadInput = OldInput
    End Sub
    ''' <summary>
    ''' Input delay in tenths of a second, written for the input the visible tab shows.
    ''' </summary>
    Private Sub TrackBarInputDelay_Scroll(sender As Object, e As EventArgs) Handles TrackBar135.ValueChanged, TrackBar136.ValueChanged, TrackBar137.ValueChanged
        If LoadReady = False Then Exit Sub
        Dim Delays() As TrackBar = {TrackBar135, TrackBar136, TrackBar137}
        Dim Labels() As Label = {Label608, Label611, Label614}
        ' The sender's position in Delays gives the row, and the matching Labels entry shows its
        ' time.
        Dim k As Integer = Array.IndexOf(Delays, sender)
        ' The label text is updated even during loading; only the config write waits for
        ' LoadInput.
        Labels(k).Text = DisTime(Delays(k).Value, 0.1)
        If LoadInput = True Then
            ' The input number is derived as in the tab handler, so the bar on row k of tab t
            ' writes input 3t + k + 1.
            Define.IndataConfig(421 + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Input), "开关量输入口" & (TabControl12.SelectedIndex * 3 + k + 1) & "输入延时"))) = Delays(k).Value
        End If
    End Sub
    ''' <summary>
    ''' The programmable sensor's name (words 368-377, or 411-420 for sensor 2) is encoded as an input label is: WriteValue
    ''' fills input 1's string words, which are moved to 368 and then restored. txtSetfocus tells
    ''' the write job to move the focus away first, so this runs before writing.
    ''' </summary>
    Private Sub TextBox1_GotFocus(sender As Object, e As EventArgs) Handles TextBox1.GotFocus
        txtSetfocus = True
    End Sub
    Private Sub TextBox1_LostFocus(sender As Object, e As EventArgs) Handles TextBox1.LostFocus
        ' The flag is cleared before the LoadReady check, so it never stays set after focus
        ' leaves.
        txtSetfocus = False
        If LoadReady = False Then Exit Sub
        Dim First As Integer = 421 + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Input), "开关量输入口1显示字符串1"))
        Dim Saved(9) As UShort
        ' WriteValue can only target an input's string words, so input 1's ten words are saved
        ' first.
        Array.Copy(Define.IndataConfig, First, Saved, 0, 10)
        ' This overwrites input 1's string words with the encoded name.
        WriteValue(TextBox1, 1)
        ' The copy has to happen before the restore below, or the encoded name would be lost.
        ' SensorSlot(368) chooses the destination.
        Array.Copy(Define.IndataConfig, First, Define.IndataConfig, SensorSlot(368), 10)
        ' Puts input 1's own label words back unchanged.
        Array.Copy(Saved, 0, Define.IndataConfig, First, 10)
    End Sub
#End Region

End Class
