' An attendance kiosk form that turns RFID tag reads from a serial reader into time-in and
' time-out records, with a webcam snapshot and an email for each one. Characters from the reader
' are marshalled into txtRFID, and a Timer2 tick then looks up the tag, shows the employee and
' enables the buttons according to today's attendance_time row. A button press goes through
' insertinout and then timeInOut, which updates attendance_time and the employee row, and may call
' compute_work to write total_work. The lookup fills the shared employee_id, email_to and ds, so a
' tag must be scanned before a button press. Two batch buttons recompute or rebuild past rows.
Imports MySql.Data.MySqlClient
Public Class frm_Attendance
    ''' <summary>
    ''' Fixed date prefix put before each time loaded into the work pickers, so compute_work
    ''' compares only time of day as long as the shift, break and late-start pickers carry the same
    ''' date.
    ''' </summary>
    Dim xdate As String = "04/28/2013"
    ''' <summary>
    ''' Hour and minute figures copied from the result text boxes at the end of compute_work; only
    ''' workhrs and workMins reach the database, inside total_work.
    ''' </summary>
    Dim workhrs As Integer
    Dim workMins As Integer
    Dim othrs As Integer
    Dim otMins As Integer
    Dim uthrs As Integer
    Dim utMins As Integer
    Dim tarhrs As Integer
    Dim tarmins As Integer
    ''' <summary>
    ''' Reset to 0 on every compute_work run, so each formatted total ends in ":00".
    ''' </summary>
    Dim seconds As Integer
    Dim total_minutes As Integer
    Dim lateIn As Integer
    Dim earlyOut As Integer
    ''' <summary>
    ''' Set by every matching tag lookup and read by the Time In/Out handlers; an unknown tag leaves
    ''' the previous employee's address in place.
    ''' </summary>
    Public email_to As String
    ''' <summary>
    ''' WithEvents lets SerialPort_DataReceived handle the port's events; that event is raised off
    ''' the UI thread, which is why the data goes through Invoke with myD1.
    ''' </summary>
    Private WithEvents SerialPort As New System.IO.Ports.SerialPort
    Private myD1 As New myMethodDelegate(AddressOf myShowStringMethod)
    Dim rfidval As String
    Dim ds2 As DataSet
    ''' <summary>
    ''' Batch fields written only by btnINOUT_Click, one attendance_time row per loop pass.
    ''' </summary>
    Dim attendance_id As Integer
    Dim employee_ids As Integer
    Dim dateTimeIn As String
    Dim dateTimeOut As String
    Dim date_time As String

    ''' <summary>
    ''' Signature matches myShowStringMethod so myD1 can be passed to Invoke with a single string
    ''' argument.
    ''' </summary>
    Public Delegate Sub myMethodDelegate(ByVal text As String)

    Private Sub frm_Attendance_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyPreview, set in Load, lets this handler see keys before the focused control; Alt+F4
        ' is swallowed so the kiosk stays open. The Alt+F5 test has to come before the plain F5
        ' test, since the F5 branch does not check Alt.
        If e.Alt = True And e.KeyCode = Keys.F4 Then
            e.Handled = True
            MessageBox.Show("Invalid key selection.")
        ElseIf e.Alt = True And e.KeyCode = Keys.F5 Then
            e.Handled = True
            frm_Connection.ShowDialog()
        ElseIf e.KeyCode = Keys.F5 Then
            ' Plain F5 restarts the camera and reloads today's log list.
            WCCamara1.Start()
            loadInfoLogInOut()
        ElseIf e.Control = True And e.Alt = True And e.KeyCode = Keys.R Then
            ' Switching xString makes myShowStringMethod send reader input to the registration
            ' form instead of txtRFID.
            xString = "Registration"
            frm_Registration.ShowDialog()
        ElseIf e.KeyCode = Keys.F6 Then
            ' F6 inserts Absent rows for today; see genAbsent for the shared state it overwrites.
            genAbsent()
        End If
    End Sub
    Private Sub frm_Attendance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.KeyPreview = True
        Dim RFIDName As String
        Call loadInfoLogInOut()
        ' myShowStringMethod reads this value to send reader characters to txtRFID.
        xString = "Attendance"
        Try
            ' Fills the port combo with each serial port name; btnConnectRFID_Click later opens
            ' whichever name is selected.
            For Each RFIDName In My.Computer.Ports.SerialPortNames
                If Not SerialPort1.IsOpen Then
                    cboRFIDCon.Items.Add(RFIDName)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        cboRFIDCon.SelectedIndex = 1
        WCCamara1.Start()
    End Sub

    ''' <summary>
    ''' Each appended reader chunk raises TextChanged; the lookup waits for the next Timer2 tick
    ''' instead of running once per character.
    ''' </summary>
    Private Sub txtRFID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRFID.TextChanged
        Timer2.Start()
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' With an empty box nothing happens and the timer keeps ticking until text arrives.
        If txtRFID.Text <> "" Then
            ds = New DataSet
            ' The inner join means a tag matches only if it is in employee_login_verification; if
            ' several rows match, the first one is used.
            Using adapter As New MySqlDataAdapter("SELECT employee_id,employee_no,CONCAT(lastname,' ',firstname)name,work_email FROM employee e INNER JOIN employee_login_verification emplv ON emplv.employee_id=e.id WHERE rfid =@rfid", con)
                DataParameter(adapter, "@rfid", txtRFID.Text)
                adapter.Fill(ds)
            End Using
            If ds.Tables(0).Rows.Count <> 0 Then 'check if the RFID is already registered
                ' employee_id is the shared field that timeInOut, insertinout and the email step
                ' use for the rest of the session.
                employee_id = ds.Tables(0).Rows(0)("employee_id")
                lblNo.Text = ds.Tables(0).Rows(0)("employee_no")
                lblname.Text = ds.Tables(0).Rows(0)("name")
                email_to = ds.Tables(0).Rows(0)("work_email").ToString
                ' Both buttons start enabled and are then narrowed by today's attendance_time row.
                btnTimeIn.Enabled = True
                btnTimeOut.Enabled = True

                ds = Execute("SELECT employee_id,time_in_work,time_out_work FROM attendance_time WHERE employee_id='" & employee_id & "' AND attendance_date='" & Date.Now.ToString("yyyy-MM-dd") & "' ")
                If ds.Tables(0).Rows.Count <> 0 Then
                    ' A stored time_in_work disables Time In and a stored time_out_work disables
                    ' Time Out. When both are stored, Time Out is enabled again, so a later
                    ' time-out replaces the stored one. Example: in at 08:00 with no out yet
                    ' leaves only Time Out enabled.
                    If ds.Tables(0).Rows(0)("time_in_work").ToString <> "" Then
                        btnTimeIn.Enabled = False
                    End If
                    If ds.Tables(0).Rows(0)("time_out_work").ToString <> "" Then
                        btnTimeOut.Enabled = False
                    End If
                    If ds.Tables(0).Rows(0)("time_in_work").ToString <> "" And ds.Tables(0).Rows(0)("time_out_work").ToString <> "" Then
                        btnTimeOut.Enabled = True
                    End If

                Else
                    btnTimeIn.Enabled = True
                End If
            Else 'If not registered clear the label
                ' An unknown tag resets the labels and disables both buttons, so no record can be
                ' made for it.
                lblNo.Text = "ID"
                lblname.Text = "NAME"
                lblRemarks.Text = "NO INFO"
                btnTimeIn.Enabled = False
                btnTimeOut.Enabled = False
            End If
            ' Clearing raises TextChanged, which starts Timer2 again, so the Stop has to come
            ' after the Clear or the timer would keep running.
            txtRFID.Clear()
            Timer2.Stop()
        End If

    End Sub
    ''' <summary>
    ''' Finds today's attendance_time row for employee_id. If it exists, the IN or OUT column is set
    ''' to now; otherwise a new row is inserted with only that column and no total is computed. ds
    ''' keeps the values read before the UPDATE.
    ''' </summary>
    Sub timeInOut(ByVal inout As String)
        Try
            ds = Execute("SELECT id,employee_id,time_in_work FROM attendance_time WHERE employee_id='" & employee_id & "' AND attendance_date='" & Date.Now.ToString("yyyy-MM-dd") & "' ")
            If ds.Tables(0).Rows.Count <> 0 Then
                If inout = "IN" Then
                    Execute("UPDATE attendance_time SET time_in_work='" & Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & "' " & _
                            " WHERE employee_id='" & employee_id & "' AND attendance_date='" & Date.Now.ToString("yyyy-MM-dd") & "' ")
                Else
                    Execute("UPDATE attendance_time SET time_out_work='" & Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & "' " & _
                            " WHERE employee_id='" & employee_id & "' AND attendance_date='" & Date.Now.ToString("yyyy-MM-dd") & "' ")
                End If

                ' A total is computed only when the row already had a time-in. The stored time-in
                ' and the current time become the work pickers, and compute_work writes total_work
                ' for that row id.
                If ds.Tables(0).Rows(0)("time_in_work").ToString <> "" Then
                    ' Format keeps only the time of day, so a stored 08:15:00 becomes xdate
                    ' followed by " 08:15:00 AM".
                    dtpWorkIn.Value = (xdate & " " & Format(ds.Tables(0).Rows(0)("time_in_work"), "hh:mm:ss tt"))
                    dtpWorkOut.Value = (xdate & " " & Format(Date.Now, "hh:mm:ss tt"))
                    compute_work(ds.Tables(0).Rows(0)("id"))
                End If
            Else
                If inout = "IN" Then
                    Execute("INSERT INTO attendance_time (employee_id,attendance_date,time_in_work)VALUES(@employee_id,@attendance_date,@time_in_work)", _
                            "@employee_id,@attendance_date,@time_in_work", _
                             {employee_id, Date.Now.ToString("yyyy-MM-dd"), Date.Now.ToString("yyyy-MM-dd HH:mm:ss")})
                Else
                    Execute("INSERT INTO attendance_time (employee_id,attendance_date,time_out_work)VALUES(@employee_id,@attendance_date,@time_out_work)", _
                          "@employee_id,@attendance_date,@time_out_work", _
                           {employee_id, Date.Now.ToString("yyyy-MM-dd"), Date.Now.ToString("yyyy-MM-dd HH:mm:ss")})
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Order: snapshot from the camera, attendance_time via timeInOut, the employee's last login or
    ''' logout, then an employee_attendance log row with the image. After that the list refreshes
    ''' and both buttons are disabled, so one scan gives one action. An exception stops the
    ''' remaining steps, but earlier writes stay.
    ''' </summary>
    Sub insertinout(ByVal inout As String)
        Try
            picFromCam.Image = WCCamara1.Imagen
            If inout = "IN" Then
                timeInOut("IN")
                Execute("UPDATE employee SET last_login_date='" & Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & "' " & _
                                                      " WHERE id='" & employee_id & "'")

            Else
                timeInOut("OUT")
                Execute("UPDATE employee SET last_logout_date='" & Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & "'" & _
                                     " WHERE id='" & employee_id & "'")

            End If
            Execute("INSERT INTO employee_attendance (employee_id,action,date_time,image_blob)VALUES(@employee_id,@action,@date_time,@image_blob)", _
                            "@employee_id,@action,@date_time,@image_blob", _
                            {employee_id, inout, Date.Now.ToString("yyyy-MM-dd HH:mm:ss"), saveimage(picFromCam)})
            loadInfoLogInOut()
            MessageBox.Show("Successfully Time " & inout, "Log IN/OUT", MessageBoxButtons.OK, MessageBoxIcon.Information)
            lblRemarks.Text = "TIME " & inout
            btnTimeIn.Enabled = False
            btnTimeOut.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Recomputes total_work for rows with ids from 3000 to 4000 that have both times. The work
    ''' pickers are reused as compute_work's input, so each row overwrites them.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ds = Execute("SELECT id,time_in_work,time_out_work FROM attendance_time WHERE time_in_work<>'' AND  time_out_work<>''  AND   id BETWEEN 3000 AND 4000  ")
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                dtpWorkIn.Value = (xdate & " " & Format(ds.Tables(0).Rows(i)("time_in_work"), "hh:mm:ss tt"))
                dtpWorkOut.Value = (xdate & " " & Format(ds.Tables(0).Rows(i)("time_out_work"), "hh:mm:ss tt"))
                compute_work(ds.Tables(0).Rows(i)("id"))


            Next
            MsgBox("Done")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads in and out times from the work pickers and compares them with the shift, break and
    ''' late-start pickers. Results go into text boxes, and only the work total is saved, as
    ''' "hh:mm:ss", to attendance_time row xid. Empty boxes left by clrHRSMINS read as 0 through
    ''' Val.
    ''' </summary>
    Sub compute_work(ByVal xid As Integer)
        Try
            Dim WLhrs As String = "00:00:00"
            Dim OTtotal As String = "00:00:00"
            Dim UTtotal As String = "00:00:00"
            Dim TARtotal As String = "00:00:00"
            seconds = 0

            Call clrHRSMINS()

            Dim workIN As Date = dtpWorkIn.Value
            Dim workOUT As Date = dtpWorkOut.Value

            Dim shiftIN As Date = dtpShiftIN.Value
            Dim shiftOUT As Date = dtpShiftOUT.Value

            Dim BreakIN As Date = dtpBreakIn.Value
            Dim BreakOUT As Date = dtpBreakOut.Value
            Dim LateStart As Date = dtpLateStart.Value

            ' Arrival strictly between BreakOUT and BreakIN: the break boxes get how far workIN is
            ' past BreakOUT, and a zero minute part leaves the minutes box blank.
            If workIN > BreakOUT And BreakIN > workIN Then
                Dim myDiffbreak As TimeSpan = workIN - BreakOUT
                txthrsBreak.Text = myDiffbreak.Hours.ToString
                If myDiffbreak.Minutes <> 0 Then
                    txtminsBreak.Text = myDiffbreak.Minutes.ToString
                End If
            End If

            ' Arrival at or before BreakOUT but not before LateStart. Adding a number to the
            ' Minutes string adds them as numbers in VB. Example: 40 minutes late gives 71, then
            ' 71 \ 60 = 01 hour and 11 minutes, added to the whole late hours in txthrsTARHRS.
            If workIN <= BreakOUT Then
                If (workIN >= LateStart) Then
                    Dim myDiffTarLate As TimeSpan = workIN - LateStart
                    txthrsTARHRS.Text = myDiffTarLate.Hours.ToString
                    txtminsTAR.Text = myDiffTarLate.Minutes.ToString + 31
                    If Val(txtminsTAR.Text) >= 60 Then
                        ' Whole hours by integer division. Example: 90 minutes gives "01", which
                        ' leaves 30 minutes.
                        txthrsTAR.Text = Format(Val(txtminsTAR.Text) \ 60, "00")
                        txtminsTAR.Text = Format(Val(txtminsTAR.Text) - (Val(txthrsTAR.Text) * 60), "00")
                        txthrsTAR.Text = Format(Val(txthrsTARHRS.Text) + Val(txthrsTAR.Text), "00")
                    Else
                        txthrsTAR.Text = Format(Val(txthrsTARHRS.Text), "00")
                    End If

                    If Val(txtminsTAR.Text) < 0 Then
                        txtminsTAR.Text = Val(txtminsTAR.Text) * (-1)
                    End If
                End If
            End If

            ' Arrival inside the BreakOUT to BreakIN window, inclusive, sets tardiness to a flat 3
            ' hours 30 minutes, replacing any earlier figure.
            If workIN >= BreakOUT And BreakIN >= workIN Then
                txthrsTAR.Text = 3
                txtminsTAR.Text = 30
            End If

            ' Arrival after BreakIN: late hours are the hour part plus 3 and minutes the minute
            ' part plus 30. Example: 50 minutes gives 80, so 80 / 60 formats to "01", leaving 20
            ' minutes and 04 hours. The minute part is at most 59, so the sum is at most 89 and
            ' the quotient stays below 1.5, matching integer division.
            If BreakIN < workIN Then
                total_minutes = 210
                Dim myDiffTarLate As TimeSpan = workIN - BreakIN
                txthrsTARHRS.Text = myDiffTarLate.Hours.ToString + 3
                If myDiffTarLate.Minutes <> 0 Then
                    txtminsTAR.Text = myDiffTarLate.Minutes.ToString
                End If
                txtminsTAR.Text = Val(txtminsTAR.Text) + 30
                If Val(txtminsTAR.Text) >= 60 Then
                    txthrsTAR.Text = Format(Val(txtminsTAR.Text) / 60, "00")
                    txtminsTAR.Text = Format(Val(txtminsTAR.Text) - (Val(txthrsTAR.Text) * 60), "00")
                    txthrsTAR.Text = Format(Val(txthrsTARHRS.Text) + Val(txthrsTAR.Text), "00")
                Else
                    txthrsTAR.Text = Format(Val(txthrsTARHRS.Text), "00")
                End If
            End If

            ' Leaving before shiftOUT fills undertime and leaving after it fills overtime; an
            ' exact match fills neither.
            If workOUT < shiftOUT Then 'if time out is less than shift..compute Undertime
                Dim myDiffUndertime As TimeSpan = shiftOUT - workOUT
                txthrsUT.Text = myDiffUndertime.Hours.ToString

                If myDiffUndertime.Minutes <> 0 Then
                    txtminsUT.Text = myDiffUndertime.Minutes.ToString
                End If
            ElseIf shiftOUT < workOUT Then 'if time out is greater than shift..compute Overtime
                Dim myDiffOvertime As TimeSpan = workOUT - shiftOUT
                txthrsOT.Text = myDiffOvertime.Hours.ToString

                If myDiffOvertime.Minutes <> 0 Then
                    txtminsOT.Text = myDiffOvertime.Minutes.ToString
                End If
            End If

            Dim myDiffWorkHrs As TimeSpan
            ' Worked time stops at shiftOUT, so overtime is never counted in the work total.
            If workOUT > shiftOUT Then  'if timeout is greter than shift..set timeout=shift..dira mabilang ang overtime.
                myDiffWorkHrs = shiftOUT - workIN
            Else
                myDiffWorkHrs = workOUT - workIN
            End If


            txthrs.Text = myDiffWorkHrs.Hours.ToString
            If myDiffWorkHrs.Minutes <> 0 Then
                txtmins.Text = myDiffWorkHrs.Minutes.ToString
            End If

            If Val(txthrsTAR.Text) <= 8 Then
                txthrs.Text = 8 - Val(txthrsTAR.Text)
            End If
            If workIN >= BreakOUT And BreakIN >= workIN Then
                txtmins.Text = 0
            End If

            'if true .populate undertime values on work: undertime minutes borrow an hour
            If Val(txthrsUT.Text) > 0 Or Val(txtminsUT.Text) > 0 Then
                txthrs.Text = Val(txthrs.Text) - Val(txthrsUT.Text) - Math.Sign(Val(txtminsUT.Text))
                txtmins.Text = (60 - Val(txtminsUT.Text)) Mod 60
            End If

            'if lahat ng values ay 0 or negative numbers. ilagay ug '0',iwas hassle na sa calculation
            If Val(txthrs.Text) <= 0 Then
                txthrs.Text = 0
                txtmins.Text = 0
            End If
            ' An exact 8 hours drops any minutes, so the total never goes above 08:00:00.
            If Val(txtmins.Text) <= 0 Or Val(txthrs.Text) = 8 Then
                txtmins.Text = 0
            End If

            ' Val turns blank boxes into 0, so missing parts format as "00".
            workhrs = Val(txthrs.Text)
            workMins = Val(txtmins.Text)
            othrs = Val(txthrsOT.Text)
            otMins = Val(txtminsOT.Text)
            uthrs = Val(txthrsUT.Text)
            utMins = Val(txtminsUT.Text)
            tarhrs = Val(txthrsTAR.Text)
            tarmins = Val(txtminsTAR.Text)

            ' Format "00" pads each part, so 7 hours 5 minutes becomes "07:05:00". Only WLhrs is
            ' written below.
            WLhrs = Format(workhrs, "00") & ":" & Format(workMins, "00") & ":" & Format(seconds, "00")
            OTtotal = Format(othrs, "00") & ":" & Format(otMins, "00") & ":" & Format(seconds, "00")
            UTtotal = Format(uthrs, "00") & ":" & Format(utMins, "00") & ":" & Format(seconds, "00")
            TARtotal = Format(tarhrs, "00") & ":" & Format(tarmins, "00") & ":" & Format(seconds, "00")

            Execute("UPDATE attendance_time SET total_work='" & WLhrs & "'  " & _
                    " WHERE id='" & xid & "' ")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts an Absent row for today for each employee that has no attendance_time row for today,
    ''' so running it again adds nothing. It leaves the shared employee_id and ds holding the last
    ''' employee's values, so the next Time In/Out needs a fresh scan.
    ''' </summary>
    Sub genAbsent()
        ds = Execute("SELECT * FROM employee")
        For ctr = 0 To ds.Tables(0).Rows.Count - 1
            employee_id = ds.Tables(0).Rows(ctr)("id")
            ds1 = Execute("SELECT * FROM attendance_time WHERE employee_id='" & employee_id & "' AND attendance_date='" & Date.Now.ToString("yyyy-MM-dd") & "' ")
            If ds1.Tables(0).Rows.Count <> 0 Then
            Else

                Execute("INSERT INTO attendance_time (employee_id,attendance_date,attendance_status)VALUES(@employee_id,@attendance_date,@attendance_status)", _
                            "@employee_id,@attendance_date,@attendance_status", _
                             {employee_id, Date.Now.ToString("yyyy-MM-dd"), "Absent"})
            End If

        Next
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Checking runs compute_work on whatever the pickers currently hold and shows the figures;
        ' unchecking only clears them.
        If CheckBox2.Checked Then
            Call clrHRSMINS()
            ' No attendance_time row has id 0, so the figures only fill the text boxes.
            Call compute_work(0)

        Else
            Call clrHRSMINS()
        End If
    End Sub

    ''' <summary>
    ''' The email goes out even when insertinout caught an error, since that method reports errors
    ''' but does not pass them on; email_to comes from the last matching scan.
    ''' </summary>
    Private Sub btnTimeIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimeIn.Click
        Call insertinout("IN")
        Call sendMail("you have logged in today : '" & Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & "'", email_to)
    End Sub
    Private Sub btnTimeOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimeOut.Click
        Call insertinout("OUT")
        Call sendMail("you have logged out today : '" & Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & "'", email_to)
    End Sub
    Sub loadInfoLogInOut()
        Try
            lvLogInOut.Items.Clear()
            ' LIKE with %yyyy-MM-dd% matches log rows whose date_time text contains today's date.
            ' ORDER BY a.id DESC lists the newest first, and the time is formatted on the 12-hour
            ' clock by MySQL.
            SQL = "Select CONCAT(employee_no,' : ',lastname,', ', firstname)info,date_format(date_time,'%h:%i:%s %p')date_time,action FROM employee_attendance a INNER JOIN employee s ON s.id=a.employee_id  WHERE date_time LIKE @date_time  ORDER BY a.id DESC"
            Using data As New DataSet
                Using adapter As New MySqlDataAdapter(SQL, con)
                    DataParameter(adapter, "@date_time", "%" & Date.Now.ToString("yyyy-MM-dd") & "%")
                    adapter.Fill(data)
                    Dim listitem As ListViewItem
                    ' Each row becomes one list item: name info as its text, then time and action
                    ' as sub-items.
                    For ctr = 0 To data.Tables(0).Rows.Count - 1
                        listitem = New ListViewItem
                        listitem.Text = data.Tables(0).Rows(ctr).Item(0)
                        listitem.SubItems.Add(data.Tables(0).Rows(ctr).Item(1).ToString())
                        listitem.SubItems.Add(data.Tables(0).Rows(ctr).Item(2).ToString())
                        lvLogInOut.Items.Add(listitem)
                    Next
                End Using
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#Region "RFID"
    ''' <summary>
    ''' Opens the port chosen in the combo at 9600 baud. A failure is swallowed after Close, so
    ''' callers check IsOpen.
    ''' </summary>
    Private Sub ConnectSerial()
        Try
            SerialPort.BaudRate = 9600
            SerialPort.PortName = cboRFIDCon.Text
            SerialPort.Open()
        Catch
            SerialPort.Close()
        End Try
    End Sub
    Private Sub SerialPort_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort.DataReceived
        ' ReadExisting returns only what is buffered, so one tag can arrive in several chunks.
        ' Invoke runs the append on the UI thread and waits until it finishes.
        Dim newData As String = SerialPort.ReadExisting()
        Invoke(myD1, New Object() {newData})
    End Sub

    Public Sub myShowStringMethod(ByVal myString As String)
        ' Input goes to whichever form xString names; any other value drops the characters.
        If xString = "Attendance" Then
            txtRFID.AppendText(myString)
        ElseIf xString = "Registration" Then
            frm_Registration.txtRFID.AppendText(myString)
        End If

    End Sub

    Sub connectRFID()
        txtRFID.Text = ""
        ' When the first open failed, this tries once more before reporting that the port is not
        ' available.
        If SerialPort.IsOpen Then
            SerialPort.Write("1-")
        Else
            ConnectSerial()
            If SerialPort.IsOpen Then SerialPort.Write("1-") Else MsgBox("Port not available")
        End If
    End Sub

    Private Sub btnConnectRFID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnectRFID.Click
        Call ConnectSerial()
        Call connectRFID()
        ' The connection controls are hidden whether or not the port opened.
        cboRFIDCon.Visible = False
        txtRFID.Visible = False
        btnConnectRFID.Visible = False
    End Sub
#End Region
    ''' <summary>
    ''' Refreshes the clock labels from the current time on every Timer1 tick.
    ''' </summary>
    Private Sub timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblmonth.Text = DateTime.Now.ToString("MMMM")
        lbldate.Text = DateTime.Now.ToString("dd")
        lblyear.Text = DateTime.Now.ToString("yyyy")
        lblday.Text = DateTime.Now.ToString("dddd")
        lblhour.Text = DateTime.Now.ToString("hh:mm:ss tt")
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Builds a new SMTP client on each call, port 587 with SSL off, and sends a plain-text message
    ''' to xto. Any failure stops Timer2 and shows the full exception text.
    ''' </summary>
    Sub sendMail(ByVal xmsg As String, ByVal xto As String)
        Try
            Dim MyMailMessage As System.Net.Mail.MailMessage
            Dim SMTP As System.Net.Mail.SmtpClient = New System.Net.Mail.SmtpClient()
            SMTP.UseDefaultCredentials = False
            SMTP.Credentials = New System.Net.NetworkCredential("hris@attendance-mail.example", "YOUR_SMTP_PASSWORD")
            SMTP.Port = 587
            SMTP.EnableSsl = False
            SMTP.Host = "smtp.attendance-mail.example"
            MyMailMessage = New System.Net.Mail.MailMessage()
            MyMailMessage.From = New System.Net.Mail.MailAddress("hris@attendance-mail.example")
            MyMailMessage.To.Add(xto)
            MyMailMessage.Subject = "PRIVELIA HRIS ATTENDANCE"
            MyMailMessage.IsBodyHtml = False
            MyMailMessage.Body = xmsg
            SMTP.Send(MyMailMessage)
            MyMailMessage.Dispose()
            SMTP.Dispose()

        Catch smtpEx As Exception
            Timer2.Stop()
            MsgBox(smtpEx.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Blanks every result box; compute_work relies on Val turning blanks into 0.
    ''' </summary>
    Sub clrHRSMINS()
        txthrs.Clear()
        txtmins.Clear()
        txthrsOT.Clear()
        txtminsOT.Clear()
        txthrsUT.Clear()
        txtminsUT.Clear()
        txthrsTAR.Clear()
        txtminsTAR.Clear()
        txthrsTARHRS.Clear()
        txthrsBreak.Clear()
        txtminsBreak.Clear()
    End Sub
    ''' <summary>
    ''' For attendance_time rows with ids from 1000 to 3758 that have both times, takes the IN time
    ''' from the first IN log row returned for that employee and date, and the OUT time from the OUT
    ''' log row with the highest id. Both columns are rewritten, but total_work is not recomputed.
    ''' </summary>
    Private Sub btnINOUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnINOUT.Click
        Try
            'put here ang START and END DATE para nya sa attendance_time.
            ds = Execute( _
                "SELECT  * FROM  attendance_time WHERE time_in_work<>'' AND  time_out_work<>'' AND   id BETWEEN 1000 AND 3758  ")
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                employee_ids = ds.Tables(0).Rows(i)("employee_id")
                attendance_id = ds.Tables(0).Rows(i)("id")
                date_time = Format(ds.Tables(0).Rows(i)("attendance_date"), "yyyy-MM-dd")
                ' Without a log the row keeps its own time.
                dateTimeIn = Format(ds.Tables(0).Rows(i)("time_in_work"), "yyyy-MM-dd HH:mm:ss")
                dateTimeOut = Format(ds.Tables(0).Rows(i)("time_out_work"), "yyyy-MM-dd HH:mm:ss")
                ds1 = Execute("SELECT  * FROM  employee_attendance WHERE employee_id ='" & employee_ids & "' AND action='IN' AND date_time LIKE '%" & date_time & "%' LIMIT 1")
                If ds1.Tables(0).Rows.Count <> 0 Then
                    dateTimeIn = Format(ds1.Tables(0).Rows(0)("date_time"), "yyyy-MM-dd HH:mm:ss")
                End If

                ds2 = Execute("SELECT  * FROM  employee_attendance WHERE employee_id ='" & employee_ids & "' AND action='OUT' AND date_time LIKE '%" & date_time & "%' ORDER BY id DESC")
                If ds2.Tables(0).Rows.Count <> 0 Then
                    dateTimeOut = Format(ds2.Tables(0).Rows(0)("date_time"), "yyyy-MM-dd HH:mm:ss")
                End If

                Execute("UPDATE attendance_time SET time_in_work='" & dateTimeIn & "' " & _
                         ",time_out_work='" & dateTimeOut & "' " & _
                         " WHERE id='" & attendance_id & "'   ")

            Next
            MsgBox("Done")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
