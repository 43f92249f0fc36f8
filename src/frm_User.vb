Imports MySql.Data.MySqlClient
Public Class frm_User
    ''' <summary>
    ''' Id of the user picked in the grid. dgvClick sets it, and the update, the status toggle and
    ''' the duplicate-username check all use it.
    ''' </summary>
    Dim userId As String
    ''' <summary>
    ''' Escape closes the form. This only fires if the form receives key events before its controls.
    ''' </summary>
    Private Sub frm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    Private Sub frm_User_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        GridViewSettings(DGViewUser)
        ' Fills the rest of the grid's width with the status column. This runs before resetall
        ' loads any rows, so that column must already exist in the grid.
        DGViewUser.Columns("status").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Call resetall()

    End Sub

    ''' <summary>
    ''' Empties every control in Panel2 and clears both combo boxes, so no earlier user's data is
    ''' left behind.
    ''' </summary>
    Sub txtclr()
        Call ClearAll(Panel2)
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
    ''' <summary>
    ''' Puts the form in add mode with an empty, editable panel. btnAdd now reads "&amp;Save", which
    ''' btnAdd_Click uses to decide its next action.
    ''' </summary>
    Sub addt()
        Call txtclr()
        Call txtet()
        btnAdd.Text = "&Save"
        btnEdit.Enabled = False
    End Sub
    ''' <summary>
    ''' Unlocks the fields that hold the selected user. btnEdit now reads "&amp;Update", which
    ''' btnEdit_Click uses to choose the update branch.
    ''' </summary>
    Sub editt()
        btnEdit.Text = "&Update"
        Call txtet()
        txtFname.Focus()

    End Sub

    ''' <summary>
    ''' Brings the form back to its idle state: reloads the grid, locks and clears the panel, and
    ''' resets the button captions that the click handlers compare against. It also sets
    ''' Insert0Update1 to 0.
    ''' </summary>
    Sub resetall()
        Call loadDGV()
        btnAdd.Enabled = True
        btnEdit.Enabled = False
        btnAdd.Text = "&Add"
        btnEdit.Text = "&Edit"
        Call txtclr()
        Call txtef()
        Insert0Update1 = 0
    End Sub
    Sub loadDGV()
        ' The search text is matched anywhere inside the joined fields, including password. With
        ' an empty search box the pattern is "%%", which matches every row.
        SQL = "SELECT id,fname,lname,role,status,username FROM users WHERE CONCAT(fname,lname,role,status,username,password) LIKE @txt ORDER BY id DESC"
        Using Dtbl As New DataSet

            Using Adpt As New MySqlDataAdapter(SQL, con)
                DataParameter(Adpt, "@txt", "%" & txtSearch.Text & "%")
                Adpt.Fill(Dtbl)
                DGViewUser.DataSource = Dtbl.Tables(0)
            End Using

        End Using
    End Sub


    Private Sub DGViewUser_Click(sender As Object, e As EventArgs) Handles DGViewUser.Click
        Call dgvClick()
    End Sub

    Private Sub DGViewUser_SelectionChanged(sender As Object, e As EventArgs) Handles DGViewUser.SelectionChanged
        Call dgvClick()
    End Sub

    ''' <summary>
    ''' Runs on both click and selection change, so moving with the keyboard loads a user too. It
    ''' always leaves the panel locked and add disabled until Refresh.
    ''' </summary>
    Sub dgvClick()
        Try
            ' A nonzero selected-row count converts to True.
            If DGViewUser.SelectedRows.Count Then
                i = DGViewUser.SelectedRows(0).Index
                ' The grid cell in column "xid" supplies the id used for every later query on this
                ' user.
                userId = DGViewUser.Rows(i).Cells("xid").Value.ToString
                loadtxt()
                btnEdit.Enabled = True
                btnRefresh.Enabled = True
                btnAdd.Enabled = False
                btnEdit.Text = "&Edit"
                txtef()
            End If
        Catch ex As MySqlException
            ' The fields still hold the previous user, so they can't be saved to this one.
            btnEdit.Enabled = False
            MsgBox(ex.Message)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads one user by id into the fields and the picture. If no row comes back, the fields keep
    ''' their earlier contents.
    ''' </summary>
    Sub loadtxt()
        ds = New DataSet
        Using Adpt As New MySqlDataAdapter("SELECT * FROM users  WHERE id=@id", con)
            DataParameter(Adpt, "@id", userId)
            Adpt.Fill(ds)
        End Using
        If ds.Tables(0).Rows.Count <> 0 Then
            txtFname.Text = ds.Tables(0).Rows(0).Item("fname")
            txtLname.Text = ds.Tables(0).Rows(0).Item("lname")
            txtUsername.Text = ds.Tables(0).Rows(0).Item("username")
            txtPassword.Text = ds.Tables(0).Rows(0).Item("password")
            cboRole.Text = ds.Tables(0).Rows(0).Item("role")
            cboStatus.Text = ds.Tables(0).Rows(0).Item("status")

            viewimage(ds.Tables(0).Rows(0).Item("pic"), PictureBox1)

        End If

        ' The button caption is the status the click will write. For example, an "Active" user
        ' shows "Deactive", and an empty or other status shows "Active".
        If cboStatus.Text = "Active" Then
            btnAcDeative.Text = "Deactive"
        Else
            btnAcDeative.Text = "Active"
        End If


    End Sub



    ''' <summary>
    ''' Only first and last name are required. Duplicate usernames are checked by the callers before
    ''' this runs.
    ''' </summary>
    Sub InserOrUpdate()

        If txtFname.Text = "" Or txtLname.Text = "" Then
            MsgBox("Please Complete The Details.", vbExclamation, "Missing Value.")
            Return
        End If

        ' Insert0Update1 is 0 after Add or resetall and 1 after Edit. It picks both the statement
        ' and the message shown afterwards.
        If Insert0Update1 = 0 Then
            SQL = "INSERT INTO users (fname,lname,role,status,username,password,pic)VALUES(@fname,@lname,@role,@status,@username,@password,@pic)"

        Else
            SQL = "UPDATE users SET fname=@fname,lname=@lname,role=@role,status=@status,username=@username,password=@password,pic=@pic WHERE id=@id"

        End If

        Using Dtbl As New DataSet

            Using Adpt As New MySqlDataAdapter(SQL, con)
                DataParameter(Adpt, "@fname", txtFname.Text)
                DataParameter(Adpt, "@lname", txtLname.Text)
                DataParameter(Adpt, "@role", cboRole.Text)
                DataParameter(Adpt, "@status", cboStatus.Text)
                DataParameter(Adpt, "@pic", saveimage(PictureBox1))
                DataParameter(Adpt, "@username", txtUsername.Text)
                DataParameter(Adpt, "@password", txtPassword.Text)
                ' @id is bound in both modes. The INSERT text does not refer to it.
                DataParameter(Adpt, "@id", userId)

                ' Fill runs the INSERT or UPDATE. No rows come back, so the DataSet stays empty.
                Adpt.Fill(Dtbl)
            End Using
        End Using

        If Insert0Update1 = 0 Then
            MsgBox("Information successfully added.", vbInformation, "Added")
        Else
            MsgBox("Information successfully updated.", vbInformation, "Updated")
        End If

        Call resetall()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If btnAdd.Text = "&Add" Then
            addt()
            Insert0Update1 = 0
        ElseIf btnAdd.Text = "&Save" Then

            ' Any existing row with the same username blocks the insert.
            ds = New DataSet
            Using Adpt As New MySqlDataAdapter("SELECT * FROM users WHERE username=@username", con)
                DataParameter(Adpt, "@username", txtUsername.Text)
                Adpt.Fill(ds)
            End Using
            If ds.Tables(0).Rows.Count <> 0 Then
                MsgBox("Information already existed.", vbExclamation, "Existed")
                Exit Sub
            End If

            InserOrUpdate()
        End If
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        If btnEdit.Text = "&Edit" Then
            editt()
            Insert0Update1 = 1
        ElseIf btnEdit.Text = "&Update" Then
            ' Excludes the user's own row, so keeping an unchanged username does not count as a
            ' duplicate.
            If Execute("SELECT * FROM users WHERE username=@username AND id<>@id", "@username,@id", {txtUsername.Text, userId}).Tables(0).Rows.Count <> 0 Then
                MsgBox("Information already existed.", vbExclamation, "Existed")
                Exit Sub
            End If
            InserOrUpdate()
        End If
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        Call loadDGV()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Call resetall()
    End Sub

    Private Sub btnAcDeative_Click(sender As Object, e As EventArgs) Handles btnAcDeative.Click
        If MessageBox.Show("Are you sure ?", btnAcDeative.Text, MessageBoxButtons.OKCancel, MessageBoxIcon.Question) <> DialogResult.OK Then
            Exit Sub
        End If
        Using Adpt As New MySqlDataAdapter("UPDATE users SET status=@status WHERE id=@id", con)
            ' Writes the button's caption as the new status, for example "Deactive".
            DataParameter(Adpt, "@status", btnAcDeative.Text)
            DataParameter(Adpt, "@id", userId)
            Adpt.Fill(New DataSet)
        End Using
        MsgBox("Information successfully updated.", vbInformation, "Updated")
        Call resetall()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        OFD.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
        If OFD.ShowDialog() = DialogResult.OK Then
            ' Takes the last four characters and removes the dot. "photo.jpg" gives "JPG" and
            ' "photo.jpeg" gives "JPEG". The filter only offers jpg, bmp and gif, but the check
            ' also allows PNG.
            Dim extension = Microsoft.VisualBasic.Right(OFD.FileName, 4).Replace(".", "").ToUpper()
            If extension = "JPEG" Or extension = "JPG" Or extension = "PNG" Or extension = "BMP" Or extension = "GIF" Then
                ' Read through memory, so the file is not kept locked; the replaced image is released.
                If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
                PictureBox1.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OFD.FileName)))
            Else
                MessageBox.Show("Invalid type of image.", "System", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub
End Class
