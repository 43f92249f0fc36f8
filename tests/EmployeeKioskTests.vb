''' <summary>
''' Drives the employee kiosk, frm_Attendance, against a reset test database in which only E-001
''' owns a card and the kiosk is already shown. Scan types a card into txtRFID, waits for the timers
''' and returns the number and name labels with the enabled state of Time In and Time Out, which is
''' how the tests read the kiosk's decision. The tests then check rows in attendance_time,
''' employee_attendance and employee, and the text of mail.log.
''' </summary>
<Collection("ui")>
Public Class EmployeeKioskTests
    Public Sub New()
        ResetProgram()
        Query("INSERT INTO employee (employee_no,firstname,lastname,work_email) VALUES ('E-001','Ana','Cruz','ana@school.example'),('E-002','Ben','Reyes','ben@school.example')")
        Query("INSERT INTO employee_login_verification (employee_id,rfid) VALUES (1,'0001234')")
        Run(Sub(forms) forms.frm_Attendance.Show())
    End Sub

    Private Function Scan(card As String) As String
        Run(Sub(forms) forms.frm_Attendance.txtRFID.Text = card)
        Wait(1500)
        Return Run(Function(forms)
                       Dim f = forms.frm_Attendance
                       Return String.Join("|", f.lblNo.Text, f.lblname.Text, f.btnTimeIn.Enabled, f.btnTimeOut.Enabled)
                   End Function)
    End Function

    <Fact>
    Public Sub TimeInAndOutAreStampedPhotographedAndMailed()
        Assert.Equal("E-001|Cruz Ana|True|True", Scan("0001234"))
        Dim mailBefore = StandInLog("mail.log").Length
        Run(Sub(forms) forms.frm_Attendance.btnTimeIn.PerformClick())
        Assert.Equal({"Successfully Time IN"}, TakeMessages())
        Dim day = Query("SELECT attendance_date,time_in_work,time_out_work FROM attendance_time").Rows(0)
        Assert.Equal(Date.Today, CDate(day(0)))
        ' Time-in leaves time_out_work NULL until Time Out stamps it.
        Assert.True(TypeOf day(2) Is DBNull)
        Dim photo = Query("SELECT action,image_blob FROM employee_attendance").Rows(0)
        Assert.Equal("IN", photo(0))
        Assert.Equal({&HFF, &HD8}, CType(photo(1), Byte()).Take(2).Select(Function(b) CInt(b)))
        Assert.False(TypeOf Query("SELECT last_login_date FROM employee WHERE id=1").Rows(0)(0) Is DBNull)
        Assert.Equal("E-001 : Cruz, Ana", Run(Function(forms) forms.frm_Attendance.lvLogInOut.Items(0).Text))
        ' Mail is checked after a pause and only past mailBefore, so older mail cannot match.
        Wait(1000)
        Dim mail = StandInLog("mail.log").Substring(mailBefore)
        Assert.Contains("ana@school.example", mail)
        Assert.Contains("you have logged in today", mail)

        ' Once the employee has timed in, a second scan disables Time In and leaves only Time Out.
        Assert.Equal("E-001|Cruz Ana|False|True", Scan("0001234"))
        ' Moving time-in to 08:30 today gives Time Out a start earlier than now to total from.
        Query("UPDATE attendance_time SET time_in_work=CONCAT(CURDATE(),' 08:30:00')")
        Run(Sub(forms) forms.frm_Attendance.btnTimeOut.PerformClick())
        Assert.Equal({"Successfully Time OUT"}, TakeMessages())
        Dim stamped = Query("SELECT time_out_work,total_work FROM attendance_time").Rows(0)
        Assert.False(TypeOf stamped(0) Is DBNull)
        Assert.False(TypeOf stamped(1) Is DBNull)
        Assert.Equal(2, Query("SELECT * FROM employee_attendance").Rows.Count)
        Assert.False(TypeOf Query("SELECT last_logout_date FROM employee WHERE id=1").Rows(0)(0) Is DBNull)
    End Sub

    <Fact>
    Public Sub UnknownCardDisablesBothButtons()
        Run(Sub(forms)
                forms.frm_Attendance.cboRFIDCon.Text = "COM21"
                forms.frm_Attendance.btnConnectRFID.PerformClick()
            End Sub)
        Assert.Equal({"Port not available"}, TakeMessages())
        ' An unknown card disables both buttons, even with no reader connected.
        Assert.Equal("ID|NAME|False|False", Scan("0009999"))
        Assert.Equal("NO INFO", Run(Function(forms) forms.frm_Attendance.lblRemarks.Text))
    End Sub

    <Fact>
    Public Sub WorkTotalCountsTardinessAndUndertime()
        ' Raw spans against the expected totals: 10:00–18:00 spans 8 h but totals 07:00,
        ' 08:30–16:30 spans 8 h but totals 06:30, 08:30–17:00 spans 8.5 h and totals 07:00, and
        ' 08:30–17:30 spans 9 h and totals 07:30.
        Query("INSERT INTO attendance_time (id,employee_id,attendance_date,time_in_work,time_out_work) VALUES " &
              "(3001,1,CURDATE(),CONCAT(CURDATE(),' 10:00:00'),CONCAT(CURDATE(),' 18:00:00')),(3002,1,CURDATE(),CONCAT(CURDATE(),' 08:30:00'),CONCAT(CURDATE(),' 16:30:00'))," &
              "(3003,1,CURDATE(),CONCAT(CURDATE(),' 08:30:00'),CONCAT(CURDATE(),' 17:00:00')),(3004,1,CURDATE(),CONCAT(CURDATE(),' 08:30:00'),CONCAT(CURDATE(),' 17:30:00'))")
        ' Button2 recomputes total_work for these rows and reports Done.
        Run(Sub(forms) forms.frm_Attendance.Button2.PerformClick())
        Assert.Equal({"Done"}, TakeMessages())
        Assert.Equal("07:00:00 06:30:00 07:00:00 07:30:00", String.Join(" ", Query("SELECT total_work FROM attendance_time ORDER BY id").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString())))
    End Sub

    <Fact>
    Public Sub AbsentIsRecordedOnceForEmployeesWithoutARow()
        Query("INSERT INTO attendance_time (employee_id,attendance_date,time_in_work) VALUES (1,CURDATE(),NOW())")
        ' Pressing F6 twice must still add only one Absent row, for E-002, while E-001's existing
        ' row keeps an empty status.
        Run(Sub(forms) PressKey(forms.frm_Attendance, Keys.F6))
        Run(Sub(forms) PressKey(forms.frm_Attendance, Keys.F6))
        Assert.Equal("1:|2:Absent", String.Join("|", Query("SELECT CONCAT(employee_id,':',IFNULL(attendance_status,'')) FROM attendance_time ORDER BY employee_id").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
    End Sub
End Class
