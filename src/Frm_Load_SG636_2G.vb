''' <summary>
''' Edits one group of load-protection settings, entry 6 of Define.ContrConfig.BigConfigList, by
''' mapping fourteen ConfigList entries (indices 0 to 13) onto edit controls, check boxes and combo
''' boxes. ReadValue copies the stored values into the controls, and WriteValue copies them back
''' using the same index map, so the two must change together. Define.ReadWriteFlag decides which
''' one runs whenever the form becomes enabled or visible. Closing the form writes unless the flag
''' marks a model change. Change handlers keep the percentage fields showing their absolute amps or
''' kW, and they show or hide the delay fields by overcurrent type.
''' </summary>
Public Class Frm_Load_SG636_2G

    ''' <summary>
    ''' Becoming enabled triggers a read or a write according to the shared flag; becoming disabled,
    ''' or any other flag value, does nothing.
    ''' </summary>
    Private Sub Frm_Load_SG636_2G_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            Select Case Define.ReadWriteFlag
                Case Define._ReadWriteFlag.读配置
                    Call ReadValue()
                Case Define._ReadWriteFlag.写配置
                    Call WriteValue()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Closing saves the control values into the configuration, except while the flag is 更换型号, when
    ''' the edits are not stored.
    ''' </summary>
    Private Sub Frm_Load_SG636_2G_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Define.ReadWriteFlag = Define._ReadWriteFlag.更换型号 Then Exit Sub
        Call WriteValue()
    End Sub

    ''' <summary>
    ''' Combo items must be added before ReadValue, because it sets SelectedIndex from stored
    ''' values; an index outside the item list throws and ends in the message box. ComboBox3 and
    ''' ComboBox2 take the same action list.
    ''' </summary>
    Private Sub Frm_Load_SG636_2G_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Define.LanguageSoft = Define.Language.简体中文 Then
            ComboBox3.Items.AddRange(CMM363.Para_SG363_2G.Cur_Action_C)
            ComboBox1.Items.AddRange(CMM363.Para_SG363_2G.DelayType_C)
            ComboBox2.Items.AddRange(CMM363.Para_SG363_2G.Cur_Action_C)
        Else
            ComboBox3.Items.AddRange(CMM363.Para_SG363_2G.Cur_Action_E)
            ComboBox1.Items.AddRange(CMM363.Para_SG363_2G.DelayType_E)
            ComboBox2.Items.AddRange(CMM363.Para_SG363_2G.Cur_Action_E)
        End If
        Call Linguister()
        Call ReadValue()
    End Sub
    ''' <summary>
    ''' Each control takes the entry at its fixed index. An exception stops the copy part-way, so
    ''' later controls keep their old values, and the error is only reported in a message box.
    ''' </summary>
    Private Sub ReadValue()
        Try
            Dim LoadConfig As BigConfig
            LoadConfig = Define.ContrConfig.BigConfigList(6)
            EditConfig_1.CValue = LoadConfig.ConfigList(0).IndataValue '电流互感器变比
            EditConfig_2.CValue = LoadConfig.ConfigList(1).IndataValue '额定电流
            EditConfig_3.CValue = LoadConfig.ConfigList(2).IndataValue '额定功率
            ' Only a stored 1 checks the box; any other value leaves it unchecked.
            CheckBox2.Checked = IIf(LoadConfig.ConfigList(3).IndataValue = 1, True, False) '过流保护
            EditConfig_6.CValue = LoadConfig.ConfigList(4).IndataValue '过载电流
            ComboBox3.SelectedIndex = LoadConfig.ConfigList(5).IndataValue '过流保护动作
            ComboBox1.SelectedIndex = LoadConfig.ConfigList(6).IndataValue '过流类型
            EditConfig_4.CValue = LoadConfig.ConfigList(7).IndataValue '延时值
            EditConfig_5.CValue = LoadConfig.ConfigList(8).IndataValue '延时倍率

            CheckBox1.Checked = IIf(LoadConfig.ConfigList(9).IndataValue = 1, True, False) '过功率保护
            ' Index 13 belongs to the over-power action, so the over-power indices are not in
            ' control order; WriteValue uses the same mapping.
            ComboBox2.SelectedIndex = LoadConfig.ConfigList(13).IndataValue '过功率动作
            EditConfig_9.CValue = LoadConfig.ConfigList(10).IndataValue '阈值
            EditConfig_8.CValue = LoadConfig.ConfigList(11).IndataValue '返回值
            EditConfig_7.CValue = LoadConfig.ConfigList(12).IndataValue '延时值
            LoadConfig = Nothing
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of ReadValue: the same indices receive the control values, so a change to one mapping
    ''' must also be made in the other.
    ''' </summary>
    Private Sub WriteValue()
        Try
            Dim LoadConfig As BigConfig
            LoadConfig = Define.ContrConfig.BigConfigList(6)
            LoadConfig.ConfigList(0).IndataValue = EditConfig_1.CValue  '电流互感器变比
            LoadConfig.ConfigList(1).IndataValue = EditConfig_2.CValue '额定电流
            LoadConfig.ConfigList(2).IndataValue = EditConfig_3.CValue '额定功率
            ' Check boxes are stored as 1 or 0, which is the form ReadValue reads back.
            LoadConfig.ConfigList(3).IndataValue = IIf(CheckBox2.Checked = True, 1, 0) '过流保护
            LoadConfig.ConfigList(4).IndataValue = EditConfig_6.CValue '过载电流
            ' With no selection, -1 does not fit an entry and ends in the error message.
            LoadConfig.ConfigList(5).IndataValue = ComboBox3.SelectedIndex '过流保护动作
            LoadConfig.ConfigList(6).IndataValue = ComboBox1.SelectedIndex '过流类型
            ' Both delay fields are stored whatever ComboBox1 selects, including the one that is
            ' hidden.
            LoadConfig.ConfigList(7).IndataValue = EditConfig_4.CValue '延时值
            LoadConfig.ConfigList(8).IndataValue = EditConfig_5.CValue '延时倍率

            LoadConfig.ConfigList(9).IndataValue = IIf(CheckBox1.Checked = True, 1, 0) '功率过载保护
            LoadConfig.ConfigList(13).IndataValue = ComboBox2.SelectedIndex '过功率动作
            LoadConfig.ConfigList(10).IndataValue = EditConfig_9.CValue '阈值
            LoadConfig.ConfigList(11).IndataValue = EditConfig_8.CValue '返回值
            LoadConfig.ConfigList(12).IndataValue = EditConfig_7.CValue '延时值

            LoadConfig = Nothing
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Sets captions for the chosen language; the combo texts come from the lists picked in the
    ''' Load handler.
    ''' </summary>
    Private Sub Linguister()
        If Define.LanguageSoft = Define.Language.简体中文 Then
            GroupBox6.Text = "电流保护"
            EditConfig_1.CName = "电流互感器变比"
            EditConfig_2.CName = "额定电流"
            EditConfig_3.CName = "额定功率"
            CheckBox2.Text = "过流保护"
            EditConfig_6.CName = "过载电流"
            Label3.Text = "过流保护动作"
            Label2.Text = "过流类型"
            EditConfig_5.CName = "延时倍率"
            EditConfig_4.CName = "延时值"
            CheckBox1.Text = "过功率保护"
            Label1.Text = "过功率动作"
            EditConfig_9.CName = "阈值"
            EditConfig_8.CName = "返回值"
            EditConfig_7.CName = "延时值"
        Else
            GroupBox6.Text = "Current Alarms"
            EditConfig_1.CName = "Current Transform"
            EditConfig_2.CName = "Rated Current"
            EditConfig_3.CName = "Rated Power"
            CheckBox2.Text = "Over Current Alarms"
            EditConfig_6.CName = "Over Current"
            Label3.Text = "Action"
            Label2.Text = "Type"
            EditConfig_5.CName = "Multiply"
            EditConfig_4.CName = "Delay"
            CheckBox1.Text = "Overload Protection"
            Label1.Text = "Action"
            EditConfig_9.CName = "Set Value"
            EditConfig_8.CName = "Return"
            EditConfig_7.CName = "Delay"
        End If
    End Sub

    ''' <summary>
    ''' The over-power panel is usable only while its check box is checked; setting Checked in
    ''' ReadValue fires this handler too.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel3.Enabled = CheckBox1.Checked

    End Sub

    ''' <summary>
    ''' Also runs on CheckBox1 changes, but it only reads CheckBox2, so Panel4 is enabled exactly
    ''' while CheckBox2 is checked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged, CheckBox1.CheckedChanged
        Panel4.Enabled = CheckBox2.Checked
    End Sub

    Private Sub EditConfig_6_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_6.CValueChange
        ' Shows the overload as a percent of rated current plus its amps, using integer division:
        ' 120 with a rating of 50 gives 6000 \ 100 = 60, shown as "120%(60A)".
        EditConfig_6.CView = EditConfig_6.CValue & "%(" & EditConfig_6.CValue * EditConfig_2.CValue \ 100 & "A)"
    End Sub

    ''' <summary>
    ''' Type 0 uses a fixed delay value; any other type, including -1 for no selection, shows the
    ''' delay multiplier instead.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex = 0 Then
            EditConfig_5.Visible = False
            EditConfig_4.Visible = True
        Else
            EditConfig_5.Visible = True
            EditConfig_4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The rated current feeds the overload display, so that display is refreshed whenever the
    ''' rating changes.
    ''' </summary>
    Private Sub EditConfig_2_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_2.CValueChange
        EditConfig_6.CView = EditConfig_6.CValue & "%(" & EditConfig_6.CValue * EditConfig_2.CValue \ 100 & "A)"
    End Sub

    ''' <summary>
    ''' Both power thresholds are percentages of rated power; for example, 110 with 30 kW gives 3300
    ''' \ 100 = 33, shown as "110%(33kW)".
    ''' </summary>
    Private Sub EditConfig_3_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_3.CValueChange
        EditConfig_9.CView = EditConfig_9.CValue & "%(" & EditConfig_9.CValue * EditConfig_3.CValue \ 100 & "kW)"
        EditConfig_8.CView = EditConfig_8.CValue & "%(" & EditConfig_8.CValue * EditConfig_3.CValue \ 100 & "kW)"
    End Sub

    Private Sub EditConfig_9_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_9.CValueChange
        EditConfig_9.CView = EditConfig_9.CValue & "%(" & EditConfig_9.CValue * EditConfig_3.CValue \ 100 & "kW)"
    End Sub

    Private Sub EditConfig_8_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_8.CValueChange
        EditConfig_8.CView = EditConfig_8.CValue & "%(" & EditConfig_8.CValue * EditConfig_3.CValue \ 100 & "kW)"
    End Sub

    ''' <summary>
    ''' Makes the same read-or-write choice as the EnabledChanged handler, here on becoming visible;
    ''' when both events occur, the action runs twice.
    ''' </summary>
    Private Sub Frm_Load_SG636_2G_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible = True Then
            Select Case Define.ReadWriteFlag
                Case Define._ReadWriteFlag.读配置
                    Call ReadValue()
                Case Define._ReadWriteFlag.写配置
                    Call WriteValue()
            End Select
        End If
    End Sub
End Class
