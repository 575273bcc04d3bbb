''' <summary>
''' Edits one configurable sensor's settings in the ConfigList of ContrConfig.BigConfigList(7), plus
''' one item of BigConfigList(4). ReadValue copies stored values into the combo boxes, check boxes
''' and EditConfig controls, and WriteValue copies them back. Which of the two runs is decided by
''' the shared ReadWriteFlag whenever the form becomes enabled or visible, and by FormClosed. The
''' sensor-type choice in ComboBox1 rebuilds the curve list, units and layout. ComboBox6 refuses an
''' input port that BigConfigList(7).ConfigList(36) already holds, and Button1 hands the chosen
''' curve to Frm_Curve through the shared CurveDefine fields.
''' </summary>
Public Class Frm_Sensor2_SG636_2G
    ''' <summary>
    ''' Acts only on the change to enabled. The global ReadWriteFlag chooses whether controls are
    ''' reloaded from the config or saved back to it; any other flag value does nothing.
    ''' </summary>
    Private Sub Frm_Sensor2_SG636_2G_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If Me.Enabled = False Then Exit Sub
        Select Case ReadWriteFlag
            Case _ReadWriteFlag.读配置
                ReadValue()
            Case _ReadWriteFlag.写配置
                WriteValue()
        End Select
    End Sub
    ''' <summary>
    ''' Saves the controls on close for every flag value except 更换型号, so values typed since the last
    ''' write are not lost.
    ''' </summary>
    Private Sub Frm_Sensor2_SG636_2G_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If ReadWriteFlag = _ReadWriteFlag.更换型号 Then Exit Sub
        WriteValue()
    End Sub
    ''' <summary>
    ''' Lists are filled before ReadValue, because setting SelectedIndex past a combo box's item
    ''' count throws. AddRange appends, so this must run once per form instance.
    ''' </summary>
    Private Sub Frm_Sensor2_SG636_2G_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '----------传感器类型-------------

        If Define.LanguageSoft = Language.简体中文 Then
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
        ReadValue()

    End Sub
    ''' <summary>
    ''' Rebuilds the dependent controls for the chosen sensor type. Cases 0 to 3 use the tall layout
    ''' (Panel9 shown, heights 460 and 630) and reset the input port to 0; case 0 also disables
    ''' Panel6 and FlowLayoutPanel1. Case 4 swaps to Panel7 with the short layout, picks curve index
    ''' 0 and leaves ComboBox6 and the units unchanged. Each case overwrites ComboBox2's selection,
    ''' so callers that want a stored curve must set ComboBox2 afterwards.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Select Case ComboBox1.SelectedIndex
            Case 0
                '----------禁用曲线功能-----------
                ComboBox6.SelectedIndex = 0
                Panel6.Enabled = False
                FlowLayoutPanel1.Enabled = False
                Panel7.Visible = False
                Panel9.Visible = True
                FlowLayoutPanel1.Height = 460
                GroupBox1.Height = 630

                ' Cases 0 and 1 fill the same temperature list and units; they differ only in
                ' whether Panel6 and FlowLayoutPanel1 are enabled.
                AddComboItems(ComboBox2, Temperature_C, Temperature_E)
                ' Default curve after a type change: index 7 for the temperature and pressure
                ' lists, index 4 for the percentage list in case 3.
                ComboBox2.SelectedIndex = 7

                EditConfig_1.CUnit = "°C"
                EditConfig_1.CRange = "(0-1000)°C"

                EditConfig_4.CUnit = "°C"
                EditConfig_4.CRange = "(0-1000)°C"

                EditConfig_7.CUnit = "°C"
                EditConfig_7.CRange = "(0-1000)°C"

                EditConfig_8.CUnit = "°C"
                EditConfig_8.CRange = "(0-1000)°C"

                EditConfig_11.CUnit = "°C"
                EditConfig_11.CRange = "(0-1000)°C"

                EditConfig_9.CUnit = "°C"
                EditConfig_9.CRange = "(0-1000)°C"

            Case 1
                '----------温度-----------
                ComboBox6.SelectedIndex = 0
                Panel6.Enabled = True
                FlowLayoutPanel1.Enabled = True
                Panel7.Visible = False
                Panel9.Visible = True
                FlowLayoutPanel1.Height = 460
                GroupBox1.Height = 630
                AddComboItems(ComboBox2, Temperature_C, Temperature_E)
                ComboBox2.SelectedIndex = 7

                EditConfig_1.CUnit = "°C"
                EditConfig_1.CRange = "(0-1000)°C"

                EditConfig_4.CUnit = "°C"
                EditConfig_4.CRange = "(0-1000)°C"

                EditConfig_7.CUnit = "°C"
                EditConfig_7.CRange = "(0-1000)°C"

                EditConfig_8.CUnit = "°C"
                EditConfig_8.CRange = "(0-1000)°C"

                EditConfig_11.CUnit = "°C"
                EditConfig_11.CRange = "(0-1000)°C"

                EditConfig_9.CUnit = "°C"
                EditConfig_9.CRange = "(0-1000)°C"


            Case 2
                '-----------油压----------
                ComboBox6.SelectedIndex = 0
                Panel6.Enabled = True
                FlowLayoutPanel1.Enabled = True
                Panel7.Visible = False
                Panel9.Visible = True
                FlowLayoutPanel1.Height = 460
                GroupBox1.Height = 630
                ' Pressure type: the same six threshold and return controls are switched to kPa
                ' with a 0-1000 range.
                AddComboItems(ComboBox2, Pressure_C, Pressure_E)
                ComboBox2.SelectedIndex = 7

                EditConfig_1.CUnit = "kPa"
                EditConfig_1.CRange = "(0-1000)kPa"

                EditConfig_4.CUnit = "kPa"
                EditConfig_4.CRange = "(0-1000)kPa"

                EditConfig_7.CUnit = "kPa"
                EditConfig_7.CRange = "(0-1000)kPa"

                EditConfig_8.CUnit = "kPa"
                EditConfig_8.CRange = "(0-1000)kPa"

                EditConfig_11.CUnit = "kPa"
                EditConfig_11.CRange = "(0-1000)kPa"

                EditConfig_9.CUnit = "kPa"
                EditConfig_9.CRange = "(0-1000)kPa"

            Case 3
                '------------液位---------
                ComboBox6.SelectedIndex = 0
                Panel6.Enabled = True
                FlowLayoutPanel1.Enabled = True
                Panel7.Visible = False
                Panel9.Visible = True
                FlowLayoutPanel1.Height = 460
                GroupBox1.Height = 630
                ' Level type uses the percentage list, and the thresholds are shown in % with a
                ' 0-1000 range.
                AddComboItems(ComboBox2, Percentage_C, Percentage_E)
                ComboBox2.SelectedIndex = 4

                EditConfig_1.CUnit = "%"
                EditConfig_1.CRange = "(0-1000)%"

                EditConfig_4.CUnit = "%"
                EditConfig_4.CRange = "(0-1000)%"

                EditConfig_7.CUnit = "%"
                EditConfig_7.CRange = "(0-1000)%"

                EditConfig_8.CUnit = "%"
                EditConfig_8.CRange = "(0-1000)%"

                EditConfig_11.CUnit = "%"
                EditConfig_11.CRange = "(0-1000)%"

                EditConfig_9.CUnit = "%"
                EditConfig_9.CRange = "(0-1000)%"


            ' Sensor type 4 keeps the panels with the thresholds enabled but hides Panel9 and
            ' shrinks the group. Its list has index 0 selected, so the ComboBox2 handler disables
            ' both curve buttons.
            Case 4
                Panel6.Enabled = False
                FlowLayoutPanel1.Enabled = True
                Panel7.Visible = True
                Panel9.Visible = False
                FlowLayoutPanel1.Height = 120
                GroupBox1.Height = 295
                AddComboItems(ComboBox2, Temperature_C, Temperature_E)
                ComboBox2.SelectedIndex = 0


        End Select
    End Sub
    ''' <summary>
    ''' 读取参数
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReadValue()
        ' Copies config items 37 to 53 and 70 to 73 into the controls. There is no Try here, so a
        ' stored index outside a list's range, or a value outside NumericUpDown1's Minimum and
        ' Maximum, throws to the caller.
        Dim SensorConfig As BigConfig
        '-------------配置可编程传感器2的子参数---------------


        SensorConfig = ContrConfig.BigConfigList(7)
        ComboBox1.SelectedIndex = SensorConfig.ConfigList(37).IndataValue
        ComboBox2.SelectedIndex = SensorConfig.ConfigList(38).IndataValue
        ComboBox3.SelectedIndex = SensorConfig.ConfigList(39).IndataValue
        EditConfig_12.CValue = SensorConfig.ConfigList(70).IndataValue
        ComboBox6.SelectedIndex = SensorConfig.ConfigList(73).IndataValue
        ComboBox4.SelectedIndex = SensorConfig.ConfigList(71).IndataValue
        EditConfig_5.CValue = SensorConfig.ConfigList(72).IndataValue

        ' A stored 1 ticks the box and any other value clears it. Setting Checked fires the
        ' CheckedChanged handlers below, which enable or disable the matching panels.
        CheckBox4.Checked = IIf(SensorConfig.ConfigList(40).IndataValue = 1, True, False)
        EditConfig_1.CValue = SensorConfig.ConfigList(41).IndataValue
        EditConfig_2.CValue = SensorConfig.ConfigList(42).IndataValue

        CheckBox2.Checked = IIf(SensorConfig.ConfigList(43).IndataValue = 1, True, False)
        EditConfig_4.CValue = SensorConfig.ConfigList(44).IndataValue
        EditConfig_3.CValue = SensorConfig.ConfigList(45).IndataValue

        CheckBox3.Checked = IIf(SensorConfig.ConfigList(46).IndataValue = 1, True, False)
        EditConfig_7.CValue = SensorConfig.ConfigList(47).IndataValue
        EditConfig_8.CValue = SensorConfig.ConfigList(48).IndataValue
        EditConfig_6.CValue = SensorConfig.ConfigList(49).IndataValue

        CheckBox1.Checked = IIf(SensorConfig.ConfigList(50).IndataValue = 1, True, False)
        EditConfig_11.CValue = SensorConfig.ConfigList(51).IndataValue
        EditConfig_9.CValue = SensorConfig.ConfigList(52).IndataValue
        EditConfig_10.CValue = SensorConfig.ConfigList(53).IndataValue
        SensorConfig = Nothing

        ' This value lives in a different group, BigConfigList(4) item 9, not in the sensor group
        ' used above.
        NumericUpDown1.Value = ContrConfig.BigConfigList(4).ConfigList(9).IndataValue
    End Sub
    ''' <summary>
    ''' 写入参数
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WriteValue()
        ' Mirror of ReadValue, using the same item numbers. Check boxes are stored as 1 or 0.
        Try
            Dim SensorConfig As BigConfig
            ' Items are assigned one by one. If one assignment throws, the items written before it
            ' keep their new values and the rest keep their old ones.
            SensorConfig = ContrConfig.BigConfigList(7)
            '-------------注意编译器从0开始 而通信协议从1开始---------------


            SensorConfig.ConfigList(37).IndataValue = ComboBox1.SelectedIndex
            SensorConfig.ConfigList(38).IndataValue = ComboBox2.SelectedIndex
            SensorConfig.ConfigList(39).IndataValue = ComboBox3.SelectedIndex
            SensorConfig.ConfigList(70).IndataValue = EditConfig_12.CValue
            SensorConfig.ConfigList(73).IndataValue = ComboBox6.SelectedIndex
            SensorConfig.ConfigList(71).IndataValue = ComboBox4.SelectedIndex
            SensorConfig.ConfigList(72).IndataValue = EditConfig_5.CValue

            SensorConfig.ConfigList(40).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            SensorConfig.ConfigList(41).IndataValue = EditConfig_1.CValue
            SensorConfig.ConfigList(42).IndataValue = EditConfig_2.CValue

            SensorConfig.ConfigList(43).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            SensorConfig.ConfigList(44).IndataValue = EditConfig_4.CValue
            SensorConfig.ConfigList(45).IndataValue = EditConfig_3.CValue

            SensorConfig.ConfigList(46).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            SensorConfig.ConfigList(47).IndataValue = EditConfig_7.CValue
            SensorConfig.ConfigList(48).IndataValue = EditConfig_8.CValue
            SensorConfig.ConfigList(49).IndataValue = EditConfig_6.CValue

            SensorConfig.ConfigList(50).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            SensorConfig.ConfigList(51).IndataValue = EditConfig_11.CValue
            SensorConfig.ConfigList(52).IndataValue = EditConfig_9.CValue
            SensorConfig.ConfigList(53).IndataValue = EditConfig_10.CValue
            SensorConfig = Nothing

            '-------------注意编译器从0开始 而通信协议从1开始---------------

            ContrConfig.BigConfigList(4).ConfigList(9).IndataValue = NumericUpDown1.Value

        Catch ex As Exception
            ' A failure only shows a message box naming this form, so the close or flag-driven
            ' call that started the write carries on.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' 多语言显示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Linguister()
        ' Any language other than 简体中文 gets the English captions. Only captions and CName labels
        ' change, never values or list contents.
        If Define.LanguageSoft = Language.简体中文 Then
            GroupBox1.Text = "可编程传感器2"
            Label1.Text = "传感器选择"
            Label2.Text = "曲线类型"
            Label3.Text = "开路动作"
            EditConfig_12.CName = "保护投入频率阈值"
            Label4.Text = "云传输持续时间"


            GroupBox2.Text = "输入口"
            Label13.Text = "输入口"
            Label11.Text = "有效类型"
            EditConfig_5.CName = "延时值"

            CheckBox4.Text = "过高停机"
            EditConfig_1.CName = "阈值"
            EditConfig_2.CName = "延时值"

            CheckBox2.Text = "过低停机"
            EditConfig_4.CName = "阈值"
            EditConfig_3.CName = "延时值"

            CheckBox3.Text = "过高警告"
            EditConfig_7.CName = "阈值"
            EditConfig_8.CName = "返回值"
            EditConfig_6.CName = "延时值"

            CheckBox1.Text = "过低警告"
            EditConfig_11.CName = "阈值"
            EditConfig_9.CName = "返回值"
            EditConfig_10.CName = "延时值"

        Else
            GroupBox1.Text = "Flexible Sensor 2"
            Label1.Text = "Sensor Type"
            Label2.Text = "Curve Type"
            Label3.Text = "Open Circuit Action"
            EditConfig_12.CName = "Effective Protection"
            Label4.Text = "Duration"

            GroupBox2.Text = "Digital Input"
            Label13.Text = "Digital Input"
            Label11.Text = "Active Type"
            EditConfig_5.CName = "Delay"

            CheckBox4.Text = "High Shutdown"
            EditConfig_1.CName = "Set Value"
            EditConfig_2.CName = "Delay"

            CheckBox2.Text = "Low Shutdown"
            EditConfig_4.CName = "Set Value"
            EditConfig_3.CName = "Delay"

            CheckBox3.Text = "High Warning"
            EditConfig_7.CName = "Set Value"
            EditConfig_8.CName = "Return"
            EditConfig_6.CName = "Delay"

            CheckBox1.Text = "Low Warning"
            EditConfig_11.CName = "Set Value"
            EditConfig_9.CName = "Return"
            EditConfig_10.CName = "Delay"


        End If
    End Sub
    ''' <summary>
    ''' Each of the four check boxes enables its own panel (Panel5, 2, 3 and 4) only while it is
    ''' ticked. Unticking keeps the panel's values, and WriteValue still saves them.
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
    ''' Index 0 of the curve list disables both curve buttons, so Frm_Curve cannot be opened for it.
    ''' Every other index enables them.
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
    ''' Passes the current curve to Frm_Curve through the shared CurveDefine fields, with sensor id
    ''' 2.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CurveDefine.Sensor_ID = 2
        CurveDefine.Curve_Index = ComboBox2.SelectedIndex
        CurveDefine.Curve_Name = ComboBox2.Text


        ' Only sensor types 1 to 3 set Curve_Type. For types 0 and 4, Curve_Type keeps whatever an
        ' earlier caller left in it.
        If ComboBox1.SelectedIndex = 1 Then
            CurveDefine.Curve_Type = _Curve_Type.温度
        ElseIf ComboBox1.SelectedIndex = 2 Then
            CurveDefine.Curve_Type = _Curve_Type.油压
        ElseIf ComboBox1.SelectedIndex = 3 Then
            CurveDefine.Curve_Type = _Curve_Type.液位
        End If


        ' Curve indexes 1 and 2 are flagged as user curves, with the matching Curve_DefineName.
        ' Every other index sets Curve_User to False and leaves Curve_DefineName as it was.
        If ComboBox2.SelectedIndex = 1 Then
            CurveDefine.Curve_User = True
            CurveDefine.Curve_DefineName = _Curve_DefineName.自定义电阻曲线
        ElseIf ComboBox2.SelectedIndex = 2 Then
            CurveDefine.Curve_User = True
            CurveDefine.Curve_DefineName = _Curve_DefineName.自定义4_20mA
        Else
            CurveDefine.Curve_User = False
        End If

        ' ShowDialog blocks until the dialog closes. The dialog may change
        ' CurveDefine.Curve_Index, and that index becomes the new selection before the shared form
        ' instance is closed.
        Frm_Curve.ShowDialog()

        ComboBox2.SelectedIndex = CurveDefine.Curve_Index
        Frm_Curve.Close()
    End Sub

    ''' <summary>
    ''' Same read-or-write dispatch as the enabled handler, run when the form becomes visible.
    ''' </summary>
    Private Sub Frm_Sensor2_SG636_2G_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible = False Then Exit Sub
        Select Case ReadWriteFlag
            Case _ReadWriteFlag.读配置
                ReadValue()
            Case _ReadWriteFlag.写配置
                WriteValue()
        End Select
    End Sub


    Private Sub EditConfig_12_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_12.CValueChange
        Dim FreLimit As UShort = ContrConfig.BigConfigList(5).ConfigList(2).IndataValue '取得发动机额定频率
        ' Shows the percentage together with a frequency. For example, CValue 90 with FreLimit 500
        ' gives 90*500\100 = 450, then 450/10 = 45.0, shown as "90%(45.0Hz)". The integer division
        ' drops any remainder before the tenth is formatted.
        Me.EditConfig_12.CView = Me.EditConfig_12.CValue & "%(" & Format((Me.EditConfig_12.CValue * FreLimit \ 100) / 10, "0.0") & "Hz)"
    End Sub
    Private Sub EditConfig_12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_12.Load
    End Sub

    ''' <summary>
    ''' Blocks choosing the same input port as the one stored in item 36 and shows Panel8 only for
    ''' port index 4.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        If ContrConfig.BigConfigList(7).ConfigList(36).IndataValue <> 0 Then '可编程传感器1的参数产生变化
            ' Index 0 on sensor 1 means no port is used. Any other matching index is a clash, so
            ' the choice reverts to the last accepted index kept in Tag. Before the first accepted
            ' choice, Tag is Nothing, which reads as 0.
            If ContrConfig.BigConfigList(7).ConfigList(36).IndataValue = ComboBox6.SelectedIndex Then
                MsgBox(Info(Parameter.info_Text.同样的设置已经存在输入口), MsgBoxStyle.Information, Info(Parameter.info_Text.提示))
                ComboBox6.SelectedIndex = ComboBox6.Tag
            End If
        End If

        ' Tag holds the last accepted index, which is what the revert above falls back to.
        ComboBox6.Tag = ComboBox6.SelectedIndex '临时
        If ComboBox6.SelectedIndex = 4 Then
            Panel8.Visible = True
        Else
            Panel8.Visible = False
        End If
    End Sub

End Class
