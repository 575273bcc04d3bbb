''' <summary>
''' Gateway page, block 0 (address 1000), in the order of Config_GateWay: site name in entries
''' 0-19 (Unicode, one character an entry), server URL in 20-39, user name in 40-49 and module
''' password in 50-57 (ASCII, two characters an entry), server port in entry 58.
''' </summary>
Public Class Frm_GateWay_SG363_2G

#Region "窗体控制"
    Private Sub Frm_GateWay_SG363_2G_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    Private Sub Frm_GateWay_SG363_2G_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    Private Sub Frm_GateWay_SG363_2G_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If ReadWriteFlag = _ReadWriteFlag.更换型号 Then Exit Sub
        WriteValue()
    End Sub

    Private Sub Frm_GateWay_SG363_2G_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            With ContrConfig.BigConfigList(0)
                TextBox1.Text = UnicodeToChar(.ConfigList, 20, Config_GateWay.站点名称1)
                TextBox2.Text = AsciiToChar(.ConfigList, 40, Config_GateWay.服务器URL1)
                TextBox3.Text = AsciiToChar(.ConfigList, 20, Config_GateWay.注册用户名1)
                TextBox4.Text = AsciiToChar(.ConfigList, 16, Config_GateWay.模块密码1)
                NumericUpDown1.Value = .ConfigList(Config_GateWay.服务器端口).IndataValue
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            With ContrConfig.BigConfigList(0)
                CharToUnicode(.ConfigList, 20, Config_GateWay.站点名称1, TextBox1.Text)
                CharToAsciiChecked(TextBox2, .ConfigList, 40, Config_GateWay.服务器URL1)
                CharToAsciiChecked(TextBox3, .ConfigList, 20, Config_GateWay.注册用户名1)
                CharToAsciiChecked(TextBox4, .ConfigList, 16, Config_GateWay.模块密码1)
                .ConfigList(Config_GateWay.服务器端口).IndataValue = NumericUpDown1.Value
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Linguister()
        If LanguageSoft = Language.简体中文 Then
            GroupBox1.Text = "网关设置"
            Label1.Text = "站点名称"
            Label2.Text = "服务器URL"
            Label3.Text = "注册用户名"
            Label4.Text = "模块密码"
            Label5.Text = "服务器端口"
        Else
            GroupBox1.Text = "Gateway"
            Label1.Text = "Site Name"
            Label2.Text = "Server URL"
            Label3.Text = "User Name"
            Label4.Text = "Module Password"
            Label5.Text = "Server Port"
        End If
    End Sub
#End Region

End Class
