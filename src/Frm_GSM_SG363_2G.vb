''' <summary>
''' GSM page, block 2 (address 1200), in the order of Config_GSM: GSM enable, PIN enable, PIN,
''' APN in entries 3-22, GPRS password in 23-32 and SMS centre number in 33-42 (ASCII, two
''' characters an entry).
''' </summary>
Public Class Frm_GSM_SG363_2G

#Region "窗体控制"
    Private Sub Frm_GSM_SG363_2G_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    Private Sub Frm_GSM_SG363_2G_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    Private Sub Frm_GSM_SG363_2G_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If ReadWriteFlag = _ReadWriteFlag.更换型号 Then Exit Sub
        WriteValue()
    End Sub

    Private Sub Frm_GSM_SG363_2G_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            With ContrConfig.BigConfigList(2)
                CheckBox1.Checked = IIf(.ConfigList(Config_GSM.GSM使能).IndataValue = 1, True, False)
                CheckBox2.Checked = IIf(.ConfigList(Config_GSM.PIN使能).IndataValue = 1, True, False)
                NumericUpDown1.Value = .ConfigList(Config_GSM.PIN).IndataValue
                TextBox1.Text = AsciiToChar(.ConfigList, 40, Config_GSM.APN1)
                TextBox2.Text = AsciiToChar(.ConfigList, 20, Config_GSM.GPRS密码1)
                TextBox3.Text = AsciiToChar(.ConfigList, 20, Config_GSM.短信中心号码1)
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            With ContrConfig.BigConfigList(2)
                .ConfigList(Config_GSM.GSM使能).IndataValue = IIf(CheckBox1.Checked, 1, 0)
                .ConfigList(Config_GSM.PIN使能).IndataValue = IIf(CheckBox2.Checked, 1, 0)
                .ConfigList(Config_GSM.PIN).IndataValue = NumericUpDown1.Value
                CharToAsciiChecked(TextBox1, .ConfigList, 40, Config_GSM.APN1)
                CharToAsciiChecked(TextBox2, .ConfigList, 20, Config_GSM.GPRS密码1)
                CharToAsciiChecked(TextBox3, .ConfigList, 20, Config_GSM.短信中心号码1)
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Linguister()
        If LanguageSoft = Language.简体中文 Then
            GroupBox1.Text = "GSM"
            CheckBox1.Text = "GSM使能"
            CheckBox2.Text = "PIN使能"
            Label2.Text = "APN"
            Label3.Text = "GPRS密码"
            Label4.Text = "短信中心号码"
        Else
            GroupBox1.Text = "GSM"
            CheckBox1.Text = "GSM Enable"
            CheckBox2.Text = "PIN Enable"
            Label2.Text = "APN"
            Label3.Text = "GPRS Password"
            Label4.Text = "SMS Centre Number"
        End If
    End Sub
#End Region

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        NumericUpDown1.Enabled = CheckBox2.Checked
    End Sub
End Class
