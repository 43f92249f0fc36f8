' Lists the modems Windows reports through WMI, opens a serial port to the first one, and sends
' text messages to chosen numbers. ModemsConnected builds a "***"-separated list that the Load
' handler splits into the port combo, and serialSMS then opens SerialPort1 on the name cut from
' the first entry. btnSend_Click takes recipients from the textbox or the registrations table and
' calls sendSMS once for each, writing AT commands to the already open port. Each query overwrites
' the shared ds field.
Imports System.IO.Ports
Imports System.Management
Public Class frm_SendSMS
    Private Sub frm_SendSMS_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim AvailablePorts() As String
        AvailablePorts = Split(ModemsConnected, "***")
        ' Every entry ends with "***", so Split leaves an empty last element, which the bound
        ' Length - 2 skips: "COM3 - X***" gives {"COM3 - X", ""}.
        For i As Integer = 0 To AvailablePorts.Length - 2
            cboSMSCon.Items.Add(AvailablePorts(i))
        Next
        ' With no modem listed the port stays closed, and sendSMS says "Port not available".
        If cboSMSCon.Items.Count <> 0 Then cboSMSCon.SelectedIndex = 0
        ' The port name is the first five characters trimmed, so "COM3 - Modem" gives "COM3" and
        ' "COM12 - Modem" gives "COM12".
        lblSMSPort.Text = Trim(Mid(cboSMSCon.Text, 1, 5))
        If lblSMSPort.Text <> "" Then serialSMS(lblSMSPort.Text)
        ds = Execute("SELECT id,CONCAT(lname,', ',fname)name FROM registrations ORDER BY lname", Nothing, Nothing)


        cboName.DataSource = ds.Tables(0)
        cboName.ValueMember = "id"
        cboName.DisplayMember = "name"
    End Sub
    Sub serialSMS(ByVal x As String)
        With SerialPort1
            .PortName = x
            .BaudRate = 9600
            .Parity = Parity.None
            .StopBits = StopBits.One
            .DataBits = 8
            .Handshake = Handshake.RequestToSend
            .RtsEnable = True
            .ReceivedBytesThreshold = 1
            .NewLine = vbCrLf
            .ReadTimeout = 1000
            ' Open throws if the port is missing or in use, and nothing here catches it.
            .Open()
        End With
    End Sub
    Function ModemsConnected() As String
        Dim strResult As String = ""
        Try
            Dim wmiSearcher As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_POTSModem")
            For Each queryObj As ManagementObject In wmiSearcher.Get
                ' Only modems whose WMI Status is "OK" are listed.
                If queryObj("Status") = "OK" Then
                    strResult &= queryObj("AttachedTo") & " - " & queryObj("Description") & "***"
                End If
            Next
        Catch e As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " & e.Message)
            Return ""
        End Try
        Return strResult
    End Function

    Sub sendSMS(msg As String, contact_no As String)

        If SerialPort1.IsOpen = True Then
            With SerialPort1
                ' Plain AT checks the link, at+cmgf=1 selects text mode, at+cmgs names the quoted
                ' recipient, and Chr(26) (Ctrl+Z) ends the body. No replies are read, and the
                ' sleeps make each message take about four seconds on the calling thread.
                .Write("at" & vbCrLf)
                Threading.Thread.Sleep(1000)
                .Write("at+cmgf=1" & vbCrLf)
                Threading.Thread.Sleep(1000)
                .Write("at+cmgs=" & Chr(34) & contact_no & Chr(34) & vbCrLf)
                Threading.Thread.Sleep(1000)
                .Write(msg & Chr(26))
                Threading.Thread.Sleep(1000)
            End With
        Else
            MsgBox("Port not available")
        End If

    End Sub
    Private Sub btnSend_Click(sender As System.Object, e As System.EventArgs) Handles btnSend.Click
        ' Only the first checked box counts, in the order manual, selected, all.
        If chkManual.Checked = True Then
            sendSMS(txtMsg.Text, txtContact.Text)
        ElseIf chkSelected.Checked = True Then
            ds = Execute("SELECT * FROM registrations WHERE id='" & Replace(CStr(cboName.SelectedValue), "'", "''") & "'", Nothing, Nothing)
            If ds.Tables(0).Rows.Count <> 0 Then
                txtContact.Text = ds.Tables(0).Rows(0).Item("parent_number")
                sendSMS(txtMsg.Text, txtContact.Text)
            End If
        ElseIf chkAll.Checked = True Then
            ds = Execute("SELECT parent_number FROM registrations", Nothing, Nothing)
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ' Each number is shown in txtContact while it is being sent.
                txtContact.Text = ds.Tables(0).Rows(i).Item("parent_number")
                sendSMS(txtMsg.Text, txtContact.Text)
            Next
        End If
        ' The success message depends only on the port being open and a box being checked.
        If SerialPort1.IsOpen And (chkManual.Checked Or chkSelected.Checked Or chkAll.Checked) Then MsgBox("Message successfully send")
    End Sub


    Private Sub txtMsg_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtMsg.TextChanged
        ' Shows the message length in characters.
        lblLenght.Text = txtMsg.TextLength
    End Sub

    Private Sub cboCategory_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        txtMsg.Clear()
        txtContact.Clear()


    End Sub

    Private Sub cboName_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        ' Quotes in the id are doubled before it goes into the SQL text.
        ds = Execute("SELECT * FROM registrations WHERE id='" & Replace(CStr(cboName.SelectedValue), "'", "''") & "'", Nothing, Nothing)
        If ds.Tables(0).Rows.Count <> 0 Then
            txtContact.Text = ds.Tables(0).Rows(0).Item("parent_no")
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

 
End Class
