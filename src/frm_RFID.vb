' Lists card records joined with their registrations in a grid, filtered live by the search box,
' and edits one record at a time. Selecting a grid row, by click or by keyboard, runs dgvClick,
' which stores the record's id in rfid_id and has loadtxt fill the edit fields from the database.
' btnEdit_Click writes the status, expiration date and card number back to the row whose id is in
' rfid_id, then reloads the grid. A row must therefore be selected and loaded before an edit is
' saved.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Data
Public Class  frm_RFID


    Private Sub frm_RFID_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridViewSettings(DGView)
        DGView.Columns("status").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Call loadDGV()
    End Sub

    ''' <summary>
    ''' Binds DGView to a new table on every call, so the grid shows the current database rows for
    ''' the search text.
    ''' </summary>
    Sub loadDGV()
        ' Fields are joined without separators, so a term can match across two fields; CONCAT_WS
        ' skips a NULL expiration date. An empty search becomes "%%" and lists every row, newest id
        ' first.
        SQL = "SELECT r.id,fname,lname, r.status,id_no,rfid,expiration_date FROM login_verification r INNER JOIN registrations reg ON reg.id=r.registration_id  WHERE CONCAT_WS('',fname,lname,id_no,expiration_date,r.status) LIKE @txt ORDER BY r.id DESC"
        Using ds As New DataSet
            Using dts = New MySqlDataAdapter(SQL, con)
                DataParameter(dts, "@txt", "%" & txtSearch.Text & "%")
                dts.Fill(ds)
                DGView.DataSource = ds.Tables(0)
            End Using
        End Using
    End Sub

    Private Sub DGView_Click(sender As Object, e As EventArgs) Handles DGView.Click
        dgvClick()
    End Sub

    ''' <summary>
    ''' Selection changes also come from the keyboard and from rebinding, so details follow the grid
    ''' without a click.
    ''' </summary>
    Private Sub DGView_SelectionChanged(sender As Object, e As EventArgs) Handles DGView.SelectionChanged
        dgvClick()
    End Sub

    Sub dgvClick()
        Try
            ' Skips the load when nothing is selected, as when no row matches the search.
            If DGView.SelectedRows.Count <> 0 Then
                i = DGView.SelectedRows(0).Index
                ' Only the id comes from the grid; loadtxt queries the database again for the full
                ' record, including the picture the grid lacks.
                rfid_id = DGView.Rows(i).Cells("xid").Value.ToString
                loadtxt()
                btnEdit.Enabled = True
                btnRefresh.Enabled = True
            End If
        Catch ex As MySqlException
            ' The fields still hold the previous card, so they can't be saved to this one.
            btnEdit.Enabled = False
            MsgBox(ex.Message)
        Catch ex As Exception

        End Try
    End Sub
    Sub loadtxt()
        ' Replaces the shared ds, not a local one, with the single-record result.
        ds = New DataSet
        Using dts = New MySqlDataAdapter("SELECT pic,r.id,fname,lname, r.status,id_no,rfid,expiration_date FROM login_verification r INNER JOIN registrations reg ON reg.id=r.registration_id    WHERE r.id=@id", con)
            DataParameter(dts, "@id", rfid_id)
            dts.Fill(ds)
        End Using
        ' If the record no longer exists, no field changes and the previous card stays on screen.
        If ds.Tables(0).Rows.Count <> 0 Then
            lblName.Text = ds.Tables(0).Rows(0).Item("lname") & ", " & ds.Tables(0)(0).Item("fname")
            cboStatus.Text = ds.Tables(0)(0).Item("status")
            lblID.Text = ds.Tables(0)(0).Item("id_no")
            txtRFID.Text = ds.Tables(0)(0).Item("rfid")
            dtpExpiration.Text = ds.Tables(0)(0).Item("expiration_date").ToString
            viewimage(ds.Tables(0)(0).Item("pic"), PictureBox1)
        End If
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        SQL = "UPDATE login_verification  SET  status=@status,expiration_date=@expiration_date,rfid=@rfid WHERE id=@id"
        Using ds As New DataSet
            Using dts = New MySqlDataAdapter(SQL, con)
                DataParameter(dts, "@status", cboStatus.Text)
                ' A card loaded with no expiration date keeps none.
                DataParameter(dts, "@expiration_date", If(dtpExpiration.Text = "", DBNull.Value, CObj(dtpExpiration.Text)))
                DataParameter(dts, "@rfid", txtRFID.Text)
                DataParameter(dts, "@id", rfid_id)
                ' Fill runs the UPDATE as its command; it returns no rows, so ds stays empty.
                dts.Fill(ds)
            End Using
        End Using
        MsgBox("Information successfully updated.", vbInformation, "Updated")
        ' Reloading shows the saved values in the grid.
        Call loadDGV()
    End Sub

    Private Sub txtSearch_Click(sender As Object, e As EventArgs) Handles txtSearch.Click
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        ' Each keystroke queries the database again.
        loadDGV()
    End Sub
End Class
