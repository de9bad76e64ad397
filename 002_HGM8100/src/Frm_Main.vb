' Declares the main form's fields: its WithEvents controls, Excel interop handles, a few state
' flags, and user32 entry points with the constants they take. The Win32 pieces fit one sequence
' for restyling a window by handle. GetWindowLong reads the GWL_STYLE bits and SetWindowLong
' writes them back with WS_BORDER or WS_DLGFRAME changed. SetWindowPos with SWP_FRAMECHANGED then
' makes Windows redraw the frame, because a style change alone does not repaint it. SetParent,
' ShowWindow and SendMessage with WM_SYSCOMMAND and SC_MAXIMIZE can then embed, show and maximize
' that window.
Imports System.ComponentModel
Imports System.Threading
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class attach event handlers to these controls. Each
    ''' field stays Nothing until a control is assigned to it.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Groupbox2 As System.Windows.Forms.GroupBox
    Friend WithEvents _Frame2_88 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TimeSet_Command As System.Windows.Forms.Button
    Friend WithEvents _Label68_0 As System.Windows.Forms.Label
    Friend WithEvents _Label68_1 As System.Windows.Forms.Label
    Friend WithEvents _Frame2_89 As System.Windows.Forms.GroupBox
    Friend WithEvents PCTime_Command As System.Windows.Forms.Button
    Friend WithEvents _Frame2_90 As System.Windows.Forms.GroupBox
    Friend WithEvents _Label68_2 As System.Windows.Forms.Label
    Friend WithEvents _Label68_4 As System.Windows.Forms.Label
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Groupbox4 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RunEnergySet_Command As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents _Label66_10 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Groupbox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RuntimeSet_Command As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RunNumSet_Command As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents _Frame2_94 As System.Windows.Forms.GroupBox
    Friend WithEvents _Label66_7 As System.Windows.Forms.Label
    Friend WithEvents _Label66_8 As System.Windows.Forms.Label
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A Windows.Forms.Timer raises Tick on the UI thread, so its handler can touch controls
    ''' directly without Invoke. A long handler also stalls the form for as long as it runs.
    ''' </summary>
    Friend WithEvents TmrState As System.Windows.Forms.Timer
    Friend WithEvents Max As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Moderate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar29 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar30 As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar31 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar32 As System.Windows.Forms.HScrollBar
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Like TmrState, this timer ticks on the UI thread.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents HGM8100ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM8110ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM8120ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' VB accepts Unicode letters in identifiers, so Chinese characters in a control name are
    ''' legal.
    ''' </summary>
    Friend WithEvents 语言LangageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 中文ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM8100BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM8110BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM8120BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label131 As System.Windows.Forms.Label

    ''' <summary>
    ''' UShort holds 0 to 65535. With VB's default overflow checking, counting past 65535 throws an
    ''' OverflowException instead of wrapping to 0.
    ''' </summary>
    Public EventNum As UShort  '事件数量

    ''' <summary>
    ''' These three are COM references, and each stays Nothing until assigned. A worksheet comes
    ''' from a workbook, which comes from the application, so they can only be filled in that order.
    ''' </summary>
    Private excelapp As Microsoft.Office.Interop.Excel.Application '总Excel
    Private excelworkbook As Microsoft.Office.Interop.Excel.Workbook 'Workbook类型
    Private excelsheet As Microsoft.Office.Interop.Excel.Worksheet 'Worksheet类型


    ' 下面声明获得、设置窗口风格的API
    Const WM_SYSCOMMAND As Integer = &H112 '事件号
    ''' <summary>
    ''' The trailing &amp; makes the literal a Long, which is narrowed to Integer here because 61488
    ''' fits. Sent as wParam with WM_SYSCOMMAND, it maximizes the target window just as its maximize
    ''' button would.
    ''' </summary>
    Const SC_MAXIMIZE As Integer = 61488&  '命令值
    ''' <summary>
    ''' GetWindowLongA is the ANSI entry point. Called with nIndex = GWL_STYLE, it returns the style
    ''' bits that SetWindowLong later writes back.
    ''' </summary>
    Public Declare Function GetWindowLong Lib "user32" _
 Alias "GetWindowLongA" _
 (ByVal hWnd As Integer, _
 ByVal nIndex As Integer) As Integer

    ''' <summary>
    ''' SetWindowLong returns the previous value, so the old style can be kept for restoring. A zero
    ''' return may mean failure.
    ''' </summary>
    Public Declare Function SetWindowLong Lib "user32" _
     Alias "SetWindowLongA" _
     (ByVal hWnd As Integer, _
     ByVal nIndex As Integer, _
     ByVal dwNewLong As Integer) As Integer

    ''' <summary>
    ''' Typical wFlags are SWP_NOMOVE Or SWP_NOSIZE Or SWP_NOZORDER Or SWP_FRAMECHANGED: 2 + 1 + 4 +
    ''' &amp;H20 = &amp;H27 (39). That combination keeps the window's position, size and Z order and
    ''' only recalculates its frame.
    ''' </summary>
    Public Declare Function SetWindowPos Lib "user32" _
     (ByVal hWnd As Integer, _
     ByVal hWndInsertAfter As Integer, _
     ByVal x As Integer, _
     ByVal y As Integer, _
     ByVal cx As Integer, _
     ByVal cy As Integer, _
     ByVal wFlags As Integer) As Integer

    ''' <summary>
    ''' Unlike the Integer-typed declarations, this one takes IntPtr, so a Control.Handle can be
    ''' passed directly instead of through ToInt32. It returns the previous parent, or IntPtr.Zero
    ''' on failure.
    ''' </summary>
    Public Declare Function SetParent Lib "user32" Alias "SetParent" (ByVal _
            hWndChild As IntPtr, ByVal hWndNewParent As IntPtr) _
            As IntPtr

    ''' <summary>
    ''' SendMessage is synchronous: it does not return until the target window's procedure has
    ''' handled the message.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage")>
    Public Shared Function SendMessage(ByVal hwnd As Integer, ByVal _
           wMsg As Integer, ByVal wParam As Integer, ByVal _
           lParam As Integer) As Integer
    End Function


    ''' <summary>
    ''' Private, unlike the other declarations, so only this class can call it.
    ''' </summary>
    Private Declare Function ShowWindow Lib "user32.dll " _
        (ByVal hwnd As Integer, _
        ByVal nCmdShow As Integer) As Integer

    ''' <summary>
    ''' In the nCmdShow argument, this value activates the window and shows it at its current size
    ''' and position.
    ''' </summary>
    Public Const SW_SHOW As Integer = 5
    ''' <summary>
    ''' A negative index selects a system attribute rather than per-window extra bytes; -16 selects
    ''' the window style.
    ''' </summary>
    Public Const GWL_STYLE As Integer = -16
    ''' <summary>
    ''' WS_BORDER Or WS_DLGFRAME = &amp;H800000 Or &amp;H400000 = &amp;HC00000, which is the caption
    ''' style. Clearing both bits removes the title bar.
    ''' </summary>
    Public Const WS_BORDER As Integer = &H800000  ' MDI窗口有边框窗体
    Private Const WS_DLGFRAME As Integer = &H400000  ' MDI窗口不带标题栏的窗体
    ' 下面是常用的设置窗体大小、位置的方式
    Public Const SWP_NOMOVE As Int16 = &H2S
    ''' <summary>
    ''' The S suffix makes these Int16 literals. They widen to Integer when combined with Or and
    ''' passed as wFlags.
    ''' </summary>
    Public Const SWP_NOSIZE As Int16 = &H1S
    Public Const SWP_NOZORDER As Int16 = &H4S
    Public Const SWP_FRAMECHANGED As Int16 = &H20S
    ''' <summary>
    ''' A Boolean field starts as False until set.
    ''' </summary>
    Public SyncHScrollChangeFlag As Boolean
    ''' <summary>
    ''' A Single field starts at 0 until assigned and carries about seven significant digits.
    ''' </summary>
    Private H7Value As Single  '对起始时的H7 CT比赋值，后期功率记应会用到
    ''' <summary>
    ''' Like the other flag, this starts as False.
    ''' </summary>
    Public SyncLoadFlag As Boolean
End Class
