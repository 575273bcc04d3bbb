''' <summary>
''' The SG363_2G controller, built on Controller. Construction takes its name from the third entry
''' of Define.ContrNames and builds the list of configuration blocks. LoadTree fills the navigation
''' tree, giving captions in simplified Chinese or English, while the node keys are always the
''' Chinese strings. TreeViewEvents switches on the clicked node's key. It replaces the form held in
''' the shared Define.fr with the matching editor form and shows that form maximized inside FrmMain.
''' Because the keys never change with language, the keys used in LoadTree must match the Case
''' labels in TreeViewEvents exactly.
''' </summary>
Public Class SG363_2G
  Inherits Controller


  '----------------构造函数-------------------
  Public Sub New()
    Me.Name = Define.ContrNames(2)
    ' ModuleName is set from Name, so both hold the same Define.ContrNames(2) value.
    Me.ModuleName = Me.Name
    CreateConfigs()
    Common.SetMenuSelect(Me.Name)
  End Sub
  '----------------创建配置列表---------------
  Public Overrides Sub CreateConfigs()
    ' Clearing first means repeated calls rebuild the list instead of appending duplicate blocks.
    BigConfigList.Clear()
    '-----------------gateway
    BigConfigList.Add(New BigConfig(Initvalue_SG363_2G.InitValue_GateWay, 1000UI, 68, "GateWay"))
    BigConfigList.Add(New BigConfig(Initvalue_SG363_2G.InitValue_GPS, 1100UI, 15, "GPS"))
    BigConfigList.Add(New BigConfig(Initvalue_SG363_2G.InitValue_GSM, 1200UI, 53, "GSM"))
    BigConfigList.Add(New BigConfig(Initvalue_SG363_2G.InitValue_Output, 1300UI, 2, "Output"))
    BigConfigList.Add(New BigConfig(Initvalue_SG363_2G.InitValue_MoudleConfig, 1400UI, 10, "MoudleConfig"))
    '-----------------gen
    BigConfigList.Add(New BigConfig(Initvalue_SG363_2G.InitValue_Gen, 2000UI, 51, "Gen"))
    '-----------------load
    BigConfigList.Add(New BigConfig(Initvalue_SG363_2G.InitValue_Load, 2100UI, 14, "Load"))
    BigConfigList.Add(New BigConfig(Initvalue_SG363_2G.InitValue_Sensor, 2200UI, 74, "Sensor"))
  End Sub

  Public Overrides Sub LoadTree(ByRef TV As TreeView)
    ' The base tree is built first. The Clear calls below then remove every root node it added, so
    ' only the nodes built here remain.
    MyBase.LoadTree(TV)
    ' Only simplified Chinese gets Chinese captions, and every other language setting falls
    ' through to the English branch. Both branches use identical keys.
    If Define.LanguageSoft = Define.Language.简体中文 Then
      TV.Nodes.Clear()
      ' BeginUpdate and EndUpdate suspend redrawing while nodes are added. Every BeginUpdate needs
      ' its EndUpdate, or the tree stays frozen.
      TV.BeginUpdate()
      TV.Nodes.Add("模块配置", "模块配置")

      With TV.Nodes("模块配置").Nodes
        .Add("模块设置", "模块设置")
        .Add("网关设置", "网关设置")
        .Add("GPS", "GPS")
        .Add("GSM", "GSM")
        .Add("输出口", "输出口")
        .Add("发电机", "发电机")
        .Add("负载", "负载")
        .Add("传感器", "传感器")
      End With

      ' Child nodes are found by key, so the parent node must already exist. Otherwise the lookup
      ' returns Nothing and the With block fails.
      With TV.Nodes("模块配置").Nodes("发电机").Nodes
        .Add("发电机选项", "选项")
        .Add("发电机电压", "电压")
        .Add("发电机频率", "频率")
        .Add("电池电压", "电池电压")
      End With

      With TV.Nodes("模块配置").Nodes("传感器").Nodes
        .Add("可编程传感器1", "可编程传感器1")
        .Add("可编程传感器2", "可编程传感器2")
      End With

      TV.Nodes.Add("模块监控", "模块监控")
      TV.EndUpdate()


    Else
      TV.Nodes.Clear()
      TV.BeginUpdate()
      TV.Nodes.Add("模块配置", "Module")

      With TV.Nodes("模块配置").Nodes
        .Add("模块设置", "Module Settings")
        .Add("网关设置", "Gateway")
        .Add("GPS", "GPS")
        .Add("GSM", "GSM")
        .Add("输出口", "Output")
        .Add("发电机", "Gen")
        .Add("负载", "Load")
        .Add("传感器", "Sensor")
      End With

      With TV.Nodes("模块配置").Nodes("发电机").Nodes
        .Add("发电机选项", "Options")
        .Add("发电机电压", "Voltage")
        .Add("发电机频率", "Frequency")
        .Add("电池电压", "Plant Battery")
      End With

      With TV.Nodes("模块配置").Nodes("传感器").Nodes
        .Add("可编程传感器1", "Flexible Sensor 1")
        .Add("可编程传感器2", "Flexible Sensor 2")
      End With

      TV.Nodes.Add("模块监控", "Module Monitoring")
      TV.EndUpdate()
    End If
  End Sub


  Public Overrides Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
    Dim SubName As String
    ' The previously shown form is closed before a new one is chosen, so only one editor form is
    ' open at a time.
    If Define.fr IsNot Nothing Then
      Define.fr.Close()
    End If
    ' The Select matches the node key (Name), not the language-dependent Text. For example, the
    ' English "Gen" node still has the key 发电机.
    SubName = e.Node.Name
    Select Case (SubName)
      ' Each parent node opens the same form as its first child. For example, 发电机 and 发电机选项 both
      ' open Frm_GenOptions_SG363_2G.
      Case "模块配置", "模块设置"
        Define.fr = My.Forms.Frm_Module_SG363_2G
      Case "网关设置"
        Define.fr = My.Forms.Frm_GateWay_SG363_2G
      Case "GPS"
        Define.fr = My.Forms.Frm_GPS_SG363_2G
      Case "GSM"
        Define.fr = My.Forms.Frm_GSM_SG363_2G
      Case "输出口"
        Define.fr = My.Forms.Frm_Output_SG363_2G
      Case "发电机", "发电机选项"
        Define.fr = My.Forms.Frm_GenOptions_SG363_2G
      Case "负载"
        Define.fr = My.Forms.Frm_Load_SG636_2G
      Case "传感器", "可编程传感器1"
        Define.fr = My.Forms.Frm_Sensor1_SG636_2G
      Case "可编程传感器2"
        Define.fr = My.Forms.Frm_Sensor2_SG636_2G
      Case "发电机电压"
        Define.fr = My.Forms.Frm_Gen_Voltage
      Case "发电机频率"
        Define.fr = My.Forms.Frm_Gen_Frequency
      Case "电池电压"
        Define.fr = My.Forms.Frm_Gen_Battery
      Case "模块监控"
        Define.fr = My.Forms.Frm_Monitor_SG363_2G
      Case "数据校准"
        Define.fr = My.Forms.Frm_Calibrate_VoltCurrent
    End Select
    ' The window title and the main label take the node's visible caption, so they follow the
    ' tree's language.
    Define.fr.Text = e.Node.Text
    My.Forms.FrmMain.Label1.Text = "      " + Define.fr.Text
    Define.fr.AutoScroll = True
    Define.fr.AutoSize = False
    Define.fr.AutoSizeMode = AutoSizeMode.GrowAndShrink
    ' MdiParent is set before Show so the form opens inside FrmMain. Together with Maximized and
    ' no control box, it fills the client area and cannot be closed or resized on its own.
    Define.fr.MdiParent = My.Forms.FrmMain
    Define.fr.ControlBox = False
    Define.fr.WindowState = FormWindowState.Maximized
    Define.fr.BackColor = Color.White
    Define.fr.Show()
  End Sub

End Class
