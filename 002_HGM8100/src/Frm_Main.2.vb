' Handles the main window's exit prompt, lets the user drag the window from any point, and moves
' the controller configuration between the IndataConfig array and .hgm text files. SaveHgm writes
' a "Ver=" line, a model-name line, then one "name=value" line per array slot in index order.
' LoadHgm skips that header and reads the values back in the same order, so a saved file loads
' into the same slots. The read and write buttons do no device I/O here; they only set ComCmd
' flags, WorkNum and the progress bar.
Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    Private Sub Frm_Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '当程序没有运行Main时，不执行任何操作
        If frm_main_first = True Then
            ' On OK the timer is stopped before settings are written, and End then ends the
            ' process. On Cancel the form stays open.
            If MsgBox(Common.Info(ParaSet.info_Text.退出), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示)) = MsgBoxResult.Ok Then
                e.Cancel = False
                TmrMain.Enabled = False
                Common.WriteInitValue()
                Common.SaveConfig()
                End
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Frm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        '鼠标在窗体上任意位置单击，可拖动整个窗体
        '当鼠标单击右键的时候不影响
        If e.Button <> MouseButtons.Right Then
            If e.Button = MouseButtons.Left Then
                ' A maximized window is not dragged.
                If Me.WindowState = FormWindowState.Maximized Then
                    Exit Sub
                End If
                ' SC_MOVE = &HF010, HTCAPTION = 2 
                Try
                    ReleaseCapture()
                    ' &HF012 is SC_MOVE (&HF010) plus HTCAPTION (2). After ReleaseCapture, Windows
                    ' treats the press as a grab on the caption and moves the window.
                    SendMessage(Me.Handle.ToInt64(), WM_SYSCOMMAND, &HF012, 0)
                Catch ex As EntryPointNotFoundException
                    ' No user32 here: the drag is Windows' own, so the press does nothing.
                End Try
            End If
        End If
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        ' Only .hgm files are offered, starting in the current directory. A False from LoadHgm
        ' means the model line named none of the six accepted models.
        Dim openFileDialog1 As OpenFileDialog = New OpenFileDialog()
        With openFileDialog1
            .Filter = "config.hgm|*.hgm"
            .InitialDirectory = System.IO.Directory.GetCurrentDirectory
        End With
        If openFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If LoadHgm(openFileDialog1.FileName) = False Then
                MsgBox(Common.Info(ParaSet.info_Text.文件类型错误), MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))
            End If
        End If

    End Sub

    ''' <summary>
    ''' 打开配置文件装入IndataConfig；文件的型号不是六种之一时不装入，返回False。
    ''' </summary>
    Friend Function LoadHgm(ByVal fn As String) As Boolean
        ' Que makes the first loop read exactly one entry, so str ends up holding only the model
        ' name. When that entry starts with "Ver", the name is taken from the entry after it.
        Dim Que As UInt16 = 0
        Dim str_package As String = ""
        Dim str As String = ""
        Dim Str_ver As String = ""
        Dim intFlie As Integer = FreeFile()
        FileOpen(intFlie, fn, OpenMode.Input)
        While EOF(intFlie) = False
            If Que > 0 Then Exit While
            Input(intFlie, str_package) '读数据，一次读一行
            Str_ver = Mid(str_package, 1, 3)
            If Str_ver = "Ver" Then
                Input(intFlie, str_package)
            Else
                Str_ver = ""
            End If
            ' This keeps only the text after the first "=", so "X=5" gives "5". If there is no
            ' "=", IndexOf returns -1, so Substring(0) keeps the whole string.
            str_package = str_package.Substring(str_package.IndexOf("=") + 1)

            str = str_package
            Que = Que + 1

        End While
        FileClose(intFlie)


        If ((str = GetConName(ConType.HGM8150)) Or (str = GetConName(ConType.HGM8130)) Or (str = GetConName(ConType.HGM8110A)) Or (str = GetConName(ConType.HGM8110B)) Or (str = GetConName(ConType.HGM8120A)) Or (str = GetConName(ConType.HGM8120B))) Then
            ' Enum.Parse works here because the name already matched one of the GetConName values
            ' checked above.
            ControlType = CType([Enum].Parse(GetType(ConType), str), ConType)
            InitValue(0) = str
            intFlie = FreeFile()
            FileOpen(intFlie, fn, OpenMode.Input)
            Input(intFlie, str_package) '读数据，一次读一行
            ' The file is reopened and the header is skipped again: one entry, or two when a "Ver"
            ' line was found. This puts the first value into slot 0.
            If Str_ver <> "" Then Input(intFlie, str_package)
            Que = 0
            'while 循环1
            While EOF(intFlie) = False
                ' Reading stops at IndataConfig.Length entries or at end of file. Slots after a
                ' short file keep their old values.
                If Que > IndataConfig.Length - 1 Then Exit While
                Input(intFlie, str_package) '读数据，一次读一行
                str_package = str_package.Substring(str_package.IndexOf("=") + 1)

                IndataConfig(Que) = Cuint16(CInt(str_package))
                Que = Que + 1

            End While
            FileClose(intFlie)

            ToolStripLabel2.Text = Mid(fn, InStrRev(fn, "\") + 1)
            ToolStripLabel1.Text = "配置文件"


            ' The form stays disabled while the interface is rebuilt for the new model and the
            ' config page reloads from IndataConfig.
            ReadWriteFlag = True
            Me.Enabled = False
            Common.Change_Interface(ControlType)
            Me.select_MenuItem(-1)
            If configP IsNot Nothing Then configP.ReadValueAll()
            Me.Enabled = True
            Return True
        Else
            FileClose(intFlie)
            Return False
        End If
    End Function

    Private Sub ToolStripButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click
        '将当前Flash中保存的内容存入配置文件
        Dim saveFileDialog1 As SaveFileDialog = New SaveFileDialog()


        Dim intFile As Integer
        intFile = 0

        With saveFileDialog1
            .FileName = "config"
            .Filter = "config.hgm|*.hgm"
            .InitialDirectory = System.IO.Directory.GetCurrentDirectory
        End With
        If saveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The file number is taken before the Try, so both Catch blocks can close it when
            ' SaveHgm fails partway.
            intFile = FreeFile()
            Try
                SaveHgm(intFile, saveFileDialog1.FileName)
                MsgBox(Common.Info(ParaSet.info_Text.文件保存成功), MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))

            Catch ex As System.IO.IOException
                FileClose(intFile)
                MsgBox(ex.Message, MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))

            Catch ex As Exception
                FileClose(intFile)
                MsgBox(ex.Message, MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))
            End Try
        End If
    End Sub

    ''' <summary>
    ''' 把IndataConfig存入配置文件fn（文件号intFile）。
    ''' </summary>
    Friend Sub SaveHgm(ByVal intFile As Integer, ByVal fn As String)
        Dim Que As Integer
        Fun_Name_init()
        FileOpen(intFile, fn, OpenMode.Output)
        ReadWriteFlag = False
        ' ReadWriteFlag is set False here, while LoadHgm sets it True.
        Print(intFile, "Ver=" & My.Application.Info.Version.ToString & vbNewLine)
        ' When InitValue(1) is 1 the model line gets an English label, otherwise a Chinese one.
        ' LoadHgm reads only the text after "=", so either label loads.
        If Val(InitValue(1)) = 1 Then
            Print(intFile, "Controller Number=" & InitValue(0) & vbNewLine)
        Else
            Print(intFile, "控制器型号=" & InitValue(0) & vbNewLine)
        End If
        ' Exactly 768 slots (0 to 767) are written, so IndataConfig must hold at least that many.
        For Que = 0 To 767
            ' In slots 194 to 420, values above 32768 go through Cint16 before printing; all other
            ' values are printed as stored.
            If Que >= 194 And Que < 421 And IndataConfig(Que) > 32768 Then
                Print(intFile, GetName(Que) & "=" & Cint16(IndataConfig(Que)) & vbNewLine)
            Else
                Print(intFile, GetName(Que) & "=" & IndataConfig(Que) & vbNewLine)
            End If
        Next
        FileClose(intFile)
    End Sub

    Private Sub ToolStripButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton16.Click
        ' No data is read here; the request is only flagged through RConfig and WorkNum.
        ComCmd.RConfig = True
        WorkNum = 5
    End Sub

    Private Sub ToolStripButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton17.Click
        ' 将配置写入单片机
        Dim frmw As New FrmWarning()


        frmw.ShowDialog()
        ' IfWriteConfig is read once the modal warning closes; when it is False, nothing is
        ' flagged and the progress bar is left alone.
        If IfWriteConfig = False Then Exit Sub
        ' When a config text box has focus, focus is moved to ComboBox16 before the write is
        ' flagged.
        If configP.txtSetfocus = True Then configP.ComboBox16.Focus()
        WriteZiKuFlag = True
        ComCmd.WConfig = True
        WorkNum = 6
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True
        RemainBarValue = 100
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' 配置页的按钮显示或收起配置工具栏（换页时工具栏隐藏）
        ToolStrip1.Visible = Not ToolStrip1.Visible
        ' BringToFront keeps the toggled toolbar above the page's other controls.
        ToolStrip1.BringToFront()
    End Sub

End Class
