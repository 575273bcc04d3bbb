' Edits the battery over-voltage and under-voltage warning settings held in entries 43 to 50 of
' ContrConfig.BigConfigList(5). ReadValue copies those entries into the check boxes and editors,
' and WriteValue copies them back. Both run when the form is re-enabled, chosen by
' Define.ReadWriteFlag. The form also writes when it closes, unless the flag is 更换型号. Value-change
' handlers show each percentage alongside a voltage derived from entry 42, and Linguister sets the
' captions for the current language.
Imports CMM363.Define

Public Class Frm_Gen_Battery

#Region "窗体控制"

    ''' <summary>
    ''' Re-enabling the form is what triggers a sync with the shared configuration: the read flag
    ''' refreshes the controls and the write flag stores them. Any other flag does nothing here.
    ''' </summary>
    Private Sub Frm_Gen_Battery_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            Select Case Define.ReadWriteFlag
                Case Define._ReadWriteFlag.读配置
                    Call ReadValue()
                Case Define._ReadWriteFlag.写配置
                    Call WriteValue()
            End Select
        End If
    End Sub

    Private Sub Frm_Gen_Battery_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing under the 更换型号 flag skips the write, so control values are not copied back over
        ' the configuration.
        If ReadWriteFlag = _ReadWriteFlag.更换型号 Then Exit Sub
        Call WriteValue()
    End Sub

    Private Sub Frm_Gen_Battery_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Captions are set before the values are loaded.
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' Entries 43 to 46 are the over-voltage enable, threshold, return and delay. Entries
            ' 47 to 50 are the same four for under-voltage.
            With ContrConfig.BigConfigList(5)
                ' The enable flag is stored as a number, and only a value of 1 checks the box.
                CheckBox4.Checked = IIf(.ConfigList(43).IndataValue = 1, True, False)
                EditConfig_13.CValue = .ConfigList(44).IndataValue
                EditConfig_11.CValue = .ConfigList(45).IndataValue
                EditConfig_12.CValue = .ConfigList(46).IndataValue
                '
                CheckBox3.Checked = IIf(.ConfigList(47).IndataValue = 1, True, False)
                EditConfig_8.CValue = .ConfigList(48).IndataValue
                EditConfig_6.CValue = .ConfigList(49).IndataValue
                EditConfig_7.CValue = .ConfigList(50).IndataValue
            End With

        Catch ex As Exception
            ' Errors are shown and not rethrown, so controls assigned before the failure keep
            ' their new values.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            With ContrConfig.BigConfigList(5)
                ' A checked box is stored as 1 and an unchecked box as 0, matching the test in
                ' ReadValue.
                .ConfigList(43).IndataValue = IIf(CheckBox4.Checked, 1, 0)
                .ConfigList(44).IndataValue = EditConfig_13.CValue
                .ConfigList(45).IndataValue = EditConfig_11.CValue
                .ConfigList(46).IndataValue = EditConfig_12.CValue
                '
                .ConfigList(47).IndataValue = IIf(CheckBox3.Checked, 1, 0)
                .ConfigList(48).IndataValue = EditConfig_8.CValue
                .ConfigList(49).IndataValue = EditConfig_6.CValue
                .ConfigList(50).IndataValue = EditConfig_7.CValue
            End With

        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Linguister()
        ' Any language other than 简体中文 gets the English captions.
        If LanguageSoft = Define.Language.简体中文 Then
            GroupBox6.Text = "电池电压"
            CheckBox4.Text = "过压警告"
            EditConfig_13.CName = "阈值"
            EditConfig_11.CName = "返回值"
            EditConfig_12.CName = "延时值"
            CheckBox3.Text = "欠压警告"
            EditConfig_8.CName = "阈值"
            EditConfig_6.CName = "返回值"
            EditConfig_7.CName = "延时值"
        Else
            GroupBox6.Text = "Plant Battery"
            CheckBox4.Text = "Over Volt Warn"
            EditConfig_13.CName = "Set Value"
            EditConfig_11.CName = "Return"
            EditConfig_12.CName = "Delay"
            CheckBox3.Text = "Under Volt Warn"
            EditConfig_8.CName = "Set Value"
            EditConfig_6.CName = "Return"
            EditConfig_7.CName = "Delay"
        End If
    End Sub
#End Region

#Region "过压警告"
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        ' The panel is enabled only while the over-voltage warning is checked.
        Panel6.Enabled = CheckBox4.Checked
    End Sub

    Private Sub EditConfig_13_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_13.CValueChange
        ' The percentage is scaled by entry 42, then divided by 100 and by 10. For example, CValue
        ' 110 with entry 42 at 240 gives 110*240/100/10 = 26.4, shown as "110%(26.4V)".
        EditConfig_13.CView = EditConfig_13.CValue & "%" & "(" & Format(EditConfig_13.CValue * ContrConfig.BigConfigList(5).ConfigList(42).IndataValue / 100 / 10, "0.0") & "V)"
    End Sub

    Private Sub EditConfig_11_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_11.CValueChange
        ' Uses the same scaling as the threshold, so a return value of 105 with entry 42 at 240
        ' shows "105%(25.2V)".
        EditConfig_11.CView = EditConfig_11.CValue & "%" & "(" & Format(EditConfig_11.CValue * ContrConfig.BigConfigList(5).ConfigList(42).IndataValue / 100 / 10, "0.0") & "V)"
    End Sub
#End Region

#Region "欠压警告"
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' The panel is enabled only while the under-voltage warning is checked.
        Panel5.Enabled = CheckBox3.Checked
    End Sub

    Private Sub EditConfig_8_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_8.CValueChange
        ' A threshold of 90 with entry 42 at 240 shows "90%(21.6V)".
        EditConfig_8.CView = EditConfig_8.CValue & "%" & "(" & Format(EditConfig_8.CValue * ContrConfig.BigConfigList(5).ConfigList(42).IndataValue / 100 / 10, "0.0") & "V)"
    End Sub

    Private Sub EditConfig_6_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_6.CValueChange
        ' Uses the same percent-to-volt scaling as the other handlers, based on entry 42.
        EditConfig_6.CView = EditConfig_6.CValue & "%" & "(" & Format(EditConfig_6.CValue * ContrConfig.BigConfigList(5).ConfigList(42).IndataValue / 100 / 10, "0.0") & "V)"
    End Sub
#End Region

End Class
