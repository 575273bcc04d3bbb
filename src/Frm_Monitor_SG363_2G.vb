''' <summary>
''' Module monitoring page. While it is open, ComTimer reads the live block about once a second and
''' the page shows it; ModuleData (register 9900 on) is read once when it opens. The live block is
''' 74 registers read with function 4 from address 5000 into RealTimeData(0 to 73):
'''   0 generator voltage (V)          1 generator frequency (0.01 Hz)
'''   2 generator current (Calc_Current, bit 15 selects tenths)
'''   3 generator power (kW)           4 battery voltage (0.01 V)
'''   5 flexible sensor 1, 6 flexible sensor 2 (°C, kPa or % by the sensor's configured type)
'''   7 run time hours                 8 run time minutes
'''   9 GSM signal level (0-3)
'''   10 to 16 status words laid out as JianKong0 to JianKong6
'''   17 to 73 reserved
''' </summary>
Public Class Frm_Monitor_SG363_2G
    Private Const Addr_RealTimeData As UInt16 = 5000
    Private Stopped As Boolean

    Private Sub Frm_Monitor_SG363_2G_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        If ReadWriteData(ModAddr, 4, Addr_ModuleInfo, ModuleInfo.总数) Then ShowModuleInfo()
        ComTimer = New Timers.Timer(1000)
        ComTimer.AutoReset = False
        AddHandler ComTimer.Elapsed, AddressOf ComTimer_Elapsed
        ComTimer.Start()
    End Sub

    Private Sub Frm_Monitor_SG363_2G_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Stopped = True
        ComTimer.Stop()
        RemoveHandler ComTimer.Elapsed, AddressOf ComTimer_Elapsed
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread: reads the live block unless another exchange holds the link,
    ''' and hands the result to the UI thread. Without a link the read fails at once and the page
    ''' shows no values.
    ''' </summary>
    Private Sub ComTimer_Elapsed(ByVal sender As Object, ByVal e As Timers.ElapsedEventArgs)
        If Not Com_Hold Then
            Dim Read As Boolean = ReadWriteData(ModAddr, 4, Addr_RealTimeData, RealTimeData.Length)
            If Read Then Array.Copy(InData, RealTimeData, RealTimeData.Length)
            If Stopped Then Exit Sub
            Try
                BeginInvoke(New Action(Of Boolean)(AddressOf ShowData), Read)
            Catch ex As InvalidOperationException
                ' The page closed meanwhile.
                Exit Sub
            End Try
        End If
        If Not Stopped Then ComTimer.Start()
    End Sub

    Private Sub ShowData(ByVal Read As Boolean)
        ListBox1.Items.Clear()
        If Not Read Then
            For Each Value As Label In {lblVolt, lblFreq, lblCurrent, lblPower, lblBattery, lblSensor1, lblSensor2, lblRunTime}
                Value.Text = ""
            Next
            picGSM.Image = Nothing
            Exit Sub
        End If
        lblVolt.Text = GetMonitorValue(RealTimeData(0)) & " V"
        lblFreq.Text = Calc_Point(RealTimeData(1)) & " Hz"
        lblCurrent.Text = Calc_Current(RealTimeData(2)) & " A"
        lblPower.Text = GetMonitorValue(RealTimeData(3)) & " kW"
        lblBattery.Text = Calc_Point(RealTimeData(4)) & " V"
        lblSensor1.Text = SensorValue(ContrConfig.BigConfigList(7).ConfigList(0).IndataValue, RealTimeData(5))
        lblSensor2.Text = SensorValue(ContrConfig.BigConfigList(7).ConfigList(37).IndataValue, RealTimeData(6))
        RunTimeH = RealTimeData(7)
        RunTimeM = RealTimeData(8)
        lblRunTime.Text = DisplayTime_min(RunTimeH * 60 + RunTimeM)
        picGSM.Image = Choose(Math.Min(RealTimeData(9), 3) + 1, My.Resources.GSM0, My.Resources.GSM1, My.Resources.GSM2, My.Resources.GSM3)
        SetLed(RealTimeData(10), JianKong0.电源指示灯, picLed1, True)
        SetLed(RealTimeData(10), JianKong0.以太网通信状, picLed2, True)
        SetLed(RealTimeData(10), JianKong0.GPS状态, picLed3, True)
        SetLed(RealTimeData(10), JianKong0.LINK状态, picLed4, True)
        SetInput(RealTimeData(16), JianKong6.输出口1状态, picOutput1)
        SetInput(RealTimeData(16), JianKong6.输入口1状态, picInput1)
        SetInput(RealTimeData(16), JianKong6.输入口2状态, picInput2)
        ' The alarm names are taken by bit position.
        For Bit As Integer = 0 To 15
            If BitState(RealTimeData(12), Bit) Then ListBox1.Items.Add(Trim(Info(info_Text.停机报警)) & ": " & GetDisplayStr(Shutdown1_C, Shutdown1_E, Bit))
        Next
        For Bit As Integer = 0 To 15
            If BitState(RealTimeData(14), Bit) Then ListBox1.Items.Add(Trim(Info(info_Text.警告报警)) & ": " & GetDisplayStr(Warn1_C, Warn1_E, Bit))
        Next
    End Sub

    ''' <summary>
    ''' A sensor's reading by its configured type (Para_SG363_2G.SensorType_*).
    ''' </summary>
    Private Function SensorValue(ByVal SensorType As UInt16, ByVal Value As UInt16) As String
        Select Case SensorType
            Case 1
                Return GetTempValue(Value)
            Case 2
                Return GetPressValue(Value)
            Case 3
                Return GetLevelValue(Value)
            Case Else
                Return "--"
        End Select
    End Function

    Private Sub ShowModuleInfo()
        Array.Copy(InData, ModuleData, ModuleData.Length)
        lblSoftVer.Text = "V" & ModuleData(ModuleInfo.软件版本) & "." & ModuleData(ModuleInfo.软件修订版本) & "  " & ModuleData(ModuleInfo.软件发布年) & "-" & ModuleData(ModuleInfo.软件发布月) & "-" & ModuleData(ModuleInfo.软件发布日)
        lblHardVer.Text = "V" & ModuleData(ModuleInfo.硬件版本) & "." & ModuleData(ModuleInfo.硬件修订版本) & "  " & ModuleData(ModuleInfo.硬件发布年) & "-" & ModuleData(ModuleInfo.硬件发布月) & "-" & ModuleData(ModuleInfo.硬件发布日)
        lblModuleID.Text = CU16toInt32(ModuleData(ModuleInfo.模块ID高), ModuleData(ModuleInfo.模块ID低))
    End Sub

    Private Sub Linguister()
        If LanguageSoft = Language.简体中文 Then
            GroupBox1.Text = "发电机"
            Label1.Text = "电压"
            Label2.Text = "频率"
            Label3.Text = "电流"
            Label4.Text = "功率"
            GroupBox2.Text = "传感器"
            Label5.Text = "电池电压"
            Label6.Text = "传感器1"
            Label7.Text = "传感器2"
            Label8.Text = "运行时间"
            GroupBox3.Text = "状态"
            Label9.Text = "电源"
            Label10.Text = "以太网通信"
            Label13.Text = "输出口1"
            Label14.Text = "输入口1"
            Label15.Text = "输入口2"
            Label16.Text = "GSM信号"
            GroupBox4.Text = "报警"
            GroupBox5.Text = "模块信息"
            Label17.Text = "软件版本"
            Label18.Text = "硬件版本"
            Label19.Text = "模块ID"
        Else
            GroupBox1.Text = "Generator"
            Label1.Text = "Voltage"
            Label2.Text = "Frequency"
            Label3.Text = "Current"
            Label4.Text = "Power"
            GroupBox2.Text = "Sensors"
            Label5.Text = "Battery Voltage"
            Label6.Text = "Sensor 1"
            Label7.Text = "Sensor 2"
            Label8.Text = "Run Time"
            GroupBox3.Text = "Status"
            Label9.Text = "Power"
            Label10.Text = "Ethernet"
            Label13.Text = "Output 1"
            Label14.Text = "Input 1"
            Label15.Text = "Input 2"
            Label16.Text = "GSM Signal"
            GroupBox4.Text = "Alarms"
            GroupBox5.Text = "Module Information"
            Label17.Text = "Software Version"
            Label18.Text = "Hardware Version"
            Label19.Text = "Module ID"
        End If
    End Sub
End Class
