Imports System.Threading.Tasks

''' <summary>
''' xunit runs the tests of one collection one after another, which these tests need because they
''' share one forms thread and one database.
''' </summary>
<Collection("ui")>
Public Class DeviceTests
    Public Sub New()
        ResetProgram()
        Query("INSERT INTO registrations (id_no,fname,lname,parent_number,grade,room,role,status) VALUES ('S-1','Ana','Cruz','09170000001','7','A','Student','Active'),('S-2','Luis','Santos','09170000002','7','B','Student','Inactive')")
        ' 0001234 is S-1's good card, 0002222 is active but belongs to inactive S-2, 0003333 is an
        ' Inactive card, and 0004444 expired in 2020.
        Query("INSERT INTO login_verification (registration_id,rfid,expiration_date,status) VALUES (1,'0001234','2099-01-01','Active'),(2,'0002222','2099-01-01','Active'),(1,'0003333','2099-01-01','Inactive'),(1,'0004444','2020-01-01','Active')")
    End Sub

    <Fact>
    Public Sub SmsGoesToEveryParentThroughTheModem()
        LogIn("admin", "admin")
        Dim sent = Run(Function(forms)
                           ' Index 6 is the SMS tab, by the tab order that
                           ' MainTests.EveryTabShowsItsForm asserts.
                           forms.frm_Main.SuperTabControl1.SelectedTabIndex = 6
                           Dim f = forms.frm_SendSMS
                           f.chkAll.Checked = True
                           ' The tick count makes the body unique to this send.
                           f.txtMsg.Text = "No classes on " & Date.Now.Ticks
                           f.btnSend.PerformClick()
                           Return f.lblSMSPort.Text & "|" & f.lblLenght.Text & "|" & f.txtMsg.Text
                       End Function).Split("|"c)
        Assert.Equal("COM3", sent(0))
        Assert.Equal(sent(2).Length.ToString(), sent(1))
        Assert.Contains("Message successfully send", TakeMessages())
        Dim modem = StandInLog("modem.log")
        For Each number In {"09170000001", "09170000002"}
            ' S-2's parent is texted too although S-2 is Inactive, so sending to all ignores the
            ' registration status.
            Assert.Contains("at" & vbCrLf & "at+cmgf=1" & vbCrLf & "at+cmgs=""" & number & """" & vbCrLf & sent(2) & Chr(26), modem)
        Next
    End Sub

    <Fact>
    Public Sub SmsTabOpensWithoutAModem()
        LogIn("admin", "admin")
        ' Run from an empty folder, the SMS form answers "Port not available"; the Finally
        ' restores the run folder from PWD so that later tests find their files.
        IO.Directory.SetCurrentDirectory(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "no-modem")).FullName)
        Try
            Run(Sub(forms)
                    forms.frm_Main.SuperTabControl1.SelectedTabIndex = 6
                    forms.frm_SendSMS.btnSend.PerformClick()
                End Sub)
        Finally
            IO.Directory.SetCurrentDirectory(Environment.GetEnvironmentVariable("PWD"))
        End Try
        Assert.Contains("Port not available", TakeMessages())
    End Sub

    <Fact>
    Public Sub ReaderTapRecordsAttendanceAndTextsTheParent()
        Dim photo As New IO.MemoryStream()
        Call New Bitmap(8, 8).Save(photo, Imaging.ImageFormat.Jpeg)
        ' Dropping BitConverter's dashes turns the bytes into one MySQL hex literal, which gives
        ' S-1 a stored photo.
        Query("UPDATE registrations SET pic=0x" & BitConverter.ToString(photo.ToArray()).Replace("-", "") & " WHERE id=1")
        Run(Sub(forms)
                forms.frm_attendanceNew.Show()
                ' The file "reader" in the run folder feeds the /dev/ttyUSB0 port, the same
                ' pairing that Ui.ResetProgram relies on.
                forms.frm_attendanceNew.cboRFIDCon.Text = "/dev/ttyUSB0"
                forms.frm_attendanceNew.btnConnectRFID.PerformClick()
            End Sub)
        ' Only text appended after this length is checked, so older modem.log content cannot pass
        ' the assertion.
        Dim before = StandInLog("modem.log").Length
        IO.File.WriteAllText("reader", "IN,0001234")
        ' Seven seconds lets the read, the form's timers and the SMS finish.
        Wait(7000)
        Dim shown = Run(Function(forms)
                            Dim f = forms.frm_attendanceNew
                            Return String.Join("|", f.lblNo.Text, f.lblname.Text, f.lblRemarks.Text, f.picFromCam.Image IsNot Nothing, f.lvLogInOut.Items(0).Text, f.lvLogInOut.Items(0).SubItems(2).Text)
                        End Function)
        Assert.Equal("S-1|Cruz Ana|TIME IN|True|S-1 : Cruz, Ana|IN", shown)
        Assert.Equal("1 IN " & Date.Today.ToString("yyyy-MM-dd"), String.Join(" ", Query("SELECT registration_id,action,DATE_FORMAT(date_time,'%Y-%m-%d') FROM attendance").Rows(0).ItemArray))
        Assert.Contains("at+cmgs=""09170000001""" & vbCrLf & "TIME IN" & Chr(26), StandInLog("modem.log").Substring(before))
    End Sub

    <Fact>
    Public Sub RefusedCardsRecordNothing()
        Run(Sub(forms)
                forms.frm_attendanceNew.Show()
                ' No port is chosen, so connecting gives "Port not available", which becomes the
                ' first collected answer.
                forms.frm_attendanceNew.btnConnectRFID.PerformClick()
            End Sub)
        Dim answers = TakeMessages()
        For Each card In {"IN,0002222", "IN,0003333", "IN,0004444", "OUT,0009999"}
            ' Typing into txtRFID acts as a read; each refused card adds one message, and the
            ' unknown 0009999 adds none.
            Run(Sub(forms) forms.frm_attendanceNew.txtRFID.Text = card)
            Wait(1500)
            answers.AddRange(TakeMessages())
        Next
        Assert.Equal({"Port not available", "Account is inactive", "RFID Account is inactive", "RFID Account is expired"}, answers)
        Assert.Equal("ID|NAME|NO INFO", Run(Function(forms) String.Join("|", forms.frm_attendanceNew.lblNo.Text, forms.frm_attendanceNew.lblname.Text, forms.frm_attendanceNew.lblRemarks.Text)))
        Assert.Equal(0, Query("SELECT * FROM attendance").Rows.Count)
    End Sub

    <Fact>
    Public Sub CardRegisteredFromTheReaderIsTakenAtTheKiosk()
        Run(Sub(forms)
                forms.frm_attendanceNew.Show()
                forms.frm_attendanceNew.cboRFIDCon.Text = "/dev/ttyUSB0"
                forms.frm_attendanceNew.btnConnectRFID.PerformClick()
            End Sub)
        ' The dialog opens modally, so this Run blocks until it closes; running it on a task lets
        ' the test keep invoking through the dialog's message loop.
        Dim dialog = Task.Run(Sub() Run(Sub(forms) PressKey(forms.frm_attendanceNew, Keys.Control Or Keys.Alt Or Keys.R)))
        Wait(1000)
        IO.File.WriteAllText("reader", "IN,0007777")
        Wait(1000)
        Run(Sub(forms)
                Dim f = forms.frm_Registration
                ' The dialog gets the raw line with its IN prefix, yet 0007777 is what gets saved.
                Assert.Equal("IN,0007777", f.txtRFID.Text)
                f.cboName.SelectedValue = 2
                f.cboStatus.Text = "Active"
                f.btnSave.PerformClick()
            End Sub)
        dialog.Wait(5000)
        Assert.Equal({"RFID successfully registered."}, TakeMessages())
        Assert.Equal("2 0007777 Active", String.Join(" ", Query("SELECT registration_id,rfid,status FROM login_verification ORDER BY id DESC").Rows(0).ItemArray))
        ' S-2 was seeded Inactive and would otherwise be refused at the OUT tap.
        Query("UPDATE registrations SET status='Active'")
        IO.File.WriteAllText("reader", "OUT,0007777")
        Wait(7000)
        Assert.Equal("2 OUT", String.Join(" ", Query("SELECT registration_id,action FROM attendance").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub ConnectionSettingIsKeptAndUsed()
        Run(Sub(forms) forms.frm_attendanceNew.Show())
        ' Only the keyword's case changes, so the string still reaches the test database but
        ' differs from con, which proves the dialog's text was the one saved.
        Dim saved = TestConnection.Replace("DATABASE=", "Database=")
        Dim dialog = Task.Run(Sub() Run(Sub(forms) PressKey(forms.frm_attendanceNew, Keys.Alt Or Keys.F5)))
        Wait(1000)
        Run(Sub(forms)
                forms.frm_Connection.txtConnection.Text = saved
                forms.frm_Connection.btnSave.PerformClick()
            End Sub)
        dialog.Wait(5000)
        Assert.Equal(saved, AttendanceRFIDSMS.Module1.con)
        ' Reload rereads the stored settings, so this proves xcon was persisted and not just set
        ' in memory.
        AttendanceRFIDSMS.My.MySettings.Default.Reload()
        Assert.Equal(saved, AttendanceRFIDSMS.My.MySettings.Default.xcon)
    End Sub
End Class
