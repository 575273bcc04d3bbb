''' <summary>
''' Output page, block 3 (address 1300), in the order of Config_Output: entry 0 the output's
''' active type, entry 1 its function.
''' </summary>
Public Class Frm_Output_SG363_2G

#Region "窗体控制"
    Private Sub Frm_Output_SG363_2G_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    Private Sub Frm_Output_SG363_2G_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            Select Case ReadWriteFlag
                Case _ReadWriteFlag.读配置
                    ReadValue()
                Case _ReadWriteFlag.写配置
                    WriteValue()
            End Select
        End If
    End Sub

    Private Sub Frm_Output_SG363_2G_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If ReadWriteFlag = _ReadWriteFlag.更换型号 Then Exit Sub
        WriteValue()
    End Sub

    Private Sub Frm_Output_SG363_2G_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The items must exist before ReadValue sets SelectedIndex.
        AddComboItems(ComboBox1, OutputAv_C, OutputAv_E)
        AddComboItems(ComboBox2, Para_SG363_2G.Output_C, Para_SG363_2G.Output_E)
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            With ContrConfig.BigConfigList(3)
                ComboBox1.SelectedIndex = .ConfigList(Config_Output.输出口1有效类型).IndataValue
                ComboBox2.SelectedIndex = .ConfigList(Config_Output.输出口1设置).IndataValue
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            With ContrConfig.BigConfigList(3)
                .ConfigList(Config_Output.输出口1有效类型).IndataValue = ComboBox1.SelectedIndex
                .ConfigList(Config_Output.输出口1设置).IndataValue = ComboBox2.SelectedIndex
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Linguister()
        If LanguageSoft = Language.简体中文 Then
            GroupBox1.Text = "输出口"
            Label1.Text = "有效类型"
            Label2.Text = "输出口设置"
        Else
            GroupBox1.Text = "Output"
            Label1.Text = "Active Type"
            Label2.Text = "Function"
        End If
    End Sub
#End Region

End Class
