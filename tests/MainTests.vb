Imports DevComponents.DotNetBar

''' <summary>
''' The class shares the "ui" collection, so it never runs beside the other tests that use the forms
''' thread.
''' </summary>
<Collection("ui")>
Public Class MainTests
    Public Sub New()
        ResetProgram()
        ' A second user, ben, lets the password test prove that only the logged-in account
        ' changes.
        Query("INSERT INTO users (fname,lname,role,status,username,password) VALUES ('Ben','Reyes','User','Active','ben','benpw')")
        Query("INSERT INTO registrations (id_no,fname,lname,parent_number,grade,room,role,status,gender,section,mname) VALUES ('S-1','Ana','Cruz','09170000001','7','A','Student','Active','F','Rizal','M')")
        LogIn("admin", "admin")
        ' Discards the login's welcome message so each test sees only its own message boxes.
        TakeMessages()
    End Sub

    <Fact>
    Public Sub EveryTabShowsItsForm()
        Dim shown = Run(Function(forms)
                            Dim tabs = forms.frm_Main.SuperTabControl1
                            Dim names As New List(Of String)
                            ' Each tab is selected in turn and its panel reports the first control
                            ' it holds, or "hidden" when not visible, so the expected string also
                            ' fixes the tab order that other tests use.
                            For index = 0 To tabs.Tabs.Count - 1
                                tabs.SelectedTabIndex = index
                                Dim panel = CType(tabs.Tabs(index), SuperTabItem).AttachedControl
                                ' Controls(0) is the form embedded in the tab's panel.
                                names.Add(tabs.Tabs(index).Text & "=" & If(panel.Visible, panel.Controls(0).Name, "hidden"))
                            Next
                            Return String.Join(" ", names)
                        End Function)
        Assert.Equal("About=frm_About User=frm_User Registration=frm_Register RFID=frm_RFID Report=frm_Report User Logs=frm_UALT SMS=frm_SendSMS", shown)
        Assert.NotNull(Run(Function(forms) forms.frm_About.PictureBox1.BackgroundImage))
    End Sub

    <Fact>
    Public Sub ChangePasswordChangesOnlyTheLoggedInUser()
        Run(Sub(forms)
                forms.frm_Register.DGView.Rows(0).Selected = True
                forms.frm_User.DGViewUser.Rows(0).Selected = True
            End Sub)
        ' Later queues the answers before Run opens the dialog modally; Ui's timer runs them once
        ' a modal form is up, and a refused dialog is closed so that Run can return.
        Dim changePassword = Sub(oldPassword As String, newPassword As String, retyped As String)
                                 Later(Sub(forms)
                                           forms.frm_ChangePassword.txtOPassword.Text = oldPassword
                                           forms.frm_ChangePassword.txtNPassword.Text = newPassword
                                           forms.frm_ChangePassword.txtRPassword.Text = retyped
                                           forms.frm_ChangePassword.btnSave.PerformClick()
                                           If forms.frm_ChangePassword.Visible Then forms.frm_ChangePassword.Close()
                                       End Sub)
                                 Run(Sub(forms) forms.frm_Main.ChangePasswordToolStripMenuItem1.PerformClick())
                             End Sub
        changePassword("bad", "x", "x")
        Assert.Equal({"Not Matched."}, TakeMessages())
        ' The old password is right, but the two new entries differ.
        changePassword("admin", "new1", "new2")
        Assert.Equal({"Retype Password."}, TakeMessages())
        changePassword("admin", "secret", "secret")
        Assert.Equal({"Password successfully changed."}, TakeMessages())
        ' The old password is now secret, which proves the previous change was stored.
        changePassword("secret", "third", "third")
        Assert.Equal({"Password successfully changed."}, TakeMessages())
        ' ben keeps benpw, so the change touched only the logged-in admin.
        Assert.Equal("admin=third ben=benpw", String.Join(" ", Query("SELECT CONCAT(username,'=',password) FROM users ORDER BY id").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
    End Sub

    <Fact>
    Public Sub LogoutLogsTheUserAndShowsLoginAgain()
        Run(Sub(forms) forms.frm_User.DGViewUser.Rows(0).Selected = True)
        Run(Sub(forms) forms.frm_Main.ExitToolStripMenuItem.PerformClick())
        ' Answer is Nothing, so the Logout? question is answered Yes.
        Assert.Equal({"Logout?", "Successfully exit."}, TakeMessages())
        Assert.Equal("1|Successfully logout", String.Join("|", Query("SELECT userId,action FROM ualt ORDER BY id DESC").Rows(0).ItemArray))
        ' Logging out hides frm_Main and brings the login form back, from which a new login works.
        Assert.True(Run(Function(forms) forms.frm_UserLogin.Visible AndAlso Not forms.frm_Main.Visible))
        LogIn("admin", "admin")
        Assert.True(Run(Function(forms) forms.frm_Main.Visible))
    End Sub

    <Fact>
    Public Sub UserLogsListNewestFirstAndFilter()
        ' Ben's row is stamped NOW, after admin's login, so it lists first.
        Query("INSERT INTO ualt (userId,type,action,dt) VALUES (2,'User','Login  Reyes,Ben',NOW())")
        Dim rows = Run(Function(forms)
                           forms.frm_UALT.txtSearch.Text = "Ben"
                           ' The "Ben" filter leaves one row, and that count is added last to the
                           ' returned list.
                           Dim found = forms.frm_UALT.DGView.DataSource.Rows.Count
                           forms.frm_UALT.txtSearch.Text = ""
                           Dim all = CType(forms.frm_UALT.DGView.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("fullname") & "/" & r("role") & "/" & r("action")).ToList()
                           all.Add(found.ToString())
                           Return all
                       End Function)
        ' Each row joins fullname (first name first), role and action.
        Assert.Equal({"Ben Reyes/User/Login  Reyes,Ben", "System Administrator/Admin/Login  Administrator,System", "1"}, rows)
    End Sub
End Class
