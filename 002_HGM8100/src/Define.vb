' Holds the program-wide shared state for a serial-port generator-controller monitor: a
' command-flag structure, enums that index the real-time data and gauge ranges, buffers for
' configuration, calibration and event logs, display strings, and references to gauge controls and
' forms. Other code reads and writes these public fields directly instead of passing them as
' arguments. Field initializers run when the module is first used, so WatchElectric and
' WatchEngine capture whichever Frm_Main default-instance controls exist at that moment. The
' second module builds the About text from the display strings.
Imports System.IO.Ports
Imports DxVBLib
Module Define
    ''' <summary>
    ''' One shared instance of this structure is kept in ComCmd. Booleans act as on/off request
    ''' flags, while RemoteControl, RData and WriteJZData hold numeric values.
    ''' </summary>
    Structure Cmd

        Dim RConfig As Boolean        '读取配置
        Dim WConfig As Boolean        '写入配置
        Dim RemoteControl As Byte     '遥控
        Dim RData As Byte
        Dim RModeConfig As Boolean
        Dim WJZData As Boolean
        Dim ClrEventLog As Boolean '清空日志
        Dim ReadEventLog As Boolean '读取日志
        Dim WCompanyJZ As Boolean
        Dim ReadJZData As Boolean
        Dim WriteJZData As UInteger
        Dim WriteFlag As Boolean
        Dim WriteChars As Boolean
        Dim WriteLangString As Boolean
        Dim ReadUcode As Boolean  '读取U盘区码
    End Structure
    ''' <summary>
    ''' Labels for the same indices as DataNum. Values are explicit, so declaration order is not
    ''' index order: 液位 is listed last but equals 26, matching Fuel_Value, and 转速 equals 27,
    ''' matching Speed_Value.
    ''' </summary>
    Enum DataName1
        市电Uab = 0
        市电Ubc = 1
        市电Uca = 2
        发电Uab = 3
        发电Ubc = 4
        发电Uca = 5
        市电Ua = 6
        市电Ub = 7
        市电Uc = 8
        发电Ua = 9
        发电Ub = 10
        发电Uc = 11
        电流Ia = 12
        电流Ib = 13
        电流Ic = 14
        市电频率 = 15
        发电频率 = 16
        A相有功 = 17
        B相有功 = 18
        C相有功 = 19
        总有功功率 = 20
        A相视在功率 = 21
        B相视在功率 = 22
        C相视在功率 = 23
        总视在功率 = 24
        总无功功率 = 25
        转速 = 27
        水温 = 28
        油压 = 29
        液位 = 26
        电池电压 = 30
        充电机电压 = 31
    End Enum

    ''' <summary>
    ''' Members take implicit values 0 to 5 in declaration order, so 总数 equals 6 and gives the model
    ''' count.
    ''' </summary>
    Enum ConType
        HGM8150
        HGM8130
        HGM8110A
        HGM8120A
        HGM8110B
        HGM8120B
        总数
    End Enum


    ''' <summary>
    ''' Indices 0 to 31 are explicit. 总数 follows 31 and so equals 32. PW and PVA have a fourth entry
    ''' after the three phases, matching the total-power labels in DataName1.
    ''' </summary>
    Enum DataNum
        Mains_ULL1 = 0
        Mains_ULL2 = 1
        Mains_ULL3 = 2
        Gen_ULL1 = 3
        Gen_ULL2 = 4
        Gen_ULL3 = 5
        Mains_ULN1 = 6
        Mains_ULN2 = 7
        Mains_ULN3 = 8
        Gen_ULN1 = 9
        Gen_ULN2 = 10
        Gen_ULN3 = 11
        Gen_I1 = 12
        Gen_I2 = 13
        Gen_I3 = 14
        Mains_Freq = 15
        Gen_Freq = 16
        Gen_PW1 = 17
        Gen_PW2 = 18
        Gen_PW3 = 19
        Gen_PW4 = 20
        Gen_PVA1 = 21
        Gen_PVA2 = 22
        Gen_PVA3 = 23
        Gen_PVA4 = 24
        Gen_Var = 25
        Fuel_Value = 26
        Speed_Value = 27
        Water_Temp = 28
        Oil_Value = 29
        Battery_Volt = 30
        Charge_Volt = 31
        总数
    End Enum

    ''' <summary>
    ''' Nine members with values 0 to 8, so 总数 = 9. This matches the second dimension of
    ''' WatchRange(1, 8), which has nine columns (0..8).
    ''' </summary>
    Enum Range
        Speed
        Temp
        Oil
        DC_U
        AC_ULL
        AC_ULN
        AC_I
        AC_Freq
        AC_Power
        总数
    End Enum

    ''' <summary>
    ''' Twelve members with values 0 to 11, in the same order as WatchElectric. This matches the 12
    ''' slots of ElectricDispNum(11).
    ''' </summary>
    Enum ElectricWatchDisp
        AxWatch5
        AxWatch6
        AxWatch7
        AxWatch8
        AxWatch9
        AxWatch10
        AxWatch11
        AxWatch12
        AxWatch13
        AxWatch14
        AxWatch15
        AxWatch16
    End Enum

    Enum Language
        简体中文 = 0
        英文 = 1
        其它 = 2
    End Enum

    ''' <summary>
    ''' Only dxSet is created here. ddSet, DisModesEnum and dds2 are just declared.
    ''' </summary>
    Public dxSet As DirectX7 = New DxVBLib.DirectX7Class()
    Public ddSet As DirectDraw7
    Public DisModesEnum As DirectDrawEnumModes   '模式集
    Public dds2 As DDSURFACEDESC2

    ''' <summary>
    ''' A VB bound is the upper index, so (3) gives four elements (0..3). Likewise, EngineDispNum(3)
    ''' has four slots, one per WatchEngine gauge.
    ''' </summary>
    Public DisplayModuleWHBF(3) As Integer
    Public BAutoCom As Byte = 0 '自动连接串口标志
    Public Stop_bit As Byte = 1
    Public ElectricWatchNum, EngineWatchNum As Byte  '电表、发动机表数量
    ''' <summary>
    ''' Two rows by nine columns, with the column index matching the Range enum.
    ''' </summary>
    Public WatchRange(1, 8) As Integer
    Public ElectricDispNum(11) As Byte
    Public EngineDispNum(3) As Byte
    Public ElectricWatchDispNum As Byte  '实际电仪表掩码显示值(掩码)
    '----------------------------------------------------------------------
    Public AllConfig() As Integer
    Public InitConfig() As UShort
    Public IndataConfig() As UShort
    Public ModConfig() As UShort
    Public RealTimeData() As UShort
    Public BitData() As UShort
    Public Data_err_num As UShort
    Public frm_main_first As Boolean = True

    ''' <summary>
    ''' Oil_Unit and Temp_Unit start as Nothing, not as an entry of these arrays.
    ''' </summary>
    Public Unit_Temp() As String = {"℃", "°F"}
    Public Unit_Oil() As String = {"kPa", "Bar", "Psi"}
    Public Oil_Unit, Temp_Unit As String

    Public DataName(,) As String
    Public Step_cope As Integer = 0

    '-------------------------------------------------------
    Public ModAddr As Byte = 1
    Public InData() As UShort    '数据区
    ''' <summary>
    ''' A single port object is created at module start and shared by all callers. ModAddr defaults
    ''' to 1.
    ''' </summary>
    Public COM As New SerialPort  '串口
    Public ComCmd As Cmd
    Public CRCL As Byte
    Public CRCH As Byte

    ''' <summary>
    ''' Only ComData_Err starts True. Com_Hold, Com_Err and Tmr_Rxd_Flag take the Boolean default
    ''' False.
    ''' </summary>
    Public Com_Hold, Com_Err As Boolean, ComData_Err As Boolean = True, Tmr_Rxd_Flag As Boolean

    Public ComName As String
    Public Timer_Num As Byte = 1
    Public Timer_Frm As Boolean = True
    '----------------------------------------------------

    Public Access_Suecced As Boolean = False '串口连接标记
    Public First_Cnfg As Boolean = True
    Public First_ELEM As Boolean = True
    Public First_Soft As Boolean = True
    Public DisModuleName As String = "发电机组智能监控系统"   '控制器名称
    Public DisSystemName As String = "发电机组智能监控系统"   '系统名称
    ''' <summary>
    ''' Unlike the other Dis* strings, this one is a constant and cannot be reassigned at run time.
    ''' </summary>
    Public Const DisLogo As String = "NORLENIX"      '显示商标
    Public DisCompanyName As String = "示例电气设备公司"  '公司名称
    Public DisHttp As String = "http://www.company.example"   '公司ＨＴＴＰ
    Public DisCompanyAddr As String = "示例省示例市示例路1号" '公司地址
    Public DisCompanyTel As String = "+86-(0)10-55550100" '公司电话
    Public DisCompanyEmail As String = "sales@company.example" '公司E-mail

    Public CompanyJZ_F_Addr As UShort   '告知
    Public CompanyJZ_F_Data As UShort   '厂商校准界面
    Public F1_GN As UShort
    Public F2_GN As UShort

    ''' <summary>
    ''' Six names pair by index with the six slots of InitValue(5).
    ''' </summary>
    Public InitStr() As String = {"模块", "语言", "端口", "技术员1", "技术员2", "工程师"}
    Public InitValue(5) As String
    ''' <summary>
    ''' A 2×2 grid (indices 0..1 in each dimension).
    ''' </summary>
    Public OperatePW(1, 1) As String '密码
    Public OperatePower As Byte = 0 '操作权限
    Public ReadWriteFlag As Boolean
    Public WorkNum As Byte = 0
    Public RemoteContorlFlag As Byte = 0
    '------------------- 校准 ---------------------
    Public JZSJData() As UShort '校准数据
    Public JZDataBuf() As UShort
    Public JZDataAdr As UShort        '校准数据起始地址
    Public JZDataNum As Byte   '校准数量
    Public JZCSData() As UShort '校准参数
    '------------------上传日志---------------------
    Public EventLog(,) As String '事件log
    Public StrSaveState() As String
    Public StrModuleState As String = "机组正常" '模块状态
    Public StrModuleStates As String = ""
    Public GetName() As String  '日志选择名
    Public GetActionName() As String '日志操作动作
    Public CancelFlag As Byte = 1
    Public SpeedFlag As Boolean = True
    Public RemoteContorl As Byte = 1
    Public Form_State As Boolean = True
    '----------------- 曲线 -------------------
    Public Curve_Type As Byte
    Public Curve_Caption As String
    ''' <summary>
    ''' Holds a reference only; no combo box is created here.
    ''' </summary>
    Public Curve_CommBox As ComboBox

    Public StrWord As String

    ''' <summary>
    ''' These form references are Nothing until some other code assigns them.
    ''' </summary>
    Public Obj_Calibrate As Calibrate

    Public configP As ConfigPanel
    Public elemon As ELEMonitor '仪表设置
    Public monP2 As Monitor2

    '显示行
    Public Const HGM_PY1 As Integer = 27

    ''' <summary>
    ''' The row constants are non-decreasing from PY1 (27) to PY18 (768), with PY7 and PY8 both
    ''' equal to 176.
    ''' </summary>
    Public Const HGM_PY2 As Integer = 40

    Public Const HGM_PY3 As Integer = 85

    Public Const HGM_PY4 As Integer = 124

    Public Const HGM_PY5 As Integer = 158

    Public Const HGM_PY6 As Integer = 165

    Public Const HGM_PY7 As Integer = 176

    Public Const HGM_PY8 As Integer = 176

    Public Const HGM_PY9 As Integer = 194

    Public Const HGM_PY10 As Integer = 421

    Public Const HGM_PY11 As Integer = 556

    Public Const HGM_PY12 As Integer = 642

    Public Const HGM_PY13 As Integer = 652

    Public Const HGM_PY14 As Integer = 662

    Public Const HGM_PY15 As Integer = 672

    Public Const HGM_PY16 As Integer = 759

    Public Const HGM_PY17 As Integer = 767

    Public Const HGM_PY18 As Integer = 768

    '*********************校准专用********************
    Public JZCS_Null As Boolean = True   '校准表空
    Public JZCS_Num2 As Boolean = True   '校准数量

    Public KeyName As String
    ''' <summary>
    ''' Both fields default to HGM8150, which has enum value 0.
    ''' </summary>
    Public ControlType As ConType = ConType.HGM8150
    Public Connect_ConType As ConType = ConType.HGM8150 '连接时记录位置

    ''' <summary>
    ''' Index i holds Frm_Main.AxWatch(i+5), for example index 0 is AxWatch5 and index 11 is
    ''' AxWatch16, following the ElectricWatchDisp order.
    ''' </summary>
    Public WatchElectric() As AxWatchDisplay.AxWatch = _
                         {Frm_Main.AxWatch5, Frm_Main.AxWatch6, Frm_Main.AxWatch7, Frm_Main.AxWatch8, Frm_Main.AxWatch9, _
                         Frm_Main.AxWatch10, Frm_Main.AxWatch11, Frm_Main.AxWatch12, Frm_Main.AxWatch13, Frm_Main.AxWatch14, Frm_Main.AxWatch15, Frm_Main.AxWatch16}
    ''' <summary>
    ''' Index i holds Frm_Main.AxWatch(i+1), covering four engine gauges.
    ''' </summary>
    Public WatchEngine() As AxWatchDisplay.AxWatch = {Frm_Main.AxWatch1, Frm_Main.AxWatch2, Frm_Main.AxWatch3, Frm_Main.AxWatch4}

    ''' <summary>
    ''' Created at module start, so it exists before any form uses it.
    ''' </summary>
    Public ConfigS As New SoftConfig

    ''' <summary>
    ''' Has 34 slots (0..33), two more than the 32 DataNum data indices.
    ''' </summary>
    Public DispData(33) As String

    Public WriteSync As Boolean = False '锁定按钮
    Public IfWriteConfig As Boolean = False '是否需要写通道配置

    Public RemainBarValue As Byte
    ''' <summary>
    ''' Each sensor-word array has 100 entries (0..99).
    ''' </summary>
    Public Indataconfig_SensorWord(99) As UShort
    Public Modconfig_SensorWord(99) As UShort
End Module

Module HGM8130_Only

    ''' <summary>
    ''' Fills two labels. LabelAboutC gets the system name, version and a rule line. LblAbout gets
    ''' contact lines, and any empty field is skipped.
    ''' </summary>
    Sub SetAbout()   '帮助—关于

        Dim str As New System.Text.StringBuilder
        str.Append(DisSystemName & vbCrLf)
        ' ProductVersion comes from the running assembly's version information.
        str.Append("版本:V" & System.Windows.Forms.Application.ProductVersion & vbCrLf)
        str.Append("________________________________________________________________________" & vbCrLf)
        Frm_Main.LabelAboutC.Text = str.ToString
        ' Empties the builder so the second label does not repeat the title block.
        str.Remove(0, str.Length)
        ' In VB, comparing a Nothing string with "" treats the two as equal, so unset fields are
        ' skipped as well as empty ones.
        If DisCompanyName <> "" Then
            str.Append(DisCompanyName & vbCrLf)
            str.Append(" " & vbCrLf)
        End If
        If DisCompanyAddr <> "" Then
            ' Each contact line after the company name is preceded by a blank spacer line, so the
            ' entries are separated by blank lines.
            str.Append(" " & vbCrLf)
            str.Append("地址：" & DisCompanyAddr & vbCrLf)
        End If
        If DisCompanyTel <> "" Then
            str.Append(" " & vbCrLf)
            str.Append("电话：" & DisCompanyTel & vbCrLf)
        End If
        If DisHttp <> "" Then
            str.Append(" " & vbCrLf)
            str.Append("网址：" & DisHttp & vbCrLf)
        End If
        If DisCompanyEmail <> "" Then
            str.Append(" " & vbCrLf)
            str.Append("E-mail：" & DisCompanyEmail & vbCrLf)
        End If

        Frm_Main.LblAbout.Text = str.ToString()
    End Sub

End Module
