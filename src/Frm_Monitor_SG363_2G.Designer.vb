<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Monitor_SG363_2G
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblVolt = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblFreq = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblCurrent = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblPower = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblBattery = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblSensor1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblSensor2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblRunTime = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.picLed1 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.picLed2 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.picLed3 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.picLed4 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.picOutput1 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.picInput1 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.picInput2 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.picGSM = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblSoftVer = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblHardVer = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblModuleID = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.picLed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLed4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOutput1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picInput2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGSM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Size = New System.Drawing.Size(740, 560)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 8)
        Me.GroupBox1.Size = New System.Drawing.Size(360, 150)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Text = "发电机"
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Name = "GroupBox1"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.lblVolt)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.lblFreq)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.lblCurrent)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.lblPower)
        Me.Panel2.Location = New System.Drawing.Point(3, 22)
        Me.Panel2.Size = New System.Drawing.Size(354, 125)
        Me.Panel2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Name = "Panel2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Text = "电压"
        Me.Label1.Name = "Label1"
        '
        'lblVolt
        '
        Me.lblVolt.AutoSize = True
        Me.lblVolt.ForeColor = System.Drawing.Color.Blue
        Me.lblVolt.Location = New System.Drawing.Point(120, 10)
        Me.lblVolt.Name = "lblVolt"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 38)
        Me.Label2.Text = "频率"
        Me.Label2.Name = "Label2"
        '
        'lblFreq
        '
        Me.lblFreq.AutoSize = True
        Me.lblFreq.ForeColor = System.Drawing.Color.Blue
        Me.lblFreq.Location = New System.Drawing.Point(120, 38)
        Me.lblFreq.Name = "lblFreq"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 66)
        Me.Label3.Text = "电流"
        Me.Label3.Name = "Label3"
        '
        'lblCurrent
        '
        Me.lblCurrent.AutoSize = True
        Me.lblCurrent.ForeColor = System.Drawing.Color.Blue
        Me.lblCurrent.Location = New System.Drawing.Point(120, 66)
        Me.lblCurrent.Name = "lblCurrent"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 94)
        Me.Label4.Text = "功率"
        Me.Label4.Name = "Label4"
        '
        'lblPower
        '
        Me.lblPower.AutoSize = True
        Me.lblPower.ForeColor = System.Drawing.Color.Blue
        Me.lblPower.Location = New System.Drawing.Point(120, 94)
        Me.lblPower.Name = "lblPower"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Location = New System.Drawing.Point(370, 8)
        Me.GroupBox2.Size = New System.Drawing.Size(360, 150)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Text = "传感器"
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Name = "GroupBox2"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.lblBattery)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.lblSensor1)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.lblSensor2)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.lblRunTime)
        Me.Panel3.Location = New System.Drawing.Point(3, 22)
        Me.Panel3.Size = New System.Drawing.Size(354, 125)
        Me.Panel3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Name = "Panel3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 10)
        Me.Label5.Text = "电池电压"
        Me.Label5.Name = "Label5"
        '
        'lblBattery
        '
        Me.lblBattery.AutoSize = True
        Me.lblBattery.ForeColor = System.Drawing.Color.Blue
        Me.lblBattery.Location = New System.Drawing.Point(120, 10)
        Me.lblBattery.Name = "lblBattery"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 38)
        Me.Label6.Text = "传感器1"
        Me.Label6.Name = "Label6"
        '
        'lblSensor1
        '
        Me.lblSensor1.AutoSize = True
        Me.lblSensor1.ForeColor = System.Drawing.Color.Blue
        Me.lblSensor1.Location = New System.Drawing.Point(120, 38)
        Me.lblSensor1.Name = "lblSensor1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 66)
        Me.Label7.Text = "传感器2"
        Me.Label7.Name = "Label7"
        '
        'lblSensor2
        '
        Me.lblSensor2.AutoSize = True
        Me.lblSensor2.ForeColor = System.Drawing.Color.Blue
        Me.lblSensor2.Location = New System.Drawing.Point(120, 66)
        Me.lblSensor2.Name = "lblSensor2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 94)
        Me.Label8.Text = "运行时间"
        Me.Label8.Name = "Label8"
        '
        'lblRunTime
        '
        Me.lblRunTime.AutoSize = True
        Me.lblRunTime.ForeColor = System.Drawing.Color.Blue
        Me.lblRunTime.Location = New System.Drawing.Point(120, 94)
        Me.lblRunTime.Name = "lblRunTime"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel4)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 165)
        Me.GroupBox3.Size = New System.Drawing.Size(360, 200)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Text = "状态"
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Name = "GroupBox3"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.picLed1)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.picLed2)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.picLed3)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.picLed4)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.picOutput1)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.picInput1)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.picInput2)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.picGSM)
        Me.Panel4.Location = New System.Drawing.Point(3, 22)
        Me.Panel4.Size = New System.Drawing.Size(354, 175)
        Me.Panel4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Name = "Panel4"
        '
        'picLed1
        '
        Me.picLed1.Location = New System.Drawing.Point(12, 10)
        Me.picLed1.Size = New System.Drawing.Size(16, 16)
        Me.picLed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLed1.Name = "picLed1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(36, 10)
        Me.Label9.Text = "电源"
        Me.Label9.Name = "Label9"
        '
        'picLed2
        '
        Me.picLed2.Location = New System.Drawing.Point(12, 36)
        Me.picLed2.Size = New System.Drawing.Size(16, 16)
        Me.picLed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLed2.Name = "picLed2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(36, 36)
        Me.Label10.Text = "以太网通信"
        Me.Label10.Name = "Label10"
        '
        'picLed3
        '
        Me.picLed3.Location = New System.Drawing.Point(12, 62)
        Me.picLed3.Size = New System.Drawing.Size(16, 16)
        Me.picLed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLed3.Name = "picLed3"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(36, 62)
        Me.Label11.Text = "GPS"
        Me.Label11.Name = "Label11"
        '
        'picLed4
        '
        Me.picLed4.Location = New System.Drawing.Point(12, 88)
        Me.picLed4.Size = New System.Drawing.Size(16, 16)
        Me.picLed4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLed4.Name = "picLed4"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(36, 88)
        Me.Label12.Text = "LINK"
        Me.Label12.Name = "Label12"
        '
        'picOutput1
        '
        Me.picOutput1.Location = New System.Drawing.Point(180, 10)
        Me.picOutput1.Size = New System.Drawing.Size(16, 16)
        Me.picOutput1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOutput1.Name = "picOutput1"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(204, 10)
        Me.Label13.Text = "输出口1"
        Me.Label13.Name = "Label13"
        '
        'picInput1
        '
        Me.picInput1.Location = New System.Drawing.Point(180, 36)
        Me.picInput1.Size = New System.Drawing.Size(16, 16)
        Me.picInput1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picInput1.Name = "picInput1"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(204, 36)
        Me.Label14.Text = "输入口1"
        Me.Label14.Name = "Label14"
        '
        'picInput2
        '
        Me.picInput2.Location = New System.Drawing.Point(180, 62)
        Me.picInput2.Size = New System.Drawing.Size(16, 16)
        Me.picInput2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picInput2.Name = "picInput2"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(204, 62)
        Me.Label15.Text = "输入口2"
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 124)
        Me.Label16.Text = "GSM信号"
        Me.Label16.Name = "Label16"
        '
        'picGSM
        '
        Me.picGSM.Location = New System.Drawing.Point(120, 118)
        Me.picGSM.Size = New System.Drawing.Size(32, 24)
        Me.picGSM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picGSM.Name = "picGSM"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ListBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(370, 165)
        Me.GroupBox4.Size = New System.Drawing.Size(360, 200)
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Text = "报警"
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Name = "GroupBox4"
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.ListBox1.ForeColor = System.Drawing.Color.Red
        Me.ListBox1.IntegralHeight = False
        Me.ListBox1.Location = New System.Drawing.Point(3, 22)
        Me.ListBox1.Size = New System.Drawing.Size(354, 175)
        Me.ListBox1.Name = "ListBox1"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Panel5)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 372)
        Me.GroupBox5.Size = New System.Drawing.Size(723, 110)
        Me.GroupBox5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Text = "模块信息"
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Name = "GroupBox5"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.lblSoftVer)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.lblHardVer)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.lblModuleID)
        Me.Panel5.Location = New System.Drawing.Point(3, 22)
        Me.Panel5.Size = New System.Drawing.Size(717, 85)
        Me.Panel5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Panel5.ForeColor = System.Drawing.Color.Black
        Me.Panel5.Name = "Panel5"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 10)
        Me.Label17.Text = "软件版本"
        Me.Label17.Name = "Label17"
        '
        'lblSoftVer
        '
        Me.lblSoftVer.AutoSize = True
        Me.lblSoftVer.ForeColor = System.Drawing.Color.Blue
        Me.lblSoftVer.Location = New System.Drawing.Point(120, 10)
        Me.lblSoftVer.Name = "lblSoftVer"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 36)
        Me.Label18.Text = "硬件版本"
        Me.Label18.Name = "Label18"
        '
        'lblHardVer
        '
        Me.lblHardVer.AutoSize = True
        Me.lblHardVer.ForeColor = System.Drawing.Color.Blue
        Me.lblHardVer.Location = New System.Drawing.Point(120, 36)
        Me.lblHardVer.Name = "lblHardVer"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 62)
        Me.Label19.Text = "模块ID"
        Me.Label19.Name = "Label19"
        '
        'lblModuleID
        '
        Me.lblModuleID.AutoSize = True
        Me.lblModuleID.ForeColor = System.Drawing.Color.Blue
        Me.lblModuleID.Location = New System.Drawing.Point(120, 62)
        Me.lblModuleID.Name = "lblModuleID"
        '
        'Frm_Monitor_SG363_2G
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(745, 570)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Monitor_SG363_2G"
        Me.Text = "Frm_Monitor_SG363_2G"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.picLed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLed4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOutput1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picInput1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picInput2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGSM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblVolt As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblFreq As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblCurrent As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblPower As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblBattery As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblSensor1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblSensor2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblRunTime As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents picLed1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents picLed2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents picLed3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents picLed4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents picOutput1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents picInput1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents picInput2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents picGSM As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblSoftVer As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblHardVer As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblModuleID As System.Windows.Forms.Label
End Class
