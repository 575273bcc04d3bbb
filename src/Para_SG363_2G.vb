''' <summary>
''' Lookup tables for the SG363_2G screens, with no methods. The string arrays come in parallel
''' language sets: _C is simplified Chinese, _TW is traditional Chinese where one exists, and _E is
''' English. Within a set, the sibling arrays list the same choices in the same order, so one stored
''' index picks the matching caption in whichever language is active. The info_Text enum names the
''' message slots. Its positions line up one for one with info_Text_C and info_Text_E, so an enum
''' value used as an index gives the same message in either language.
''' </summary>
Public Class Para_SG363_2G

  ''' <summary>
  ''' The 46 members run from 0 (通讯失败) to 45 (确定删除), with no gaps, because only the first member has
  ''' an explicit value. For example, 提示 is 5, and index 5 is "提示" in info_Text_C and "Info" in
  ''' info_Text_E. Inserting or reordering a member shifts every later index, so both message arrays
  ''' must be edited at the same position.
  ''' </summary>
  Public Enum info_Text
    通讯失败 = 0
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
    严重故障
    一般告警
    跳闸报警
    关于
    同样的设置已经存在输入口
    确认将配置写入模块_非专业人员请勿操作
    密码输入不一致
    应用程序已打开
    退出
    密码错误或无权操作
    文件保存成功
    文件保存失败
    保存
    新建
    打印发生错误
    打印完毕
    读历史记录成功
    读历史记录失败
    清除历史记录失败
    清除历史记录成功
    没有要保存的内容
    保存历史记录成功
    通讯已连接是否读取配置
    缺少字库文件_请与厂家联系
    输入控制器描述
    格式不对
    包含非法字符
    连接成功
    连接失败请检查网络
    连接失败
    确定删除
  End Enum

  ''' <summary>
  ''' Generator wiring choices in index order 0 to 3 (3P4W, 3P3W, 2P3W, 1P2W). GenType_TW and
  ''' GenType_E follow the same order.
  ''' </summary>
  Public Shared GenType_C() As String = {"三相四线(3P4W)", "三相三线(3P3W)", "两相三线(2P3W)", "单相二线(1P2W)"}
  Public Shared GenType_TW() As String = {"三相四綫(3P4W)", "三相三綫(3P3W)", "兩相三綫(2P3W)", "單相二綫(1P2W)"}
  Public Shared GenType_E() As String = {"3 Phase,4 Wire(3P4W)", "3 Phase,3 Wire(3P3W)", "2 Phase,3 Wire(2P3W)", "Single Phase,2 Wire(1P2W)"}
  ''' <summary>
  ''' Communication port choices with five entries. Index 0 means disabled, and indexes 1 to 4 are
  ''' LINK, RS485, RS232 and USB in both languages.
  ''' </summary>
  Public Shared ComPort_C() As String = {"不使能", "LINK", "RS485", "RS232", "USB"}
  Public Shared ComPort_E() As String = {"Disable", "LINK", "RS485", "RS232", "USB"}
  ''' <summary>
  ''' Language choices with three entries. Index 0 is Chinese, 1 is English and 2 is other, in all
  ''' three caption sets.
  ''' </summary>
  Public Shared Language_C() As String = {"简体中文", "英文", "其他"}
  Public Shared Language_TW() As String = {"簡體中文", "英文", "其他"}
  Public Shared Language_E() As String = {"Chinese", "English", "Other"}
  ''' <summary>
  ''' Baud rate choices. Index 0 is 9600, 1 is 19200 and 2 is reserved.
  ''' </summary>
  Public Shared Bit_C() As String = {"9600", "19200", "保留"}
  Public Shared Bit_E() As String = {"9600", "19200", "Reserved"}
  ''' <summary>
  ''' Controller model choices with five entries. The model names are the same in both sets, and
  ''' only index 4 is translated.
  ''' </summary>
  Public Shared ContrType_C() As String = {"HGM6110", "HGM6120", "HGM7X10", "HGM7X20", "其他"}
  Public Shared ContrType_E() As String = {"HGM6110", "HGM6120", "HGM7X10", "HGM7X20", "Other"}
  ''' <summary>
  ''' Input polarity. Index 0 is active when closed and index 1 is active when open.
  ''' </summary>
  Public Shared InputAv_C() As String = {"闭合有效", "断开有效"}
  Public Shared InputAv_TW() As String = {"閉合有效", "斷開有效"}
  Public Shared InputAv_E() As String = {"Close to Activate", "Open to Activate"}
  ' 闭合有效 断开有效   对应编号0,1
  Public Shared OutputAv_C() As String = {"常开输出", "常闭输出"}
  Public Shared OutputAv_TW() As String = {"常開輸出", "常閉輸出"}
  Public Shared OutputAv_E() As String = {"Output(N/O)", "Output(N/C)"}
  ''' <summary>
  ''' Six module kinds in fixed order, from index 0 (AMF) to index 5 (bus-bus parallel). The English
  ''' set keeps the same order.
  ''' </summary>
  Public Shared ModuleType_C() As String = {"AMF模块", "单机自启动模块", "单机并联模块", "市电与单机并联模块", "市电与母排并联模块", "母排与母排并联模块"}
  Public Shared ModuleType_E() As String = {"AMF moudle", "Single unit self-starting module", "Unit-unit parallel module", "Mains-unit parallel module", "Mains-bus parallel module", "Bus-bus parallel module"}
  ''' <summary>
  ''' The same four wiring codes as GenType in the same order. Here both language sets hold only the
  ''' short codes.
  ''' </summary>
  Public Shared ACSystem_C() As String = {"3P4W", "3P3W", "2P3W", "1P2W"}
  Public Shared ACSystem_E() As String = {"3P4W", "3P3W", "2P3W", "1P2W"}
  ''' <summary>
  ''' Delay curve choices. Index 0 is definite time and index 1 is inverse time (IDMT).
  ''' </summary>
  Public Shared DelayType_C() As String = {"定时限延时", "反时限延时"}
  Public Shared DelayType_TW() As String = {"定時限延時", "反時限延時"}
  Public Shared DelayType_E() As String = {"Definite Time", "IDMT(Inverse Definite Minimum Time)"}
  ''' <summary>
  ''' Action taken on a current fault. Index 0 only warns and index 1 shuts down.
  ''' </summary>
  Public Shared Cur_Action_C() As String = {"警告", "停机"}
  Public Shared Cur_Action_TW() As String = {"警告", "停機"}
  Public Shared Cur_Action_E() As String = {"Warn", "Shutdown"}
  ''' <summary>
  ''' Sensor kinds 0 to 4. Index 0 means not used, indexes 1 to 3 are temperature, pressure and fuel
  ''' level, and index 4 treats the input as a digital switch.
  ''' </summary>
  Public Shared SensorType_C() As String = {"不使用", "温度传感器", "压力传感器", "燃油位传感器", "开关量"}
  Public Shared SensorType_E() As String = {"None", "Temperature Sensor", "Pressure Sensor", "Fuel Level Sensor", "Digital Input"}

  ''' <summary>
  ''' Sixteen temperature curve choices, 00 to 15. Each caption starts with its own two-digit index,
  ''' so entry 3 reads "03 VDO", and entries 10 to 15 are reserved placeholders.
  ''' </summary>
  Public Shared Temperature_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 VDO", "04 CURTIS", "05 VOLVO-EC", _
    "06 DATCON", "07 SGX", "08 SGD", "09 SGH", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
  Public Shared Temperature_E() As String = {"00 Not Used", "01 User Configured(Resistance)", "02 User Configured(4-20mA)", "03 VDO", "04 CURTIS", "05 VOLVO-EC", _
    "06 DATCON", "07 SGX", "08 SGD", "09 SGH", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}
  ''' <summary>
  ''' Same 16-slot layout as the temperature list. Here entries 03 and 06 name pressure curves with
  ''' a 10Bar range.
  ''' </summary>
  Public Shared Pressure_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 VDO 10Bar", "04 CURTIS", "05 VOLVO-EC", _
    "06 DATCON 10Bar", "07 SGX", "08 SGD", "09 SGH", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
  Public Shared Pressure_E() As String = {"00 Not Used", "01 User Configured(Resistance)", "02 User Configured(4-20mA)", "03 VDO 10Bar", "04 CURTIS", "05 VOLVO-EC", _
    "06 DATCON 10Bar", "07 SGX", "08 SGD", "09 SGH", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

  ''' <summary>
  ''' Sixteen slots as well, but only 00 to 04 are defined. Entries 03 and 04 are SGD and SGH, and
  ''' 05 onward are reserved.
  ''' </summary>
  Public Shared Percentage_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 SGD", "04 SGH", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
  Public Shared Percentage_E() As String = {"00 Not Used", "01 User Configured(Resistance)", "02 User Configured(4-20mA)", "03 SGD", "04 SGH", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

  ''' <summary>
  ''' Thirty-five output functions numbered 00 to 34, each prefixed with its own index. Entries 05
  ''' to 09 and 30 to 34 are reserved. The generator frequency and voltage alarms occupy 10 to 17,
  ''' and the alarms for sensors 1 and 2 occupy 19 to 28.
  ''' </summary>
  Public Shared Output_C() As String = {"00 未使用", "01 网络通信失败输出", "02 警告报警输出", "03 停机报警输出", "04 公共报警输出", "05 保留", _
     "06 保留", "07 保留", "08 保留", "09 保留", "10 发电过频警告", "11 发电过频停机报警", "12 发电过压警告", "13 发电过压停机", "14 发电欠频警告", "15 发电欠频停机", "16 发电欠压警告", "17 发电欠压停机", _
     "18 过功率报警", "19 传感器1开路", "20 传感器1低警告", "21 传感器1低停机报警", "22 传感器1高警告", "23 传感器1高停机报警", "24 传感器2开路", "25 传感器2低警告", "26 传感器2低停机报警", "27 传感器2高警告", _
     "28 传感器2高停机报警", "29 远程控制输出", "30 保留", "31 保留", "32 保留", "33 保留", "34 保留"}
  Public Shared Output_E() As String = {"00 Not Used", "01 Network communication Fail", "02 Warning Output", "03 Shutdown Output", "04 Common Alarm Output", "05 Reserved", _
           "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Gen Over Freq Warning", "11 Gen Over Freq Shutdown", "12 Gen Over Volt Warning", "13 Gen Over Volt Shutdown", "14 Gen Under Freq Warning", "15 Gen Under Freq Shutdown", "16 Gen Under Volt Warning", "17 Gen Under Volt Shutdown", _
           "18 Over Power Alarm", "19 Sensor 1  Open", "20 Flexible Sensor 1 Low Warn", "21 Flexible Sensor 1 Low Shutdown", "22 Flexible Sensor 1 High Warn", "23 Flexible Sensor 1 High Shutdown", "24 Flexible Sensor 2 Open", "25 Flexible Sensor 2 Low Warn", "26 Flexible Sensor 2 Low Shutdown", "27 Flexible Sensor 2 High Warn", _
           "28 Flexible Sensor 2 High Shutdown", "29 Remote Control Output", "30 Reserved", "31 Reserved", "32 Reserved", "33 Reserved", "34 Reserved"}

  ''' <summary>
  ''' Ten input functions numbered 00 to 09, prefixed with their index. Entries 07 to 09 are
  ''' reserved.
  ''' </summary>
  Public Shared Input_C() As String = {"00 未使用", "01 灯测试", "02 警告报警输入", "03 停机报警输入", "04 云传输触发输入", "05 温度高输入停机", "06 油压低输入停机", "07 保留", "08 保留", "09 保留"}
  Public Shared Input_E() As String = {"00 Not Used", "01 Lamp Test", "02 Alarm Input", "03 Shutdown Input", "04 Cloud-transmission Trigger Input", "05 High Temperature Input Shutdown", "06 Low Oil Pressure Input Shutdown", "07 Reserved", "08 Reserved", "09 Reserved"}

  ''' <summary>
  ''' Message texts indexed by info_Text. Several entries end in a punctuation mark and some span
  ''' two lines through vbNewLine. Index 12 is the full confirmation prompt for clearing the event
  ''' log, not its short enum name. Entries 15 to 17 are padded with spaces around the characters.
  ''' </summary>
  Public Shared info_Text_C() As String = {"通讯失败！", "读取数据失败！", "写入数据失败！", "文件类型错误！", "打开文件时出错！", "提示", "警告", "错误", "读取配置完成！", "模块配置写入完成！", _
  "未连接", "已连接", "此次操作将会从模块中彻底删除所" & vbNewLine & "有的事件日志，你确信这样做吗？", "字符不存在,请选用其它字符！", "误差太大,不能写入！", _
  " 严 重 故 障 ", " 一 般 告 警 ", " 跳 闸 报 警 ", "关于", "同样的设置已经存在输入口", "确认将配置写入模块？非专业人员请勿操作！", "密码输入不一致！", "应用程序已打开", "你确信退出", "密码错误或无权操作!", _
  "文件保存成功", "文件保存失败", "保存", "此次操作将新建模块,你确信这样做吗?", "打印发生错误!", "打印完毕!", "读历史记录成功", "读历史记录失败", "清除历史记录失败!", "清除历史记录成功!", _
  "没有要保存的内容!", "保存历史记录成功!", "通讯已连接，是否读取配置?", "缺少字库文件,请与厂家联系!", "输入控制器描述", "格式不对", "包含非法字符", "连接成功√", "连接失败！！请检查网线是否插好！", "连接失败！！", _
  "你确定删除?"}
  ''' <summary>
  ''' English texts at the same 46 positions as info_Text_C. Index 42 reads "Success", and 43 and 44
  ''' both read "Failure!!", where the Chinese set gives a different text for each.
  ''' </summary>
  Public Shared info_Text_E() As String = {"The communication failure!", "Read data failure!", "The download data failure!", "Document type mistake!", "Open the document come amiss!", "Info", "Warn", "Error", "The data reads to complete", "The data writes in to complete", _
 "COM Err", "COM OK", "This time operation will from delete all " & vbNewLine & "clearance logs thoroughly in the module, " & vbNewLine & "do you make sure to do like this?", "Character does not exist, please choose other characters!", "The error is too big, can not write!", _
 " Critical failure ", " Warning alarm ", " ELRCTRICAL TRIP ", "About", "The options already exist.", "You make sure config to write in the module? " & vbNewLine & "The not professional personnel pleases not the operation!", "Two input anticoincidence!", "Application is running ", "Do you make sure to exit the ", "The password err or no power to operate!", _
 "Save completely!", "Save failure", "Save", "This operation will create new file. Are you sure to do like this?", "Print fail!", "Print completely!", "Read eventlog completely.", "Read eventlog Fail!", "Clear eventlog failed!", "Clear eventlog completely!", _
 "Nothing to save!", "Save eventlog completely!", "Communication has been connected." & vbNewLine & "Read the configuration or not?", "The GB document doesn't exist,please contact the manufacturer!", "Input display string", "The wrong format", "Contains illegal characters", "Success", "Failure!!", "Failure!!", _
 "Do you make sure to delete this moudle?"}

  ''' <summary>
  ''' Sixteen shutdown alarm captions in fixed order. The first twelve cover generator frequency,
  ''' voltage, current and power, then sensors 1 and 2. These are followed by inputs 1 and 2 and the
  ''' high temperature and low oil pressure shutdowns.
  ''' </summary>
  Public Shared Shutdown1_C() As String = {"发电过频报警停机", "发电欠频停机", "发电过压停机", "发电欠压停机", "发电过流停机", "过功率报警停机", "传感器1开路报警停机", _
                            "传感器1高报警停机", "传感器1低报警停机", "传感器2开路报警停机", "传感器2高报警停机", "传感器2低报警停机", "输入口1停机报警", "输入口2停机报警", "温度高输入停机报警", "油压低输入停机报警"}
  ''' <summary>
  ''' English captions in the same order as Shutdown1_C, matching entry for entry.
  ''' </summary>
  Public Shared Shutdown1_E() As String = {"Gen Over Frequency", "Gen Under Frequency", "Gen Over Voltage", "Gen Under Voltage", "Gen Over Current", "Over Power", _
    "Sensor 1 Open Circuit", "Sensor 1 High", "Sensor 1 Low", "Sensor 2 Open Circuit", "Sensor 2 High", "Sensor 2 Low", "Input 1", "Input 2", "High Temperature Shutdown", "Low Oil Pressure Shutdown"}

  ''' <summary>
  ''' Sixteen warning captions. The first 14 follow the same order as Shutdown1_C, but entries 14
  ''' and 15 are battery over-voltage and under-voltage in place of the temperature and oil pressure
  ''' inputs.
  ''' </summary>
  Public Shared Warn1_C() As String = {"发电过频警告", "发电欠频警告", "发电过压警告", "发电欠压警告", "发电过流警告", "过功率警告", "传感器1开路警告", "传感器1高警告", _
    "传感器1低警告", "传感器2开路警告", "传感器2高警告", "传感器2低警告", "输入口1警告", "输入口2警告", "电池过压警告", "电池欠压警告"}
  ''' <summary>
  ''' English captions in the same order as Warn1_C. The battery entries appear as the generic "Over
  ''' Volt Alarm" and "Under Volt Alarm".
  ''' </summary>
  Public Shared Warn1_E() As String = {"Gen Over Frequency", "Gen Under Frequency", "Gen Over Voltage", "Gen Under Voltage", "Gen Over Current", "Over Power", "Sensor 1 Open Circuit", "Sensor 1 High", "Sensor 1 Low", "Sensor 2 Open Circuit", "Sensor 2 High", "Sensor 2 Low", "Input 1", "Input 2", "Over Volt Alarm", "Under Volt Alarm"}

End Class
