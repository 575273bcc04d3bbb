''' <summary>
''' Defines the layout of configuration and status data as enums whose members are ordinal
''' positions, most of them ending in a 总数 member that equals the count because VB gives each
''' unassigned member the previous value plus one. Enum_BigConfig names the nine configuration
''' groups in the same order as the Addr_Config_* constants, which give each group a base number
''' spaced far enough apart that every group's 总数 fits before the next base. The seven JianKong
''' enums each list sixteen positions, and ModuleInfo and CompanyJZ match the sizes of the
''' ModuleData and JZCSData arrays in Define.
''' </summary>
Module Enums

    ''' <summary>
    ''' Values 0 to 8 follow the order of the base constants Addr_Config_IP through
    ''' Addr_Config_MoudleConfig, and 总数 = 9 counts the groups.
    ''' </summary>
    Public Enum Enum_BigConfig
        Config_IP = 0
        Config_GateWay = 1
        Config_GPS = 2
        Config_GSM = 3
        Config_Cloud = 4
        Config_Input = 5
        Config_Output = 6
        Config_MoudleName = 7
        Config_MoudleConfig = 8
        总数 = 9
    End Enum
    ''' <summary>
    ''' Eight modules with ten consecutive fields each, so 总数 is 80 and module n's field sits at (n
    ''' − 1) × 10 plus its offset; for example 模块3额定电压 is 2 × 10 + 3 = 23.
    ''' </summary>
    Public Enum Config_MoudleConfig

        模块1模块类型 = 0
        模块1额定转速
        模块1供电模式
        模块1额定电压
        模块1额定频率
        模块1额定电流
        模块1额定功率
        模块1保留1
        模块1保留2
        模块1保留3
        模块2模块类型
        模块2额定转速
        模块2供电模式
        模块2额定电压
        模块2额定频率
        模块2额定电流
        模块2额定功率
        模块2保留1
        模块2保留2
        模块2保留3
        模块3模块类型
        模块3额定转速
        模块3供电模式
        模块3额定电压
        模块3额定频率
        模块3额定电流
        模块3额定功率
        模块3保留1
        模块3保留2
        模块3保留3
        模块4模块类型
        模块4额定转速
        模块4供电模式
        模块4额定电压
        模块4额定频率
        模块4额定电流
        模块4额定功率
        模块4保留1
        模块4保留2
        模块4保留3
        模块5模块类型
        模块5额定转速
        模块5供电模式
        模块5额定电压
        模块5额定频率
        模块5额定电流
        模块5额定功率
        模块5保留1
        模块5保留2
        模块5保留3
        模块6模块类型
        模块6额定转速
        模块6供电模式
        模块6额定电压
        模块6额定频率
        模块6额定电流
        模块6额定功率
        模块6保留1
        模块6保留2
        模块6保留3
        模块7模块类型
        模块7额定转速
        模块7供电模式
        模块7额定电压
        模块7额定频率
        模块7额定电流
        模块7额定功率
        模块7保留1
        模块7保留2
        模块7保留3
        模块8模块类型
        模块8额定转速
        模块8供电模式
        模块8额定电压
        模块8额定频率
        模块8额定电流
        模块8额定功率
        模块8保留1
        模块8保留2
        模块8保留3
        总数
    End Enum
    ''' <summary>
    ''' Runs of 20 站点名称, 20 服务器URL, 10 注册用户名 and 8 模块密码 occupy 0 to 57, 服务器端口 is 58, 保留2 to 保留10
    ''' take 59 to 67, and 总数 comes to 68.
    ''' </summary>
    Public Enum Config_GateWay
        站点名称1 = 0
        站点名称2
        站点名称3
        站点名称4
        站点名称5
        站点名称6
        站点名称7
        站点名称8
        站点名称9
        站点名称10
        站点名称11
        站点名称12
        站点名称13
        站点名称14
        站点名称15
        站点名称16
        站点名称17
        站点名称18
        站点名称19
        站点名称20
        服务器URL1
        服务器URL2
        服务器URL3
        服务器URL4
        服务器URL5
        服务器URL6
        服务器URL7
        服务器URL8
        服务器URL9
        服务器URL10
        服务器URL11
        服务器URL12
        服务器URL13
        服务器URL14
        服务器URL15
        服务器URL16
        服务器URL17
        服务器URL18
        服务器URL19
        服务器URL20
        注册用户名1
        注册用户名2
        注册用户名3
        注册用户名4
        注册用户名5
        注册用户名6
        注册用户名7
        注册用户名8
        注册用户名9
        注册用户名10
        模块密码1
        模块密码2
        模块密码3
        模块密码4
        模块密码5
        模块密码6
        模块密码7
        模块密码8
        服务器端口
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        总数
    End Enum

    ''' <summary>
    ''' DHPC使能 is 0, the four IP, six MAC, four mask, four gateway and four DNS fields fill 1 to 22,
    ''' forty 保留 entries fill 23 to 62, and 总数 is 63.
    ''' </summary>
    Public Enum Config_IP
        DHPC使能 = 0
        IP地址1
        IP地址2
        IP地址3
        IP地址4
        MAC地址1
        MAC地址2
        MAC地址3
        MAC地址4
        MAC地址5
        MAC地址6
        子网掩码1
        子网掩码2
        子网掩码3
        子网掩码4
        网关IP地址1
        网关IP地址2
        网关IP地址3
        网关IP地址4
        ''' <summary>
        ''' DNS地址1 is 19, after 1 + 4 + 6 + 4 + 4 entries ahead of it.
        ''' </summary>
        DNS地址1
        DNS地址2
        DNS地址3
        DNS地址4
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        保留11
        保留12
        保留13
        保留14
        保留15
        保留16
        保留17
        保留18
        保留19
        保留20
        保留21
        保留22
        保留23
        保留24
        保留25
        保留26
        保留27
        保留28
        保留29
        保留30
        保留31
        保留32
        保留33
        保留34
        保留35
        保留36
        保留37
        保留38
        保留39
        保留40
        总数
    End Enum
    ''' <summary>
    ''' Nine fields per module for eight modules occupy 0 to 71, then 历史数据间隔 = 72, 时区 = 73, 时区序号 =
    ''' 74 and 总数 = 75; module n's 通信端口 is at (n − 1) × 9, so module 5's is 36.
    ''' </summary>
    Public Enum Config_Cloud
        模块1通信端口 = 0
        模块1波特率
        模块1ID
        模块1型号
        模块1位置信息
        模块1经度低位
        模块1经度高位
        模块1维度低位
        模块1维度高位

        模块2通信端口
        模块2波特率
        模块2ID
        模块2型号
        模块2位置信息
        模块2经度低位
        模块2经度高位
        模块2维度低位
        模块2维度高位

        模块3通信端口
        模块3波特率
        模块3ID
        模块3型号
        模块3位置信息
        模块3经度低位
        模块3经度高位
        模块3维度低位
        模块3维度高位

        模块4通信端口
        模块4波特率
        模块4ID
        模块4型号
        模块4位置信息
        模块4经度低位
        模块4经度高位
        模块4维度低位
        模块4维度高位

        模块5通信端口
        模块5波特率
        模块5ID
        模块5型号
        模块5位置信息
        模块5经度低位
        模块5经度高位
        模块5维度低位
        模块5维度高位

        模块6通信端口
        模块6波特率
        模块6ID
        模块6型号
        模块6位置信息
        模块6经度低位
        模块6经度高位
        模块6维度低位
        模块6维度高位

        模块7通信端口
        模块7波特率
        模块7ID
        模块7型号
        模块7位置信息
        模块7经度低位
        模块7经度高位
        模块7维度低位
        模块7维度高位

        模块8通信端口
        模块8波特率
        模块8ID
        模块8型号
        模块8位置信息
        模块8经度低位
        模块8经度高位
        模块8维度低位
        模块8维度高位

        历史数据间隔
        时区
        时区序号
        总数
    End Enum
    ''' <summary>
    ''' GPS使能 = 0, 经度低位 to 纬度高位 take 1 to 4, ten 保留 entries take 5 to 14, so 总数 = 15.
    ''' </summary>
    Public Enum Config_GPS
        GPS使能 = 0
        经度低位
        经度高位
        纬度低位
        纬度高位
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        总数
    End Enum
    ''' <summary>
    ''' Three single fields, then 20 APN, 10 GPRS密码, 10 短信中心号码 and 10 保留 entries, so APN1 = 3,
    ''' GPRS密码1 = 23, 短信中心号码1 = 33, 保留1 = 43 and 总数 = 53.
    ''' </summary>
    Public Enum Config_GSM
        GSM使能 = 0
        PIN使能
        PIN
        APN1
        APN2
        APN3
        APN4
        APN5
        APN6
        APN7
        APN8
        APN9
        APN10
        APN11
        APN12
        APN13
        APN14
        APN15
        APN16
        APN17
        APN18
        APN19
        APN20
        GPRS密码1
        GPRS密码2
        GPRS密码3
        GPRS密码4
        GPRS密码5
        GPRS密码6
        GPRS密码7
        GPRS密码8
        GPRS密码9
        GPRS密码10
        短信中心号码1
        短信中心号码2
        短信中心号码3
        短信中心号码4
        短信中心号码5
        短信中心号码6
        短信中心号码7
        短信中心号码8
        短信中心号码9
        短信中心号码10
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        总数
    End Enum
    ''' <summary>
    ''' Three fields per input for two inputs gives 总数 = 6; Config_Output below has two per output
    ''' and 总数 = 4.
    ''' </summary>
    Public Enum Config_Input
        输入口1设置 = 0
        输入口1有效类型
        输入口1输入延时
        输入口2设置
        输入口2有效类型
        输入口2输入延时

        总数
    End Enum
    Public Enum Config_Output
        输出口1有效类型 = 0
        输出口1设置
        输出口2有效类型
        输出口2设置

        总数
    End Enum
    ''' <summary>
    ''' Eight 20-entry module-name runs fill 0 to 159, then 调试人员名称名称, 联系电话 and 安装时间 runs of 20 fill
    ''' 160 to 219, giving 总数 = 220; counted from 1700 that ends at 1919, below 3000.
    ''' </summary>
    Public Enum Config_MoudleName
        模块1名称1 = 0
        模块1名称2
        模块1名称3
        模块1名称4
        模块1名称5
        模块1名称6
        模块1名称7
        模块1名称8
        模块1名称9
        模块1名称10
        模块1名称11
        模块1名称12
        模块1名称13
        模块1名称14
        模块1名称15
        模块1名称16
        模块1名称17
        模块1名称18
        模块1名称19
        模块1名称20
        模块2名称1
        模块2名称2
        模块2名称3
        模块2名称4
        模块2名称5
        模块2名称6
        模块2名称7
        模块2名称8
        模块2名称9
        模块2名称10
        模块2名称11
        模块2名称12
        模块2名称13
        模块2名称14
        模块2名称15
        模块2名称16
        模块2名称17
        模块2名称18
        模块2名称19
        模块2名称20
        模块3名称1
        模块3名称2
        模块3名称3
        模块3名称4
        模块3名称5
        模块3名称6
        模块3名称7
        模块3名称8
        模块3名称9
        模块3名称10
        模块3名称11
        模块3名称12
        模块3名称13
        模块3名称14
        模块3名称15
        模块3名称16
        模块3名称17
        模块3名称18
        模块3名称19
        模块3名称20
        模块4名称1
        模块4名称2
        模块4名称3
        模块4名称4
        模块4名称5
        模块4名称6
        模块4名称7
        模块4名称8
        模块4名称9
        模块4名称10
        模块4名称11
        模块4名称12
        模块4名称13
        模块4名称14
        模块4名称15
        模块4名称16
        模块4名称17
        模块4名称18
        模块4名称19
        模块4名称20
        模块5名称1
        模块5名称2
        模块5名称3
        模块5名称4
        模块5名称5
        模块5名称6
        模块5名称7
        模块5名称8
        模块5名称9
        模块5名称10
        模块5名称11
        模块5名称12
        模块5名称13
        模块5名称14
        模块5名称15
        模块5名称16
        模块5名称17
        模块5名称18
        模块5名称19
        模块5名称20
        模块6名称1
        模块6名称2
        模块6名称3
        模块6名称4
        模块6名称5
        模块6名称6
        模块6名称7
        模块6名称8
        模块6名称9
        模块6名称10
        模块6名称11
        模块6名称12
        模块6名称13
        模块6名称14
        模块6名称15
        模块6名称16
        模块6名称17
        模块6名称18
        模块6名称19
        模块6名称20
        模块7名称1
        模块7名称2
        模块7名称3
        模块7名称4
        模块7名称5
        模块7名称6
        模块7名称7
        模块7名称8
        模块7名称9
        模块7名称10
        模块7名称11
        模块7名称12
        模块7名称13
        模块7名称14
        模块7名称15
        模块7名称16
        模块7名称17
        模块7名称18
        模块7名称19
        模块7名称20
        模块8名称1
        模块8名称2
        模块8名称3
        模块8名称4
        模块8名称5
        模块8名称6
        模块8名称7
        模块8名称8
        模块8名称9
        模块8名称10
        模块8名称11
        模块8名称12
        模块8名称13
        模块8名称14
        模块8名称15
        模块8名称16
        模块8名称17
        模块8名称18
        模块8名称19
        模块8名称20
        调试人员名称名称1
        调试人员名称名称2
        调试人员名称名称3
        调试人员名称名称4
        调试人员名称名称5
        调试人员名称名称6
        调试人员名称名称7
        调试人员名称名称8
        调试人员名称名称9
        调试人员名称名称10
        调试人员名称名称11
        调试人员名称名称12
        调试人员名称名称13
        调试人员名称名称14
        调试人员名称名称15
        调试人员名称名称16
        调试人员名称名称17
        调试人员名称名称18
        调试人员名称名称19
        调试人员名称名称20
        联系电话1
        联系电话2
        联系电话3
        联系电话4
        联系电话5
        联系电话6
        联系电话7
        联系电话8
        联系电话9
        联系电话10
        联系电话11
        联系电话12
        联系电话13
        联系电话14
        联系电话15
        联系电话16
        联系电话17
        联系电话18
        联系电话19
        联系电话20
        安装时间1
        安装时间2
        安装时间3
        安装时间4
        安装时间5
        安装时间6
        安装时间7
        安装时间8
        安装时间9
        安装时间10
        安装时间11
        安装时间12
        安装时间13
        安装时间14
        安装时间15
        安装时间16
        安装时间17
        安装时间18
        安装时间19
        安装时间20
        总数
    End Enum
    ''' <summary>
    ''' Values run 0 to 17 with no 总数 member; 保留1 and 保留2 hold 10 and 11, which keeps 遥控输出口1输出 at
    ''' 12.
    ''' </summary>
    Public Enum Fun_05
        遥控1路合闸 = 0
        遥控分闸
        遥控2路合闸
        遥控分闸_同地址0001H
        自动_手动
        S1主用状态设置
        S2主用状态设置
        报警复位
        遥控发电机组开机
        遥控发电机组停机
        保留1
        保留2
        遥控输出口1输出
        遥控输出口2输出
        遥控输出口3输出
        遥控输出口4输出
        遥控输出口5输出
        遥控输出口6输出
    End Enum
    ''' <summary>
    ''' 电源指示灯 takes the implicit 0; this enum and JianKong1 to JianKong6 each hold values 0 to 15
    ''' with 总数 = 16, so each value fits one bit position of a 16-bit word, e.g. JianKong2.输入口1停机报警
    ''' is 12, mask 4096.
    ''' </summary>
    Public Enum JianKong0
        电源指示灯
        以太网通信状
        GPS状态
        LINK状态

        保留0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        保留11


        总数
    End Enum
    Public Enum JianKong1
        公共报警 = 0
        公共停机报警
        公共警告报警
        保留0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        保留11
        保留12
        总数
    End Enum
    Public Enum JianKong2
        发电过频报警停机 = 0
        发电欠频停机
        发电过压停机
        发电欠压停机
        发电过流停机
        过功率报警停机
        传感器1开路报警停机
        传感器1高报警停机
        传感器1低报警停机
        传感器2开路报警停机
        传感器2高报警停机
        传感器2低报警停机
        输入口1停机报警
        输入口2停机报警
        温度高输入停机报警
        油压低输入停机报警

        总数
    End Enum
    Public Enum JianKong3
        保留0 = 0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        保留11
        保留12
        保留13
        保留14
        保留15

        总数
    End Enum
    ''' <summary>
    ''' 保留1 sits at 9 between the 传感器1 and 传感器2 entries, so 传感器2开路警告 is 10 here while 传感器2开路报警停机 in
    ''' JianKong2 is 9.
    ''' </summary>
    Public Enum JianKong4
        发电过频警告 = 0
        发电欠频警告
        发电过压警告
        发电欠压警告
        发电过流
        过功率警告
        传感器1开路警告
        传感器1高警告
        传感器1低警告
        保留1
        传感器2开路警告
        传感器2高警告
        传感器2低警告
        输入口1警告
        输入口2警告
        保留2

        总数
    End Enum
    Public Enum JianKong5
        保留0 = 0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        保留9
        保留10
        保留11
        保留12
        保留13
        保留14
        保留15

        总数
    End Enum
    ''' <summary>
    ''' 输出口1状态 is 0 and seven 保留 entries fill 1 to 7, so 输入口1状态 and 输入口2状态 land on 8 and 9, the
    ''' lowest bits of the upper byte.
    ''' </summary>
    Public Enum JianKong6
        输出口1状态 = 0
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        输入口1状态
        输入口2状态
        保留10
        保留11
        保留12
        保留13
        保留14
        保留15

        总数
    End Enum
    ''' <summary>
    ''' Twenty-three positions, 0 to 22, so 总数 = 23, the element count of ModuleData(22); 模块ID低 and
    ''' 模块ID高 are 17 and 18.
    ''' </summary>
    Public Enum ModuleInfo
        BootLoader版本
        BootLoader修订版本
        BootLoader发布年
        BootLoader发布月
        BootLoader发布日

        软件版本
        软件修订版本
        软件发布年
        软件发布月
        软件发布日

        硬件版本
        硬件修订版本
        硬件发布年
        硬件发布月
        硬件发布日

        产品名称
        产品型号

        模块ID低
        模块ID高
        保留1
        保留2
        保留3

        保留4
        总数
    End Enum

    ''' <summary>
    ''' Ten 模块名称 entries take 0 to 9 and five 版本号 entries take 10 to 14, so 总数 = 15.
    ''' </summary>
    Public Enum ModuleInfo_Fun04
        模块名称1
        模块名称2
        模块名称3
        模块名称4
        模块名称5
        模块名称6
        模块名称7
        模块名称8
        模块名称9
        模块名称10

        版本号1
        版本号2
        版本号3
        版本号4
        版本号5
        总数
    End Enum

    ''' <summary>
    ''' Bases step by 100 from 1000 to 1700, and every group enum from Config_IP to Config_Output
    ''' has 总数 under 100 (largest Config_Cloud at 75), so base plus any member value stays below the
    ''' next base.
    ''' </summary>
    Public Const Addr_Config_IP As UInt32 = 1000
    Public Const Addr_Config_GateWay As UInt32 = 1100
    Public Const Addr_Config_GPS As UInt32 = 1200
    Public Const Addr_Config_GSM As UInt32 = 1300
    Public Const Addr_Config_Cloud As UInt32 = 1400
    Public Const Addr_Config_Input As UInt32 = 1500
    Public Const Addr_Config_Output As UInt32 = 1600
    Public Const Addr_Config_MoudleName As UInt32 = 1700

    ''' <summary>
    ''' Config_MoudleConfig's 80 entries counted from 3000 reach 3079, well short of Addr_CompanyJZ
    ''' = 9000.
    ''' </summary>
    Public Const Addr_Config_MoudleConfig As UInt32 = 3000
    Public Const Addr_Fun_05 As UInt32 = 15000
    Public Const Addr_CompanyJZ As UInt32 = 9000
    ''' <summary>
    ''' ModuleInfo's 23 entries counted from 9900 reach 9922.
    ''' </summary>
    Public Const Addr_ModuleInfo As UInt32 = 9900
    Public Const Addr_ModuleInfo_Fun04 As UInt32 = 0

    ''' <summary>
    ''' UA and IA take the implicit 0 and 1; eight members give 总数 = 8, the element count of
    ''' JZCSData(7).
    ''' </summary>
    Public Enum CompanyJZ
        UA
        IA
        功率因数LN
        电池电压
        传感器1出厂系数
        传感器2出厂系数
        传感器1_4_20mA系数
        传感器2_4_20mA系数
        总数
    End Enum

End Module
