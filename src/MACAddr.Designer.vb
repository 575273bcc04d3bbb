<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MACAddr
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
        Me.txtMAC6 = New System.Windows.Forms.TextBox
        Me.txtMAC5 = New System.Windows.Forms.TextBox
        Me.txtMAC4 = New System.Windows.Forms.TextBox
        Me.txtMAC3 = New System.Windows.Forms.TextBox
        Me.txtMAC2 = New System.Windows.Forms.TextBox
        Me.txtMAC1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtMAC6
        '
        Me.txtMAC6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMAC6.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.txtMAC6.Location = New System.Drawing.Point(197, 3)
        Me.txtMAC6.MaxLength = 2
        Me.txtMAC6.Name = "txtMAC6"
        Me.txtMAC6.Size = New System.Drawing.Size(27, 16)
        Me.txtMAC6.TabIndex = 15
        Me.txtMAC6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMAC5
        '
        Me.txtMAC5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMAC5.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.txtMAC5.Location = New System.Drawing.Point(157, 3)
        Me.txtMAC5.MaxLength = 2
        Me.txtMAC5.Name = "txtMAC5"
        Me.txtMAC5.Size = New System.Drawing.Size(27, 16)
        Me.txtMAC5.TabIndex = 15
        Me.txtMAC5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMAC4
        '
        Me.txtMAC4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMAC4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.txtMAC4.Location = New System.Drawing.Point(118, 3)
        Me.txtMAC4.MaxLength = 2
        Me.txtMAC4.Name = "txtMAC4"
        Me.txtMAC4.Size = New System.Drawing.Size(27, 16)
        Me.txtMAC4.TabIndex = 15
        Me.txtMAC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMAC3
        '
        Me.txtMAC3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMAC3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.txtMAC3.Location = New System.Drawing.Point(79, 3)
        Me.txtMAC3.MaxLength = 2
        Me.txtMAC3.Name = "txtMAC3"
        Me.txtMAC3.Size = New System.Drawing.Size(27, 16)
        Me.txtMAC3.TabIndex = 15
        Me.txtMAC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMAC2
        '
        Me.txtMAC2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMAC2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.txtMAC2.Location = New System.Drawing.Point(40, 3)
        Me.txtMAC2.MaxLength = 2
        Me.txtMAC2.Name = "txtMAC2"
        Me.txtMAC2.Size = New System.Drawing.Size(27, 16)
        Me.txtMAC2.TabIndex = 15
        Me.txtMAC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMAC1
        '
        Me.txtMAC1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMAC1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.txtMAC1.Location = New System.Drawing.Point(1, 3)
        Me.txtMAC1.MaxLength = 2
        Me.txtMAC1.Name = "txtMAC1"
        Me.txtMAC1.Size = New System.Drawing.Size(27, 16)
        Me.txtMAC1.TabIndex = 15
        Me.txtMAC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(188, 4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(6, 14)
        Me.TextBox2.TabIndex = 13
        Me.TextBox2.Text = "-"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Location = New System.Drawing.Point(109, 5)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(6, 14)
        Me.TextBox8.TabIndex = 14
        Me.TextBox8.Text = "-"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Location = New System.Drawing.Point(148, 5)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(6, 14)
        Me.TextBox10.TabIndex = 13
        Me.TextBox10.Text = "-"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Location = New System.Drawing.Point(71, 5)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(6, 14)
        Me.TextBox7.TabIndex = 13
        Me.TextBox7.Text = "-"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Location = New System.Drawing.Point(32, 5)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(6, 14)
        Me.TextBox6.TabIndex = 12
        Me.TextBox6.Text = "-"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(226, 21)
        Me.TextBox1.TabIndex = 7
        '
        'MACAddr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtMAC6)
        Me.Controls.Add(Me.txtMAC5)
        Me.Controls.Add(Me.txtMAC1)
        Me.Controls.Add(Me.txtMAC4)
        Me.Controls.Add(Me.txtMAC3)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.txtMAC2)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "MACAddr"
        Me.Size = New System.Drawing.Size(230, 22)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMAC6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMAC5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMAC4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMAC3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMAC2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMAC1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
