''' <summary>
''' Shows con in a text box and, on Save, writes the edited text to the xcon setting and back to
''' con, confirms, then closes.
''' </summary>
Public Class frm_Connection
    Private Sub frm_Connection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtConnection.Text = con
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        My.Settings.xcon = txtConnection.Text
        My.Settings.Save()
        con = txtConnection.Text
        MsgBox("Connection successfully saved.", MsgBoxStyle.Information, "Connection")
        Me.Close()
    End Sub
End Class
