''' <summary>
''' Edits the settings of programmable sensor 1, which are kept in block 7 of the shared
''' ContrConfig, plus one value from block 4. Load fills the fixed combo lists in the current
''' language, sets captions through Linguister and then calls ReadValue to copy stored entries into
''' the controls. WriteValue copies the controls back into the same entries. The shared
''' ReadWriteFlag also decides whether to read or write each time the form becomes enabled or
''' visible, and closing the form writes unless the flag is 更换型号. Changing the sensor type in
''' ComboBox1 rebuilds the curve list, the units and the layout, and Button1 hands the chosen curve
''' to Frm_Curve through the shared CurveDefine.
''' </summary>
Public Class Frm_Sensor1_SG636_2G

    ''' <summary>
    ''' Acts only when the form turns enabled, and ReadWriteFlag picks the direction; any other flag
    ''' value does nothing. VisibleChanged makes the same choice, so a form that becomes both
    ''' visible and enabled can run it twice.
    ''' </summary>
    Private Sub Frm_Sensor1_SG636_2G_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    Private Sub Frm_Sensor1_SG636_2G_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' With 更换型号 the final write is skipped, so ContrConfig keeps the values it held before
        ' this form was closed.
        If ReadWriteFlag = _ReadWriteFlag.更换型号 Then
            Exit Sub
        End If
        WriteValue()
    End Sub

    Private Sub Frm_Sensor1_SG636_2G_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Items are appended, not replaced, so the lists depend on Load running once per form
        ' instance. The language is read only here, so a later language change does not refill
        ' them.
        If LanguageSoft = Language.简体中文 Then
            ComboBox1.Items.AddRange(SensorType_C)
            ComboBox3.Items.AddRange(Cur_Action_C)
            ComboBox6.Items.AddRange(Input_C)
            ComboBox4.Items.AddRange(InputAv_C)
        Else
            ComboBox1.Items.AddRange(SensorType_E)
            ComboBox3.Items.AddRange(Cur_Action_E)
            ComboBox6.Items.AddRange(Input_E)
            ComboBox4.Items.AddRange(InputAv_E)
        End If
        Linguister()
        ' ReadValue comes last because setting SelectedIndex on a list that is still empty would
        ' throw.
        ReadValue()
    End Sub

    ''' <summary>
    ''' Each sensor type sets which panels can be used, the layout heights, the curve list in
    ''' ComboBox2 with a default curve, and the unit and range text of the six threshold editors. A
    ''' selection of -1 or above 4 matches no case and leaves everything as it was.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Select Case ComboBox1.SelectedIndex
            Case 0 '无效输入
                ' Resetting ComboBox6 to 0 raises its handler. Index 0 always passes the entry 73
                ' check there, and Panel8 is hidden.
                ComboBox6.SelectedIndex = 0
                Panel6.Enabled = False '按键
                FlowLayoutPanel1.Enabled = False
                ' Index 0 keeps the same layout as index 1 but disables Panel6, FlowLayoutPanel1
                ' and EditConfig_12.
                EditConfig_12.Enabled = False
                Panel7.Visible = False
                Panel9.Visible = True
                FlowLayoutPanel1.Height = 460
                GroupBox1.Height = 630
                AddComboItems(ComboBox2, Temperature_C, Temperature_E)
                ' The default curve is index 7. When ReadValue caused this change, it overwrites
                ' the default with the stored curve right afterwards.
                ComboBox2.SelectedIndex = 7
                Me.EditConfig_1.CUnit = "°C"
                Me.EditConfig_1.CRange = "(0-1000)°C"
                Me.EditConfig_4.CUnit = "°C"
                Me.EditConfig_4.CRange = "(0-1000)°C"
                Me.EditConfig_7.CUnit = "°C"
                Me.EditConfig_7.CRange = "(0-1000)°C"
                Me.EditConfig_8.CUnit = "°C"
                Me.EditConfig_8.CRange = "(0-1000)°C"
                Me.EditConfig_11.CUnit = "°C"
                Me.EditConfig_11.CRange = "(0-1000)°C"
                Me.EditConfig_9.CUnit = "°C"
                Me.EditConfig_9.CRange = "(0-1000)°C"
            Case 1 '温度输入
                ComboBox6.SelectedIndex = 0
                Panel6.Enabled = True '按键
                FlowLayoutPanel1.Enabled = True
                EditConfig_12.Enabled = True
                Panel7.Visible = False
                Panel9.Visible = True
                FlowLayoutPanel1.Height = 460
                GroupBox1.Height = 630
                AddComboItems(ComboBox2, Temperature_C, Temperature_E)
                ComboBox2.SelectedIndex = 7
                Me.EditConfig_1.CUnit = "°C"
                Me.EditConfig_1.CRange = "(0-1000)°C"
                Me.EditConfig_4.CUnit = "°C"
                Me.EditConfig_4.CRange = "(0-1000)°C"
                Me.EditConfig_7.CUnit = "°C"
                Me.EditConfig_7.CRange = "(0-1000)°C"
                Me.EditConfig_8.CUnit = "°C"
                Me.EditConfig_8.CRange = "(0-1000)°C"
                Me.EditConfig_11.CUnit = "°C"
                Me.EditConfig_11.CRange = "(0-1000)°C"
                Me.EditConfig_9.CUnit = "°C"
                Me.EditConfig_9.CRange = "(0-1000)°C"
            Case 2 '压力
                ComboBox6.SelectedIndex = 0
                Panel6.Enabled = True  '按键
                FlowLayoutPanel1.Enabled = True
                EditConfig_12.Enabled = True
                Panel7.Visible = False
                Panel9.Visible = True
                FlowLayoutPanel1.Height = 460
                GroupBox1.Height = 630
                AddComboItems(ComboBox2, Pressure_C, Pressure_E)
                ComboBox2.SelectedIndex = 7
                Me.EditConfig_1.CUnit = "kPa"
                Me.EditConfig_1.CRange = "(0-1000)kPa"
                Me.EditConfig_4.CUnit = "kPa"
                Me.EditConfig_4.CRange = "(0-1000)kPa"
                Me.EditConfig_7.CUnit = "kPa"
                Me.EditConfig_7.CRange = "(0-1000)kPa"
                Me.EditConfig_8.CUnit = "kPa"
                Me.EditConfig_8.CRange = "(0-1000)kPa"
                Me.EditConfig_11.CUnit = "kPa"
                Me.EditConfig_11.CRange = "(0-1000)kPa"
                Me.EditConfig_9.CUnit = "kPa"
                Me.EditConfig_9.CRange = "(0-1000)kPa"
            Case 3 '百分比
                ComboBox6.SelectedIndex = 0
                Panel6.Enabled = True  '按键
                FlowLayoutPanel1.Enabled = True
                EditConfig_12.Enabled = True
                Panel7.Visible = False
                Panel9.Visible = True
                FlowLayoutPanel1.Height = 460
                GroupBox1.Height = 630
                AddComboItems(ComboBox2, Percentage_C, Percentage_E)
                ' The percentage list defaults to index 4 instead of 7.
                ComboBox2.SelectedIndex = 4
                Me.EditConfig_1.CUnit = "%"
                Me.EditConfig_1.CRange = "(0-1000)%"
                Me.EditConfig_4.CUnit = "%"
                Me.EditConfig_4.CRange = "(0-1000)%"
                Me.EditConfig_7.CUnit = "%"
                Me.EditConfig_7.CRange = "(0-1000)%"
                Me.EditConfig_8.CUnit = "%"
                Me.EditConfig_8.CRange = "(0-1000)%"
                Me.EditConfig_11.CUnit = "%"
                Me.EditConfig_11.CRange = "(0-1000)%"
                Me.EditConfig_9.CUnit = "%"
                Me.EditConfig_9.CRange = "(0-1000)%"
            Case 4 '二进制输入
                ' Case 4 leaves ComboBox6 and the unit texts untouched, shows Panel7 in place of
                ' Panel9 and shrinks the layout to 120 and 295.
                Panel6.Enabled = False  '按键
                FlowLayoutPanel1.Enabled = True
                EditConfig_12.Enabled = True
                Panel7.Visible = True
                Panel9.Visible = False
                FlowLayoutPanel1.Height = 120
                GroupBox1.Height = 295
                AddComboItems(ComboBox2, Temperature_C, Temperature_E)
                ' Curve index 0 disables Button1 and Button2 through ComboBox2's handler.
                ComboBox2.SelectedIndex = 0
        End Select
    End Sub

    ''' <summary>
    ''' ComboBox1 must be set first, because its change handler resets ComboBox2 and ComboBox6 to
    ''' defaults and the next lines replace those defaults with the stored values. WinForms raises
    ''' SelectedIndexChanged only on a real change, so a stored type equal to the current one leaves
    ''' the layout as it is.
    ''' </summary>
    Private Sub ReadValue()
        Dim SensorConfig As BigConfig = ContrConfig.BigConfigList(7)
        ComboBox1.SelectedIndex = SensorConfig.ConfigList(0).IndataValue
        ComboBox2.SelectedIndex = SensorConfig.ConfigList(1).IndataValue
        ComboBox3.SelectedIndex = SensorConfig.ConfigList(2).IndataValue
        EditConfig_12.CValue = SensorConfig.ConfigList(33).IndataValue
        ComboBox6.SelectedIndex = SensorConfig.ConfigList(36).IndataValue
        ComboBox4.SelectedIndex = SensorConfig.ConfigList(34).IndataValue
        EditConfig_5.CValue = SensorConfig.ConfigList(35).IndataValue

        ' Only a stored 1 checks the box, and 0 or any other value clears it. The CheckedChanged
        ' handler then enables or disables the matching panel.
        CheckBox4.Checked = IIf(SensorConfig.ConfigList(3).IndataValue = 1, True, False)
        EditConfig_1.CValue = SensorConfig.ConfigList(4).IndataValue
        EditConfig_2.CValue = SensorConfig.ConfigList(5).IndataValue

        CheckBox2.Checked = IIf(SensorConfig.ConfigList(6).IndataValue = 1, True, False)
        EditConfig_4.CValue = SensorConfig.ConfigList(7).IndataValue
        EditConfig_3.CValue = SensorConfig.ConfigList(8).IndataValue

        CheckBox3.Checked = IIf(SensorConfig.ConfigList(9).IndataValue = 1, True, False)
        EditConfig_7.CValue = SensorConfig.ConfigList(10).IndataValue
        EditConfig_8.CValue = SensorConfig.ConfigList(11).IndataValue
        EditConfig_6.CValue = SensorConfig.ConfigList(12).IndataValue

        CheckBox1.Checked = IIf(SensorConfig.ConfigList(13).IndataValue = 1, True, False)
        EditConfig_11.CValue = SensorConfig.ConfigList(14).IndataValue
        EditConfig_9.CValue = SensorConfig.ConfigList(15).IndataValue
        EditConfig_10.CValue = SensorConfig.ConfigList(16).IndataValue
        SensorConfig = Nothing

        ' This value comes from block 4, not the sensor block. A stored number outside
        ' NumericUpDown1's Minimum to Maximum makes the Value setter throw out of ReadValue.
        NumericUpDown1.Value = ContrConfig.BigConfigList(4).ConfigList(9).IndataValue
    End Sub

    ''' <summary>
    ''' Writes the same entries that ReadValue reads, with the same mapping and with checkboxes
    ''' stored as 1 or 0. Entries are written one at a time, so an exception leaves earlier entries
    ''' updated and later ones unchanged before the message appears.
    ''' </summary>
    Private Sub WriteValue()
        Try
            Dim SensorConfig As BigConfig = ContrConfig.BigConfigList(7)
            ' An empty selection (-1) does not fit an entry and ends in the error message.
            SensorConfig.ConfigList(0).IndataValue = ComboBox1.SelectedIndex
            SensorConfig.ConfigList(1).IndataValue = ComboBox2.SelectedIndex
            SensorConfig.ConfigList(2).IndataValue = ComboBox3.SelectedIndex
            SensorConfig.ConfigList(33).IndataValue = EditConfig_12.CValue
            SensorConfig.ConfigList(36).IndataValue = ComboBox6.SelectedIndex
            SensorConfig.ConfigList(34).IndataValue = ComboBox4.SelectedIndex
            SensorConfig.ConfigList(35).IndataValue = EditConfig_5.CValue

            SensorConfig.ConfigList(3).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            SensorConfig.ConfigList(4).IndataValue = EditConfig_1.CValue
            SensorConfig.ConfigList(5).IndataValue = EditConfig_2.CValue

            SensorConfig.ConfigList(6).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            SensorConfig.ConfigList(7).IndataValue = EditConfig_4.CValue
            SensorConfig.ConfigList(8).IndataValue = EditConfig_3.CValue

            SensorConfig.ConfigList(9).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            SensorConfig.ConfigList(10).IndataValue = EditConfig_7.CValue
            SensorConfig.ConfigList(11).IndataValue = EditConfig_8.CValue
            SensorConfig.ConfigList(12).IndataValue = EditConfig_6.CValue

            SensorConfig.ConfigList(13).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            SensorConfig.ConfigList(14).IndataValue = EditConfig_11.CValue
            SensorConfig.ConfigList(15).IndataValue = EditConfig_9.CValue
            SensorConfig.ConfigList(16).IndataValue = EditConfig_10.CValue
            SensorConfig = Nothing

            ContrConfig.BigConfigList(4).ConfigList(9).IndataValue = NumericUpDown1.Value

        Catch ex As Exception
            ' The form name and method in the text show where the failure came from.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Sets only captions. Units and ranges come from ComboBox1's handler, and list items come from
    ''' Load.
    ''' </summary>
    Private Sub Linguister()
        If LanguageSoft = Language.简体中文 Then
            Me.GroupBox1.Text = "可编程传感器1"
            Me.Label1.Text = "传感器选择"
            Me.Label2.Text = "曲线类型"
            Me.Label3.Text = "开路动作"
            Me.EditConfig_12.CName = "保护投入频率阈值"

            Me.GroupBox2.Text = "输入口"
            Me.Label13.Text = "输入口"
            Me.Label11.Text = "有效类型"
            Me.EditConfig_5.CName = "延时值"
            Me.Label4.Text = "云传输持续时间"

            Me.CheckBox4.Text = "过高停机"
            Me.EditConfig_1.CName = "阈值"
            Me.EditConfig_2.CName = "延时值"

            Me.CheckBox2.Text = "过低停机"
            Me.EditConfig_4.CName = "阈值"
            Me.EditConfig_3.CName = "延时值"

            Me.CheckBox3.Text = "过高警告"
            Me.EditConfig_7.CName = "阈值"
            Me.EditConfig_8.CName = "返回值"
            Me.EditConfig_6.CName = "延时值"


            Me.CheckBox1.Text = "过低警告"
            Me.EditConfig_11.CName = "阈值"
            Me.EditConfig_9.CName = "返回值"
            Me.EditConfig_10.CName = "延时值"
        Else
            Me.GroupBox1.Text = "Flexible Sensor 1"
            Me.Label1.Text = "Sensor Type"
            Me.Label2.Text = "Curve Type"
            Me.Label3.Text = "Open Circuit Action"
            Me.EditConfig_12.CName = "Effective Protection"
            Me.Label4.Text = "Duration"

            Me.GroupBox2.Text = "Digital Input"
            Me.Label13.Text = "Digital Input"
            Me.Label11.Text = "Active Type"
            Me.EditConfig_5.CName = "Delay"

            Me.CheckBox4.Text = "High Shutdown"
            Me.EditConfig_1.CName = "Set Value"
            Me.EditConfig_2.CName = "Delay"

            Me.CheckBox2.Text = "Low Shutdown"
            Me.EditConfig_4.CName = "Set Value"
            Me.EditConfig_3.CName = "Delay"

            Me.CheckBox3.Text = "High Warning"
            Me.EditConfig_7.CName = "Set Value"
            Me.EditConfig_8.CName = "Return"
            Me.EditConfig_6.CName = "Delay"

            Me.CheckBox1.Text = "Low Warning"
            Me.EditConfig_11.CName = "Set Value"
            Me.EditConfig_9.CName = "Return"
            Me.EditConfig_10.CName = "Delay"
        End If
    End Sub

    ''' <summary>
    ''' Each checkbox enables only its own threshold panel. The values stay in the editors and are
    ''' still written by WriteValue when the box is unchecked.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel5.Enabled = CheckBox4.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel2.Enabled = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel3.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel4.Enabled = CheckBox1.Checked
    End Sub

    ''' <summary>
    ''' Curve index 0 disables both curve buttons. Any other index, including -1 for no selection,
    ''' enables them.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.SelectedIndex = 0 Then
            Button1.Enabled = False
            Button2.Enabled = False
        Else
            Button1.Enabled = True
            Button2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Passes the current curve to Frm_Curve through the shared CurveDefine and reads back the
    ''' index that the dialog leaves there.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        CurveDefine.Sensor_ID = 1
        CurveDefine.Curve_Index = ComboBox2.SelectedIndex
        CurveDefine.Curve_Name = ComboBox2.Text
        ' Sensor types 0 and 4 match no branch, so Curve_Type keeps whatever value an earlier call
        ' left.
        If ComboBox1.SelectedIndex = 1 Then
            CurveDefine.Curve_Type = _Curve_Type.温度
        ElseIf ComboBox1.SelectedIndex = 2 Then
            CurveDefine.Curve_Type = _Curve_Type.油压
        ElseIf ComboBox1.SelectedIndex = 3 Then
            CurveDefine.Curve_Type = _Curve_Type.液位
        End If
        ' Curves 1 and 2 are marked as user curves and given a define name. Other curves set
        ' Curve_User to False and leave Curve_DefineName as it was.
        If ComboBox2.SelectedIndex = 1 Then
            CurveDefine.Curve_User = True
            CurveDefine.Curve_DefineName = _Curve_DefineName.自定义电阻曲线
        ElseIf ComboBox2.SelectedIndex = 2 Then
            CurveDefine.Curve_User = True
            CurveDefine.Curve_DefineName = _Curve_DefineName.自定义4_20mA
        Else
            CurveDefine.Curve_User = False
        End If

        ' ShowDialog blocks until the dialog ends, and then whatever index the dialog stored
        ' becomes ComboBox2's selection.
        Frm_Curve.ShowDialog()
        ComboBox2.SelectedIndex = CurveDefine.Curve_Index
        Frm_Curve.Close()
    End Sub

    ''' <summary>
    ''' Makes the same read-or-write choice as EnabledChanged, run when the form is shown.
    ''' </summary>
    Private Sub Frm_Sensor1_SG636_2G_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the displayed text on every value change, using the frequency limit stored in
    ''' block 5, entry 2.
    ''' </summary>
    Private Sub EditConfig_12_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_12.CValueChange
        Dim CfgInMax_HZ As UInt16
        ' Assigning to UInt16 means a stored value outside 0 to 65535 raises an overflow here.
        CfgInMax_HZ = ContrConfig.BigConfigList(5).ConfigList(2).IndataValue
        ' The stored value is in tenths of Hz. For example, CValue 51 with a stored 600 gives
        ' 51*600/100/10 = 30.6, shown as "51%(30.6Hz)".
        EditConfig_12.CView = EditConfig_12.CValue & "%(" & Format(EditConfig_12.CValue * CfgInMax_HZ / 100 / 10, "0.0") & "Hz)"
    End Sub

    Private Sub EditConfig_12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_12.Load

    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        ' Entry 73 of block 7 holds an index this input must not repeat, and 0 there turns the
        ' check off. For example, if entry 73 is 2 and the user picks 2, a notice appears and the
        ' selection returns to the previous index.
        If ContrConfig.BigConfigList(7).ConfigList(73).IndataValue <> 0 Then
            If ContrConfig.BigConfigList(7).ConfigList(73).IndataValue = ComboBox6.SelectedIndex Then
                MsgBox(Info(info_Text.同样的设置已经存在输入口), MsgBoxStyle.Information, Info(info_Text.提示))
                ' This assignment re-enters the handler with the old index, which passes the check
                ' and stores Tag again.
                ComboBox6.SelectedIndex = ComboBox6.Tag
            End If
        End If
        ' Tag remembers the last accepted index so that the revert above has a value to return to.
        ComboBox6.Tag = ComboBox6.SelectedIndex

        ' Panel8 is shown only for input index 4.
        If ComboBox6.SelectedIndex = 4 Then
            Panel8.Visible = True
        Else
            Panel8.Visible = False
        End If
    End Sub
End Class
