Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The class is in the "ui" collection with the other form tests, so none of them run at the same
''' time on the shared forms thread.
''' </summary>
<Collection("ui")>
Public Class StaffTests
    Public Sub New()
        ResetProgram()
        ' One registration, S-1, with a birthdate gives the duplicate, report and backup tests a
        ' known student.
        Query("INSERT INTO registrations (id_no,fname,lname,parent_number,grade,room,role,status,gender,section,mname,birthdate) VALUES ('S-1','Ana','Cruz','09170000001','7','A','Student','Active','F','Rizal','M','2010-01-02')")
        LogIn("admin", "admin")
        TakeMessages()
    End Sub

    <Fact>
    Public Sub UsersAreAddedCheckedEditedAndDeactivated()
        Dim add = Sub(first As String, userName As String)
                      Run(Sub(forms)
                              Dim f = forms.frm_User
                              ' btnAdd toggles: while it reads "&Add", a click opens adding and
                              ' the next click saves, so this check makes each call start in
                              ' adding mode.
                              If PrivateControl(f, "btnAdd").Text = "&Add" Then PrivateControl(f, "btnAdd").PerformClick()
                              f.txtFname.Text = first
                              f.txtLname.Text = "Reyes"
                              f.txtUsername.Text = userName
                              f.txtPassword.Text = "pw"
                              f.cboRole.Text = "User"
                              f.cboStatus.Text = "Active"
                              ' Designer controls are Private, so PrivateControl reaches them by
                              ' reflection.
                              PrivateControl(f, "btnAdd").PerformClick()
                          End Sub)
                  End Sub
        add("Ben", "ben")
        Assert.Equal({"Information successfully added."}, TakeMessages())
        ' The username admin already exists, so the add is refused whatever the first name.
        add("Other", "admin")
        Assert.Equal({"Information already existed."}, TakeMessages())
        ' An empty first name is refused with its own message.
        add("", "carl")
        Assert.Equal({"Please Complete The Details."}, TakeMessages())
        Dim ben = Query("SELECT fname,lname,role,status,username,password,pic FROM users WHERE username='ben'").Rows(0)
        ' Take(6) leaves out pic; the password is stored as typed.
        Assert.Equal("Ben Reyes User Active ben pw", String.Join(" ", ben.ItemArray.Take(6)))
        ' A pic is stored although none was chosen; the test only compares its first two bytes.
        Assert.Equal({&HFF, &HD8}, CType(ben("pic"), Byte()).Take(2).Select(Function(b) CInt(b)))
        ' Only admin and ben are present, so neither refused add wrote a row.
        Assert.Equal(2, Query("SELECT * FROM users").Rows.Count)
        ' Clearing pic lets the final check show that editing and deactivating leave it NULL.
        Query("UPDATE users SET pic=NULL WHERE username='ben'")

        Run(Sub(forms)
                Dim f = forms.frm_User
                f.txtSearch.Text = "ben"
                ' Clearing and then selecting row 0 changes the selection, which loads the
                ' filtered user into the fields checked next.
                f.DGViewUser.ClearSelection()
                f.DGViewUser.Rows(0).Selected = True
                Assert.Equal("Ben", f.txtFname.Text)
                ' btnEdit toggles the same way: the first click opens editing and the second
                ' saves.
                PrivateControl(f, "btnEdit").PerformClick()
                f.txtFname.Text = "Benjamin"
                PrivateControl(f, "btnEdit").PerformClick()
                f.txtSearch.Text = "Benjamin"
                f.DGViewUser.ClearSelection()
                f.DGViewUser.Rows(0).Selected = True
                ' Deactivating asks "Are you sure ?", which is answered Yes since Answer is
                ' Nothing.
                PrivateControl(f, "btnAcDeative").PerformClick()
            End Sub)
        Assert.Equal({"Information successfully updated.", "Are you sure ?", "Information successfully updated."}, TakeMessages())
        ' pic IS NULL reads 1 in MySQL when true.
        Assert.Equal("Benjamin Deactive 1", String.Join(" ", Query("SELECT fname,status,pic IS NULL FROM users WHERE username='ben'").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub RegistrationsTellStudentsApartByIdNumber()
        Dim add = Sub(idNo As String, first As String)
                      Run(Sub(forms)
                              Dim f = forms.frm_Register
                              ' This is the same toggle as the user form's btnAdd.
                              If PrivateControl(f, "btnAdd").Text = "&Add" Then PrivateControl(f, "btnAdd").PerformClick()
                              f.txtIDNo.Text = idNo
                              f.txtFname.Text = first
                              f.txtLname.Text = "Santos"
                              f.txtMname.Text = "L"
                              f.txtGrade.Text = "7"
                              f.txtRoom.Text = "B"
                              f.txtSection.Text = "Rizal"
                              f.txtParentNo.Text = "9171234567"
                              f.cboGender.Text = "Male"
                              f.cboRole.Text = "Student"
                              f.cboStatus.Text = "Active"
                              f.dtpBdate.Value = New Date(2011, 3, 5)
                              PrivateControl(f, "btnAdd").PerformClick()
                          End Sub)
                  End Sub
        add("S-2", "Luis")
        Assert.Equal({"Information successfully added."}, TakeMessages())
        ' S-1 is taken, so the row is refused by its id number even though the name is new.
        add("S-1", "Copy")
        Assert.Equal({"Information already existed."}, TakeMessages())
        Dim luis = Query("SELECT id_no,fname,grade,DATE_FORMAT(birthdate,'%Y-%m-%d'),parent_number FROM registrations WHERE fname='Luis'").Rows(0)
        Assert.Equal("S-2 Luis 7 2011-03-05 9171234567", String.Join(" ", luis.ItemArray))
        Assert.Equal(2, Query("SELECT * FROM registrations").Rows.Count)

        Run(Sub(forms)
                Dim f = forms.frm_Register
                f.txtSearch.Text = "Luis"
                f.DGView.ClearSelection()
                f.DGView.Rows(0).Selected = True
                ' The birthdate picker shows dates as yyyy-MM-dd.
                Assert.Equal("2011-03-05", f.dtpBdate.Text)
                PrivateControl(f, "btnEdit").PerformClick()
                f.txtRoom.Text = "C"
                ' Index 1 of the role list is Teacher, as the final row shows.
                f.cboRole.SelectedIndex = 1
                PrivateControl(f, "btnEdit").PerformClick()
                f.txtSearch.Text = "Luis"
                f.DGView.ClearSelection()
                f.DGView.Rows(0).Selected = True
                PrivateControl(f, "btnAcDeative").PerformClick()
            End Sub)
        Assert.Equal("C Teacher Deactive", String.Join(" ", Query("SELECT room,role,status FROM registrations WHERE fname='Luis'").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub RfidCardsAreListedAndUpdated()
        ' Inserted after S-1, this registration gets id 2, the owner of card 0005555.
        Query("INSERT INTO registrations (id_no,fname,lname) VALUES ('S-3','Luis','Santos')")
        Query("INSERT INTO login_verification (registration_id,rfid,expiration_date,status) VALUES (1,'0001234','2030-01-01','Active'),(2,'0005555',NULL,'Active')")
        Run(Sub(forms)
                Dim f = forms.frm_RFID
                ' "S-" matches both cards; row 0 is S-3's and row 1 is S-1's, as the labels
                ' checked later show.
                f.txtSearch.Text = "S-"
                f.DGView.ClearSelection()
                f.DGView.Rows(1).Selected = True
                f.DGView.ClearSelection()
                f.DGView.Rows(0).Selected = True
                ' The card with a NULL expiration shows empty picker text and can be edited.
                Assert.Equal("Santos, Luis|S-3|0005555||True", String.Join("|", f.lblName.Text, f.lblID.Text, f.txtRFID.Text, f.dtpExpiration.Text, PrivateControl(f, "btnEdit").Enabled))
                f.cboStatus.Text = "Inactive"
                PrivateControl(f, "btnEdit").PerformClick()
                ' For one selection, con points at a missing database: loading fails, the error
                ' shows in a message box and btnEdit turns off. con is then restored at once.
                AttendanceRFIDSMS.Module1.con = TestConnection.Replace("attendancedb_test", "attendancedb_missing")
                f.DGView.ClearSelection()
                f.DGView.Rows(1).Selected = True
                AttendanceRFIDSMS.Module1.con = TestConnection
                Assert.False(PrivateControl(f, "btnEdit").Enabled)
                f.txtSearch.Text = "S-1"
                f.DGView.ClearSelection()
                f.DGView.Rows(0).Selected = True
                Assert.Equal("Cruz, Ana|S-1|0001234|Active|2030-01-01", String.Join("|", f.lblName.Text, f.lblID.Text, f.txtRFID.Text, f.cboStatus.Text, f.dtpExpiration.Text))
                f.cboStatus.Text = "Inactive"
                f.dtpExpiration.Value = New Date(2031, 6, 30)
                f.txtRFID.Text = "0009999"
                ' Status, expiration and card number change together in one save.
                PrivateControl(f, "btnEdit").PerformClick()
            End Sub)
        Dim messages = TakeMessages()
        Assert.Contains(messages, Function(m) m.Contains("Unknown database 'attendancedb_missing'"))
        ' Apart from the error, only the two saves' messages remain.
        Assert.Equal({"Information successfully updated.", "Information successfully updated."}, messages.Where(Function(m) Not m.Contains("attendancedb_missing")))
        ' The status-only edit left the NULL expiration untouched.
        Assert.Equal("Inactive|", String.Join("|", Query("SELECT status,IFNULL(expiration_date,'') FROM login_verification WHERE id=2").Rows(0).ItemArray))
        Assert.Equal("Inactive 2031-06-30 0009999", String.Join(" ", Query("SELECT status,DATE_FORMAT(expiration_date,'%Y-%m-%d'),rfid FROM login_verification WHERE id=1").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub ReportShowsTheRowsBetweenTwoDates()
        ' Two rows fall in the first week of January and one falls in February, outside the range.
        Query("INSERT INTO attendance (registration_id,date_time,action) VALUES (1,'2026-01-05 07:30:00','IN'),(1,'2026-01-06 07:31:00','IN'),(1,'2026-02-01 07:32:00','IN')")
        Dim shown = Run(Function(forms)
                            forms.frm_Main.SuperTabControl1.SelectedTabIndex = 4
                            Dim f = forms.frm_Report
                            f.txtSearch.Text = ""
                            ' IsNewRow excludes the grid's blank entry row, so all three rows are
                            ' counted before the range is applied.
                            Dim listed = f.DGView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)
                            f.DateTimePicker1.Value = New Date(2026, 1, 1)
                            ' The 07:31 row on 01-06 still shows, so the range includes rows later
                            ' in the day on its end date.
                            f.DateTimePicker2.Value = New Date(2026, 1, 6)
                            PrivateControl(f, "btnReport").PerformClick()
                            Return listed.ToString()
                        End Function)
        Assert.Empty(TakeMessages())
        shown = Run(Function(forms)
                            Dim f = forms.frm_Report
                            Dim report = CType(f.CRV.ReportSource, ReportDocument).Data
                            Return shown & " " & f.CRV.Visible & " " & String.Join(",", report.Rows.Cast(Of DataRow).Select(Function(r) r("name") & "@" & CDate(r("date_time")).ToString("MM-dd")))
                        End Function)
        ' February's row is absent, and the rows come newest first.
        Assert.Equal("3 True Cruz, Ana@01-06,Cruz, Ana@01-05", shown)
    End Sub

    <Fact>
    Public Sub BackupAndRestoreBringTheRowsAndPhotosBack()
        Dim file = IO.Path.GetFullPath("backup-test.sql")
        ' Deleting first makes sure the restore reads the file that this backup writes.
        IO.File.Delete(file)
        ' A known pic value is compared in HEX after the restore to show that blobs survive the
        ' round trip.
        Query("UPDATE registrations SET pic=0xFFD8FF00112233")
        ' This is queued before the click, so it fills the save dialog that the menu opens.
        AnswerFileDialog(file)
        Run(Sub(forms) forms.frm_Main.BackupToolStripMenuItem.PerformClick())
        Assert.Equal({"Export Database Success"}, TakeMessages())
        ' Dropping ualt as well makes the restore recreate a table, not just rows.
        Query("DELETE FROM registrations; DELETE FROM users; DROP TABLE ualt")
        AnswerFileDialog(file)
        Run(Sub(forms) forms.frm_Main.RestoreToolStripMenuItem.PerformClick())
        Assert.Equal({"Import Database Success"}, TakeMessages())
        Assert.Equal("S-1 FFD8FF00112233", String.Join(" ", Query("SELECT id_no,HEX(pic) FROM registrations").Rows(0).ItemArray))
        Assert.Equal("admin", Query("SELECT username FROM users").Rows(0)(0))
        ' One ualt row remains: the admin login from the constructor, which the backup held.
        Assert.Equal(1, Query("SELECT * FROM ualt").Rows.Count)
    End Sub
End Class
