<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Curve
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelP1 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.LabelP2 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.LabelP3 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.LabelP4 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.LabelP5 = New System.Windows.Forms.Label()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.LabelP6 = New System.Windows.Forms.Label()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.LabelP7 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.LabelP8 = New System.Windows.Forms.Label()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Text = "曲线类型"
        Me.Label1.Name = "Label1"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(90, 12)
        Me.ComboBox1.Size = New System.Drawing.Size(300, 20)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.LabelP1)
        Me.Panel1.Controls.Add(Me.NumericUpDown1)
        Me.Panel1.Controls.Add(Me.NumericUpDown9)
        Me.Panel1.Controls.Add(Me.LabelP2)
        Me.Panel1.Controls.Add(Me.NumericUpDown2)
        Me.Panel1.Controls.Add(Me.NumericUpDown10)
        Me.Panel1.Controls.Add(Me.LabelP3)
        Me.Panel1.Controls.Add(Me.NumericUpDown3)
        Me.Panel1.Controls.Add(Me.NumericUpDown11)
        Me.Panel1.Controls.Add(Me.LabelP4)
        Me.Panel1.Controls.Add(Me.NumericUpDown4)
        Me.Panel1.Controls.Add(Me.NumericUpDown12)
        Me.Panel1.Controls.Add(Me.LabelP5)
        Me.Panel1.Controls.Add(Me.NumericUpDown5)
        Me.Panel1.Controls.Add(Me.NumericUpDown13)
        Me.Panel1.Controls.Add(Me.LabelP6)
        Me.Panel1.Controls.Add(Me.NumericUpDown6)
        Me.Panel1.Controls.Add(Me.NumericUpDown14)
        Me.Panel1.Controls.Add(Me.LabelP7)
        Me.Panel1.Controls.Add(Me.NumericUpDown7)
        Me.Panel1.Controls.Add(Me.NumericUpDown15)
        Me.Panel1.Controls.Add(Me.LabelP8)
        Me.Panel1.Controls.Add(Me.NumericUpDown8)
        Me.Panel1.Controls.Add(Me.NumericUpDown16)
        Me.Panel1.Location = New System.Drawing.Point(12, 44)
        Me.Panel1.Size = New System.Drawing.Size(300, 290)
        Me.Panel1.Name = "Panel1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(60, 6)
        Me.Label2.Text = "输入(Ω)"
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(180, 6)
        Me.Label3.Text = "读数(°C)"
        Me.Label3.Name = "Label3"
        '
        'LabelP1
        '
        Me.LabelP1.AutoSize = True
        Me.LabelP1.Location = New System.Drawing.Point(12, 34)
        Me.LabelP1.Text = "1"
        Me.LabelP1.Name = "LabelP1"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Location = New System.Drawing.Point(60, 30)
        Me.NumericUpDown1.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {65535, 0, 0, 131072})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(180, 30)
        Me.NumericUpDown9.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        '
        'LabelP2
        '
        Me.LabelP2.AutoSize = True
        Me.LabelP2.Location = New System.Drawing.Point(12, 64)
        Me.LabelP2.Text = "2"
        Me.LabelP2.Name = "LabelP2"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DecimalPlaces = 2
        Me.NumericUpDown2.Location = New System.Drawing.Point(60, 60)
        Me.NumericUpDown2.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {65535, 0, 0, 131072})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(180, 60)
        Me.NumericUpDown10.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        '
        'LabelP3
        '
        Me.LabelP3.AutoSize = True
        Me.LabelP3.Location = New System.Drawing.Point(12, 94)
        Me.LabelP3.Text = "3"
        Me.LabelP3.Name = "LabelP3"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.DecimalPlaces = 2
        Me.NumericUpDown3.Location = New System.Drawing.Point(60, 90)
        Me.NumericUpDown3.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {65535, 0, 0, 131072})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(180, 90)
        Me.NumericUpDown11.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        '
        'LabelP4
        '
        Me.LabelP4.AutoSize = True
        Me.LabelP4.Location = New System.Drawing.Point(12, 124)
        Me.LabelP4.Text = "4"
        Me.LabelP4.Name = "LabelP4"
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.DecimalPlaces = 2
        Me.NumericUpDown4.Location = New System.Drawing.Point(60, 120)
        Me.NumericUpDown4.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {65535, 0, 0, 131072})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(180, 120)
        Me.NumericUpDown12.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        '
        'LabelP5
        '
        Me.LabelP5.AutoSize = True
        Me.LabelP5.Location = New System.Drawing.Point(12, 154)
        Me.LabelP5.Text = "5"
        Me.LabelP5.Name = "LabelP5"
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.DecimalPlaces = 2
        Me.NumericUpDown5.Location = New System.Drawing.Point(60, 150)
        Me.NumericUpDown5.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {65535, 0, 0, 131072})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(180, 150)
        Me.NumericUpDown13.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        '
        'LabelP6
        '
        Me.LabelP6.AutoSize = True
        Me.LabelP6.Location = New System.Drawing.Point(12, 184)
        Me.LabelP6.Text = "6"
        Me.LabelP6.Name = "LabelP6"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.DecimalPlaces = 2
        Me.NumericUpDown6.Location = New System.Drawing.Point(60, 180)
        Me.NumericUpDown6.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {65535, 0, 0, 131072})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(180, 180)
        Me.NumericUpDown14.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        '
        'LabelP7
        '
        Me.LabelP7.AutoSize = True
        Me.LabelP7.Location = New System.Drawing.Point(12, 214)
        Me.LabelP7.Text = "7"
        Me.LabelP7.Name = "LabelP7"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.DecimalPlaces = 2
        Me.NumericUpDown7.Location = New System.Drawing.Point(60, 210)
        Me.NumericUpDown7.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {65535, 0, 0, 131072})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(180, 210)
        Me.NumericUpDown15.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        '
        'LabelP8
        '
        Me.LabelP8.AutoSize = True
        Me.LabelP8.Location = New System.Drawing.Point(12, 244)
        Me.LabelP8.Text = "8"
        Me.LabelP8.Name = "LabelP8"
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.DecimalPlaces = 2
        Me.NumericUpDown8.Location = New System.Drawing.Point(60, 240)
        Me.NumericUpDown8.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {65535, 0, 0, 131072})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(180, 240)
        Me.NumericUpDown16.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(330, 44)
        Me.PictureBox1.Size = New System.Drawing.Size(310, 260)
        Me.PictureBox1.Name = "PictureBox1"
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(470, 315)
        Me.OK_Button.Size = New System.Drawing.Size(80, 25)
        Me.OK_Button.Text = "确定"
        Me.OK_Button.UseVisualStyleBackColor = True
        Me.OK_Button.Name = "OK_Button"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(560, 315)
        Me.Cancel_Button.Size = New System.Drawing.Size(80, 25)
        Me.Cancel_Button.Text = "取消"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'Frm_Curve
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(660, 355)
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Name = "Frm_Curve"
        Me.Text = "Frm_Curve"
        Me.Panel1.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelP1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelP2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelP3 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelP4 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelP5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelP6 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelP7 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelP8 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
