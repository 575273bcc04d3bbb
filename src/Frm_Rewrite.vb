''' <summary>
''' Retry/cancel dialog that shows a message from Common.Info and returns the user's choice through
''' DialogResult, with English button captions when the software language is not Simplified Chinese.
''' </summary>
Public Class Frm_Rewrite

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' OK is the button captioned "Retry", so OK tells the caller to retry.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Frm_Rewrite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Label1.Text = Common.Info(Parameter.info_Text.写入数据失败)
        Me.Text = System.Windows.Forms.Application.ProductName
        ' For Simplified Chinese the designer's button captions stay as they are.
        If Define.LanguageSoft <> Define.Language.简体中文 Then
            Me.OK_Button.Text = "Retry"
            Me.Cancel_Button.Text = "Cancel"
        End If

    End Sub
End Class
