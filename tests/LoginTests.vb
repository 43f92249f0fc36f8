''' <summary>
''' Logs in through frm_UserLogin on a freshly reset database that holds only the seeded admin. A
''' good login must greet the user, show frm_Main and write one ualt row, while a wrong password, an
''' inactive account and an empty password must each give one message and no log row.
''' </summary>
<Collection("ui")>
Public Class LoginTests
    Public Sub New()
        ResetProgram()
    End Sub

    <Fact>
    Public Sub GoodLoginOpensMainAndLogsTheUser()
        LogIn("admin", "admin")
        Assert.Contains("Welcome Administrator,System. Log as : Admin", TakeMessages())
        Assert.Equal("Login as : Admin | Administrator,System", Run(Function(forms) forms.frm_Main.lblinfo.Text))
        Assert.True(Run(Function(forms) forms.frm_Main.Visible AndAlso Not forms.frm_UserLogin.Visible))
        Assert.Equal("1|Admin|Login  Administrator,System", String.Join("|", Query("SELECT userId,type,action FROM ualt").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub WrongPasswordInactiveUserAndEmptyBoxesAreRefused()
        LogIn("admin", "wrong")
        Assert.Equal({"Incorrect username or password"}, TakeMessages())
        Query("UPDATE users SET status='Deactive'")
        LogIn("admin", "admin")
        Assert.Equal({"Account is inactive"}, TakeMessages())
        Run(Sub(forms)
                forms.frm_UserLogin.txtUsername.Text = "admin"
                forms.frm_UserLogin.txtPassword.Text = ""
                ' Login_KeyDown is private, so reflection invokes it with Enter to reach the
                ' empty-box check through the key path instead of the button.
                Dim keyDown = GetType(AttendanceRFIDSMS.frm_UserLogin).GetMethod("Login_KeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                keyDown.Invoke(forms.frm_UserLogin, {forms.frm_UserLogin, New KeyEventArgs(Keys.Enter)})
            End Sub)
        Assert.Equal({"Complete the details."}, TakeMessages())
        Assert.Equal(0, Query("SELECT * FROM ualt").Rows.Count)
        Assert.False(Run(Function(forms) forms.frm_Main.Visible))
    End Sub
End Class
