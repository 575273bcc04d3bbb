''' <summary>
''' Holds the fixed option and message texts the program shows, as public module-level string arrays
''' that any part of the program can read. The texts come in groups by language: a _C list in
''' simplified Chinese, an _E list in English and, for three of them, a _TW list in traditional
''' Chinese. Every list in a group holds the same choices in the same order, so a choice is known by
''' its index, and that index stays valid whichever language is displayed. The info_Text enum gives
''' names to the positions in the two message lists.
''' </summary>
Module Parameter

    '------------+使能+---------------
    Public Enable_C() As String = {"使能", "不使能"}
    ''' <summary>
    ''' Index 0 is the enabled choice and index 1 the disabled one, in both lists.
    ''' </summary>
    Public Enable_E() As String = {"Enable", "Disable"}
    '通讯方式
    Public ComPort_C() As String = {"LINK", "RS485"}
    ''' <summary>
    ''' Both lists are identical because the port names are not translated: index 0 is LINK and
    ''' index 1 is RS485.
    ''' </summary>
    Public ComPort_E() As String = {"LINK", "RS485"}
    '网络类型
    Public EthernetType_C() As String = {"Cloud(云连接)", "TCP/IP MODBUS"}
    ''' <summary>
    ''' Only the Chinese list adds a bracketed translation after Cloud. In both lists index 0 is the
    ''' cloud connection and index 1 is TCP/IP MODBUS.
    ''' </summary>
    Public EthernetType_E() As String = {"Cloud", "TCP/IP MODBUS"}
    '网络-LINK口设备类型
    Public LinkSet_C() As String = {"Modbus", "动环监控"}
    ''' <summary>
    ''' Index 1 names the same monitoring choice in both lists: a short Chinese term in one and a
    ''' spelled-out English phrase in the other.
    ''' </summary>
    Public LinkSet_E() As String = {"Modbus", "Dynamic Environment Monitoring System"}

    '语言
    Public Language_C() As String = {"简体中文", "英文", "其他"}
    ''' <summary>
    ''' Matches the simplified list entry by entry, with characters converted only where they
    ''' differ. In every language list the third entry is the catch-all for other languages.
    ''' </summary>
    Public Language_TW() As String = {"簡體中文", "英文", "其他"}
    ''' <summary>
    ''' Index 0 is Chinese, 1 is English and 2 is Other, in line with both Chinese lists above.
    ''' </summary>
    Public Language_E() As String = {"Chinese", "English", "Other"}
    ''' <summary>
    ''' Each list holds the single value 9600, so index 0 is the only valid position.
    ''' </summary>
    Public Bit_C() As String = {"9600"}
    ''' <summary>
    ''' Same single value as Bit_C, since a number needs no translation.
    ''' </summary>
    Public Bit_E() As String = {"9600"}
    '设备类型
    Public ContrType_C() As String = {"HGM6110", "HGM6120", "HGM7X10", "HGM7X20", "其他"}
    ''' <summary>
    ''' The four model names are the same in both languages. Only the last entry, index 4, is
    ''' translated, and it is the choice for any model not listed.
    ''' </summary>
    Public ContrType_E() As String = {"HGM6110", "HGM6120", "HGM7X10", "HGM7X20", "Other"}

    '输入有效
    Public InputAv_C() As String = {"闭合有效", "断开有效"}
    ''' <summary>
    ''' Traditional-Chinese counterpart of InputAv_C: index 0 means the input acts when its contact
    ''' closes, and index 1 when it opens.
    ''' </summary>
    Public InputAv_TW() As String = {"閉合有效", "斷開有效"}
    ''' <summary>
    ''' Same order in English: Close to Activate at index 0 and Open to Activate at index 1.
    ''' </summary>
    Public InputAv_E() As String = {"Close to Activate", "Open to Activate"}
    '输出有效
    Public OutputAv_C() As String = {"常开输出", "常闭输出"}
    ''' <summary>
    ''' In all three lists, index 0 is a normally open output and index 1 a normally closed one.
    ''' </summary>
    Public OutputAv_TW() As String = {"常開輸出", "常閉輸出"}
    ''' <summary>
    ''' The English list marks the two kinds as N/O and N/C.
    ''' </summary>
    Public OutputAv_E() As String = {"Output(N/O)", "Output(N/C)"}
    ''' <summary>
    ''' Six module kinds, in the same order as ModuleType_E. Index 0 is the AMF module and index 1
    ''' the self-starting single unit. The last four are parallel arrangements that differ in what
    ''' is paralleled: unit with unit, mains with unit, mains with bus, or bus with bus.
    ''' </summary>
    Public ModuleType_C() As String = {"AMF模块", "单机自启动模块", "单机并联模块", "市电与单机并联模块", "市电与母排并联模块", "母排与母排并联模块"}
    ''' <summary>
    ''' English names for the six module kinds, one per index of ModuleType_C.
    ''' </summary>
    Public ModuleType_E() As String = {"AMF moudle", "Single unit self-starting module", "Unit-unit parallel module", "Mains-unit parallel module", "Mains-bus parallel module", "Bus-bus parallel module"}
    ''' <summary>
    ''' Wiring systems named by phases and wires; for example, 3P4W is three phases with four wires.
    ''' </summary>
    Public ACSystem_C() As String = {"3P4W", "3P3W", "2P3W", "1P2W"}
    ''' <summary>
    ''' Identical to ACSystem_C, since these codes are not translated.
    ''' </summary>
    Public ACSystem_E() As String = {"3P4W", "3P3W", "2P3W", "1P2W"}
    '----------------------------继电器输出
    Public Output_C() As String = {"00 未使用", "01 输入口1有效", "02 输入口2有效", "03 RS485通信失败输出", "04 网络通信失败输出", "05 LINK通信失败输出", "06 保留", "07 保留", "08 保留", "09 保留"}
    ''' <summary>
    ''' Each entry starts with a two-digit code equal to its own index; for example, 03 at index 3
    ''' is the RS485 failure output. The code shown therefore always agrees with the position
    ''' picked. Entries 06 to 09 are reserved.
    ''' </summary>
    Public Output_E() As String = {"00 Not Used", "01 Digital Input 1 Active", "02 Digital Input 2 Active", "03 RS485 Communication Failure", "04 Network Communication Failure", "05 LINK Communication Failure", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved"}
    ''' <summary>
    ''' Input functions follow the same rule: the leading two digits match the index. Code 01 is
    ''' lamp test, 02 is remote control inhibited, and 03 to 09 are reserved.
    ''' </summary>
    Public Input_C() As String = {"00 未使用", "01 灯测试", "02 远程控制禁止", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留"}
    ''' <summary>
    ''' The English list keeps the same ten positions, so an index chosen in either language names
    ''' the same input function.
    ''' </summary>
    Public Input_E() As String = {"00 Not Used", "01 Lamp Test", "02 Remote control inhibited", "03 Reserved", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved"}
    '常用提示字符串
    Public info_Text_C() As String = {"通讯失败！", "读取数据失败！", "写入数据失败！", "文件类型错误！", "打开文件时出错！",
                                                        "提示", "警告", "错误", "读取配置完成！", "模块配置写入完成！", "未连接", "已连接",
                                                         "此次操作将会从模块中彻底删除所" & vbCrLf & "有的事件日志，你确信这样做吗？", "字符不存在,请选用其它字符！",
                                                         "误差太大,不能写入！", " 严 重 故 障 ", " 一 般 告 警 ", " 跳 闸 报 警 ",
                                                         "关于", "同样的设置已经存在输入口", "确认将配置写入模块？非专业人员请勿操作！",
                                                         "密码输入不一致！", "应用程序已打开", "你确信退出", "密码错误或无权操作!",
                                                         "文件保存成功", "文件保存失败", "保存", "此次操作将新建模块,你确信这样做吗?",
                                                         "打印发生错误!", "打印完毕!", "读历史记录成功", "读历史记录失败", "清除历史记录失败!",
                                                         "清除历史记录成功!", "没有要保存的内容!", "保存历史记录成功!", "通讯已连接，是否读取配置?" _
                                                         , "缺少字库文件,请与厂家联系!", "输入控制器描述", "格式不对", "包含非法字符", "连接成功√", "连接失败！！请检查网线是否插好！",
                                                         "连接失败！！", "你确定删除?", "请选择正确的模块型号", "请选择打印机", "检验失败", "停 机 报 警",
                                                         "警 告 报 警"}

    ''' <summary>
    ''' Each member's value is the index of its message in info_Text_C and info_Text_E, counting
    ''' from 0. Both arrays hold exactly as many entries as the enum has members, 51. For example,
    ''' 打印发生错误 is 29 and picks the print-error text in either array, while 清除历史记录提示 is 12, the
    ''' confirmation about deleting every event log. A new message must be inserted at the same
    ''' position in the enum and in both arrays.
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
        请选择正确的模块型号
        请选择打印机
        检验失败
        停机报警
        警告报警
    End Enum
    ''' <summary>
    ''' English messages in the same order as the enum. Entries 12, 20 and 37 contain vbCrLf to
    ''' split the text over several lines. Entries 43 and 44 share the same English text.
    ''' </summary>
    Public info_Text_E() As String = {"The communication failure!", "Read data failure!", "The download data failure!", "Document type mistake!", "Open the document come amiss!",
                                                        "Info", "Warn", "Error", "The data reads to complete", "The data writes in to complete", "COM Err", "COM OK",
                                                        "This time operation will from delete all " & vbCrLf & "clearance logs thoroughly in the module, " & vbCrLf & "do you make sure to do like this?",
                                                        "Character does not exist, please choose other characters!",
                                                        "The error is too big, can not write!", " Critical failure ", " Warning alarm ", " ELRCTRICAL TRIP ",
                                                        "About", "The options already exist.",
                                                        "You make sure config to write in the module? " & vbCrLf & "The not professional personnel pleases not the operation!",
                                                        "Two input anticoincidence!", "Application is running ", "Do you make sure to exit the ",
                                                        "The password err or no power to operate!",
                                                        "Save completely!", "Save failure", "Save", "This operation will create new file. Are you sure to do like this?",
                                                        "Print fail!", "Print completely!", "Read eventlog completely.", "Read eventlog Fail!", "Clear eventlog failed!",
                                                        "Clear eventlog completely!", "Nothing to save!", "Save eventlog completely!",
                                                        "Communication has been connected." & vbCrLf & "Read the configuration or not?" _
                                                        , "The GB document doesn't exist,please contact the manufacturer!",
                                                        "Input display string", "The wrong format", "Contains illegal characters", "Success", "Failure!!", "Failure!!", "Do you make sure to delete this moudle?",
                                                        "Please select the suitable model", "Please select printer", "Check Failure", "Shutdown", "Warning"}
    '----------------------------时区选择
    Public UTC_C() As String = {"(UTC)卡萨布兰卡", "(UTC)都柏林，爱丁堡，里斯本，伦敦", "(UTC)蒙罗维亚，雷克雅未克", "(UTC+01:00)阿姆斯特丹，柏林，伯尔尼，罗马，斯德哥尔摩，维也纳", _
                                                     "(UTC+01:00)布鲁塞尔，哥本哈根，马德里，巴黎", "(UTC+01:00)贝尔格莱德，布拉迪斯拉发，布达佩斯，卢布尔雅那，布拉格", _
                                                     "(UTC+01:00)萨拉热窝，斯科普里，华沙，萨格勒布", "(UTC+01:00)中非西部", _
                                                     "(UTC+02:00)安曼", "(UTC+02:00)雅典，布加勒斯特，伊斯坦布尔", _
                                                     "(UTC+02:00)哈拉雷，比勒陀利亚", "(UTC+02:00)开罗", "(UTC+02:00)耶路撒冷", "(UTC+02:00)贝鲁特", _
                                                     "(UTC+02:00)赫尔辛基，基辅，里加，索非亚，塔林，维尔纽斯", "(UTC+02:00)明斯克", "(UTC+03:00)巴格达", _
                                                     "(UTC+03:00)科威特，利雅得", "(UTC+03:00)莫斯科，圣彼得堡，伏尔加格勒", "(UTC+03:00)内罗毕", _
                                                     "(UTC+03:00)第比利斯", "(UTC+03:30)德黑兰", "(UTC+04:00)阿布扎比，马斯喀特", "(UTC+04:00)巴库", _
                                                     "(UTC+04:00)埃里温", "(UTC+04:30)喀布尔", "(UTC+05:00)伊斯兰堡，卡拉奇", "(UTC+05:00)塔什干", _
                                                     "(UTC+05:30)钦奈，加尔各答，孟买，新德里", "(UTC+05:30)斯里加亚渥登普拉", "(UTC+05:45)加德满都", _
                                                     "(UTC+06:00)叶卡捷琳堡", "(UTC+06:00)阿斯塔纳，达卡", "(UTC+06:30)仰光", "(UTC+07:00)新西伯利亚", _
                                                     "(UTC+07:00)曼谷，河内，雅加达", "(UTC+07:00)克拉斯诺亚尔斯克", "(UTC+08:00)北京，重庆，香港特别行政区，乌鲁木齐", _
                                                     "(UTC+08:00)伊尔库茨克，乌兰巴托", "(UTC+08:00)吉隆坡，新加坡", "(UTC+08:00)珀斯", "(UTC+08:00)台北", _
                                                     "(UTC+09:00)大阪，札幌，东京", "(UTC+09:00)首尔", "(UTC+09:00)雅库茨克", "(UTC+09:30)阿德莱德", _
                                                     "(UTC+09:30)达尔文", "(UTC+10:00)布里斯班", "(UTC+10:00)堪培拉，墨尔本，悉尼", "(UTC+10:00)关岛，莫尔兹比港", _
                                                     "(UTC+10:00)霍巴特", "(UTC+10:00)符拉迪沃斯托克", "(UTC+11:00)所罗门群岛，新喀里多尼亚", "(UTC+12:00)马加丹", _
                                                     "(UTC+12:00)奥克兰，惠灵顿", "(UTC+12:00)斐济，堪察加", "(UTC-01:00)亚速尔群岛", "(UTC-01:00)佛得角群岛", _
                                                     "(UTC-02:00)中大西洋", "(UTC-03:00)巴西利亚", "(UTC-03:00)布宜诺斯艾利斯", "(UTC-03:00)格陵兰", "(UTC-03:00)蒙得维的亚", _
                                                     "(UTC-03:30)纽芬兰", "(UTC-04:00)乔治敦，拉巴斯，马瑙斯，圣胡安", "(UTC-04:00)大西洋时间(加拿大)", _
                                                     "(UTC-04:00)圣地亚哥", "(UTC-04:30)加拉加斯", "(UTC-05:00)波哥大，利马，基多", "(UTC-05:00)东部时间(美国和加拿大)", _
                                                     "(UTC-05:00)印地安那州(东部)", "(UTC-06:00)中美洲", "(UTC-06:00)中部时间(美国和加拿大)", "(UTC-06:00)瓜达拉哈拉，墨西哥城，蒙特雷", _
                                                     "(UTC-06:00)萨斯喀彻温", "(UTC-07:00)亚利桑那", "(UTC-07:00)奇瓦瓦，马萨特兰", "(UTC-07:00)山地时间(美国和加拿大)", _
                                                     "(UTC-08:00)太平洋时间(美国和加拿大)", "(UTC-08:00)下加利福尼亚州", "(UTC-09:00)阿拉斯加", "(UTC-10:00)夏威夷", _
                                                     "(UTC-11:00)协调世界时-11", "(UTC-12:00)国际日期变更线西"}
    ''' <summary>
    ''' English time zones in the same order as UTC_C, so one index names the same zone in both
    ''' lists; the Chinese list writes offsets as UTC and this one as GMT. The order is not sorted
    ''' by offset alone. It runs from zero up to +12:00, then from -01:00 down to -12:00, so index 0
    ''' is Casablanca and the last entry is the International Date Line West.
    ''' </summary>
    Public UTC_E() As String = {"(GMT) Casablanca", "(GMT) Greenwich Mean Time : Dublin, Edinburgh, Lisbon, London", "(GMT) Monrovia, Reykjavik", "(GMT+01:00) Amsterdam, Berlin, Bern, Rome, Stockholm, Vienna", _
                                                     "(GMT+01:00) Brussels, Copenhagen, Madrid, Paris", "(GMT+01:00) Belgrade, Bratislava, Budapest, Ljubljana, Prague", _
                                                     "(GMT+01:00) Sarajevo, Skopje, Warsaw, Zagreb", "(GMT+01:00) West Central Africa", _
                                                     "(GMT+02:00) Amman", "(GMT+02:00) Athens, Bucharest, Istanbul", _
                                                     "(GMT+02:00) Harare, Pretoria", "(GMT+02:00) Cairo", "(GMT+02:00) Jerusalem", "(GMT+02:00) Beirut", _
                                                     "(GMT+02:00) Helsinki, Kyiv, Riga, Sofia, Tallinn, Vilnius", "(GMT+02:00) Minsk", "(GMT+03:00) Baghdad", _
                                                     "(GMT+03:00) Kuwait, Riyadh", "(GMT+03:00) Moscow, St. Petersburg, Volgograd", "(GMT+03:00) Nairobi", _
                                                     "(GMT+03:00) Tbilisi", "(GMT+03:30) Tehran", "(GMT+04:00) Abu Dhabi, Muscat", "(GMT+04:00) Baku", _
                                                     "(GMT+04:00) Yerevan", "(GMT+04:30) Kabul", "(GMT+05:00) Islamabad, Karachi", "(GMT+05:00) Tashkent", _
                                                     "(GMT+05:30) Chennai, Kolkata, Mumbai, New Delhi", "(GMT+05:30) Sri Jayawardenepura", "(GMT+05:45) Kathmandu", _
                                                     "(GMT+06:00) Ekaterinburg", "(GMT+06:00) Astana, Dhaka", "(GMT+06:30) Yangon (Rangoon)", "(GMT+07:00) Novosibirsk", _
                                                     "(GMT+07:00) Bangkok, Hanoi, Jakarta", "(GMT+07:00) Krasnoyarsk", "(GMT+08:00) Beijing, Chongqing, Hong Kong, Urumqi", _
                                                     "(GMT+08:00) Irkutsk, Ulaan Bataar", "(GMT+08:00) Kuala Lumpur, Singapore", "(GMT+08:00) Perth", "(GMT+08:00) Taipei", _
                                                     "(GMT+09:00) Osaka, Sapporo, Tokyo", "(GMT+09:00) Seoul", "(GMT+09:00) Yakutsk", "(GMT+09:30) Adelaide", _
                                                     "(GMT+09:30) Darwin", "(GMT+10:00) Brisbane", "(GMT+10:00) Canberra, Melbourne, Sydney", "(GMT+10:00) Guam, Port Moresby", _
                                                     "(GMT+10:00) Hobart", "(GMT+10:00) Vladivostok", "(GMT+11:00) Solomon Is., New Caledonia", "(GMT+12:00) Magadan", _
                                                     "(GMT+12:00) Auckland, Wellington", "(GMT+12:00) Fiji, Kamchatka", "(GMT-01:00) Azores", "(GMT-01:00) Cape Verde Is.", _
                                                     "(GMT-02:00) Mid-Atlantic", "(GMT-03:00) Brasilia", "(GMT-03:00) Buenos Aires", "(GMT-03:00) Greenland", "(GMT-03:00) Montevideo", _
                                                     "(GMT-03:30) Newfoundland", "(GMT-04:00) Georgetown,La Paz,Manaus", "(GMT-04:00) Atlantic Time (Canada)", _
                                                     "(GMT-04:00) Santiago", "(GMT-04:30) Caracas", "(GMT-05:00) Bogota, Lima, Quito, Rio Branco", "(GMT-05:00) Eastern Time (US & Canada)", _
                                                     "(GMT-05:00) Indiana (East)", "(GMT-06:00) Central America", "(GMT-06:00) Central Time (US & Canada)", "(GMT-06:00) Guadalajara, Mexico City, Monterrey - New", _
                                                     "(GMT-06:00) Saskatchewan", "(GMT-07:00) Arizona", "(GMT-07:00) Chihuahua, Mazatlan - New", "(GMT-07:00) Mountain Time (US & Canada)", _
                                                     "(GMT-08:00) Pacific Time (US & Canada)", "(GMT-08:00) Tijuana, Baja California", "(GMT-09:00) Alaska", "(GMT-10:00) Hawaii", _
                                                     "(GMT-11:00) Midway Island, Samoa", "(GMT-12:00) International Date Line West"}


End Module
