' Maintains records in the MySQL registrations table through one form: a searchable grid, an edit
' panel, buttons and a picture box. The Add and Edit buttons act as a state machine through their
' captions ("&Add"→"&Save", "&Edit"→"&Update"), and InserOrUpdate uses the shared Insert0Update1
' flag (0 inserts, 1 updates) to pick its statement. Selecting a grid row sets registrationId and
' fills the panel through loadtxt. Every write ends in resetall, which reloads the grid and
' returns the form to its read-only idle state.
Imports MySql.Data.MySqlClient
Public Class frm_Register
    ''' <summary>
    ''' Key of the selected row; loadtxt, InserOrUpdate and the status toggle all target this id.
    ''' </summary>
    Dim registrationId As String
    Private Sub frm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub frm_Register_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Sizing the status column assumes the grid already has its columns here.
        GridViewSettings(DGView)
        DGView.Columns("status").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        resetall()
    End Sub
    Sub txtclr()
        ClearAll(Panel2)
        cboRole.SelectedIndex = -1
        cboStatus.SelectedIndex = -1
        txtSearch.Enabled = True
    End Sub
    Sub txtef()
        Panel2.Enabled = False
        txtSearch.Enabled = True
    End Sub
    Sub txtet()
        Panel2.Enabled = True
    End Sub
    Sub addt()
        txtclr()
        txtet()
        btnAdd.Text = "&Save"
        btnEdit.Enabled = False
    End Sub
    Sub editt()
        btnEdit.Text = "&Update"
        txtet()
        txtFname.Focus()
    End Sub

    Sub resetall()
        ' The grid is rebound before the buttons and fields are reset, because rebinding raises
        ' SelectionChanged and dgvClick would otherwise leave Edit enabled and the panel filled.
        loadDGV()
        btnAdd.Enabled = True
        btnEdit.Enabled = False
        btnAdd.Text = "&Add"
        btnEdit.Text = "&Edit"
        txtclr()
        txtef()
        Insert0Update1 = 0
    End Sub
    Sub loadDGV()
        ' The six columns are joined with no separator and matched against %text%, so "Ann"
        ' matches fname "Anna". With an empty search every row whose six columns are all non-null
        ' matches, since MySQL's CONCAT yields NULL when any argument is NULL.
        SQL = "SELECT id,fname,lname,role,status,grade,room,id_no,gender,parent_number,section FROM registrations WHERE CONCAT(fname,lname,role,status,grade,room) LIKE @txt ORDER BY id DESC"
        Using ds As DataSet = New DataSet
            Using sda As MySqlDataAdapter = New MySqlDataAdapter(SQL, con)
                DataParameter(sda, "@txt", "%" & txtSearch.Text & "%")
                sda.Fill(ds)
                DGView.DataSource = ds.Tables(0)
            End Using
        End Using
    End Sub
    Private Sub DGView_Click(sender As Object, e As EventArgs) Handles DGView.Click
        dgvClick()
    End Sub

    Private Sub DGView_SelectionChanged(sender As Object, e As EventArgs) Handles DGView.SelectionChanged
        ' Because this also fires on keyboard moves and on each rebinding, the panel follows the
        ' current row without a click.
        dgvClick()
    End Sub
    Sub dgvClick()
        Try
            ' Rebinding or clearing the grid can leave no selected row, and then there is nothing
            ' to load.
            If DGView.SelectedRows.Count = 0 Then
                Exit Sub
            End If
            Module1.i = DGView.SelectedRows(0).Index
            ' The id is read from the grid cell "xid", not from the column list in the SELECT, so
            ' the grid needs a column with that name.
            registrationId = DGView.Rows.Item(Module1.i).Cells("xid").Value.ToString
            loadtxt()
            btnEdit.Enabled = True
            btnRefresh.Enabled = True
            btnAdd.Enabled = False
            btnEdit.Text = "&Edit"
            ' A freshly selected record is shown read-only until Edit is pressed.
            txtef()
        Catch ex As MySqlException
            ' The fields still hold the previous record, so they can't be saved to this one.
            btnEdit.Enabled = False
            MsgBox(ex.Message)
        Catch ex As Exception
        End Try
    End Sub
    Sub loadtxt()
        ds = New DataSet
        Using sda As MySqlDataAdapter = New MySqlDataAdapter("SELECT * FROM registrations  WHERE id=@id", con)
            DataParameter(sda, "@id", registrationId)
            sda.Fill(ds)
        End Using
        ' With no matching row, the fields keep whatever they held before.
        If ds.Tables(0).Rows.Count <> 0 Then
            txtFname.Text = ds.Tables(0).Rows(0).Item("fname")
            txtLname.Text = ds.Tables(0)(0)("lname")
            txtGrade.Text = ds.Tables(0)(0)("grade")
            txtRoom.Text = ds.Tables(0)(0)("room")
            cboRole.Text = ds.Tables(0)(0)("role")
            cboStatus.Text = ds.Tables(0)(0)("status")
            txtIDNo.Text = ds.Tables(0)(0)("id_no")
            cboGender.Text = ds.Tables(0)(0)("gender")
            dtpBdate.Text = ds.Tables(0)(0)("birthdate").ToString
            txtParentNo.Text = ds.Tables(0)(0)("parent_number")
            txtSection.Text = ds.Tables(0)(0)("section")
            txtMname.Text = ds.Tables(0)(0)("mname")
            viewimage(ds.Tables(0)(0)("pic"), PictureBox1)
        End If
        ' The caption is the status the toggle will write: an "Active" record offers "Deactive",
        ' and any other status offers "Active".
        If cboStatus.Text = "Active" Then
            btnAcDeative.Text = "Deactive"
        Else
            btnAcDeative.Text = "Active"
        End If
    End Sub
    Sub InserOrUpdate()
        ' Only first and last name are required; the other fields may be saved empty.
        If txtFname.Text = "" Or txtLname.Text = "" Then MsgBox("Please Complete The Details.", MsgBoxStyle.Exclamation, "Missing Value.") : Exit Sub
        If Insert0Update1 = 0 Then
            SQL = "INSERT INTO registrations (id_no,gender,birthdate,parent_number,section,mname,fname,lname,role,status,grade,room,pic)VALUES(@id_no,@gender,@birthdate,@parent_number,@section,@mname,@fname,@lname,@role,@status,@grade,@room,@pic)"
        Else
            SQL = "UPDATE registrations SET id_no=@id_no,gender=@gender,birthdate=@birthdate,parent_number=@parent_number,section=@section,mname=@mname,fname=@fname,lname=@lname,role=@role,status=@status,grade=@grade,room=@room,pic=@pic WHERE id=@id"
        End If
        Using ds As DataSet = New DataSet
            Using sda As MySqlDataAdapter = New MySqlDataAdapter(SQL, con)
                DataParameter(sda, "@fname", txtFname.Text)
                DataParameter(sda, "@lname", txtLname.Text)
                DataParameter(sda, "@role", cboRole.Text)
                DataParameter(sda, "@status", cboStatus.Text)
                DataParameter(sda, "@pic", saveimage(PictureBox1))
                DataParameter(sda, "@grade", txtGrade.Text)
                DataParameter(sda, "@room", txtRoom.Text)
                DataParameter(sda, "@id_no", txtIDNo.Text)
                DataParameter(sda, "@gender", cboGender.Text)
                ' The picker's custom format makes this a "yyyy-MM-dd" string, for example
                ' "2010-03-05". A record loaded with no birthdate keeps none.
                DataParameter(sda, "@birthdate", If(dtpBdate.Text = "", DBNull.Value, CObj(dtpBdate.Text)))
                DataParameter(sda, "@parent_number", txtParentNo.Text)
                DataParameter(sda, "@section", txtSection.Text)
                DataParameter(sda, "@mname", txtMname.Text)
                ' Bound for both statements; the INSERT has no @id, so only the UPDATE uses it.
                DataParameter(sda, "@id", registrationId)
                ' Fill runs the INSERT or UPDATE; no rows come back, so the DataSet stays empty.
                sda.Fill(ds)
            End Using
        End Using
        If Insert0Update1 = 0 Then
            MsgBox("Information successfully added.", MsgBoxStyle.Information, "Added")
        Else
            MsgBox("Information successfully updated.", MsgBoxStyle.Information, "Updated")
        End If
        ' Clears the Save/Update caption and flag, so the next click starts again from Add or
        ' Edit.
        resetall()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' The caption decides the step: the first click opens an empty panel, and the second click
        ' saves it.
        If btnAdd.Text = "&Add" Then
            addt()
            Insert0Update1 = 0
        ElseIf btnAdd.Text = "&Save" Then
            ds = New DataSet
            Using sda As MySqlDataAdapter = New MySqlDataAdapter("SELECT * FROM registrations WHERE id_no=@id_no", con)
                DataParameter(sda, "@id_no", txtIDNo.Text)
                sda.Fill(ds)
            End Using
            ' An existing row with the same ID number blocks the insert. The form stays in Save
            ' mode so the value can be changed. Updates skip this check.
            If ds.Tables(0).Rows.Count <> 0 Then MsgBox("Information already existed.", MsgBoxStyle.Exclamation, "Existed") : Exit Sub
            InserOrUpdate()
        End If
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        If btnEdit.Text = "&Edit" Then
            editt()
            ' The flag is set after editt so that Update runs the UPDATE statement against
            ' registrationId.
            Insert0Update1 = 1
        ElseIf btnEdit.Text = "&Update" Then
            InserOrUpdate()
        End If
    End Sub
    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        ' Each keystroke runs a new query, and the rebinding then reselects a row through
        ' SelectionChanged.
        loadDGV()
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        resetall()
    End Sub

    Private Sub btnAcDeative_Click(sender As Object, e As EventArgs) Handles btnAcDeative.Click
        If MessageBox.Show("Are you sure ?", btnAcDeative.Text, MessageBoxButtons.OKCancel, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Using ds As DataSet = New DataSet
            Using sda As MySqlDataAdapter = New MySqlDataAdapter("UPDATE registrations SET status=@status WHERE id=@id", con)
                ' The button caption becomes the new status, so pressing it on an "Active" record
                ' stores "Deactive", and pressing it again stores "Active".
                DataParameter(sda, "@status", btnAcDeative.Text)
                DataParameter(sda, "@id", registrationId)
                sda.Fill(ds)
            End Using
        End Using
        MsgBox("Information successfully updated.", MsgBoxStyle.Information, "Updated")
        resetall()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        OFD.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
        If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Takes the last four characters without the dot: "a.jpeg" gives "JPEG", "b.gif" gives
            ' "GIF". PNG passes this check even though the filter does not list it, because a name
            ' can be typed in the dialog.
            Dim data As String = Microsoft.VisualBasic.Right(OFD.FileName, 4).Replace(".", "").ToUpper()
            If data = "JPEG" Or data = "JPG" Or data = "PNG" Or data = "BMP" Or data = "GIF" Then
                ' Read through memory, so the file is not kept locked; the replaced image is released.
                If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
                PictureBox1.Image = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OFD.FileName)))
            Else
                MessageBox.Show("Invalid type of image.", "System", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub
End Class
