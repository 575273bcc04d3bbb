''' <summary>
''' Gen voltage page, block 5 (Gen, address 2000), entries 6-21: over-voltage shutdown (enable,
''' threshold, return, delay) 6-9, over-voltage warning 10-13, under-voltage shutdown 14-17 and
''' under-voltage warning 18-21. Thresholds and returns are percent of the rated voltage in entry 1
''' (volts); delays in seconds.
''' </summary>
Public Class Frm_Gen_Voltage

#Region "窗体控制"
    Private Sub Frm_Gen_Voltage_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    Private Sub Frm_Gen_Voltage_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    Private Sub Frm_Gen_Voltage_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If ReadWriteFlag = _ReadWriteFlag.更换型号 Then Exit Sub
        WriteValue()
    End Sub

    Private Sub Frm_Gen_Voltage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            With ContrConfig.BigConfigList(5)
                CheckBox1.Checked = IIf(.ConfigList(6).IndataValue = 1, True, False)
                EditConfig_1.CValue = .ConfigList(7).IndataValue
                EditConfig_2.CValue = .ConfigList(8).IndataValue
                EditConfig_3.CValue = .ConfigList(9).IndataValue
                CheckBox2.Checked = IIf(.ConfigList(10).IndataValue = 1, True, False)
                EditConfig_4.CValue = .ConfigList(11).IndataValue
                EditConfig_5.CValue = .ConfigList(12).IndataValue
                EditConfig_6.CValue = .ConfigList(13).IndataValue
                CheckBox3.Checked = IIf(.ConfigList(14).IndataValue = 1, True, False)
                EditConfig_7.CValue = .ConfigList(15).IndataValue
                EditConfig_8.CValue = .ConfigList(16).IndataValue
                EditConfig_9.CValue = .ConfigList(17).IndataValue
                CheckBox4.Checked = IIf(.ConfigList(18).IndataValue = 1, True, False)
                EditConfig_10.CValue = .ConfigList(19).IndataValue
                EditConfig_11.CValue = .ConfigList(20).IndataValue
                EditConfig_12.CValue = .ConfigList(21).IndataValue
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            With ContrConfig.BigConfigList(5)
                .ConfigList(6).IndataValue = IIf(CheckBox1.Checked, 1, 0)
                .ConfigList(7).IndataValue = EditConfig_1.CValue
                .ConfigList(8).IndataValue = EditConfig_2.CValue
                .ConfigList(9).IndataValue = EditConfig_3.CValue
                .ConfigList(10).IndataValue = IIf(CheckBox2.Checked, 1, 0)
                .ConfigList(11).IndataValue = EditConfig_4.CValue
                .ConfigList(12).IndataValue = EditConfig_5.CValue
                .ConfigList(13).IndataValue = EditConfig_6.CValue
                .ConfigList(14).IndataValue = IIf(CheckBox3.Checked, 1, 0)
                .ConfigList(15).IndataValue = EditConfig_7.CValue
                .ConfigList(16).IndataValue = EditConfig_8.CValue
                .ConfigList(17).IndataValue = EditConfig_9.CValue
                .ConfigList(18).IndataValue = IIf(CheckBox4.Checked, 1, 0)
                .ConfigList(19).IndataValue = EditConfig_10.CValue
                .ConfigList(20).IndataValue = EditConfig_11.CValue
                .ConfigList(21).IndataValue = EditConfig_12.CValue
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Linguister()
        If LanguageSoft = Language.简体中文 Then
            GroupBox9.Text = "发电机电压"
            CheckBox1.Text = "过压停机"
            EditConfig_1.CName = "阈值"
            EditConfig_2.CName = "返回值"
            EditConfig_3.CName = "延时值"
            CheckBox2.Text = "过压警告"
            EditConfig_4.CName = "阈值"
            EditConfig_5.CName = "返回值"
            EditConfig_6.CName = "延时值"
            CheckBox3.Text = "欠压停机"
            EditConfig_7.CName = "阈值"
            EditConfig_8.CName = "返回值"
            EditConfig_9.CName = "延时值"
            CheckBox4.Text = "欠压警告"
            EditConfig_10.CName = "阈值"
            EditConfig_11.CName = "返回值"
            EditConfig_12.CName = "延时值"
        Else
            GroupBox9.Text = "Gen Voltage"
            CheckBox1.Text = "Over Volt Shutdown"
            EditConfig_1.CName = "Set Value"
            EditConfig_2.CName = "Return"
            EditConfig_3.CName = "Delay"
            CheckBox2.Text = "Over Volt Warn"
            EditConfig_4.CName = "Set Value"
            EditConfig_5.CName = "Return"
            EditConfig_6.CName = "Delay"
            CheckBox3.Text = "Under Volt Shutdown"
            EditConfig_7.CName = "Set Value"
            EditConfig_8.CName = "Return"
            EditConfig_9.CName = "Delay"
            CheckBox4.Text = "Under Volt Warn"
            EditConfig_10.CName = "Set Value"
            EditConfig_11.CName = "Return"
            EditConfig_12.CName = "Delay"
        End If
    End Sub
#End Region

#Region "告警"
    ''' <summary>
    ''' Disabling a panel only blocks editing, and its values are still saved.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel2.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel4.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel5.Enabled = CheckBox4.Checked
    End Sub

    ''' <summary>
    ''' The percent and the volts it stands for at the rated voltage, e.g. 110% at 230V gives "110%(253V)".
    ''' </summary>
    Private Sub Percent_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange, EditConfig_2.CValueChange, EditConfig_4.CValueChange, EditConfig_5.CValueChange, EditConfig_7.CValueChange, EditConfig_8.CValueChange, EditConfig_10.CValueChange, EditConfig_11.CValueChange
        Dim Edit As EditConfig_ = sender
        Edit.CView = Edit.CValue & "%(" & Format(Edit.CValue * ContrConfig.BigConfigList(5).ConfigList(1).IndataValue / 100, "0") & "V)"
    End Sub
#End Region
End Class
