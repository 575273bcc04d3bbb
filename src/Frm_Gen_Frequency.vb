''' <summary>
''' Gen frequency page, block 5 (Gen, address 2000), entries 22-37: over-frequency shutdown
''' (enable, threshold, return, delay) 22-25, over-frequency warning 26-29, under-frequency shutdown
''' 30-33 and under-frequency warning 34-37; entries 38-41 stay reserved. Thresholds and returns are
''' percent of the rated frequency in entry 2 (tenths of a hertz); delays in seconds.
''' </summary>
Public Class Frm_Gen_Frequency

#Region "窗体控制"
    Private Sub Frm_Gen_Frequency_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    Private Sub Frm_Gen_Frequency_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    Private Sub Frm_Gen_Frequency_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If ReadWriteFlag = _ReadWriteFlag.更换型号 Then Exit Sub
        WriteValue()
    End Sub

    Private Sub Frm_Gen_Frequency_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            With ContrConfig.BigConfigList(5)
                CheckBox1.Checked = IIf(.ConfigList(22).IndataValue = 1, True, False)
                EditConfig_1.CValue = .ConfigList(23).IndataValue
                EditConfig_2.CValue = .ConfigList(24).IndataValue
                EditConfig_3.CValue = .ConfigList(25).IndataValue
                CheckBox2.Checked = IIf(.ConfigList(26).IndataValue = 1, True, False)
                EditConfig_4.CValue = .ConfigList(27).IndataValue
                EditConfig_5.CValue = .ConfigList(28).IndataValue
                EditConfig_6.CValue = .ConfigList(29).IndataValue
                CheckBox3.Checked = IIf(.ConfigList(30).IndataValue = 1, True, False)
                EditConfig_7.CValue = .ConfigList(31).IndataValue
                EditConfig_8.CValue = .ConfigList(32).IndataValue
                EditConfig_9.CValue = .ConfigList(33).IndataValue
                CheckBox4.Checked = IIf(.ConfigList(34).IndataValue = 1, True, False)
                EditConfig_10.CValue = .ConfigList(35).IndataValue
                EditConfig_11.CValue = .ConfigList(36).IndataValue
                EditConfig_12.CValue = .ConfigList(37).IndataValue
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            With ContrConfig.BigConfigList(5)
                .ConfigList(22).IndataValue = IIf(CheckBox1.Checked, 1, 0)
                .ConfigList(23).IndataValue = EditConfig_1.CValue
                .ConfigList(24).IndataValue = EditConfig_2.CValue
                .ConfigList(25).IndataValue = EditConfig_3.CValue
                .ConfigList(26).IndataValue = IIf(CheckBox2.Checked, 1, 0)
                .ConfigList(27).IndataValue = EditConfig_4.CValue
                .ConfigList(28).IndataValue = EditConfig_5.CValue
                .ConfigList(29).IndataValue = EditConfig_6.CValue
                .ConfigList(30).IndataValue = IIf(CheckBox3.Checked, 1, 0)
                .ConfigList(31).IndataValue = EditConfig_7.CValue
                .ConfigList(32).IndataValue = EditConfig_8.CValue
                .ConfigList(33).IndataValue = EditConfig_9.CValue
                .ConfigList(34).IndataValue = IIf(CheckBox4.Checked, 1, 0)
                .ConfigList(35).IndataValue = EditConfig_10.CValue
                .ConfigList(36).IndataValue = EditConfig_11.CValue
                .ConfigList(37).IndataValue = EditConfig_12.CValue
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Linguister()
        If LanguageSoft = Language.简体中文 Then
            GroupBox9.Text = "发电机频率"
            CheckBox1.Text = "过频停机"
            EditConfig_1.CName = "阈值"
            EditConfig_2.CName = "返回值"
            EditConfig_3.CName = "延时值"
            CheckBox2.Text = "过频警告"
            EditConfig_4.CName = "阈值"
            EditConfig_5.CName = "返回值"
            EditConfig_6.CName = "延时值"
            CheckBox3.Text = "欠频停机"
            EditConfig_7.CName = "阈值"
            EditConfig_8.CName = "返回值"
            EditConfig_9.CName = "延时值"
            CheckBox4.Text = "欠频警告"
            EditConfig_10.CName = "阈值"
            EditConfig_11.CName = "返回值"
            EditConfig_12.CName = "延时值"
        Else
            GroupBox9.Text = "Gen Frequency"
            CheckBox1.Text = "Over Freq Shutdown"
            EditConfig_1.CName = "Set Value"
            EditConfig_2.CName = "Return"
            EditConfig_3.CName = "Delay"
            CheckBox2.Text = "Over Freq Warn"
            EditConfig_4.CName = "Set Value"
            EditConfig_5.CName = "Return"
            EditConfig_6.CName = "Delay"
            CheckBox3.Text = "Under Freq Shutdown"
            EditConfig_7.CName = "Set Value"
            EditConfig_8.CName = "Return"
            EditConfig_9.CName = "Delay"
            CheckBox4.Text = "Under Freq Warn"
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
    ''' The percent and the hertz it stands for at the rated frequency, e.g. 90% at 50.0Hz gives "90%(45.0Hz)".
    ''' </summary>
    Private Sub Percent_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange, EditConfig_2.CValueChange, EditConfig_4.CValueChange, EditConfig_5.CValueChange, EditConfig_7.CValueChange, EditConfig_8.CValueChange, EditConfig_10.CValueChange, EditConfig_11.CValueChange
        Dim Edit As EditConfig_ = sender
        Edit.CView = Edit.CValue & "%(" & Format(Edit.CValue * ContrConfig.BigConfigList(5).ConfigList(2).IndataValue / 100 / 10, "0.0") & "Hz)"
    End Sub
#End Region
End Class
