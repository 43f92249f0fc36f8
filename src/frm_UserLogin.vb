Imports MySql.Data.MySqlClient

''' <summary>
''' Login form where Enter submits, Escape offers to quit the whole application, and a successful
''' lookup hands control to frm_Main while this form is hidden rather than closed.
''' </summary>
Public Class frm_UserLogin
    Dim dayBlock As String

    Private Sub Login_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' These keys reach the form even while a text box has focus, because Load turns on
        ' KeyPreview.
        Select Case e.KeyCode
            Case Keys.Enter
                ' Calling btnlogin_Click directly ignores the button's Enabled state, so the
                ' empty-field check is repeated here.
                If txtUsername.Text = "" Or txtPassword.Text = "" Then
                    MsgBox("Complete the details.", MsgBoxStyle.Exclamation, "System")
                    Exit Sub
                End If
                btnlogin_Click(sender, e)
            Case Keys.Escape
                ' Only an Ok answer reaches End, which stops the whole process; Cancel leaves the
                ' form as it was.
                If MsgBox("Do you really want to exit?", MsgBoxStyle.Question +
               MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, "Exit Application?") = MsgBoxResult.Ok Then End
        End Select
    End Sub

    Private Sub frm_UserLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        KeyPreview = True
        CenterToScreen()
        Timer1.Start()
        txtUsername.Focus()
        ' Clearing the boxes raises TextChanged, so btnenable keeps Login disabled until both
        ' fields have text.
        clrinfo()
    End Sub

    Sub btnenable()
        If txtUsername.Text = "" Or txtPassword.Text = "" Then
            btnLogin.Enabled = False
        Else
            btnLogin.Enabled = True
        End If
    End Sub

    Sub loadagain()
        txtPassword.Text = ""
        txtUsername.Focus()
    End Sub

    Sub clrinfo()
        txtUsername.Text = ""
        txtPassword.Text = ""
        txtUsername.Focus()
    End Sub

    Private Sub btnlogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        ' Both credentials are matched in the query itself, and fullname is built as last name,
        ' comma, first name: Doe and Jane become "Doe,Jane".
        SQL = "SELECT *,CONCAT(lname,',',fname) as fullname FROM users  WHERE username=@username AND password=@password"
        Dim ds As New DataSet
        Using da As New MySqlDataAdapter(SQL, con)
            DataParameter(da, "@username", txtUsername.Text)
            DataParameter(da, "@password", txtPassword.Text)
            da.Fill(ds)
            ' Only the first matching row is read.
            If ds.Tables(0).Rows.Count <> 0 Then
                ' These globals are assigned before the status check, so they keep this account's
                ' values even when the inactive branch exits.
                userId = ds.Tables(0).Rows(0)("id")
                userType = ds.Tables(0).Rows(0)("role")
                username = ds.Tables(0).Rows(0)("fullname")
                ' Any status other than exactly "Active" blocks the login.
                If ds.Tables(0).Rows(0)("status") <> "Active" Then
                    MessageBox.Show("Account is inactive", "Inactive", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                xusername = ds.Tables(0).Rows(0)("username")
                password = ds.Tables(0).Rows(0)("password")

                userLogs("Login  " & username)
                MessageBox.Show("Welcome " & username & ". Log as : " & userType, "System", MessageBoxButtons.OK, MessageBoxIcon.Information)
                frm_Main.lblinfo.Text = "Login as : " & userType & " | " & username
                ' userAccessLvl runs after userType is set and before frm_Main is shown.
                frm_Main.userAccessLvl()
                frm_Main.WindowState = FormWindowState.Maximized
                frm_Main.Show()
                ' The fields are cleared before hiding, so the form comes back empty if it is
                ' shown again.
                clrinfo()
                Me.Hide()
            Else
                MsgBox("Incorrect username or password", MsgBoxStyle.Exclamation, "Login Failed")
            End If
        End Using
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick rewrites the label with the long date and the long time.
        lbldt.Text = "Date and Time : " & FormatDateTime(Now, DateFormat.LongDate) & "   " & FormatDateTime(TimeOfDay, DateFormat.LongTime)
    End Sub

    Private Sub txtPassword_TextChanged(sender As Object, e As EventArgs) Handles txtPassword.TextChanged
        btnenable()
    End Sub

    Private Sub txtUsername_TextChanged(sender As Object, e As EventArgs) Handles txtUsername.TextChanged
        btnenable()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Close only clears the fields and puts focus back on the username box; the form stays
        ' open.
        clrinfo()
        txtUsername.Text = ""
        loadagain()
    End Sub

End Class
