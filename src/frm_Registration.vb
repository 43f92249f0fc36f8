''' <summary>
''' Links an RFID card to a registered person: on load the combo lists registrations as "id_no :
''' lname, fname" sorted by last name, status starts at its first entry and expiry one year ahead.
''' Save inserts one login_verification row of the chosen id, card number, yyyy-MM-dd expiry and
''' status text, then closes; closing sets xString to "Attendance".
''' </summary>
Public Class frm_Registration
    Private Sub frm_Registration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtRFID.Clear()
        ds = Execute("SELECT id,CONCAT(id_no,' : ',lname,', ',fname)name FROM registrations ORDER BY lname", Nothing, Nothing)
        cboName.DataSource = ds.Tables(0)
        cboName.ValueMember = "id"
        cboName.DisplayMember = "name"
        cboStatus.SelectedIndex = 0
        dtpExpiration.Value = Date.Today.AddYears(1)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The reader sends "ACTION,CARD"; the card number is the part after the last comma.
        Dim card As String = txtRFID.Text.Split(",").Last().Trim()
        Execute("INSERT INTO login_verification (registration_id,rfid,expiration_date,status)VALUES(@registration_id,@rfid,@expiration_date,@status)",
                "@registration_id,@rfid,@expiration_date,@status",
                {cboName.SelectedValue, card, dtpExpiration.Value.ToString("yyyy-MM-dd"), cboStatus.Text})
        MsgBox("RFID successfully registered.", MsgBoxStyle.Information, "Registered")
        Me.Close()
    End Sub

    Private Sub frm_Registration_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        xString = "Attendance"
    End Sub
End Class
