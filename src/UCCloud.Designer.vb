<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCCloud
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写释放以清理组件列表。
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
        Me.components = New System.ComponentModel.Container()
        Me.lblTop = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblBottom = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboComPort = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboBit = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nudMoudleID = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboContrType = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkGPS = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.nudWD = New System.Windows.Forms.NumericUpDown()
        Me.nudJD = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HGM6XXX = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM6110ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM6120ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM7XXX = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM7X10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM7X20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM4XX = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM410ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM420ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9XXX = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM91XXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9120ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM92XXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9210ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9220ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM93XXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9310ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9320ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM94XXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9410ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9420ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM95XXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9510ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9520ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9530ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9540ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9560ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9580ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM96XXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9610ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM9620ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.其他ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.nudMoudleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudWD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudJD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTop
        '
        Me.lblTop.BackColor = System.Drawing.Color.Black
        Me.lblTop.Location = New System.Drawing.Point(0, 0)
        Me.lblTop.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTop.Name = "lblTop"
        Me.lblTop.Size = New System.Drawing.Size(814, 2)
        Me.lblTop.TabIndex = 0
        Me.lblTop.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(2, 36)
        Me.Label3.TabIndex = 2
        '
        'lblBottom
        '
        Me.lblBottom.BackColor = System.Drawing.Color.Black
        Me.lblBottom.Location = New System.Drawing.Point(0, 34)
        Me.lblBottom.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBottom.Name = "lblBottom"
        Me.lblBottom.Size = New System.Drawing.Size(814, 2)
        Me.lblBottom.TabIndex = 0
        '
        'lblID
        '
        Me.lblID.BackColor = System.Drawing.Color.Transparent
        Me.lblID.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblID.Location = New System.Drawing.Point(10, 7)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(21, 23)
        Me.lblID.TabIndex = 3
        Me.lblID.Text = "1"
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(39, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(2, 36)
        Me.Label5.TabIndex = 4
        '
        'cboComPort
        '
        Me.cboComPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboComPort.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cboComPort.FormattingEnabled = True
        Me.cboComPort.Location = New System.Drawing.Point(242, 7)
        Me.cboComPort.Name = "cboComPort"
        Me.cboComPort.Size = New System.Drawing.Size(79, 22)
        Me.cboComPort.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(323, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(2, 36)
        Me.Label1.TabIndex = 6
        '
        'cboBit
        '
        Me.cboBit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBit.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cboBit.FormattingEnabled = True
        Me.cboBit.Location = New System.Drawing.Point(326, 7)
        Me.cboBit.Name = "cboBit"
        Me.cboBit.Size = New System.Drawing.Size(64, 22)
        Me.cboBit.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(392, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(2, 36)
        Me.Label2.TabIndex = 7
        '
        'nudMoudleID
        '
        Me.nudMoudleID.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.nudMoudleID.Location = New System.Drawing.Point(397, 7)
        Me.nudMoudleID.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.nudMoudleID.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMoudleID.Name = "nudMoudleID"
        Me.nudMoudleID.Size = New System.Drawing.Size(51, 23)
        Me.nudMoudleID.TabIndex = 8
        Me.nudMoudleID.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(451, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(2, 36)
        Me.Label6.TabIndex = 9
        '
        'cboContrType
        '
        Me.cboContrType.BackColor = System.Drawing.SystemColors.Window
        Me.cboContrType.DropDownHeight = 1
        Me.cboContrType.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cboContrType.FormattingEnabled = True
        Me.cboContrType.IntegralHeight = False
        Me.cboContrType.Location = New System.Drawing.Point(454, 7)
        Me.cboContrType.Name = "cboContrType"
        Me.cboContrType.Size = New System.Drawing.Size(75, 22)
        Me.cboContrType.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(530, 0)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(2, 36)
        Me.Label7.TabIndex = 10
        '
        'chkGPS
        '
        Me.chkGPS.AutoSize = True
        Me.chkGPS.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.chkGPS.Location = New System.Drawing.Point(540, 11)
        Me.chkGPS.Name = "chkGPS"
        Me.chkGPS.Size = New System.Drawing.Size(15, 14)
        Me.chkGPS.TabIndex = 11
        Me.chkGPS.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(564, 0)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(2, 36)
        Me.Label8.TabIndex = 12
        '
        'nudWD
        '
        Me.nudWD.DecimalPlaces = 6
        Me.nudWD.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.nudWD.Location = New System.Drawing.Point(658, 7)
        Me.nudWD.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.nudWD.Minimum = New Decimal(New Integer() {90, 0, 0, -2147483648})
        Me.nudWD.Name = "nudWD"
        Me.nudWD.Size = New System.Drawing.Size(84, 23)
        Me.nudWD.TabIndex = 13
        '
        'nudJD
        '
        Me.nudJD.DecimalPlaces = 6
        Me.nudJD.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.nudJD.Location = New System.Drawing.Point(568, 7)
        Me.nudJD.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.nudJD.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.nudJD.Name = "nudJD"
        Me.nudJD.Size = New System.Drawing.Size(84, 23)
        Me.nudJD.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(654, 0)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(2, 36)
        Me.Label9.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(744, 0)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(2, 36)
        Me.Label10.TabIndex = 16
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(750, 7)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(61, 23)
        Me.btnDelete.TabIndex = 17
        Me.btnDelete.Text = "删除"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(814, 0)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(2, 36)
        Me.Label11.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(237, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(2, 36)
        Me.Label4.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(97, 0)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(2, 36)
        Me.Label12.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(41, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 23)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "配置"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(101, 8)
        Me.TextBox1.MaxLength = 20
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(132, 21)
        Me.TextBox1.TabIndex = 20
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM6XXX, Me.HGM7XXX, Me.HGM4XX, Me.HGM9XXX, Me.其他ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(138, 114)
        '
        'HGM6XXX
        '
        Me.HGM6XXX.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM6110ToolStripMenuItem, Me.HGM6120ToolStripMenuItem})
        Me.HGM6XXX.Name = "HGM6XXX"
        Me.HGM6XXX.Size = New System.Drawing.Size(137, 22)
        Me.HGM6XXX.Text = "HGM6XXX"
        '
        'HGM6110ToolStripMenuItem
        '
        Me.HGM6110ToolStripMenuItem.Name = "HGM6110ToolStripMenuItem"
        Me.HGM6110ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM6110ToolStripMenuItem.Tag = "6000"
        Me.HGM6110ToolStripMenuItem.Text = "HGM6110"
        '
        'HGM6120ToolStripMenuItem
        '
        Me.HGM6120ToolStripMenuItem.Name = "HGM6120ToolStripMenuItem"
        Me.HGM6120ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM6120ToolStripMenuItem.Tag = "6001"
        Me.HGM6120ToolStripMenuItem.Text = "HGM6120"
        '
        'HGM7XXX
        '
        Me.HGM7XXX.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM7X10ToolStripMenuItem, Me.HGM7X20ToolStripMenuItem})
        Me.HGM7XXX.Name = "HGM7XXX"
        Me.HGM7XXX.Size = New System.Drawing.Size(137, 22)
        Me.HGM7XXX.Text = "HGM7XXX"
        '
        'HGM7X10ToolStripMenuItem
        '
        Me.HGM7X10ToolStripMenuItem.Name = "HGM7X10ToolStripMenuItem"
        Me.HGM7X10ToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.HGM7X10ToolStripMenuItem.Tag = "7000"
        Me.HGM7X10ToolStripMenuItem.Text = "HGM7X10"
        '
        'HGM7X20ToolStripMenuItem
        '
        Me.HGM7X20ToolStripMenuItem.Name = "HGM7X20ToolStripMenuItem"
        Me.HGM7X20ToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.HGM7X20ToolStripMenuItem.Tag = "7001"
        Me.HGM7X20ToolStripMenuItem.Text = "HGM7X20"
        '
        'HGM4XX
        '
        Me.HGM4XX.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM410ToolStripMenuItem, Me.HGM420ToolStripMenuItem})
        Me.HGM4XX.Name = "HGM4XX"
        Me.HGM4XX.Size = New System.Drawing.Size(137, 22)
        Me.HGM4XX.Text = "HGM4XX"
        '
        'HGM410ToolStripMenuItem
        '
        Me.HGM410ToolStripMenuItem.Name = "HGM410ToolStripMenuItem"
        Me.HGM410ToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.HGM410ToolStripMenuItem.Tag = "400"
        Me.HGM410ToolStripMenuItem.Text = "HGM410"
        '
        'HGM420ToolStripMenuItem
        '
        Me.HGM420ToolStripMenuItem.Name = "HGM420ToolStripMenuItem"
        Me.HGM420ToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.HGM420ToolStripMenuItem.Tag = "401"
        Me.HGM420ToolStripMenuItem.Text = "HGM420"
        '
        'HGM9XXX
        '
        Me.HGM9XXX.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM91XXToolStripMenuItem, Me.HGM92XXToolStripMenuItem, Me.HGM93XXToolStripMenuItem, Me.HGM94XXToolStripMenuItem, Me.HGM95XXToolStripMenuItem, Me.HGM96XXToolStripMenuItem})
        Me.HGM9XXX.Name = "HGM9XXX"
        Me.HGM9XXX.Size = New System.Drawing.Size(137, 22)
        Me.HGM9XXX.Text = "HGM9XXX"
        '
        'HGM91XXToolStripMenuItem
        '
        Me.HGM91XXToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM9120ToolStripMenuItem})
        Me.HGM91XXToolStripMenuItem.Name = "HGM91XXToolStripMenuItem"
        Me.HGM91XXToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.HGM91XXToolStripMenuItem.Text = "HGM91XX"
        '
        'HGM9120ToolStripMenuItem
        '
        Me.HGM9120ToolStripMenuItem.Name = "HGM9120ToolStripMenuItem"
        Me.HGM9120ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9120ToolStripMenuItem.Tag = "9000"
        Me.HGM9120ToolStripMenuItem.Text = "HGM9120"
        '
        'HGM92XXToolStripMenuItem
        '
        Me.HGM92XXToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM9210ToolStripMenuItem, Me.HGM9220ToolStripMenuItem})
        Me.HGM92XXToolStripMenuItem.Name = "HGM92XXToolStripMenuItem"
        Me.HGM92XXToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.HGM92XXToolStripMenuItem.Text = "HGM92XX"
        '
        'HGM9210ToolStripMenuItem
        '
        Me.HGM9210ToolStripMenuItem.Name = "HGM9210ToolStripMenuItem"
        Me.HGM9210ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9210ToolStripMenuItem.Tag = "9001"
        Me.HGM9210ToolStripMenuItem.Text = "HGM9210"
        '
        'HGM9220ToolStripMenuItem
        '
        Me.HGM9220ToolStripMenuItem.Name = "HGM9220ToolStripMenuItem"
        Me.HGM9220ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9220ToolStripMenuItem.Tag = "9002"
        Me.HGM9220ToolStripMenuItem.Text = "HGM9220"
        '
        'HGM93XXToolStripMenuItem
        '
        Me.HGM93XXToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM9310ToolStripMenuItem, Me.HGM9320ToolStripMenuItem})
        Me.HGM93XXToolStripMenuItem.Name = "HGM93XXToolStripMenuItem"
        Me.HGM93XXToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.HGM93XXToolStripMenuItem.Text = "HGM93XX"
        '
        'HGM9310ToolStripMenuItem
        '
        Me.HGM9310ToolStripMenuItem.Name = "HGM9310ToolStripMenuItem"
        Me.HGM9310ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9310ToolStripMenuItem.Tag = "9003"
        Me.HGM9310ToolStripMenuItem.Text = "HGM9310"
        '
        'HGM9320ToolStripMenuItem
        '
        Me.HGM9320ToolStripMenuItem.Name = "HGM9320ToolStripMenuItem"
        Me.HGM9320ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9320ToolStripMenuItem.Tag = "9004"
        Me.HGM9320ToolStripMenuItem.Text = "HGM9320"
        '
        'HGM94XXToolStripMenuItem
        '
        Me.HGM94XXToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM9410ToolStripMenuItem, Me.HGM9420ToolStripMenuItem})
        Me.HGM94XXToolStripMenuItem.Name = "HGM94XXToolStripMenuItem"
        Me.HGM94XXToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.HGM94XXToolStripMenuItem.Text = "HGM94XX"
        '
        'HGM9410ToolStripMenuItem
        '
        Me.HGM9410ToolStripMenuItem.Name = "HGM9410ToolStripMenuItem"
        Me.HGM9410ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9410ToolStripMenuItem.Tag = "9005"
        Me.HGM9410ToolStripMenuItem.Text = "HGM9410"
        '
        'HGM9420ToolStripMenuItem
        '
        Me.HGM9420ToolStripMenuItem.Name = "HGM9420ToolStripMenuItem"
        Me.HGM9420ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9420ToolStripMenuItem.Tag = "9006"
        Me.HGM9420ToolStripMenuItem.Text = "HGM9420"
        '
        'HGM95XXToolStripMenuItem
        '
        Me.HGM95XXToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM9510ToolStripMenuItem, Me.HGM9520ToolStripMenuItem, Me.HGM9530ToolStripMenuItem, Me.HGM9540ToolStripMenuItem, Me.HGM9560ToolStripMenuItem, Me.HGM9580ToolStripMenuItem})
        Me.HGM95XXToolStripMenuItem.Name = "HGM95XXToolStripMenuItem"
        Me.HGM95XXToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.HGM95XXToolStripMenuItem.Text = "HGM95XX"
        '
        'HGM9510ToolStripMenuItem
        '
        Me.HGM9510ToolStripMenuItem.Name = "HGM9510ToolStripMenuItem"
        Me.HGM9510ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9510ToolStripMenuItem.Tag = "9007"
        Me.HGM9510ToolStripMenuItem.Text = "HGM9510"
        '
        'HGM9520ToolStripMenuItem
        '
        Me.HGM9520ToolStripMenuItem.Name = "HGM9520ToolStripMenuItem"
        Me.HGM9520ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9520ToolStripMenuItem.Tag = "9008"
        Me.HGM9520ToolStripMenuItem.Text = "HGM9520"
        '
        'HGM9530ToolStripMenuItem
        '
        Me.HGM9530ToolStripMenuItem.Name = "HGM9530ToolStripMenuItem"
        Me.HGM9530ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9530ToolStripMenuItem.Tag = "9009"
        Me.HGM9530ToolStripMenuItem.Text = "HGM9530"
        '
        'HGM9540ToolStripMenuItem
        '
        Me.HGM9540ToolStripMenuItem.Name = "HGM9540ToolStripMenuItem"
        Me.HGM9540ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9540ToolStripMenuItem.Tag = "9010"
        Me.HGM9540ToolStripMenuItem.Text = "HGM9540"
        '
        'HGM9560ToolStripMenuItem
        '
        Me.HGM9560ToolStripMenuItem.Name = "HGM9560ToolStripMenuItem"
        Me.HGM9560ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9560ToolStripMenuItem.Tag = "9011"
        Me.HGM9560ToolStripMenuItem.Text = "HGM9560"
        '
        'HGM9580ToolStripMenuItem
        '
        Me.HGM9580ToolStripMenuItem.Name = "HGM9580ToolStripMenuItem"
        Me.HGM9580ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9580ToolStripMenuItem.Tag = "9012"
        Me.HGM9580ToolStripMenuItem.Text = "HGM9580"
        '
        'HGM96XXToolStripMenuItem
        '
        Me.HGM96XXToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM9610ToolStripMenuItem, Me.HGM9620ToolStripMenuItem})
        Me.HGM96XXToolStripMenuItem.Name = "HGM96XXToolStripMenuItem"
        Me.HGM96XXToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.HGM96XXToolStripMenuItem.Text = "HGM96XX"
        '
        'HGM9610ToolStripMenuItem
        '
        Me.HGM9610ToolStripMenuItem.Name = "HGM9610ToolStripMenuItem"
        Me.HGM9610ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9610ToolStripMenuItem.Tag = "9013"
        Me.HGM9610ToolStripMenuItem.Text = "HGM9610"
        '
        'HGM9620ToolStripMenuItem
        '
        Me.HGM9620ToolStripMenuItem.Name = "HGM9620ToolStripMenuItem"
        Me.HGM9620ToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HGM9620ToolStripMenuItem.Tag = "9014"
        Me.HGM9620ToolStripMenuItem.Text = "HGM9620"
        '
        '其他ToolStripMenuItem
        '
        Me.其他ToolStripMenuItem.Name = "其他ToolStripMenuItem"
        Me.其他ToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.其他ToolStripMenuItem.Tag = "0"
        Me.其他ToolStripMenuItem.Text = "其他"
        '
        'UCCloud
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.nudWD)
        Me.Controls.Add(Me.nudJD)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.chkGPS)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.nudMoudleID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboBit)
        Me.Controls.Add(Me.cboContrType)
        Me.Controls.Add(Me.cboComPort)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblBottom)
        Me.Controls.Add(Me.lblTop)
        Me.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Name = "UCCloud"
        Me.Size = New System.Drawing.Size(816, 36)
        CType(Me.nudMoudleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudWD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudJD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTop As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblBottom As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboComPort As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboBit As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nudMoudleID As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboContrType As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chkGPS As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents nudWD As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudJD As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents HGM6XXX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM7XXX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM4XX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9XXX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM6110ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM6120ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM7X10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM7X20ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM410ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM420ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM91XXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9120ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM92XXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9210ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9220ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM93XXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9310ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9320ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM94XXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9410ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9420ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM95XXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9510ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9520ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9530ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9540ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9560ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9580ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM96XXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9610ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HGM9620ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 其他ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
