' Runs an RFID attendance kiosk with two serial links: one to an RFID reader and one to a GSM
' modem found through WMI. Reader bytes arrive on a background thread and are marshalled onto the
' UI thread. They are appended to txtRFID, and Timer2 then parses the buffer as "ACTION,TAG". A
' matching active, unexpired card is looked up in MySQL and its parent is texted over the modem.
' An attendance row is inserted and today's log list is reloaded. The shared xString value decides
' whether reader input feeds this form or frm_Registration.
Imports MySql.Data.MySqlClient
Imports System.IO.Ports
Public Class frm_attendanceNew
    ''' <summary>
    ''' Built once per form so every DataReceived call can pass it to Invoke without allocating a
    ''' new delegate.
    ''' </summary>
    Dim myD1 As New myMethodDelegate(AddressOf myShowStringMethod)
    Public Delegate Sub myMethodDelegate(text As String)
    ''' <summary>
    ''' KeyPreview, set on load, lets the form see these keys before the focused control does.
    ''' Alt+F5 must be tested before plain F5, or it would fall into the reload branch.
    ''' </summary>
    Private Sub frm_attendanceNew_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Alt And e.KeyCode = Keys.F4 Then
            e.Handled = True
            MessageBox.Show("Invalid key selection.")
        ElseIf e.Alt And e.KeyCode = Keys.F5 Then
            e.Handled = True
            frm_Connection.ShowDialog()
        ElseIf e.KeyCode = Keys.F5 Then
            loadInfoLogInOut()
        ElseIf e.Control And e.Alt And e.KeyCode = Keys.R Then
            ' Switching xString before the dialog opens redirects later reader input into the
            ' registration form's text box.
            xString = "Registration"
            frm_Registration.ShowDialog()
        End If
    End Sub
    Private Sub frm_Attendance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        KeyPreview = True
        loadInfoLogInOut()
        xString = "Attendance"
        Dim xval As String
        Try

            ' Port names are only collected while SerialPort1 is closed; once the modem port is
            ' open, no names are added.
            For Each xval In My.Computer.Ports.SerialPortNames
                If SerialPort1.IsOpen = False Then
                    cboRFIDCon.Items.Add(xval)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Sub serialSMS(x As String)
        With SerialPort1
            .PortName = x
            .BaudRate = 9600
            .Parity = System.IO.Ports.Parity.None
            .StopBits = System.IO.Ports.StopBits.One
            .DataBits = 8
            ' RTS handshaking with RtsEnable means the modem must raise CTS before writes go
            ' through.
            .Handshake = IO.Ports.Handshake.RequestToSend
            .RtsEnable = True
            .ReceivedBytesThreshold = 1
            .NewLine = vbCrLf
            .ReadTimeout = 1000
            .Open()
        End With
    End Sub
    Public Function ModemsConnected() As String
        Dim str As String = ""
        Dim search As System.Management.ManagementObjectSearcher
        Dim info As System.Management.ManagementObject
        Try
            search = New System.Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_POTSModem")
            For Each info In search.Get()
                ' Each working modem adds "AttachedTo - Description***". For example, two modems
                ' give a string ending in "***", which the loader splits on that marker.
                If info("Status") = "OK" Then str = str & info("AttachedTo") & " - " & info("Description") & "***"
            Next
        Catch err As System.Management.ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " & err.Message)
            ' A WMI failure returns an empty string, which the loader treats as no modem.
            Return ""
        End Try
        Return str
    End Function
    Public Sub sendSMS(msg As String, contact_no As String)
        If SerialPort1.IsOpen Then
            With SerialPort1
                ' These are standard GSM text-mode steps: "at" checks the link, "cmgf=1" selects
                ' text mode, and "cmgs" names the recipient. The body ends with Ctrl+Z (Chr 26) to
                ' send it. The one-second sleeps give the modem time to answer each step; they
                ' block the UI thread for about four seconds per message.
                .Write("at" & vbCrLf)
                System.Threading.Thread.Sleep(1000)
                .Write("at+cmgf=1" & vbCrLf)
                System.Threading.Thread.Sleep(1000)
                .Write("at+cmgs=" & Chr(34) & contact_no & Chr(34) & vbCrLf)
                System.Threading.Thread.Sleep(1000)
                .Write(msg & Chr(26))
                System.Threading.Thread.Sleep(1000)
            End With
        Else
            MsgBox("Port not available")
        End If

    End Sub
    Sub loadInfoLogInOut()
        Try
            lvLogInOut.Items.Clear()
            ' date_time is matched as text against today's "yyyy-MM-dd" wrapped in % wildcards, so
            ' only today's rows are returned, newest first.
            SQL = "Select CONCAT(id_no,' : ',lname,', ', fname)info,date_format(date_time,'%h:%i:%s %p')date_time,action FROM attendance a INNER JOIN registrations s ON s.id=a.registration_id " & _
            " WHERE date_time LIKE @date_time  ORDER BY a.id DESC"
            Using ds As New DataSet, da As New MySqlDataAdapter(SQL, con)
                DataParameter(da, "@date_time", "%" & Date.Now.ToString("yyyy-MM-dd") & "%")
                da.Fill(ds)
                ' Columns come by position: 0 is the "id : last, first" label, 1 the formatted
                ' time and 2 the action.
                For x As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    Dim item As New ListViewItem
                    item.Text = ds.Tables(0).Rows(x)(0)
                    item.SubItems.Add(ds.Tables(0).Rows(x)(1).ToString) ' display the date property in the string format

                    item.SubItems.Add(ds.Tables(0).Rows(x)(2).ToString)

                    lvLogInOut.Items.Add(item)

                Next
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub txtRFID_TextChanged(sender As Object, e As EventArgs) Handles txtRFID.TextChanged
        ' Each incoming chunk restarts Timer2, so parsing waits until the reader has stopped
        ' sending and the full "ACTION,TAG" text is present.
        Timer2.Start()
    End Sub
    Dim rfidval As String
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Dim xRFID() As String
        Try

        If txtRFID.Text <> "" Then
            Timer2.Stop()
            ' The part before the comma is the action and the part after is the tag. For example,
            ' "IN,TAG1" gives action "IN" and tag "TAG1". Text with no comma makes xRFID(1) throw,
            ' which the Catch reports.
            xRFID = txtRFID.Text.Split(",")
            Using da As New MySqlDataAdapter("SELECT expiration_date,registration_id,id_no,CONCAT(lname,' ',fname)name,parent_number,pic,contact_number,expiration_date,e.status as estat,rfid.status as rstat FROM registrations e INNER JOIN login_verification rfid ON rfid.registration_id=e.id WHERE rfid = @rfid", con)
                DataParameter(da, "@rfid", xRFID(1))
                ' ds is assigned here rather than declared, so the later row reads use this fill.
                ds = New DataSet
                da.Fill(ds)
            End Using
            If ds.Tables(0).Rows.Count <> 0 Then

                ' These checks run before the SMS and the insert, so a rejected card is never
                ' logged or texted. Their early exits clear txtRFID, so the next tag starts afresh.
                If ds.Tables(0).Rows(0)("estat") = "Inactive" Then
                    MessageBox.Show("Account is inactive")
                    txtRFID.Clear() : Timer2.Stop()
                    Exit Sub
                End If
                If ds.Tables(0).Rows(0)("rstat") = "Inactive" Then
                    MessageBox.Show("RFID Account is inactive")
                    txtRFID.Clear() : Timer2.Stop()
                    Exit Sub
                End If
                ' The comparison uses <=, so a card whose expiration equals the current moment
                ' counts as expired.
                If ds.Tables(0).Rows(0)("expiration_date") <= Date.Now Then
                    MessageBox.Show("RFID Account is expired")
                    txtRFID.Clear() : Timer2.Stop()
                    Exit Sub
                End If

                cboINOUT.Text = xRFID(0)

                ' The SMS body is this label text; for action "IN" the parent receives "TIME IN".
                lblRemarks.Text = "TIME " & xRFID(0)
                sendSMS(lblRemarks.Text, ds.Tables(0).Rows(0)("parent_number"))

                registration_id = ds.Tables(0).Rows(0)("registration_id")
                lblNo.Text = ds.Tables(0).Rows(0)("id_no")
                lblname.Text = ds.Tables(0).Rows(0)("name")
                viewimage(ds.Tables(0).Rows(0)("pic"), picFromCam)
                lblDateTime.Text = Date.Now.ToString("hh:mm:ss tt")
                ' The stored timestamp uses 24-hour "yyyy-MM-dd HH:mm:ss", which is the form the
                ' LIKE filter in loadInfoLogInOut matches on the date part.
                Execute("INSERT INTO attendance (registration_id,date_time,action)VALUES(@registration_id,@date_time,@action)",
                          "@registration_id,@date_time,@action",
                          {registration_id, Date.Now.ToString("yyyy-MM-dd HH:mm:ss"), cboINOUT.Text})
                loadInfoLogInOut()
            Else
                ' An unknown tag resets the display to placeholders and records nothing.
                lblNo.Text = "ID"
                lblname.Text = "NAME"
                lblRemarks.Text = "NO INFO"
                lblDateTime.Text = "Date/Time"
                picFromCam.Image = My.Resources.No_available_image
            End If
            txtRFID.Clear()
            Timer2.Stop()
        End If
        Catch ex As Exception
            Timer2.Stop()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private WithEvents SerialPort As New SerialPort
    Private Sub ConnectSerial()
        Try
            SerialPort.BaudRate = 9600
            ' The reader port comes from the combo box. If Open throws, Close runs, so IsOpen
            ' stays false for connectRFID to check.
            SerialPort.PortName = cboRFIDCon.Text
            SerialPort.Open()
        Catch
            SerialPort.Close()
        End Try
    End Sub
    Private Sub SerialPort_DataReceived(ByVal sender As Object,
    ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort.DataReceived
        ' Gets the text in the serial port's buffer.
        Dim myString As String = SerialPort.ReadExisting()
        ' Calls our delegate to add the text to the text box on the UI thread.
        Invoke(myD1, New Object() {myString})
    End Sub
    Public Sub myShowStringMethod(myString As String)
        ' Any other xString value drops the received text.
        If xString = "Attendance" Then
            txtRFID.AppendText(myString)
        ElseIf xString = "Registration" Then
            frm_Registration.txtRFID.AppendText(myString)
        End If
    End Sub
    Sub connectRFID()
        txtRFID.Text = ""
        If SerialPort.IsOpen = True Then
            ' This two-character command is written each time a connection is made, right after
            ' txtRFID is cleared.
            SerialPort.Write("1-")
        Else
            ConnectSerial()
            If SerialPort.IsOpen Then SerialPort.Write("1-") Else MsgBox("Port not available")
        End If
    End Sub
    Private Sub btnConnectRFID_Click(sender As Object, e As EventArgs) Handles btnConnectRFID.Click
        ' connectRFID opens the port again only if this first attempt failed. The setup controls
        ' are hidden even when both attempts fail.
        Call ConnectSerial()
        Call connectRFID()
        cboRFIDCon.Visible = False
        txtRFID.Visible = False
        btnConnectRFID.Visible = False
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        End
    End Sub
    Private Sub frm_attendanceNew_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim AvailablePorts() As String = Split(ModemsConnected, "***")
        ' The stop at Length - 2 skips the empty piece left after the trailing "***". With no
        ' modem, the single empty piece makes the loop run zero times.
        For i As Integer = 0 To AvailablePorts.Length - 2
            cboSMSCon.Items.Add(AvailablePorts(i))
        Next
        ' With no modem listed the port stays closed, and sendSMS says "Port not available".
        If cboSMSCon.Items.Count <> 0 Then cboSMSCon.SelectedIndex = 0
        ' The first five characters, trimmed, are taken as the port name. For example, "COM3 -
        ' Modem" gives "COM3 " and then "COM3".
        lblSMSPort.Text = Trim(Mid(cboSMSCon.Text, 1, 5))
        If lblSMSPort.Text <> "" Then serialSMS(lblSMSPort.Text)
    End Sub
    ''' <summary>
    ''' The date parts and the analog clock are refreshed from the current time on every tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        lblmonth.Text = DateTime.Now.ToString("MMMM")
        lbldate.Text = DateTime.Now.ToString("dd")
        lblyear.Text = DateTime.Now.ToString("yyyy")
        lblday.Text = DateTime.Now.ToString("dddd")
        lblhour.Text = DateTime.Now.ToString("hh:mm:ss tt")

        AnalogClockControl1.Value = Now
    End Sub


    Private Sub btnMinMaxScreen_Click(sender As Object, e As EventArgs) Handles btnMinMaxScreen.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub


End Class
