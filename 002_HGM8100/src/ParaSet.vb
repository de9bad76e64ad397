''' <summary>
''' Holds the fixed lookup data for a generator-set controller's configuration screens: a
''' point/curve structure pair, an enumeration of message keys, and many string arrays in which an
''' entry's position is its meaning. Each array turns a numeric code (a setting, mode, sensor type,
''' state or message key) into display text, so a combo-box index or a value read from the
''' controller can index it directly. Two controller variants, 8150 and 8100, get separate
''' input-function, output-function and engine-state lists, and Input_C and Output_C start out
''' referring to the 8150 arrays. Every member is module-level shared state, initialised once in
''' declaration order; nothing here validates an index, so an out-of-range code throws
''' IndexOutOfRangeException.
''' </summary>
Module ParaSet
    ''' <summary>
    ''' One coordinate pair; Short limits each axis to -32768..32767, so scaled values must fit that
    ''' range before they are stored.
    ''' </summary>
    Public Structure Point
        ''' <summary>
        ''' Inside a Structure, Dim declares a Public field, so other code can read and write X and
        ''' Y directly.
        ''' </summary>
        Dim X As Short
        Dim Y As Short
    End Structure

    ''' <summary>
    ''' Wraps a variable-length list of points; the array starts as Nothing and has no set length
    ''' until code assigns or ReDims it.
    ''' </summary>
    Public Structure Curve
        ''' <summary>
        ''' Array fields are references, so copying a Curve value copies only the reference: both
        ''' copies then share and modify the same Point elements.
        ''' </summary>
        Dim Points() As Point
    End Structure

    ''' <summary>
    ''' Members carry no explicit values, so they number 0 to 55 in declaration order, and each
    ''' value is the index of its text in info_Text_C further down; for example 清除历史记录提示 is 12 and
    ''' selects the two-line history-clearing confirmation. Inserting or removing a member here
    ''' shifts every later value, so info_Text_C needs the same change at the same position or all
    ''' later messages come out wrong.
    ''' </summary>
    Public Enum info_Text
        通讯失败
        读取数据失败
        写入数据失败
        文件类型错误
        打开文件时出错
        提示
        警告
        错误
        读取配置完成
        模块配置写入完成
        未连接
        已连接
        清除历史记录提示
        字符不存在_请选用其它字符
        误差太大_不能写入
        警告报警
        停机报警
        跳闸报警
        关于
        同样的设置已经存在输入口
        确认将配置写入模块_非专业人员请勿操作
        清除历史记录失败
        清除历史记录成功
        读取配置数据错误
        初始化配置文件不存在_请与厂家联系
        修改
        的默认配置后再重新起动
        初始化错误
        保存
        文件保存成功
        文件不存在
        缺少字库文件_请与厂家联系
        保存历史记录成功
        没有要保存的内容
        新建
        密码输入不一致
        密码错误或无权操作
        跳闸不停机
        字库不正确_请与厂家联系
        确定要取消
        读历史记录成功
        读历史记录失败
        开停机事件
        停机报警事件
        跳闸停机报警
        网络检测失败
        跳闸不停机报警
        输入显示内容
        输入站点信息
        退出
        输入传感器名称
        数据库
        请选择要增加的项目
        请选择要移除的项目
        要写入的型号与控制器型号不一致
        通讯正常
    End Enum

    ''' <summary>
    ''' Four wiring types in a fixed order: index 0 is three-phase four-wire, 1 three-phase
    ''' three-wire, 2 two-phase three-wire, 3 single-phase.
    ''' </summary>
    Public MainsType_C() As String = New String() {"三相四线(3P4W)", _
                                                    "三相三线(3P3W)", _
                                                    "两相三线(2P3W)", _
                                                    "单相(1P2W)"}
    ''' <summary>
    ''' Engine-type names indexed by code: each entry's two-digit prefix equals its index, 00 to 39,
    ''' so the array has 40 entries and code 14 selects "14 ...". Entries marked 保留 are reserved
    ''' codes with no engine behind them. Reordering entries or dropping a reserved one would shift
    ''' every later code.
    ''' </summary>
    Public EngineType_C() As String = New String() {"00 普通机组", _
                                                   "01 通用J1939机组", _
                                                   "02 Cummins ISB", _
                                                   "03 Cummins-CM850", _
                                                   "04 Cummins-QSK - Modbus", _
                                                   "05 Cummins-QST - Modbus", _
                                                   "06 Cummins-QSX - Modbus", _
                                                   "07 Cummins QSX15 - CM570", _
                                                   "08 保留", _
                                                   "09 保留", _
                                                   "10 Perkins", _
                                                 "11 Perkins-1100", _
                                                 "12 保留", _
                                                 "13 保留", _
                                                 "14 Volvo", _
                                                 "15 Volvo-EMS2", _
                                                   "16 Volvo-EMS2b", _
                                                   "17 VolvoEDC4", _
                                                   "18 保留", _
                                                 "19 保留", _
                                                 "20 Scania", _
                                                 "21 Scania-kw2000", _
                                                 "22 Scania-kw2k-coo", _
                                                 "23 保留", _
                                                 "24 保留", _
                                                 "25 John Deere", _
                                                 "26 保留", _
                                                 "27 保留", _
                                                 "28 mtu-MDEC-303", _
                                                "29 mtu-MDEC-304", _
                                                "30 保留", _
                                                "31 保留", _
                                                "32 BOSCH", _
                                                "33 保留", _
                                                "34 保留", _
                                                "35 保留", _
                                                "36 保留", _
                                                "37 保留", _
                                                "38 保留", _
                                                "39 保留"}
    ''' <summary>
    ''' English counterpart of EngineType_C, with the same 40 entries in the same order and
    ''' "Reserved" in the same slots, so one engine code selects matching text in either language;
    ''' an entry added to one list needs a matching entry in the other.
    ''' </summary>
    Public EngineType_E() As String = New String() {"00 Conventional Engine", _
                                                       "01 General J1939", _
                                                       "02 Cummins ISB", _
                                                       "03 Cummins-CM850", _
                                                       "04 Cummins-QSK-Modbus", _
                                                       "05 Cummins-QST-Modbus", _
                                                       "06 Cummins-QSX-Modbus", _
                                                       "07 Cummins QSX15-CM570", _
                                                       "08 Reserved", _
                                                       "09 Reserved", _
                                                       "10 Perkins", _
                                                       "11 Perkins-1100", _
                                                       "12 Reserved", _
                                                       "13 Reserved", _
                                                       "14 Volvo", _
                                                       "15 Volvo-EMS2", _
                                                       "16 Volvo-EMS2b", _
                                                       "17 VolvoEDC4", _
                                                       "18 Reserved", _
                                                       "19 Reserved", _
                                                       "20 Scania", _
                                                       "21 Scania-kw2000", _
                                                       "22 Scania-kw2k-coo", _
                                                       "23 Reserved", _
                                                       "24 Reserved", _
                                                       "25 John Deere", _
                                                       "26 Reserved", _
                                                       "27 Reserved", _
                                                       "28 mtu-MDEC-303", _
                                                       "29 mtu-MDEC-304", _
                                                       "30 Reserved", _
                                                       "31 Reserved", _
                                                       "32 BOSCH", _
                                                       "33 Reserved", _
                                                       "34 Reserved", _
                                                       "35 Reserved", _
                                                       "36 Reserved", _
                                                       "37 Reserved", _
                                                       "38 Reserved", _
                                                       "39 Reserved"}
    ''' <summary>
    ''' Five actions, index 0 to 4: warning, alarm shutdown, trip with shutdown, trip without
    ''' shutdown, indication only. The order sets the code, so index 3 is the trip that leaves the
    ''' engine running.
    ''' </summary>
    Public Action_C() As String = {"警告", "报警停机", "跳闸停机", "跳闸不停机", "指示"}
    ''' <summary>
    ''' Five communication-port roles by index: monitoring, extension, ECU, inter-module, reserved.
    ''' ModComm_C below has the same length but shows only indices 0 and 2 as usable.
    ''' </summary>
    Public Conn_C() As String = New String() {"监控通信", _
                                             "扩展通信", _
                                             "ECU通信", _
                                             "模块间通信", _
                                             "保留"}
    ''' <summary>
    ''' Three modes by index: 0 stop, 1 manual, 2 automatic.
    ''' </summary>
    Public ShangDianModule_C() As String = New String() {"停机模式", "手动模式", "自动模式"}
    ''' <summary>
    ''' Language choices by index: 0 Simplified Chinese, 1 English, 2 other.
    ''' </summary>
    Public Language_C() As String = New String() {"简体中文", "英文", "其他"}
    ''' <summary>
    ''' Two delay characteristics: index 0 definite-time delay, 1 inverse-time delay, in which the
    ''' wait shortens as the measured excess grows.
    ''' </summary>
    Public DelayType_C() As String = New String() {"定时限延时", "反时限延时"}
    ''' <summary>
    ''' Two-state choice: index 0 means without load, 1 means with load.
    ''' </summary>
    Public DaiZai_C() As String = {"不带载", "带载"}
    ''' <summary>
    ''' Repeat periods by index: 0 monthly, 1 weekly, 2 daily.
    ''' </summary>
    Public Cycle_C() As String = {"每月", "每周", "每天"}
    ''' <summary>
    ''' Weekday names starting with Sunday at index 0 and ending with Saturday at 6, the same
    ''' numbering as System.DayOfWeek.
    ''' </summary>
    Public Week_C() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    ''' <summary>
    ''' Input-function list for the 8150 variant, with 61 entries whose two-digit prefix equals the
    ''' index, 00 to 60. Index 00 is user-defined, and entries marked 保留 are reserved codes. The
    ''' same code can mean something else in Input_C8100: code 15 is reserved here but is the
    ''' mains-breaker-closed status input there.
    ''' </summary>
    Public Input_C8150() As String = {"00 用户自定义", _
                                     "01 保留", _
                                     "02 报警静音", _
                                     "03 报警复位", _
                                     "04 60Hz有效", _
                                     "05 保留", _
                                     "06 面板按键禁止", _
                                     "07 保留", _
                                     "08 怠速模式", _
                                     "09 自动停机禁止", _
                                      "10 自动开机禁止", _
                                      "11 定时开机禁止", _
                                      "12 保留", _
                                      "13 发电合闸状态输入", _
                                      "14 发电带载禁止", _
                                      "15 保留", _
                                      "16 保留", _
                                      "17 自动模式输入", _
                                      "18 自动模式禁止", _
                                      "19 下垂使能", _
                                      "20 保留", _
                                      "21 禁止报警停机", _
                                      "22 仪表模式", _
                                      "23 保留", _
                                      "24 复位维护时间", _
                                      "25 保留", _
                                      "26 温度高停机输入", _
                                      "27 油压低停机输入", _
                                      "28 远程开机(带载)", _
                                      "29 远程开机(不带载)", _
                                      "30 手动开机输入", _
                                      "31 远程开机(按需求)", _
                                      "32 保留", _
                                      "33 模拟停机按键", _
                                      "34 模拟手动按键", _
                                      "35 保留", _
                                      "36 模拟自动按键", _
                                      "37 模拟起动按键", _
                                      "38 模拟发电合闸键", _
                                    "39 模拟发电分闸键", _
                                      "40 水泵故障输入", _
                                      "41 舱门开启状态输入", _
                                      "42 舱门关闭状态输入", _
                                      "43 MSC报警禁止", _
                                      "44 工作模式选择", _
                                      "45 保留", _
                                      "46 保留", _
                                      "47 选择配置1有效", _
                                      "48 选择配置2有效", _
                                      "49 选择配置3有效", _
                                      "50 保留", _
                                      "51 保留", _
                                      "52 升速输入", _
                                      "53 降速输入", _
                                      "54 升压输入", _
                                      "55 降压输入", _
                                      "56 恒功率模式", _
                                      "57 黑启动", _
                                      "58 保留", _
                                      "59 保留", _
                                      "60 保留"}
    ''' <summary>
    ''' Arrays are reference types, so Input_C holds the same array object as Input_C8150, not a
    ''' copy; changing an element through either name shows through both. Module fields are
    ''' initialised in textual order, so this line has to stay below Input_C8150, or Input_C would
    ''' be set to Nothing.
    ''' </summary>
    Public Input_C() As String = Input_C8150
    ''' <summary>
    ''' Input-function list for the 8100 variant, with 51 entries whose prefix equals the index, 00
    ''' to 50. It is ten entries shorter than the 8150 list, so a code of 51 to 60 that is valid
    ''' there throws IndexOutOfRangeException here. Several codes differ, such as 05 lamp test and
    ''' 15/16 mains-breaker status and mains load inhibit, where the 8150 list has reserved slots.
    ''' </summary>
    Public Input_C8100() As String = {"00 用户自定义", _
                                  "01 保留", _
                                  "02 报警静音", _
                                  "03 报警复位", _
                                  "04 60Hz选择", _
                                  "05 灯测试", _
                                  "06 面板按键禁止", _
                                  "07 保留", _
                                  "08 低速模式", _
                                  "09 自动停机禁止", _
                                   "10 自动开机禁止", _
                                   "11 定时开机禁止", _
                                    "12 保留", _
                                   "13 发电合闸状态输入", _
                                   "14 发电带载禁止", _
                                   "15 市电合闸状态输入", _
                                   "16 市电带载禁止", _
                                   "17 自动模式输入", _
                                   "18 自动模式失效", _
                                   "19 保留", _
                                   "20 保留", _
                                   "21 禁止报警停机", _
                                   "22 仪表模式", _
                                   "23 保留", _
                                   "24 复位维护时间", _
                                   "25 保留", _
                                   "26 温度高停机输入", _
                                   "27 油压低停机输入", _
                                   "28 远程开机(带载)", _
                                   "29 远程开机(不带载)", _
                                   "30 手动开机输入", _
                                      "31 保留", _
                                      "32 保留", _
                                      "33 模拟停机按键", _
                                      "34 模拟手动按键", _
                                      "35 模拟手动试机按键", _
                                      "36 模拟自动按键", _
                                      "37 模拟起动按键", _
                                      "38 保留", _
                                      "39 保留", _
                                      "40 保留", _
                                      "41 保留", _
                                      "42 保留", _
                                      "43 保留", _
                                      "44 保留", _
                                      "45 模拟市电正常", _
                                      "46 模拟市电异常", _
                                      "47 选择配置1有效", _
                                      "48 选择配置2有效", _
                                      "49 选择配置3有效", _
                                      "50 保留"}
    ''' <summary>
    ''' Output-function list for the 8150 variant, with 240 entries whose three-digit prefix equals
    ''' the index, 000 to 239. Code 000 means the output is unused, and the large run of 保留 entries
    ''' keeps later codes such as 230 to 234 (operating-mode indications) at their fixed positions.
    ''' Deleting a reserved entry would shift every code after it.
    ''' </summary>
    Public Output_C8150() As String = {"000 未使用", _
                        "001 自定义时间段输出1", _
                                       "002 自定义时间段输出2", _
                                       "003 自定义时间段输出3", _
                                       "004 自定义时间段输出4", _
                                       "005 自定义时间段输出5", _
                                       "006 自定义时间段输出6", _
                                       "007 自定义输出组合输出1", _
                                       "008 自定义输出组合输出2", _
                                       "009 自定义输出组合输出3", _
                                       "010 自定义输出组合输出4", _
                                       "011 自定义输出组合输出5", _
                                       "012 自定义输出组合输出6", _
                                       "013 保留", _
                                       "014 保留", _
                                       "015 保留", _
                                       "016 保留", _
                                       "017 风门控制", _
                                       "018 音响报警", _
                                       "019 百叶窗控制", _
                                       "020 燃油泵控制", _
                                       "021 加热器控制", _
                                       "022 冷却器控制", _
                                          "023 预供燃油输出", _
                                          "024 发电机充磁输出", _
                                          "025 机油预润滑输出", _
                                          "026 远程控制", _
                                          "027 保留", _
                                          "028 保留", _
                                          "029 发电合闸输出", _
                                          "030 发电分闸输出", _
                                          "031 保留", _
                                          "032 保留", _
                                          "033 起动继电器输出", _
                                          "034 燃油继电器输出", _
                                          "035 怠速/高速控制", _
                                          "036 升速输出", _
                                          "037 降速输出", _
                                          "038 得电停机控制", _
                                          "039 脉冲降速输出", _
                                          "040 ECU停机", _
                                          "041 ECU电源", _
                                          "042 脉冲升速输出", _
                                          "043 起动成功输出", _
                                          "044 发电正常输出", _
                                          "045 发电有效", _
                                          "046 母排电压正常输出", _
                                          "047 保留", _
                                          "048 公共报警", _
                                          "049 公共跳闸停机报警", _
                                          "050 公共停机报警", _
                                          "051 公共跳闸不停机报警", _
                                          "052 公共警告报警", _
                                          "053 保留", _
                                          "054 电池电压过高", _
                                          "055 电池电压过低", _
                                          "056 充电失败", _
                                          "057 升压输出", _
                                          "058 降压输出", _
                                          "059 同步检测输出", _
                                          "060 ECU警告报警", _
                                          "061 ECU停机报警", _
                                          "062 ECU通信失败", _
                                          "063 保留", _
                                          "064 舱门开启控制", _
                                          "065 舱门关闭控制", _
                                          "066 水套预热", _
                                          "067 空气预热", _
                                          "068 水泵控制", _
                                          "069 输入口1有效", _
                                          "070 输入口2有效", _
                                          "071 输入口3有效", _
                                          "072 输入口4有效", _
                                          "073 输入口5有效", _
                                          "074 输入口6有效", _
                                          "075 输入口7有效", _
                                          "076 输入口8有效", _
                                          "077 输入口9有效", _
                                          "078 保留", _
                                    "079 保留", _
                                    "080 保留", _
                                    "081 保留", _
                                    "082 保留", _
                                    "083 保留", _
                                    "084 保留", _
                                    "085 保留", _
                                    "086 保留", _
                                    "087 保留", _
                                    "088 保留", _
                                    "089 保留", _
                                    "090 保留", _
                                    "091 保留", _
                                    "092 保留", _
                                    "093 保留", _
                                    "094 保留", _
                                    "095 保留", _
                                    "096 保留", _
                                    "097 保留", _
                                    "098 保留", _
                                         "099 紧急停机报警", _
                                         "100 起动失败报警", _
                                         "101 停机失败警告", _
                                         "102 欠速警告", _
                                         "103 欠速停机", _
                                         "104 超速警告", _
                                         "105 超速停机报警", _
                                         "106 保留", _
                                         "107 保留", _
                                         "108 保留", _
                                         "109 发电过频警告", _
                                         "110 发电过频停机", _
                                         "111 发电过压警告", _
                                         "112 发电过压停机", _
                                         "113 发电欠频警告", _
                                         "114 发电欠频停机", _
                                         "115 发电欠压警告", _
                                         "116 发电欠压停机", _
                                         "117 发电缺相", _
                                         "118 发电逆相序", _
                                         "119 保留", _
                                         "120 过功率报警", _
                                         "121 保留", _
                                         "122 逆功率", _
                                         "123 过流报警", _
                                         "124 保留", _
                                         "125 无母排电压", _
                                         "126 母排过频", _
                                         "127 母排过压", _
                                         "128 母排欠频", _
                                         "129 母排欠压", _
                                         "130 母排逆相序", _
                                         "131 母排缺相", _
                                         "132 保留", _
                                         "133 保留", _
                                         "134 保留", _
                                         "135 保留", _
                                         "136 保留", _
                                         "137 保留", _
                                         "138 保留", _
                                         "139 高温度警告", _
                                         "140 低温度警告", _
                                         "141 高温度停机报警", _
                                         "142 保留", _
                                         "143 低油压警告", _
                                         "144 低油压停机", _
                                         "145 油压传感器开路", _
                                         "146 保留", _
                                         "147 低燃油位", _
                                         "148 保留", _
                                         "149 保留", _
                                         "150 可编程传感器高警告", _
                                         "151 可编程传感器低警告", _
                                         "152 可编程传感器高停机", _
                                         "153 可编程传感器低停机", _
                                         "154 保留", _
                                         "155 保留", _
                                         "156 保留", _
                                         "157 保留", _
                                         "158 保留", _
                                         "159 保留", _
                                         "160 保留", _
                                         "161 保留", _
                                         "162 保留", _
                                         "163 保留", _
                                         "164 保留", _
                                         "165 保留", _
                                         "166 保留", _
                                         "167 保留", _
                                         "168 保留", _
                                         "169 保留", _
                                         "170 保留", _
                                         "171 保留", _
                                         "172 保留", _
                                         "173 保留", _
                                         "174 保留", _
                                         "175 保留", _
                                         "176 保留", _
                                         "177 保留", _
                                         "178 保留", _
                                         "179 保留", _
                                         "180 保留", _
                                         "181 保留", _
                                         "182 保留", _
                                         "183 保留", _
                                         "184 保留", _
                                         "185 保留", _
                                         "186 保留", _
                                         "187 保留", _
                                         "188 保留", _
                                         "189 保留", _
                                         "190 保留", _
                                         "191 保留", _
                                         "192 保留", _
                                         "193 保留", _
                                         "194 保留", _
                                         "195 保留", _
                                         "196 保留", _
                                         "197 保留", _
                                         "198 保留", _
                                         "199 保留", _
                                         "200 保留", _
                                         "201 保留", _
                                         "202 保留", _
                                         "203 保留", _
                                         "204 保留", _
                                         "205 保留", _
                                         "206 保留", _
                                         "207 保留", _
                                         "208 保留", _
                                         "209 保留", _
                                         "210 保留", _
                                         "211 保留", _
                                         "212 保留", _
                                         "213 保留", _
                                         "214 保留", _
                                         "215 保留", _
                                         "216 保留", _
                                         "217 保留", _
                                         "218 保留", _
                                         "219 保留", _
                                         "220 保留", _
                                         "221 保留", _
                                         "222 保留", _
                                         "223 保留", _
                                         "224 保留", _
                                         "225 保留", _
                                         "226 保留", _
                                         "227 保留", _
                                         "228 保留", _
                                         "229 保留", _
                                         "230 系统在停机模式", _
                                         "231 系统在手动模式", _
                                         "232 保留", _
                                         "233 系统在自动模式", _
                                         "234 发电带载指示", _
                                         "235 保留", _
                                         "236 保留", _
                                         "237 保留", _
                                         "238 保留", _
                                         "239 保留"}
    ''' <summary>
    ''' Like Input_C above, this shares the Output_C8150 array object rather than copying it, and it
    ''' must come after Output_C8150 so that array already exists when this field is set.
    ''' </summary>
    Public Output_C() As String = Output_C8150
    ''' <summary>
    ''' Output-function list for the 8100 variant, also 240 entries with prefixes 000 to 239, so one
    ''' code indexes either list without a range error, but meanings differ by position. For
    ''' example, code 125 is "no busbar voltage" in the 8150 list and "no mains" here, and code 031
    ''' is reserved there but mains-breaker close here.
    ''' </summary>
    Public Output_C8100() As String = {"000 未使用", _
        "001 自定义时间段输出1", _
        "002 自定义时间段输出2", _
        "003 自定义时间段输出3", _
        "004 自定义时间段输出4", _
        "005 自定义时间段输出5", _
        "006 自定义时间段输出6", _
        "007 自定义组合输出1", _
        "008 自定义组合输出2", _
        "009 自定义组合输出3", _
        "010 自定义组合输出4", _
        "011 自定义组合输出5", _
        "012 自定义组合输出6", _
        "013 保留", _
        "014 保留", _
        "015 保留", _
        "016 保留", _
        "017 风门控制", _
        "018 音响报警", _
        "019 百叶窗控制", _
        "020 燃油泵控制", _
        "021 加热器控制", _
        "022 冷却器控制", _
        "023 预供燃油输出", _
        "024 发电机充磁输出", _
        "025 机油预润滑输出", _
        "026 远程通信控制", _
        "027 保留", _
        "028 保留", _
        "029 发电合闸输出", _
        "030 分闸输出", _
        "031 市电合闸输出", _
        "032 保留", _
        "033 起动继电器输出", _
        "034 燃油继电器输出", _
        "035 怠速控制", _
        "036 升速输出", _
        "037 降速输出", _
        "038 得电停机控制", _
        "039 脉冲降速输出", _
        "040 保留", _
        "041 保留", _
        "042 脉冲升速输出", _
        "043 起动成功输出", _
        "044 发电正常输出", _
        "045 发电有效", _
        "046 市电正常输出", _
        "047 保留", _
        "048 公共报警", _
        "049 公共跳闸停机报警", _
        "050 公共停机报警", _
        "051 公共跳闸不停机报警", _
        "052 公共警告报警", _
        "053 保留", _
        "054 电池电压过高", _
        "055 电池电压过低", _
        "056 充电失败", _
        "057 保留", _
        "058 保留", _
        "059 保留", _
        "060 保留", _
        "061 保留", _
        "062 保留", _
        "063 保留", _
        "064 保留", _
        "065 保留", _
        "066 保留", _
        "067 保留", _
        "068 保留", _
        "069 输入口1有效", _
        "070 输入口2有效", _
        "071 输入口3有效", _
        "072 输入口4有效", _
        "073 输入口5有效", _
        "074 输入口6有效", _
        "075 保留", _
        "076 保留", _
        "077 保留", _
        "078 保留", _
        "079 保留", _
        "080 保留", _
        "081 保留", _
        "082 保留", _
        "083 保留", _
        "084 保留", _
        "085 保留", _
        "086 保留", _
        "087 保留", _
        "088 保留", _
        "089 保留", _
        "090 保留", _
        "091 保留", _
        "092 保留", _
        "093 保留", _
        "094 保留", _
        "095 保留", _
        "096 保留", _
        "097 保留", _
        "098 保留", _
        "099 紧急停机报警", _
        "100 起动失败报警", _
        "101 停机失败警告", _
        "102 欠速警告", _
        "103 欠速停机", _
        "104 超速警告", _
        "105 超速停机报警", _
        "106 速度信号丢失报警停机", _
        "107 保留", _
        "108 保留", _
        "109 发电过频警告", _
        "110 发电过频停机", _
        "111 发电过压警告", _
        "112 发电过压停机", _
        "113 发电欠频警告", _
        "114 发电欠频停机", _
        "115 发电欠压警告", _
        "116 发电欠压停机", _
        "117 发电缺相", _
        "118 发电逆相序", _
        "119 保留", _
        "120 过功率报警", _
        "121 保留", _
        "122 逆功率", _
        "123 过流报警", _
        "124 保留", _
        "125 无市电", _
        "126 市电过频", _
        "127 市电过压", _
        "128 市电欠频", _
        "129 市电欠压", _
        "130 市电相序错误", _
        "131 市电缺相", _
        "132 保留", _
        "133 保留", _
        "134 保留", _
        "135 保留", _
        "136 保留", _
        "137 保留", _
        "138 保留", _
        "139 高温度警告", _
        "140 低温度警告", _
        "141 高温度停机报警", _
        "142 保留", _
        "143 低油压警告", _
        "144 低油压停机", _
        "145 油压传感器开路", _
        "146 保留", _
        "147 低燃油位", _
        "148 保留", _
        "149 保留", _
        "150 可编程传感器1高警告", _
        "151 可编程传感器1低警告", _
        "152 可编程传感器1高停机", _
        "153 可编程传感器1低停机", _
        "154 可编程传感器2高警告", _
        "155 可编程传感器2低警告", _
        "156 可编程传感器2高停机", _
        "157 可编程传感器2低停机", _
        "158 保留", _
        "159 保留", _
        "160 保留", _
        "161 保留", _
        "162 保留", _
        "163 保留", _
        "164 保留", _
        "165 保留", _
        "166 保留", _
        "167 保留", _
        "168 保留", _
        "169 保留", _
        "170 保留", _
        "171 保留", _
        "172 保留", _
        "173 保留", _
        "174 保留", _
        "175 保留", _
        "176 保留", _
        "177 保留", _
        "178 保留", _
        "179 保留", _
        "180 保留", _
        "181 保留", _
        "182 保留", _
        "183 保留", _
        "184 保留", _
        "185 保留", _
        "186 保留", _
        "187 保留", _
        "188 保留", _
        "189 保留", _
        "190 保留", _
        "191 保留", _
        "192 保留", _
        "193 保留", _
        "194 保留", _
        "195 保留", _
        "196 保留", _
        "197 保留", _
        "198 保留", _
        "199 保留", _
        "200 保留", _
        "201 保留", _
        "202 保留", _
        "203 保留", _
        "204 保留", _
        "205 保留", _
        "206 保留", _
        "207 保留", _
        "208 保留", _
        "209 保留", _
        "210 保留", _
        "211 保留", _
        "212 保留", _
        "213 保留", _
        "214 保留", _
        "215 保留", _
        "216 保留", _
        "217 保留", _
        "218 保留", _
        "219 保留", _
        "220 保留", _
        "221 保留", _
        "222 保留", _
        "223 保留", _
        "224 保留", _
        "225 保留", _
        "226 保留", _
        "227 保留", _
        "228 保留", _
        "229 保留", _
        "230 系统在停机模式", _
        "231 系统在手动模式", _
        "232 系统在手动试机模式", _
        "233 系统在自动模式", _
        "234 发电带载指示", _
        "235 市电带载指示", _
        "236 保留", _
        "237 保留", _
        "238 保留", _
        "239 保留"}
    ''' <summary>
    ''' Input polarity: index 0 means the input is active when closed, 1 when open.
    ''' </summary>
    Public InputAv_C() As String = {"闭合有效", "断开有效"}
    ''' <summary>
    ''' When an input is acted on, by index: 0 after the safety delay, 1 from the start of cranking,
    ''' 2 at all times, 3 never.
    ''' </summary>
    Public InputRanage_C() As String = {"安全延时后有效", "起动开始有效", "一直有效", "无效"}
    ''' <summary>
    ''' Output contact form: index 0 normally open, 1 normally closed.
    ''' </summary>
    Public OutputAv_C() As String = {"常开输出", "常闭输出"}
    ''' <summary>
    ''' Index 0 closes the contact while the function is inactive, 1 while it is active. Av_C on the
    ''' next line holds the same two texts in the same order.
    ''' </summary>
    Public OutputA_C() As String = {"无效时闭合", "有效时闭合"}
    Public Av_C() As String = {"无效时闭合", "有效时闭合"}
    ''' <summary>
    ''' Programmable-sensor kinds by index: 0 unused, 1 temperature, 2 pressure, 3 level, 4 ambient
    ''' temperature. SensorType_C1 below is the same list without index 4, so code 4 is only valid
    ''' with this array.
    ''' </summary>
    Public SensorType_C() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器", "环境温度传感器"}
    Public SensorType_C1() As String = {"不使用", "温度传感器", "压力传感器", "液位传感器"}
    ''' <summary>
    ''' Temperature-sensor curve choices, 16 entries with the numeric prefix equal to the index, 0
    ''' to 15. As in the pressure, level and ambient lists below, 0 is unused, 1 is a custom
    ''' resistance curve and 2 is a custom 4-20 mA curve, and the remaining indices name built-in
    ''' curves or reserved slots.
    ''' </summary>
    Public Temperature_C() As String = {"0 不使用", _
                                        "1 自定义电阻曲线", _
                                        "2 自定义4-20mA曲线", _
                                        "3 VDO", _
                                        "4 CURTIS", _
                                        "5 VOLVO-EC", _
                                        "6 DATCON", _
                                        "7 SGX", _
                                        "8 SGD", _
                                        "9 SGH", _
                                        "10 PT100", _
                                        "11 保留", _
                                        "12 保留", _
                                        "13 保留", _
                                        "14 保留", _
                                        "15 保留"}
    ''' <summary>
    ''' Pressure-sensor curve choices, 16 entries indexed 0 to 15 in the same layout as
    ''' Temperature_C. Index 10 is reserved here, while in Temperature_C it names a sensor, so the
    ''' two lists are not interchangeable beyond index 2.
    ''' </summary>
    Public Pressure_C() As String = {"0 不使用", _
                                     "1 自定义电阻曲线", _
                                     "2 自定义4-20mA曲线", _
                                     "3 VDO 10Bar", _
                                     "4 CURTIS", _
                                     "5 VOLVO-EC", _
                                     "6 DATCON 10Bar", _
                                     "7 SGX", _
                                     "8 SGD", _
                                     "9 SGH", _
                                     "10 保留", _
                                     "11 保留", _
                                     "12 保留", _
                                     "13 保留", _
                                     "14 保留", _
                                     "15 保留"}
    ''' <summary>
    ''' Level-sensor curve choices, 16 entries indexed 0 to 15; only indices 3 and 4 name built-in
    ''' curves, and 5 to 15 are reserved.
    ''' </summary>
    Public Percentage_C() As String = {"0 不使用", "1 自定义电阻曲线", "2 自定义4-20mA曲线", "3 SGD", "4 SGH", "5 保留", "6 保留", "7 保留", "8 保留", "9 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Ambient-temperature curve choices, 16 entries indexed 0 to 15, with a single built-in curve
    ''' at index 3.
    ''' </summary>
    Public Temp_Environment_C() As String = {"0 不使用", _
                                        "1 自定义电阻曲线", _
                                        "2 自定义4-20mA曲线", _
                                        "3 PT100", _
                                        "4 保留", _
                                        "5 保留", _
                                        "6 保留", _
                                        "7 保留", _
                                        "8 保留", _
                                        "9 保留", _
                                        "10 保留", _
                                        "11 保留", _
                                        "12 保留", _
                                        "13 保留", _
                                        "14 保留", _
                                        "15 保留"}
    ''' <summary>
    ''' 21 measured or status items by position, from work mode at 0 through alarm status at 20, for
    ''' example index 14 engine speed and index 19 transfer-switch status.
    ''' </summary>
    Public GSMBack_C() As String = {"工作模式", "市电电压", "发电电压", "负载电流", "市电频率", "发电频率", "有功功率", "视在功率", "功率因数", "电池电压", "D+电压", "水温", "油压", "液位", "转速", "累计运行时间", "油机状态", "电池组电压", "机房温度", "ATS状态", "报警状态"}
    ''' <summary>
    ''' Message texts in exactly the order of the info_Text members, 56 entries, so info_Text value
    ''' n selects entry n. The texts say more than the member names: 数据库 (51) selects "database not
    ''' found", and 退出 (49) selects an exit confirmation question. Entry 12 contains vbCrLf, so it
    ''' shows on two lines. Entries 15 to 17 are padded with spaces between characters, and entries
    ''' 25 and 26 are sentence fragments, not complete messages.
    ''' </summary>
    Public info_Text_C() As String = {"通讯失败！", _
                    "读取数据失败！", _
                    "写入数据失败！", _
                    "文件类型错误！", _
                    "打开文件时出错！", _
                    "提示", _
                    "警告", _
                    "错误", _
                    "读取配置完成！", _
                    "模块配置写入完成！", _
                    "未连接", _
                    "已连接", _
                    "此次操作将会从模块中彻底删除所" & vbCrLf & "有的事件日志，你确信这样做吗？", _
                    "字符不存在,请选用其它字符！", _
                    "误差太大,不能写入！", _
                    " 警 告 报 警 ", _
                    " 停 机 报 警 ", _
                    " 跳 闸 报 警 ", _
                    "关于", _
                    "同样的设置已经存在输入口", _
                    "确认将配置写入模块？非专业人员请勿操作！", _
                    "清除历史记录失败", _
                    "清除历史记录成功", _
                    "读取配置数据错误", _
                    "初始化配置文件不存在,请与厂家联系!", _
                    "修改", _
                    "的默认配置后再重新起动!", _
                    "初始化错误", _
                    "保存", _
                    "文件保存成功！", _
                    "文件不存在", _
                    "缺少字库文件，请与厂家联系！", _
                    "保存历史记录成功", _
                    "没有要保存的内容", _
                    "此次操作将新建模块,你确信这样做吗？", _
                    "密码输入不一致！", _
                    "密码错误或无权操作!", _
                    "跳闸不停机", _
                    "字库不正确,请与厂家联系!", _
                    "确定要取消?", _
                    "读历史记录成功", _
                    "读历史记录失败", _
                    "开停机事件", _
                    "停机报警事件", _
                    "跳闸停机报警", _
                    "网络检测失败!", _
                    "跳闸不停机报警", _
                    "输入显示内容，如：温度高警告", _
                    "输入站点信息,如：北城区2号机组。", _
                    "你确信退出吗?", _
                    "输入传感器名称，如：温度传感器2", _
                    "找不到数据库", _
                    "请选择要增加的项目", _
                    "请选择要移除的项目", _
                    "要配置的型号与控制器的型号不符！是否确认写入？", _
                    "通讯正常后才能校准数据！"}
    ''' <summary>
    ''' Mains status text by code: codes 0 and 1 both show mains normal, and 2 and 3 both show mains
    ''' abnormal, so a code in 0 to 3 always maps to one of two texts.
    ''' </summary>
    Public MainState_C() As String = {"市电正常", "市电正常", "市电异常", "市电异常"}
    ''' <summary>
    ''' Engine sequence states, 18 entries from standby at 0 to the past-stopped state at 17. This
    ''' list includes waiting-for-load, loading and unloading steps that the 8100 list lacks, so the
    ''' same state code gives different text in the two lists from index 8 on.
    ''' </summary>
    Public EngState_C() As String = {"待机", "预热", "燃油输出", "起动", "起动间隔", "安全延时", "开机怠速", "高速暖机", "等待带载", "正在加载", "正常运行", "正在卸载", "高速散热", "停机怠速", "得电停机", "等待停稳", "停机失败", "过停稳"}
    ''' <summary>
    ''' Engine sequence states for the 8100 variant, 16 entries. Indices 0 to 7 match EngState_C,
    ''' but from 8 on they differ: code 9 reads normal running here and loading in EngState_C, and
    ''' codes 16 and 17 are out of range here.
    ''' </summary>
    Public EngState_C8100() As String = {"待机", "预热", "燃油输出", "起动", "起动间隔", "安全延时", "开机怠速", "高速暖机", "准备帯载", "正常运行", "高速散热", "停机怠速", "得电停机", "等待停稳", "停机失败", "过停稳"}
    ''' <summary>
    ''' Remote start request by index: 0 none, 1 start, 2 stop.
    ''' </summary>
    Public RemoteStartState_C() As String = {"无", "开机", "停机"}
    ''' <summary>
    ''' Transfer and breaker states, 19 entries indexed 0 to 18, including combined mains/generator
    ''' breaker positions at 11 to 14 and synchronising and load-ramping states at 15 to 18.
    ''' </summary>
    Public ATSState_C() As String = {"负载断开", "市电带载", "发电带载", "分闸", "开关转换", "市电合闸", "发电合闸", "等待分闸", "等待发电合闸", "等待市电合闸", "正常", "市电合闸 发电合闸", "市电合闸 发电分闸", "市电分闸 发电合闸", "市电分闸 发电分闸", "正在同步", "正在反同步", "发电正在加载", "发电正在卸载"}
    ''' <summary>
    ''' Same five positions as Conn_C, but only index 0 (monitoring) and index 2 (ECU) are named; 1,
    ''' 3 and 4 are reserved, whereas Conn_C names indices 1 and 3.
    ''' </summary>
    Public ModComm_C() As String = {"监控通信", "保留", "ECU通信", "保留", "保留"}
    Public ModComm_E() As String = {"", "", "", "", ""}
    ''' <summary>
    ''' Remote-control commands, 32 entries whose two-digit prefix equals the index, 00 to 31. Codes
    ''' 00 to 06 mimic panel keys, codes 20 to 27 drive output ports 1 to 8 in order (code 20 + n -
    ''' 1 for port n), and 30 and 31 control preheating.
    ''' </summary>
    Public RemoteContral_C() As String = {"00 开机按键", _
                                        "01 停机按键", _
                                        "02 试机按键", _
                                        "03 自动按键", _
                                        "04 手动按键", _
                                        "05 发电合闸按键", _
                                        "06 发电分闸按键", _
                                        "07 保留", _
                                        "08 保留", _
                                        "09 保留", _
                                        "10 保留", _
                                        "11 保留", _
                                        "12 消音按键", _
                                        "13 保留", _
                                        "14 保留", _
                                        "15 油机快速停机", _
                                        "16 保留", _
                                        "17 禁止报警停机模式", _
                                        "18 保留", _
                                        "19 屏蔽当前警告报警", _
                                        "20 输出口1输出", _
                                        "21 输出口2输出", _
                                        "22 输出口3输出", _
                                        "23 输出口4输出", _
                                        "24 输出口5输出", _
                                        "25 输出口6输出", _
                                        "26 输出口7输出", _
                                        "27 输出口8输出", _
                                        "28 保留", _
                                        "29 保留", _
                                        "30 水套预热控制", _
                                        "31 空气预热控制"}
    ''' <summary>
    ''' Sequence states in the same 16-slot order as EngState_C8100, so a state code maps to the
    ''' same stage in both; index 15 here is labelled "after stopped".
    ''' </summary>
    Public EnableTime_C() As String = {"待机", "预热", "燃油输出", "起动", "起动间隔", "安全延时", "开机怠速", "高速暖机", "准备带载", "正常运行", "高速散热", "停机怠速", "得电停机", "等待停稳", "停机失败", "停稳后"}
    ''' <summary>
    ''' Index 0 internal relay, 1 internal analogue.
    ''' </summary>
    Public TimingType_C() As String = {"内部继电器", "内部模拟量"}
    ''' <summary>
    ''' Same two choices as TimingType_C, with "none" added in front, so every option sits one index
    ''' higher: internal relay is 0 in TimingType_C but 1 here.
    ''' </summary>
    Public BoosterType_C() As String = {"无", "内部继电器", "内部模拟量"}
    ''' <summary>
    ''' Index 0 none, 1 adjust rated frequency, 2 adjust centre point.
    ''' </summary>
    Public LoadActing_C() As String = {"无", "调整额定频率", "调整中心点"}
    ''' <summary>
    ''' Index 0 no action, 1 warning, 2 trip. NotSyncActing_C below has no "no action" entry, so
    ''' warning is 1 here but 0 there.
    ''' </summary>
    Public ComLessActing_C() As String = {"不动作", "警告", "跳闸"}
    ''' <summary>
    ''' Only two responses: index 0 warning, 1 trip.
    ''' </summary>
    Public NotSyncActing_C() As String = {"警告", "跳闸"}
    ''' <summary>
    ''' Index 0 warning alarm, 1 trip without shutdown.
    ''' </summary>
    Public GenActive_C() As String = New String() {"警告报警", "跳闸不停机"}
    ''' <summary>
    ''' A single shared Curve. Its Points array is Nothing until code assigns or ReDims it, so
    ''' indexing it before then throws NullReferenceException. Because it is a module field, all
    ''' callers share this one value.
    ''' </summary>
    Public DisCurve As Curve
End Module
