''' <summary>
''' GPS page, block 1 (address 1100), in the order of Config_GPS: GPS enable in entry 0, then
''' longitude and latitude, each a signed 32-bit value in millionths of a degree over two entries,
''' low word first.
''' </summary>
Public Class Frm_GPS_SG363_2G

#Region "窗体控制"
    Private Sub Frm_GPS_SG363_2G_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    Private Sub Frm_GPS_SG363_2G_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    Private Sub Frm_GPS_SG363_2G_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If ReadWriteFlag = _ReadWriteFlag.更换型号 Then Exit Sub
        WriteValue()
    End Sub

    Private Sub Frm_GPS_SG363_2G_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            With ContrConfig.BigConfigList(1)
                CheckBox1.Checked = IIf(.ConfigList(Config_GPS.GPS使能).IndataValue = 1, True, False)
                NumericUpDown1.Value = CU16toInt32(.ConfigList(Config_GPS.经度高位).IndataValue, .ConfigList(Config_GPS.经度低位).IndataValue) / 1000000D
                NumericUpDown2.Value = CU16toInt32(.ConfigList(Config_GPS.纬度高位).IndataValue, .ConfigList(Config_GPS.纬度低位).IndataValue) / 1000000D
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            Dim Value As UInt32
            With ContrConfig.BigConfigList(1)
                .ConfigList(Config_GPS.GPS使能).IndataValue = IIf(CheckBox1.Checked, 1, 0)
                Value = CUint32(NumericUpDown1.Value * 1000000D)
                .ConfigList(Config_GPS.经度低位).IndataValue = Value And &HFFFF
                .ConfigList(Config_GPS.经度高位).IndataValue = Value >> 16
                Value = CUint32(NumericUpDown2.Value * 1000000D)
                .ConfigList(Config_GPS.纬度低位).IndataValue = Value And &HFFFF
                .ConfigList(Config_GPS.纬度高位).IndataValue = Value >> 16
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Linguister()
        If LanguageSoft = Language.简体中文 Then
            GroupBox1.Text = "GPS"
            CheckBox1.Text = "GPS使能"
            Label1.Text = "经度"
            Label2.Text = "纬度"
        Else
            GroupBox1.Text = "GPS"
            CheckBox1.Text = "GPS Enable"
            Label1.Text = "Longitude"
            Label2.Text = "Latitude"
        End If
    End Sub
#End Region

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The coordinates are typed in only while GPS is off; their values are kept.
        NumericUpDown1.Enabled = Not CheckBox1.Checked
        NumericUpDown2.Enabled = Not CheckBox1.Checked
    End Sub
End Class
