Public Class Form_login

    ''' <summary>
    ''' Each opening starts logged out: CheckBox1 (hidden) is the result the opener reads, checked
    ''' only after a user name and password matched a row of users.
    ''' </summary>
    Private Sub Form_login_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            CheckBox1.Checked = False
            TextBox_password.Text = ""
            Label_company.Text = ActiveDataBase()
            TextBox_UserName.Focus()
        End If
    End Sub

    Private Sub Bt_login_Click(sender As Object, e As EventArgs) Handles Bt_login.Click
        If Class_users.LoginUser(TextBox_UserName.Text, TextBox_password.Text) Then
            CheckBox1.Checked = True
            Me.Close()
        Else
            MsgBox("User name or password is not correct")
            TextBox_password.Text = ""
            TextBox_password.Focus()
        End If
    End Sub

    Private Sub Bt_cancel_Click(sender As Object, e As EventArgs) Handles Bt_cancel.Click
        Me.Close()
    End Sub
End Class
