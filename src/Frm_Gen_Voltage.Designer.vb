<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Gen_Voltage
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
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.EditConfig_1 = New CMM363.EditConfig_()
        Me.EditConfig_2 = New CMM363.EditConfig_()
        Me.EditConfig_3 = New CMM363.EditConfig_()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.EditConfig_4 = New CMM363.EditConfig_()
        Me.EditConfig_5 = New CMM363.EditConfig_()
        Me.EditConfig_6 = New CMM363.EditConfig_()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.EditConfig_7 = New CMM363.EditConfig_()
        Me.EditConfig_8 = New CMM363.EditConfig_()
        Me.EditConfig_9 = New CMM363.EditConfig_()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.EditConfig_10 = New CMM363.EditConfig_()
        Me.EditConfig_11 = New CMM363.EditConfig_()
        Me.EditConfig_12 = New CMM363.EditConfig_()
        Me.Panel1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Size = New System.Drawing.Size(740, 600)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Panel9)
        Me.GroupBox9.Location = New System.Drawing.Point(7, 8)
        Me.GroupBox9.Size = New System.Drawing.Size(721, 580)
        Me.GroupBox9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Text = "发电机电压"
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Name = "GroupBox9"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.GroupBox1)
        Me.Panel9.Controls.Add(Me.GroupBox2)
        Me.Panel9.Controls.Add(Me.GroupBox3)
        Me.Panel9.Controls.Add(Me.GroupBox4)
        Me.Panel9.Location = New System.Drawing.Point(3, 22)
        Me.Panel9.Size = New System.Drawing.Size(715, 555)
        Me.Panel9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Name = "Panel9"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(5, 8)
        Me.GroupBox1.Size = New System.Drawing.Size(705, 127)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Name = "GroupBox1"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Location = New System.Drawing.Point(10, 0)
        Me.CheckBox1.Text = "过压停机"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Name = "CheckBox1"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.EditConfig_1)
        Me.Panel2.Controls.Add(Me.EditConfig_2)
        Me.Panel2.Controls.Add(Me.EditConfig_3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(3, 22)
        Me.Panel2.Size = New System.Drawing.Size(699, 102)
        Me.Panel2.Name = "Panel2"
        '
        'EditConfig_1
        '
        Me.EditConfig_1.CName = "阈值"
        Me.EditConfig_1.CNTScale = CType(1, Long)
        Me.EditConfig_1.CNumIncrement = 1.0R
        Me.EditConfig_1.CNumMax = 200.0R
        Me.EditConfig_1.CNumMin = 0R
        Me.EditConfig_1.CNumPoint = 0R
        Me.EditConfig_1.CNumRightMove = CType(0, Long)
        Me.EditConfig_1.CRange = "(0-200)%"
        Me.EditConfig_1.CRangeRightMove = CType(0, Long)
        Me.EditConfig_1.CTrackMax = 200.0R
        Me.EditConfig_1.CTrackMin = 0R
        Me.EditConfig_1.CUnit = "%"
        Me.EditConfig_1.CValue = CType(100, Long)
        Me.EditConfig_1.CView = "CView"
        Me.EditConfig_1.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_1.Location = New System.Drawing.Point(9, 6)
        Me.EditConfig_1.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_1.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_1.Name = "EditConfig_1"
        '
        'EditConfig_2
        '
        Me.EditConfig_2.CName = "返回值"
        Me.EditConfig_2.CNTScale = CType(1, Long)
        Me.EditConfig_2.CNumIncrement = 1.0R
        Me.EditConfig_2.CNumMax = 200.0R
        Me.EditConfig_2.CNumMin = 0R
        Me.EditConfig_2.CNumPoint = 0R
        Me.EditConfig_2.CNumRightMove = CType(0, Long)
        Me.EditConfig_2.CRange = "(0-200)%"
        Me.EditConfig_2.CRangeRightMove = CType(0, Long)
        Me.EditConfig_2.CTrackMax = 200.0R
        Me.EditConfig_2.CTrackMin = 0R
        Me.EditConfig_2.CUnit = "%"
        Me.EditConfig_2.CValue = CType(100, Long)
        Me.EditConfig_2.CView = "CView"
        Me.EditConfig_2.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_2.Location = New System.Drawing.Point(9, 35)
        Me.EditConfig_2.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_2.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_2.Name = "EditConfig_2"
        '
        'EditConfig_3
        '
        Me.EditConfig_3.CName = "延时值"
        Me.EditConfig_3.CNTScale = CType(1, Long)
        Me.EditConfig_3.CNumIncrement = 1.0R
        Me.EditConfig_3.CNumMax = 3600.0R
        Me.EditConfig_3.CNumMin = 0R
        Me.EditConfig_3.CNumPoint = 0R
        Me.EditConfig_3.CNumRightMove = CType(0, Long)
        Me.EditConfig_3.CRange = "(0-3600)s"
        Me.EditConfig_3.CRangeRightMove = CType(0, Long)
        Me.EditConfig_3.CTrackMax = 3600.0R
        Me.EditConfig_3.CTrackMin = 0R
        Me.EditConfig_3.CUnit = "s"
        Me.EditConfig_3.CValue = CType(5, Long)
        Me.EditConfig_3.CView = "CView"
        Me.EditConfig_3.CViewStyle = CMM363.EditConfig_.CVType.显示时间
        Me.EditConfig_3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_3.Location = New System.Drawing.Point(9, 64)
        Me.EditConfig_3.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_3.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_3.Name = "EditConfig_3"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(5, 140)
        Me.GroupBox2.Size = New System.Drawing.Size(705, 127)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Name = "GroupBox2"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.Location = New System.Drawing.Point(10, 0)
        Me.CheckBox2.Text = "过压警告"
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Name = "CheckBox2"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.EditConfig_4)
        Me.Panel3.Controls.Add(Me.EditConfig_5)
        Me.Panel3.Controls.Add(Me.EditConfig_6)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(3, 22)
        Me.Panel3.Size = New System.Drawing.Size(699, 102)
        Me.Panel3.Name = "Panel3"
        '
        'EditConfig_4
        '
        Me.EditConfig_4.CName = "阈值"
        Me.EditConfig_4.CNTScale = CType(1, Long)
        Me.EditConfig_4.CNumIncrement = 1.0R
        Me.EditConfig_4.CNumMax = 200.0R
        Me.EditConfig_4.CNumMin = 0R
        Me.EditConfig_4.CNumPoint = 0R
        Me.EditConfig_4.CNumRightMove = CType(0, Long)
        Me.EditConfig_4.CRange = "(0-200)%"
        Me.EditConfig_4.CRangeRightMove = CType(0, Long)
        Me.EditConfig_4.CTrackMax = 200.0R
        Me.EditConfig_4.CTrackMin = 0R
        Me.EditConfig_4.CUnit = "%"
        Me.EditConfig_4.CValue = CType(100, Long)
        Me.EditConfig_4.CView = "CView"
        Me.EditConfig_4.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_4.Location = New System.Drawing.Point(9, 6)
        Me.EditConfig_4.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_4.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_4.Name = "EditConfig_4"
        '
        'EditConfig_5
        '
        Me.EditConfig_5.CName = "返回值"
        Me.EditConfig_5.CNTScale = CType(1, Long)
        Me.EditConfig_5.CNumIncrement = 1.0R
        Me.EditConfig_5.CNumMax = 200.0R
        Me.EditConfig_5.CNumMin = 0R
        Me.EditConfig_5.CNumPoint = 0R
        Me.EditConfig_5.CNumRightMove = CType(0, Long)
        Me.EditConfig_5.CRange = "(0-200)%"
        Me.EditConfig_5.CRangeRightMove = CType(0, Long)
        Me.EditConfig_5.CTrackMax = 200.0R
        Me.EditConfig_5.CTrackMin = 0R
        Me.EditConfig_5.CUnit = "%"
        Me.EditConfig_5.CValue = CType(100, Long)
        Me.EditConfig_5.CView = "CView"
        Me.EditConfig_5.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_5.Location = New System.Drawing.Point(9, 35)
        Me.EditConfig_5.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_5.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_5.Name = "EditConfig_5"
        '
        'EditConfig_6
        '
        Me.EditConfig_6.CName = "延时值"
        Me.EditConfig_6.CNTScale = CType(1, Long)
        Me.EditConfig_6.CNumIncrement = 1.0R
        Me.EditConfig_6.CNumMax = 3600.0R
        Me.EditConfig_6.CNumMin = 0R
        Me.EditConfig_6.CNumPoint = 0R
        Me.EditConfig_6.CNumRightMove = CType(0, Long)
        Me.EditConfig_6.CRange = "(0-3600)s"
        Me.EditConfig_6.CRangeRightMove = CType(0, Long)
        Me.EditConfig_6.CTrackMax = 3600.0R
        Me.EditConfig_6.CTrackMin = 0R
        Me.EditConfig_6.CUnit = "s"
        Me.EditConfig_6.CValue = CType(5, Long)
        Me.EditConfig_6.CView = "CView"
        Me.EditConfig_6.CViewStyle = CMM363.EditConfig_.CVType.显示时间
        Me.EditConfig_6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_6.Location = New System.Drawing.Point(9, 64)
        Me.EditConfig_6.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_6.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_6.Name = "EditConfig_6"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.Panel4)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(5, 272)
        Me.GroupBox3.Size = New System.Drawing.Size(705, 127)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Name = "GroupBox3"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.CheckBox3.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox3.Location = New System.Drawing.Point(10, 0)
        Me.CheckBox3.Text = "欠压停机"
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox3.Name = "CheckBox3"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.EditConfig_7)
        Me.Panel4.Controls.Add(Me.EditConfig_8)
        Me.Panel4.Controls.Add(Me.EditConfig_9)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(3, 22)
        Me.Panel4.Size = New System.Drawing.Size(699, 102)
        Me.Panel4.Name = "Panel4"
        '
        'EditConfig_7
        '
        Me.EditConfig_7.CName = "阈值"
        Me.EditConfig_7.CNTScale = CType(1, Long)
        Me.EditConfig_7.CNumIncrement = 1.0R
        Me.EditConfig_7.CNumMax = 200.0R
        Me.EditConfig_7.CNumMin = 0R
        Me.EditConfig_7.CNumPoint = 0R
        Me.EditConfig_7.CNumRightMove = CType(0, Long)
        Me.EditConfig_7.CRange = "(0-200)%"
        Me.EditConfig_7.CRangeRightMove = CType(0, Long)
        Me.EditConfig_7.CTrackMax = 200.0R
        Me.EditConfig_7.CTrackMin = 0R
        Me.EditConfig_7.CUnit = "%"
        Me.EditConfig_7.CValue = CType(100, Long)
        Me.EditConfig_7.CView = "CView"
        Me.EditConfig_7.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_7.Location = New System.Drawing.Point(9, 6)
        Me.EditConfig_7.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_7.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_7.Name = "EditConfig_7"
        '
        'EditConfig_8
        '
        Me.EditConfig_8.CName = "返回值"
        Me.EditConfig_8.CNTScale = CType(1, Long)
        Me.EditConfig_8.CNumIncrement = 1.0R
        Me.EditConfig_8.CNumMax = 200.0R
        Me.EditConfig_8.CNumMin = 0R
        Me.EditConfig_8.CNumPoint = 0R
        Me.EditConfig_8.CNumRightMove = CType(0, Long)
        Me.EditConfig_8.CRange = "(0-200)%"
        Me.EditConfig_8.CRangeRightMove = CType(0, Long)
        Me.EditConfig_8.CTrackMax = 200.0R
        Me.EditConfig_8.CTrackMin = 0R
        Me.EditConfig_8.CUnit = "%"
        Me.EditConfig_8.CValue = CType(100, Long)
        Me.EditConfig_8.CView = "CView"
        Me.EditConfig_8.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_8.Location = New System.Drawing.Point(9, 35)
        Me.EditConfig_8.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_8.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_8.Name = "EditConfig_8"
        '
        'EditConfig_9
        '
        Me.EditConfig_9.CName = "延时值"
        Me.EditConfig_9.CNTScale = CType(1, Long)
        Me.EditConfig_9.CNumIncrement = 1.0R
        Me.EditConfig_9.CNumMax = 3600.0R
        Me.EditConfig_9.CNumMin = 0R
        Me.EditConfig_9.CNumPoint = 0R
        Me.EditConfig_9.CNumRightMove = CType(0, Long)
        Me.EditConfig_9.CRange = "(0-3600)s"
        Me.EditConfig_9.CRangeRightMove = CType(0, Long)
        Me.EditConfig_9.CTrackMax = 3600.0R
        Me.EditConfig_9.CTrackMin = 0R
        Me.EditConfig_9.CUnit = "s"
        Me.EditConfig_9.CValue = CType(5, Long)
        Me.EditConfig_9.CView = "CView"
        Me.EditConfig_9.CViewStyle = CMM363.EditConfig_.CVType.显示时间
        Me.EditConfig_9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_9.Location = New System.Drawing.Point(9, 64)
        Me.EditConfig_9.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_9.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_9.Name = "EditConfig_9"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox4)
        Me.GroupBox4.Controls.Add(Me.Panel5)
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(5, 404)
        Me.GroupBox4.Size = New System.Drawing.Size(705, 127)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Name = "GroupBox4"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.CheckBox4.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox4.Location = New System.Drawing.Point(10, 0)
        Me.CheckBox4.Text = "欠压警告"
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Name = "CheckBox4"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.EditConfig_10)
        Me.Panel5.Controls.Add(Me.EditConfig_11)
        Me.Panel5.Controls.Add(Me.EditConfig_12)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Panel5.ForeColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(3, 22)
        Me.Panel5.Size = New System.Drawing.Size(699, 102)
        Me.Panel5.Name = "Panel5"
        '
        'EditConfig_10
        '
        Me.EditConfig_10.CName = "阈值"
        Me.EditConfig_10.CNTScale = CType(1, Long)
        Me.EditConfig_10.CNumIncrement = 1.0R
        Me.EditConfig_10.CNumMax = 200.0R
        Me.EditConfig_10.CNumMin = 0R
        Me.EditConfig_10.CNumPoint = 0R
        Me.EditConfig_10.CNumRightMove = CType(0, Long)
        Me.EditConfig_10.CRange = "(0-200)%"
        Me.EditConfig_10.CRangeRightMove = CType(0, Long)
        Me.EditConfig_10.CTrackMax = 200.0R
        Me.EditConfig_10.CTrackMin = 0R
        Me.EditConfig_10.CUnit = "%"
        Me.EditConfig_10.CValue = CType(100, Long)
        Me.EditConfig_10.CView = "CView"
        Me.EditConfig_10.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_10.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_10.Location = New System.Drawing.Point(9, 6)
        Me.EditConfig_10.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_10.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_10.Name = "EditConfig_10"
        '
        'EditConfig_11
        '
        Me.EditConfig_11.CName = "返回值"
        Me.EditConfig_11.CNTScale = CType(1, Long)
        Me.EditConfig_11.CNumIncrement = 1.0R
        Me.EditConfig_11.CNumMax = 200.0R
        Me.EditConfig_11.CNumMin = 0R
        Me.EditConfig_11.CNumPoint = 0R
        Me.EditConfig_11.CNumRightMove = CType(0, Long)
        Me.EditConfig_11.CRange = "(0-200)%"
        Me.EditConfig_11.CRangeRightMove = CType(0, Long)
        Me.EditConfig_11.CTrackMax = 200.0R
        Me.EditConfig_11.CTrackMin = 0R
        Me.EditConfig_11.CUnit = "%"
        Me.EditConfig_11.CValue = CType(100, Long)
        Me.EditConfig_11.CView = "CView"
        Me.EditConfig_11.CViewStyle = CMM363.EditConfig_.CVType.正常显示
        Me.EditConfig_11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_11.Location = New System.Drawing.Point(9, 35)
        Me.EditConfig_11.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_11.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_11.Name = "EditConfig_11"
        '
        'EditConfig_12
        '
        Me.EditConfig_12.CName = "延时值"
        Me.EditConfig_12.CNTScale = CType(1, Long)
        Me.EditConfig_12.CNumIncrement = 1.0R
        Me.EditConfig_12.CNumMax = 3600.0R
        Me.EditConfig_12.CNumMin = 0R
        Me.EditConfig_12.CNumPoint = 0R
        Me.EditConfig_12.CNumRightMove = CType(0, Long)
        Me.EditConfig_12.CRange = "(0-3600)s"
        Me.EditConfig_12.CRangeRightMove = CType(0, Long)
        Me.EditConfig_12.CTrackMax = 3600.0R
        Me.EditConfig_12.CTrackMin = 0R
        Me.EditConfig_12.CUnit = "s"
        Me.EditConfig_12.CValue = CType(5, Long)
        Me.EditConfig_12.CView = "CView"
        Me.EditConfig_12.CViewStyle = CMM363.EditConfig_.CVType.显示时间
        Me.EditConfig_12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_12.Location = New System.Drawing.Point(9, 64)
        Me.EditConfig_12.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_12.Size = New System.Drawing.Size(680, 29)
        Me.EditConfig_12.Name = "EditConfig_12"
        '
        'Frm_Gen_Voltage
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(745, 620)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Gen_Voltage"
        Me.Text = "Frm_Gen_Voltage"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_1 As CMM363.EditConfig_
    Friend WithEvents EditConfig_2 As CMM363.EditConfig_
    Friend WithEvents EditConfig_3 As CMM363.EditConfig_
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_4 As CMM363.EditConfig_
    Friend WithEvents EditConfig_5 As CMM363.EditConfig_
    Friend WithEvents EditConfig_6 As CMM363.EditConfig_
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_7 As CMM363.EditConfig_
    Friend WithEvents EditConfig_8 As CMM363.EditConfig_
    Friend WithEvents EditConfig_9 As CMM363.EditConfig_
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_10 As CMM363.EditConfig_
    Friend WithEvents EditConfig_11 As CMM363.EditConfig_
    Friend WithEvents EditConfig_12 As CMM363.EditConfig_
End Class
