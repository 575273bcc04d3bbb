<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Load_SG636_2G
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
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.EditConfig_8 = New CMM363.EditConfig_()
        Me.EditConfig_9 = New CMM363.EditConfig_()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EditConfig_7 = New CMM363.EditConfig_()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EditConfig_6 = New CMM363.EditConfig_()
        Me.EditConfig_4 = New CMM363.EditConfig_()
        Me.EditConfig_5 = New CMM363.EditConfig_()
        Me.EditConfig_3 = New CMM363.EditConfig_()
        Me.EditConfig_2 = New CMM363.EditConfig_()
        Me.EditConfig_1 = New CMM363.EditConfig_()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Location = New System.Drawing.Point(2, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(748, 467)
        Me.Panel1.TabIndex = 19
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(7, 305)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(738, 152)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Location = New System.Drawing.Point(6, 0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "过功率保护"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.EditConfig_8)
        Me.Panel3.Controls.Add(Me.EditConfig_9)
        Me.Panel3.Controls.Add(Me.ComboBox2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.EditConfig_7)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(3, 22)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(732, 127)
        Me.Panel3.TabIndex = 20
        '
        'EditConfig_8
        '
        Me.EditConfig_8.CName = "返回值"
        Me.EditConfig_8.CNTScale = CType(1, Long)
        Me.EditConfig_8.CNumIncrement = 1.0!
        Me.EditConfig_8.CNumMax = 1000.0!
        Me.EditConfig_8.CNumMin = 0.0!
        Me.EditConfig_8.CNumPoint = 0.0!
        Me.EditConfig_8.CNumRightMove = CType(0, Long)
        Me.EditConfig_8.CRange = "(0-1000)%"
        Me.EditConfig_8.CRangeRightMove = CType(20, Long)
        Me.EditConfig_8.CTrackMax = 1000.0!
        Me.EditConfig_8.CTrackMin = 0.0!
        Me.EditConfig_8.CUnit = "%"
        Me.EditConfig_8.CValue = CType(30, Long)
        Me.EditConfig_8.CView = "CView"
        Me.EditConfig_8.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_8.Location = New System.Drawing.Point(12, 64)
        Me.EditConfig_8.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_8.Name = "EditConfig_8"
        Me.EditConfig_8.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_8.TabIndex = 23
        '
        'EditConfig_9
        '
        Me.EditConfig_9.CName = "阈值"
        Me.EditConfig_9.CNTScale = CType(1, Long)
        Me.EditConfig_9.CNumIncrement = 1.0!
        Me.EditConfig_9.CNumMax = 1000.0!
        Me.EditConfig_9.CNumMin = 0.0!
        Me.EditConfig_9.CNumPoint = 0.0!
        Me.EditConfig_9.CNumRightMove = CType(0, Long)
        Me.EditConfig_9.CRange = "(0-1000)%"
        Me.EditConfig_9.CRangeRightMove = CType(20, Long)
        Me.EditConfig_9.CTrackMax = 1000.0!
        Me.EditConfig_9.CTrackMin = 0.0!
        Me.EditConfig_9.CUnit = "%"
        Me.EditConfig_9.CValue = CType(30, Long)
        Me.EditConfig_9.CView = "CView"
        Me.EditConfig_9.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_9.Location = New System.Drawing.Point(12, 35)
        Me.EditConfig_9.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_9.Name = "EditConfig_9"
        Me.EditConfig_9.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_9.TabIndex = 24
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(139, 6)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(185, 22)
        Me.ComboBox2.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(16, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 14)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "过功率动作"
        '
        'EditConfig_7
        '
        Me.EditConfig_7.CName = "延时值"
        Me.EditConfig_7.CNTScale = CType(1, Long)
        Me.EditConfig_7.CNumIncrement = 1.0!
        Me.EditConfig_7.CNumMax = 3600.0!
        Me.EditConfig_7.CNumMin = 0.0!
        Me.EditConfig_7.CNumPoint = 0.0!
        Me.EditConfig_7.CNumRightMove = CType(0, Long)
        Me.EditConfig_7.CRange = "(0-3600)s"
        Me.EditConfig_7.CRangeRightMove = CType(20, Long)
        Me.EditConfig_7.CTrackMax = 3600.0!
        Me.EditConfig_7.CTrackMin = 0.0!
        Me.EditConfig_7.CUnit = "s"
        Me.EditConfig_7.CValue = CType(30, Long)
        Me.EditConfig_7.CView = "CView"
        Me.EditConfig_7.CViewStyle = CMM363.EditConfig_.CVType.显示时间
        Me.EditConfig_7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_7.Location = New System.Drawing.Point(12, 93)
        Me.EditConfig_7.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_7.Name = "EditConfig_7"
        Me.EditConfig_7.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_7.TabIndex = 19
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Panel2)
        Me.GroupBox6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(7, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(738, 291)
        Me.GroupBox6.TabIndex = 17
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "电流保护"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.EditConfig_3)
        Me.Panel2.Controls.Add(Me.EditConfig_2)
        Me.Panel2.Controls.Add(Me.EditConfig_1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(3, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(732, 266)
        Me.Panel2.TabIndex = 20
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.Panel4)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(14, 99)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(705, 160)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.Location = New System.Drawing.Point(10, 0)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox2.TabIndex = 2
        Me.CheckBox2.Text = "过流保护"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ComboBox3)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.ComboBox1)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.EditConfig_6)
        Me.Panel4.Controls.Add(Me.EditConfig_4)
        Me.Panel4.Controls.Add(Me.EditConfig_5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel4.Location = New System.Drawing.Point(3, 22)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(699, 135)
        Me.Panel4.TabIndex = 0
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(135, 41)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(185, 22)
        Me.ComboBox3.TabIndex = 23
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(10, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 14)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "过流保护动作"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(135, 72)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(185, 22)
        Me.ComboBox1.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(10, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "过流类型"
        '
        'EditConfig_6
        '
        Me.EditConfig_6.CName = "过载电流"
        Me.EditConfig_6.CNTScale = CType(1, Long)
        Me.EditConfig_6.CNumIncrement = 1.0!
        Me.EditConfig_6.CNumMax = 200.0!
        Me.EditConfig_6.CNumMin = 0.0!
        Me.EditConfig_6.CNumPoint = 0.0!
        Me.EditConfig_6.CNumRightMove = CType(0, Long)
        Me.EditConfig_6.CRange = "(0-200)%"
        Me.EditConfig_6.CRangeRightMove = CType(0, Long)
        Me.EditConfig_6.CTrackMax = 200.0!
        Me.EditConfig_6.CTrackMin = 0.0!
        Me.EditConfig_6.CUnit = "%"
        Me.EditConfig_6.CValue = CType(30, Long)
        Me.EditConfig_6.CView = "CView"
        Me.EditConfig_6.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_6.Location = New System.Drawing.Point(9, 6)
        Me.EditConfig_6.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_6.Name = "EditConfig_6"
        Me.EditConfig_6.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_6.TabIndex = 20
        '
        'EditConfig_4
        '
        Me.EditConfig_4.CName = "延时值"
        Me.EditConfig_4.CNTScale = CType(1, Long)
        Me.EditConfig_4.CNumIncrement = 1.0!
        Me.EditConfig_4.CNumMax = 3600.0!
        Me.EditConfig_4.CNumMin = 0.0!
        Me.EditConfig_4.CNumPoint = 0.0!
        Me.EditConfig_4.CNumRightMove = CType(0, Long)
        Me.EditConfig_4.CRange = "(0-3600)s"
        Me.EditConfig_4.CRangeRightMove = CType(0, Long)
        Me.EditConfig_4.CTrackMax = 3600.0!
        Me.EditConfig_4.CTrackMin = 0.0!
        Me.EditConfig_4.CUnit = "s"
        Me.EditConfig_4.CValue = CType(30, Long)
        Me.EditConfig_4.CView = "CView"
        Me.EditConfig_4.CViewStyle = CMM363.EditConfig_.CVType.显示时间
        Me.EditConfig_4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_4.Location = New System.Drawing.Point(9, 99)
        Me.EditConfig_4.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_4.Name = "EditConfig_4"
        Me.EditConfig_4.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_4.TabIndex = 19
        '
        'EditConfig_5
        '
        Me.EditConfig_5.CName = "延时倍率"
        Me.EditConfig_5.CNTScale = CType(1, Long)
        Me.EditConfig_5.CNumIncrement = 1.0!
        Me.EditConfig_5.CNumMax = 36.0!
        Me.EditConfig_5.CNumMin = 1.0!
        Me.EditConfig_5.CNumPoint = 0.0!
        Me.EditConfig_5.CNumRightMove = CType(0, Long)
        Me.EditConfig_5.CRange = "(1-36)"
        Me.EditConfig_5.CRangeRightMove = CType(0, Long)
        Me.EditConfig_5.CTrackMax = 36.0!
        Me.EditConfig_5.CTrackMin = 1.0!
        Me.EditConfig_5.CUnit = ""
        Me.EditConfig_5.CValue = CType(30, Long)
        Me.EditConfig_5.CView = "CView"
        Me.EditConfig_5.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_5.Location = New System.Drawing.Point(9, 99)
        Me.EditConfig_5.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_5.Name = "EditConfig_5"
        Me.EditConfig_5.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_5.TabIndex = 21
        '
        'EditConfig_3
        '
        Me.EditConfig_3.CName = "额定功率"
        Me.EditConfig_3.CNTScale = CType(1, Long)
        Me.EditConfig_3.CNumIncrement = 1.0!
        Me.EditConfig_3.CNumMax = 6000.0!
        Me.EditConfig_3.CNumMin = 0.0!
        Me.EditConfig_3.CNumPoint = 0.0!
        Me.EditConfig_3.CNumRightMove = CType(0, Long)
        Me.EditConfig_3.CRange = "(0-6000)kW"
        Me.EditConfig_3.CRangeRightMove = CType(0, Long)
        Me.EditConfig_3.CTrackMax = 6000.0!
        Me.EditConfig_3.CTrackMin = 0.0!
        Me.EditConfig_3.CUnit = "kW"
        Me.EditConfig_3.CValue = CType(30, Long)
        Me.EditConfig_3.CView = "CView"
        Me.EditConfig_3.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_3.Location = New System.Drawing.Point(12, 63)
        Me.EditConfig_3.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_3.Name = "EditConfig_3"
        Me.EditConfig_3.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_3.TabIndex = 21
        '
        'EditConfig_2
        '
        Me.EditConfig_2.CName = "额定电流"
        Me.EditConfig_2.CNTScale = CType(1, Long)
        Me.EditConfig_2.CNumIncrement = 1.0!
        Me.EditConfig_2.CNumMax = 6000.0!
        Me.EditConfig_2.CNumMin = 5.0!
        Me.EditConfig_2.CNumPoint = 0.0!
        Me.EditConfig_2.CNumRightMove = CType(0, Long)
        Me.EditConfig_2.CRange = "(5-6000)A"
        Me.EditConfig_2.CRangeRightMove = CType(0, Long)
        Me.EditConfig_2.CTrackMax = 6000.0!
        Me.EditConfig_2.CTrackMin = 5.0!
        Me.EditConfig_2.CUnit = "A"
        Me.EditConfig_2.CValue = CType(30, Long)
        Me.EditConfig_2.CView = "CView"
        Me.EditConfig_2.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_2.Location = New System.Drawing.Point(12, 34)
        Me.EditConfig_2.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_2.Name = "EditConfig_2"
        Me.EditConfig_2.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_2.TabIndex = 21
        '
        'EditConfig_1
        '
        Me.EditConfig_1.CName = "电流互感器变比"
        Me.EditConfig_1.CNTScale = CType(1, Long)
        Me.EditConfig_1.CNumIncrement = 1.0!
        Me.EditConfig_1.CNumMax = 6000.0!
        Me.EditConfig_1.CNumMin = 5.0!
        Me.EditConfig_1.CNumPoint = 0.0!
        Me.EditConfig_1.CNumRightMove = CType(0, Long)
        Me.EditConfig_1.CRange = "(5-6000)A/5mA"
        Me.EditConfig_1.CRangeRightMove = CType(0, Long)
        Me.EditConfig_1.CTrackMax = 6000.0!
        Me.EditConfig_1.CTrackMin = 5.0!
        Me.EditConfig_1.CUnit = "A/5mA"
        Me.EditConfig_1.CValue = CType(30, Long)
        Me.EditConfig_1.CView = "CView"
        Me.EditConfig_1.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_1.Location = New System.Drawing.Point(12, 5)
        Me.EditConfig_1.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_1.Name = "EditConfig_1"
        Me.EditConfig_1.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_1.TabIndex = 21
        '
        'Frm_Load_SG636_2G
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(752, 543)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Load_SG636_2G"
        Me.Text = "Frm_Load_SG636_2G"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_1 As CMM363.EditConfig_
    Friend WithEvents EditConfig_2 As CMM363.EditConfig_
    Friend WithEvents EditConfig_3 As CMM363.EditConfig_
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_5 As CMM363.EditConfig_
    Friend WithEvents EditConfig_4 As CMM363.EditConfig_
    Friend WithEvents EditConfig_6 As CMM363.EditConfig_
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_8 As CMM363.EditConfig_
    Friend WithEvents EditConfig_9 As CMM363.EditConfig_
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_7 As CMM363.EditConfig_
End Class
