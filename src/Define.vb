''' <summary>
''' Holds the program's shared state as Public module-level fields: the serial port object with its
''' error and hold flags, the Cmd request record and ReadWriteFlag describing pending work,
''' fixed-size data buffers, password and authorisation fields, and the curve-definition records.
''' Being module-scoped, each field exists as a single copy that any form or routine reads and
''' writes directly. The one method, Fr_Click, moves focus to FrmMain.TreeView1 whenever the form
''' held in fr is clicked.
''' </summary>
Module Define
    Public Structure _Config_string
        Dim 控制器描述1 As String
        Dim 控制器描述2 As String
    End Structure
    Public Structure _CurveDefine
        Dim Sensor_ID As Byte
        Dim Curve_Type As _Curve_Type
        Dim Curve_User As Boolean
        Dim Curve_DefineName As _Curve_DefineName
        Dim Curve_Index As Byte
        Dim Curve_Name As String
        Dim Curve_Caption As String
    End Structure
    Public Enum _Curve_Type
        温度 = 0
        油压 = 1
        液位 = 2
    End Enum
    Public Enum _Curve_DefineName
        自定义电阻曲线 = 0
        自定义4_20mA = 1
        自定义0_5V = 2
    End Enum
    ''' <summary>
    ''' Three names in positions 0 to 2, the same range as the three Enum_ContrType values, so an
    ''' enum value converted to an integer can index this array.
    ''' </summary>
    Public ContrNames() As String = {"CMM368", "CMM366-ET", "CMM363-2G"}
    Public Sub Fr_Click(sender As Object, e As EventArgs) Handles fr.Click
        FrmMain.TreeView1.Focus()
    End Sub
    Public Enum Enum_ContrType
        CMM368 = 0
        CMM366_ET = 1
        SG366_2G = 2
    End Enum
    ''' <summary>
    ''' Declared WithEvents so that Fr_Click's Handles fr.Click clause subscribes to this form
    ''' instance's Click event.
    ''' </summary>
    Public WithEvents fr As New Form
    Public RunTimeH As UInt16
    Public RunTimeM As UInt16

    Public ComTimer As Timers.Timer
    Public Enum _ReadWriteFlag
        ''' <summary>
        ''' 没有执行任何动作
        ''' </summary>
        ''' <remarks></remarks>
        无动作 = 0
        ''' <summary>
        ''' 读取数据
        ''' </summary>
        ''' <remarks></remarks>
        读配置 = 1
        ''' <summary>
        ''' 写入数据
        ''' </summary>
        ''' <remarks></remarks>
        写配置 = 2
        ''' <summary>
        ''' 更换型号
        ''' </summary>
        ''' <remarks></remarks>
        更换型号 = 3

    End Enum

    Public Structure Cmd
        Dim RConfig As Boolean
        Dim WConfig As Boolean
        Dim RemoteControl As Byte
        Dim RData As Byte
        Dim RModeConfig As Boolean
        Dim RLCDDisPlay As Boolean

        Dim ClrEventLog As Boolean
        Dim ReadEventLog As Boolean
        Dim ReadJZData As Boolean
        Dim WriteJZData As UInt32
        Dim RMonitorConfig As Boolean
        Dim ReadModuleInfo As Boolean
        Dim WriteClearFlash As Boolean
        Dim WriteChars As Boolean
        Dim WriteLangString As Boolean
        Dim ReadUcode As Boolean
    End Structure

    Public Enum Language
        简体中文
        英文
        其它
    End Enum
    Public CurveDefine As _CurveDefine
    Public DisCurve As Curve
    Public Structure Curve
        Dim Points() As System.Drawing.Point
    End Structure
    Public ModAddr As Byte
    Public ModName As String
    Public MonitorModName As String
    Public LanguageSoft As Language
    Public ComPort As String

    Public OperatePW(1, 1) As String           'OperatePW(0,0)'用户密码 OperatePW(0,1) 用户查询到的密码   OperatePW(1,0)'高级密码  OperatePW(1,1)  高级查询到的密码 
    Public OperatePower As Byte                '用户操作授权
    Public _BaudRate As Integer
    Public ContrConfig As Controller
    ''' <summary>
    ''' Upper bound 73 gives 74 elements, indexes 0 to 73; BitData below has the same size.
    ''' </summary>
    Public RealTimeData(73) As UInt16
    Public BitData(73) As UInt16
    Public GetName() As String

    Public Tmr_Rxd_Flag As Boolean
    Public Com_Hold As Boolean
    ''' <summary>
    ''' Both error flags start True, so until some code clears them the link reads as failed rather
    ''' than healthy.
    ''' </summary>
    Public Com_Err As Boolean = True
    Public ComData_Err As Boolean = True
    Public COM As New IO.Ports.SerialPort
    Public CRCL As Byte
    Public CRCH As Byte
    Public USB_Com As Boolean
    Public YzCode As Byte
    Public InData() As UInt16
    Public ReadWriteFlag As _ReadWriteFlag = _ReadWriteFlag.无动作
    Public ComCmd As Cmd
    Public FrmVisibleFlag As Boolean = False
    Public WorkNum As Byte
    Public CancelFlag As Boolean = False

    ''' <summary>
    ''' Eight slots, indexes 0 to 7, matching the eight CompanyJZ members counted by CompanyJZ.总数.
    ''' </summary>
    Public JZCSData(7) As UInt16
    Public JZSJData() As UInt16
    Public JZDataBuf() As Int64
    Public JZCSFlag As Boolean = False
    ''' <summary>
    ''' Upper bound 22 gives 23 slots, one per ModuleInfo member before ModuleInfo.总数, which equals
    ''' 23.
    ''' </summary>
    Public ModuleData(22) As UInt16
    Public FirstConnect As Boolean
    Public RemoteContorlFlag As Byte = 1
    Public Config_string As _Config_string
    ''' <summary>
    ''' Created unsignalled, so the first WaitOne blocks until some code calls Set; being
    ''' auto-reset, it returns to unsignalled after releasing one waiter.
    ''' </summary>
    Public mEvent As System.Threading.AutoResetEvent = New System.Threading.AutoResetEvent(False)
    Public ReadSenserConfig As Boolean = False


End Module
