''' <summary>
''' Mirrors one group of the shared controller configuration, Define.ContrConfig.BigConfigList(5),
''' onto a combo box, five edit fields and a checkbox. ReadValue copies the stored values into the
''' controls and WriteValue copies them back; both report any error in a message box instead of
''' raising it. Load fills the combo in the chosen language, sets the captions, then reads. When the
''' form becomes enabled or visible, the global Define.ReadWriteFlag decides whether it reads or
''' writes, and closing writes unless that flag marks a model change.
''' </summary>
Public Class Frm_GenOptions_SG363_2G
    Private Sub Frm_GenOptions_SG363_2G_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            ' Any other flag value, such as a model change, leaves the controls and the
            ' configuration as they are.
            Select Case Define.ReadWriteFlag
                Case Define._ReadWriteFlag.读配置
                    Call ReadValue()
                Case Define._ReadWriteFlag.写配置
                    Call WriteValue()
            End Select
        End If
    End Sub

    '换型号不需要再写了
    Private Sub Frm_GenOptions_SG363_2G_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Define.ReadWriteFlag <> Define._ReadWriteFlag.更换型号 Then
            Call WriteValue()
        End If
    End Sub

    Private Sub Frm_GenOptions_SG363_2G_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo must hold its items before ReadValue at the end of Load sets SelectedIndex, or
        ' every stored index would be out of range.
        If Define.LanguageSoft = Define.Language.简体中文 Then
            Me.ComboBox1.Items.AddRange(Para_SG363_2G.GenType_C)
        Else
            Me.ComboBox1.Items.AddRange(Para_SG363_2G.GenType_E)
        End If

        Call Linguister()
        Call ReadValue()
    End Sub
    Private Sub ReadValue()
        Try
            ' The entries are fixed positions in the group: 0 through 5 and 42, with 3 being the
            ' on/off flag for the checkbox.
            With Define.ContrConfig.BigConfigList(5)
                ' An out-of-range stored index throws here first, so control jumps to the Catch
                ' and none of the fields below are refreshed.
                Me.ComboBox1.SelectedIndex = .ConfigList(0).IndataValue
                Me.EditConfig_2.CValue = .ConfigList(1).IndataValue
                Me.EditConfig_3.CValue = .ConfigList(2).IndataValue
                Me.EditConfig_1.CValue = .ConfigList(4).IndataValue
                Me.EditConfig_4.CValue = .ConfigList(5).IndataValue
                Me.EditConfig_5.CValue = .ConfigList(42).IndataValue
                ' Any nonzero stored value checks the box; for example 2 gives 1, which converts
                ' to True.
                Me.CheckBox1.Checked = IIf(.ConfigList(3).IndataValue <> 0, 1, 0)
            End With

        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            With Define.ContrConfig.BigConfigList(5)
                ' With nothing selected, -1 does not fit an entry and ends in the error message.
                .ConfigList(0).IndataValue = Me.ComboBox1.SelectedIndex
                .ConfigList(1).IndataValue = Me.EditConfig_2.CValue
                .ConfigList(2).IndataValue = Me.EditConfig_3.CValue
                .ConfigList(4).IndataValue = Me.EditConfig_1.CValue
                .ConfigList(5).IndataValue = Me.EditConfig_4.CValue
                .ConfigList(42).IndataValue = Me.EditConfig_5.CValue

                ' The checkbox is saved back only as 1 or 0, so a stored 2 becomes 1 after a read
                ' and a write.
                .ConfigList(3).IndataValue = IIf(Me.CheckBox1.Checked, 1, 0)
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub Linguister()
        If Define.LanguageSoft = Define.Language.简体中文 Then
            Me.GroupBox6.Text = "发电选项"
            Me.Label1.Text = "交流供电模式"

            Me.EditConfig_2.CName = "额定电压"
            Me.EditConfig_3.CName = "额定频率"
            Me.EditConfig_5.CName = "额定电池电压"

            Me.CheckBox1.Text = "电压互感器使能"
            Me.EditConfig_1.CName = "初级"
            Me.EditConfig_4.CName = "次级"
        Else
            Me.GroupBox6.Text = "Generator Options"
            Me.Label1.Text = "AC System"

            Me.EditConfig_2.CName = "Rated Voltage"
            Me.EditConfig_3.CName = "Rated Frequency"
            Me.EditConfig_5.CName = "Plant Battery"

            Me.CheckBox1.Text = "Voltage Transform(PT)"
            Me.EditConfig_1.CName = "PT Primary"
            Me.EditConfig_4.CName = "PT Secondary"
        End If
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Assigning Checked in ReadValue raises this event when the value changes, so Panel3
        ' follows the loaded setting too.
        Me.Panel3.Enabled = Me.CheckBox1.Checked

    End Sub
    Private Sub Frm_GenOptions_SG363_2G_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Only showing the form acts; hiding it neither reads nor writes.
        If Me.Visible Then
            Select Case Define.ReadWriteFlag
                Case Define._ReadWriteFlag.读配置
                    Call ReadValue()
                Case Define._ReadWriteFlag.写配置
                    Call WriteValue()
            End Select
        End If
    End Sub
End Class
