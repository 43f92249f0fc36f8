Namespace My
    ''' <summary>
    ''' The start: the first command-line word picks the main form, "attendance" for the student
    ''' kiosk, "employee" for the employee kiosk, and the staff login otherwise.
    ''' </summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            If My.Settings.xcon <> "" Then con = My.Settings.xcon
            Select Case If(My.Application.CommandLineArgs.Count > 0, My.Application.CommandLineArgs(0).ToLower(), "")
                Case "attendance"
                    Me.MainForm = Global.AttendanceRFIDSMS.frm_attendanceNew
                Case "employee"
                    Me.MainForm = Global.AttendanceRFIDSMS.frm_Attendance
                Case Else
                    Me.MainForm = Global.AttendanceRFIDSMS.frm_UserLogin
            End Select
        End Sub
    End Class
End Namespace
