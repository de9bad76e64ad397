' Shows a monitoring panel that labels nine inputs and eight outputs from shared configuration
' tables, and turns some output buttons into remote-control triggers. Loading the control starts
' TmrDisplay. InputOutput rebuilds the labels and the button states. While either communication
' error flag is set, it uses generic port names and disables the buttons instead. A click on one
' of the eight buttons writes a remote-control code and a 0/1 flag into shared state and sets
' WorkNum to 3; the handler sends nothing itself.
Imports System.Windows.Forms.Timer
Imports HGM8100.GlobeDefine.ComConstantDefine
Imports WatchDisplay
Imports System.Threading



Partial Public Class Monitor
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TmrDisplay As System.Windows.Forms.Timer
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents F1_0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents F1_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents F2_0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents F2_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Filled from ModConfig(0) on every InputOutput pass. The assignment runs before the error
    ''' check, so it happens even when the labels fall back to generic text.
    ''' </summary>
    Dim MainsACSystem As UInt16
    ''' <summary>
    ''' Filled from ModConfig(85) in the same way as MainsACSystem, also before the error check.
    ''' </summary>
    Dim GensACSystem As UInt16


    ''' <summary>
    ''' Turns on the display timer only once the control has loaded, not when it is constructed.
    ''' </summary>
    Private Sub Frm_实时1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TmrDisplay.Enabled = True
    End Sub

    ''' <summary>
    ''' Refreshes the captions of the nine input labels and eight output labels, plus the enabled
    ''' state and style of Button1 to Button8. The work is done in a single pass over the shared
    ''' configuration arrays.
    ''' </summary>
    Private Sub InputOutput()
        '交流系统
        MainsACSystem = ModConfig(0) '电网交流制配置
        GensACSystem = ModConfig(85) '发电机交流制配置

        'LANGUAGE
        If ComData_Err = True Or Com_Err = True Then
            Label16.Text = "输入口 1"
            Label15.Text = "输入口 2"
            Label17.Text = "输入口 3"
            Label54.Text = "输入口 4"
            Label53.Text = "输入口 5"
            Label52.Text = "输入口 6"
            Label39.Text = "输入口 7"
            Label40.Text = "输入口 8"
            Label41.Text = "输入口 9"

            Label42.Text = "输出口 1"
            Label21.Text = "输出口 2"
            Label22.Text = "输出口 3"
            Label23.Text = "输出口 4"
            Label24.Text = "输出口 5"
            Label82.Text = "输出口 6"
            Label81.Text = "输出口 7"
            Label80.Text = "输出口 8"

            Button1.Enabled = False
            Button2.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
            Button8.Enabled = False
            Exit Sub
        Else
            ' Input names come from DInItemStr with a stride of 15 starting at 421: input 1 reads
            ' 421, input 2 reads 436, and input 9 reads 421 + 8×15 = 541. The label names do not
            ' follow screen order; for example, input 3 goes to Label17 and input 4 to Label54.
            Label16.Text = "1  " & DInItemStr(421)
            Label15.Text = "2  " & DInItemStr(436)
            Label17.Text = "3  " & DInItemStr(451)
            Label54.Text = "4  " & DInItemStr(466)
            Label53.Text = "5  " & DInItemStr(481)
            Label52.Text = "6  " & DInItemStr(496)
            Label39.Text = "7  " & DInItemStr(511)
            Label40.Text = "8  " & DInItemStr(526)
            Label41.Text = "9  " & DInItemStr(541)

            ' Each output's configured code sits in ModConfig at odd indices 557 to 571 (stride
            ' 2). That code both indexes OutItemStr for the caption and decides the button state
            ' below. Output 8 reads ModConfig(557 + 7×2) = ModConfig(571), and its caption goes to
            ' Label80.
            Label42.Text = "1  " & OutItemStr(ModConfig(557))
            Label21.Text = "2  " & OutItemStr(ModConfig(559))
            Label22.Text = "3  " & OutItemStr(ModConfig(561))
            Label23.Text = "4  " & OutItemStr(ModConfig(563))
            Label24.Text = "5  " & OutItemStr(ModConfig(565))
            Label82.Text = "6  " & OutItemStr(ModConfig(567))
            Label81.Text = "7  " & OutItemStr(ModConfig(569))
            Label80.Text = "8  " & OutItemStr(ModConfig(571))

            ' Only a code of 26 gives an output a usable button: Popup style and enabled. Any
            ' other code, such as 0, gives a flat, disabled button. The same test repeats for
            ' Button2 to Button8, using the same ModConfig index as that output's caption.
            If ModConfig(557) = 26 Then
                Button1.FlatStyle = FlatStyle.Popup
                Button1.Enabled = True
            Else
                Button1.FlatStyle = FlatStyle.Flat
                Button1.Enabled = False
            End If
            If ModConfig(559) = 26 Then
                Button2.FlatStyle = FlatStyle.Popup
                Button2.Enabled = True
            Else
                Button2.FlatStyle = FlatStyle.Flat
                Button2.Enabled = False
            End If
            If ModConfig(561) = 26 Then
                Button3.FlatStyle = FlatStyle.Popup
                Button3.Enabled = True
            Else
                Button3.FlatStyle = FlatStyle.Flat
                Button3.Enabled = False
            End If
            If ModConfig(563) = 26 Then
                Button4.FlatStyle = FlatStyle.Popup
                Button4.Enabled = True
            Else
                Button4.FlatStyle = FlatStyle.Flat
                Button4.Enabled = False
            End If
            If ModConfig(565) = 26 Then
                Button5.FlatStyle = FlatStyle.Popup
                Button5.Enabled = True
            Else
                Button5.FlatStyle = FlatStyle.Flat
                Button5.Enabled = False
            End If
            If ModConfig(567) = 26 Then
                Button6.FlatStyle = FlatStyle.Popup
                Button6.Enabled = True
            Else
                Button6.FlatStyle = FlatStyle.Flat
                Button6.Enabled = False
            End If
            If ModConfig(569) = 26 Then
                Button7.FlatStyle = FlatStyle.Popup
                Button7.Enabled = True
            Else
                Button7.FlatStyle = FlatStyle.Flat
                Button7.Enabled = False
            End If
            If ModConfig(571) = 26 Then
                Button8.FlatStyle = FlatStyle.Popup
                Button8.Enabled = True
            Else
                Button8.FlatStyle = FlatStyle.Flat
                Button8.Enabled = False
            End If
        End If

    End Sub


    ''' <summary>
    ''' Shared click handler for the eight output buttons. It identifies the clicked button by its
    ''' Name string, so renaming a button in the designer would make no Case match. In that case
    ''' RemoteControl and the flag are left untouched, but WorkNum is still set.
    ''' </summary>
    Private Sub Multicontrols_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, _
        Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click
        '主界面远程控制信息  
        Dim Ctrlbtn As Button = sender
        Select Case Ctrlbtn.Name
            Case "Button1"
                ' Button n writes remote-control code 19 + n (Button1 gives 20, Button8 gives 27)
                ' and reads bit n + 1 of BitDataN row 37. If that bit is True the flag becomes 0,
                ' otherwise 1, so the flag is always the inverse of the bit's current state.
                ComCmd.RemoteControl = 20
                If BitDataN(37, 2) = True Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If
                '----------------------------------------------------------------1
            Case "Button2"
                ComCmd.RemoteControl = 21
                ' Button2 uses code 21 and bit 3. Every later case shifts both numbers by one.
                If BitDataN(37, 3) = True Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If
                '----------------------------------------------------------------2
            Case "Button3"
                ComCmd.RemoteControl = 22
                If BitDataN(37, 4) = True Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If
                '----------------------------------------------------------------3
            Case "Button4"
                ComCmd.RemoteControl = 23
                If BitDataN(37, 5) = True Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If
                '----------------------------------------------------------------4
            Case "Button5"
                ComCmd.RemoteControl = 24
                If BitDataN(37, 6) = True Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If
                '----------------------------------------------------------------5
            Case "Button6"
                ComCmd.RemoteControl = 25
                If BitDataN(37, 7) = True Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If
                '----------------------------------------------------------------6
            Case "Button7"
                ComCmd.RemoteControl = 26
                If BitDataN(37, 8) = True Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If
                '----------------------------------------------------------------7
            Case "Button8"
                ComCmd.RemoteControl = 27
                ' Button8 reads bit 9, the last of bits 2 to 9 in row 37 that these eight buttons
                ' use.
                If BitDataN(37, 9) = True Then
                    RemoteContorlFlag = 0
                Else
                    RemoteContorlFlag = 1
                End If

        End Select
        ' Runs after the Select Case for every click, whichever case matched. The handler's only
        ' effects are on ComCmd.RemoteControl, RemoteContorlFlag and WorkNum.
        WorkNum = 3
    End Sub

End Class
