<Collection("ui")>
Public Class LoginTests
    Public Sub New()
        ResetProgram()
    End Sub

    Private Sub LogIn(name As String, password As String)
        Run(Sub(forms)
                forms.frm_UserLogin.Show()
                forms.frm_UserLogin.txtUsername.Text = name
                forms.frm_UserLogin.txtPassword.Text = password
                forms.frm_UserLogin.btnLogin.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub GoodLoginOpensMainAndLogsTheUser()
        LogIn("admin", "admin")
        Assert.Contains("Welcome Administrator,System. Log as : Admin", TakeMessages())
        Assert.Equal("Login as : Admin | Administrator,System", Run(Function(forms) forms.frm_Main.lblinfo.Text))
        Assert.True(Run(Function(forms) forms.frm_Main.Visible))
        Dim log = Query("SELECT userId,type,action FROM ualt")
        Assert.Equal(1, log.Rows.Count)
        Assert.Equal("1|Admin|Login  Administrator,System", String.Join("|", log.Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        LogIn("admin", "wrong")
        Assert.Equal({"Incorrect username or password"}, TakeMessages())
        Assert.Equal(0, Query("SELECT * FROM ualt").Rows.Count)
    End Sub
End Class
