' Form that copies the module settings in entry 4 of ContrConfig.BigConfigList into its controls
' and back again. On load it sets the label text for the current language, fills the time-zone
' list and reads the stored values. Later, whenever the form becomes enabled or visible, it reads
' or writes according to ReadWriteFlag. Closing writes the values back unless the flag is 更换型号.
' ReadValue and WriteValue use the same mapping of ConfigList slots to controls, so a change to
' one must be matched in the other.
Imports System.Math
Public Class Frm_Module_SG363_2G
    Private Sub Frm_Module_SG363_2G_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub
    Private Sub Frm_Module_SG363_2G_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' When the flag is 更换型号, closing keeps whatever is already in the shared config and does
        ' not save the form's values.
        If ReadWriteFlag = _ReadWriteFlag.更换型号 Then Exit Sub
        WriteValue()
    End Sub
    Private Sub Frm_Module_SG363_2G_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        If LanguageSoft = Language.简体中文 Then
            ' ComboBox1 must hold its items before ReadValue sets SelectedIndex from slot 1, or
            ' that index would be out of range.
            ComboBox1.Items.AddRange(UTC_C)
        Else
            ComboBox1.Items.AddRange(UTC_E)
        End If
        ReadValue()
    End Sub
    Private Sub ReadValue()
        With ContrConfig.BigConfigList(4)
            Me.NumericUpDown1.Value = .ConfigList(5).IndataValue
            ComboBox1.SelectedIndex = Cint16(.ConfigList(1).IndataValue)
            EditConfig_3.CValue = .ConfigList(4).IndataValue
            EditConfig_1.CValue = .ConfigList(3).IndataValue
            EditConfig_2.CValue = .ConfigList(2).IndataValue
            CheckBox1.Checked = IIf(.ConfigList(6).IndataValue = 1, True, False)
            ' Slots 8 and 7 hold the high and low 16-bit halves of one value. For example, 1 and 5
            ' give 65536 + 5 = 65541.
            EditConfig_7.CValue = .ConfigList(8).IndataValue * 65536.0 + .ConfigList(7).IndataValue
        End With
    End Sub
    Private Sub WriteValue()
        With ContrConfig.BigConfigList(4)
            .ConfigList(5).IndataValue = NumericUpDown1.Value
            .ConfigList(4).IndataValue = EditConfig_3.CValue
            .ConfigList(3).IndataValue = EditConfig_1.CValue
            .ConfigList(2).IndataValue = EditConfig_2.CValue
            .ConfigList(6).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            ' This splits the value back into the halves that ReadValue joins. For example, 65541
            ' stores 1 in slot 8 and 5 in slot 7.
            .ConfigList(8).IndataValue = EditConfig_7.CValue >> 16
            .ConfigList(7).IndataValue = EditConfig_7.CValue And &HFFFF&
            .ConfigList(1).IndataValue = Cuint16(ComboBox1.SelectedIndex)

            ' Slot 0 gets the number that Val parses from characters 5 to 7 of the selected item's
            ' text. Val gives 0 when no digits start there.
            Select Case ComboBox1.SelectedIndex
                Case -2
                    .ConfigList(0).IndataValue = 0
                Case Else
                    .ConfigList(0).IndataValue = Cuint16(Val(Mid(ComboBox1.Text, 5, 3)))
            End Select
        End With
    End Sub
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' &H2000000 is the WS_EX_COMPOSITED extended style, which paints the form and its
            ' child controls double-buffered to reduce flicker.
            cp.ExStyle = (cp.ExStyle Or &H2000000)
            Return cp
        End Get
    End Property
    Private Sub Linguister()
        If LanguageSoft = Language.简体中文 Then
            GroupBox1.Text = "模块设置"
            Label23.Text = "模块密码"
            Label26.Text = "时    区"
            ' The combo box position and the CNumRightMove offsets are set separately for each
            ' language, alongside that language's label text.
            ComboBox1.Left = 144
            EditConfig_3.CName = "模块地址"
            EditConfig_3.CNumRightMove = 13
            EditConfig_1.CName = "历史数据间隔"
            EditConfig_1.CNumRightMove = 13
            EditConfig_2.CName = "实时数据上传间隔"
            EditConfig_2.CNumRightMove = 13
            CheckBox1.Text = "定时上传"
            EditConfig_7.CName = "上传间隔"
        Else
            GroupBox1.Text = "Module Settings"
            Label23.Text = "Password"
            Label26.Text = "Time Zone"
            ComboBox1.Left = 191
            EditConfig_3.CName = "Module Address"
            EditConfig_3.CNumRightMove = 60
            EditConfig_1.CName = "Historic upload interval"
            EditConfig_1.CNumRightMove = 60
            EditConfig_2.CName = "Live Data upload interval"
            EditConfig_2.CNumRightMove = 60
            CheckBox1.Text = "Timing Upload"
            EditConfig_7.CName = "Interval"
        End If
    End Sub
    Private Sub lblID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Frm_Module_SG363_2G_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then

            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' ReadValue also raises this handler when it sets CheckBox1, so Panel3 follows the stored
        ' timed-upload flag as well as user clicks.
        Panel3.Enabled = CheckBox1.Checked
    End Sub
End Class
