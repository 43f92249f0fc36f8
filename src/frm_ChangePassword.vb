''' <summary>
''' Changes the password stored for the current userId. Save first compares the old-password box
''' with the shared password value, then requires the new and retyped boxes to match, and only then
''' writes the escaped new text to that users row through Execute. The shared value is updated
''' afterwards, so a later change in the same session is checked against the new password. The
''' checkbox masks or unmasks all three boxes together, and Escape closes the form.
''' </summary>
Public Class frm_ChangePassword
    Private Sub frm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frm_ChangePassword_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub chkiShowPassword_CheckedChanged(sender As Object, e As EventArgs) Handles chkiShowPassword.CheckedChanged
        If chkiShowPassword.Checked = True Then
            txtOPassword.PasswordChar = ""
            txtNPassword.PasswordChar = ""
            txtRPassword.PasswordChar = ""
        Else
            txtOPassword.PasswordChar = "●"
            txtNPassword.PasswordChar = "●"
            txtRPassword.PasswordChar = "●"
        End If
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If txtOPassword.Text = password Then
            If txtNPassword.Text = txtRPassword.Text Then
                Execute("UPDATE users SET password='" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(txtNPassword.Text) & "' WHERE id='" & userId & "'", Nothing, Nothing)
                password = txtNPassword.Text
                MsgBox("Password successfully changed.", MsgBoxStyle.Information, "Password")
                Me.Close()
            Else
                MsgBox("Retype Password.", MsgBoxStyle.Exclamation, "Retype")
            End If
        Else
            MsgBox("Not Matched.", MsgBoxStyle.Exclamation, "Password")
        End If
    End Sub
End Class
