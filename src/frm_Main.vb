''' <summary>
''' On load, passes each child form with its tab panel to FormShow, and then handles keyboard
''' shortcuts and menu actions for password change, logout, and MySQL backup and restore. Backup and
''' restore each open their own connection from the shared string con and give MySqlBackup a command
''' bound to that open connection.
''' </summary>
Public Class frm_Main

    Private Sub frm_Main_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ' Escape asks for confirmation and closes this form only when OK is chosen.
                If MsgBox("Do you really want to exit?", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Exit Application?") = MsgBoxResult.Ok Then
                    Me.Close()
                End If
        End Select

        ' With KeyPreview on, marking Alt+F4 and Ctrl+O as handled here keeps the focused control
        ' from also receiving them.
        If e.Alt = True And e.KeyCode = Keys.F4 Then
            e.Handled = True
            MessageBox.Show("Invalid key selection.")
            Exit Sub
        Else
            If (e.Control = True And e.KeyCode = Keys.O) Then
                e.Handled = True
                Exit Sub
            End If
        End If
    End Sub

    Private Sub frm_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without KeyPreview, the form's KeyDown would run only when the form itself had focus,
        ' not while a child control does.
        Me.KeyPreview = True
        ' Panel numbers don't follow the tabs: SuperTabControlPanel5 belongs to the User tab.
        FormShow(frm_User, SuperTabControlPanel5)
        FormShow(frm_UALT, SuperTabControlPanel1)
        FormShow(frm_Register, SuperTabControlPanel2)
        FormShow(frm_RFID, SuperTabControlPanel3)
        FormShow(frm_Report, reportPnl)
        FormShow(frm_SendSMS, SuperTabControlPanel4)
        FormShow(frm_About, aboutPnl)


    End Sub
    Public Sub userAccessLvl()
        ' Both tab items are made visible unconditionally, so callers decide when to grant this
        ' access.
        SuperTabItem2.Visible = True
        SuperTabItem1.Visible = True

    End Sub


    Private Sub ChangePasswordToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ChangePasswordToolStripMenuItem1.Click
        FormShowCenter(frm_ChangePassword)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Dim result As String = MsgBox("Logout?", MsgBoxStyle.YesNo, "LOGOUT")
        If result = MsgBoxResult.Yes Then
            MsgBox("Successfully exit.", MsgBoxStyle.Information, "exit")
            ' The logout is recorded before this form closes, and the login form is shown
            ' afterwards.
            userLogs("Successfully logout")

            Me.Close()
            frm_UserLogin.Show()

        End If
    End Sub


    Private Sub BackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupToolStripMenuItem.Click

        Dim savefile As New SaveFileDialog
        With savefile
            .Filter = "SQL (*.sql) |*.sql"
            .Title = "Backup Sql"
            ' The format gives year, month, day, 12-hour time and an AM/PM marker, so each backup
            ' gets a distinct default name.
            .FileName = "Backup " + Format(Date.Now, "yyyyMMddhhmmsstt") + ".sql"
        End With
        Dim conn As MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As MySql.Data.MySqlClient.MySqlCommand
        Dim back As MySql.Data.MySqlClient.MySqlBackup
        If savefile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The connection is opened only after the user confirms a file, so cancelling never
            ' touches the database.
            conn = New MySql.Data.MySqlClient.MySqlConnection(con)
            cmd = New MySql.Data.MySqlClient.MySqlCommand()
            cmd.Connection = conn
            conn.Open()
            back = New MySql.Data.MySqlClient.MySqlBackup(cmd)
            ' MySqlBackup needs the command's connection open before exporting, which is why Open
            ' comes first.
            back.ExportToFile(savefile.FileName)
            MsgBox("Export Database Success", MsgBoxStyle.Information, "Successfull")
            conn.Close()
        End If

    End Sub

    Private Sub RestoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreToolStripMenuItem.Click

        Dim conn As New MySql.Data.MySqlClient.MySqlConnection(con)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand()
        Dim back As MySql.Data.MySqlClient.MySqlBackup
        cmd.Connection = conn
        ' Unlike backup, the connection opens before the file dialog and is closed after it, even
        ' on cancel.
        conn.Open()
        Dim OPF As New OpenFileDialog
        If OPF.ShowDialog() = Windows.Forms.DialogResult.OK Then
            back = New MySql.Data.MySqlClient.MySqlBackup(cmd)
            ' The chosen script runs against the database named in con.
            back.ImportFromFile(IO.Path.GetFullPath(OPF.FileName))
            MsgBox("Import Database Success", MsgBoxStyle.Information, "Successfull")
        End If
        conn.Close()

    End Sub

End Class
