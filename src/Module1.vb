' Shared helpers for the forms of a MySQL attendance program. Execute runs parameterised SQL
' against the one connection string and returns a filled DataSet, and userLogs writes audit rows
' through it. The remaining routines style grids, host or centre forms, clear inputs, compute ages
' and convert PictureBox images to and from JPEG byte arrays. The module-level fields are global
' state that forms set and read between calls.
Imports MySql.Data.MySqlClient
Imports System.Drawing
Imports System.IO
Module Module1  
    Public emp_ID, rfid_id, registration_id, employee_id, parent_number As String
    Public ds As New DataSet
    Public ds1 As New DataSet
    Public con As String = "SERVER=localhost;USER ID =root;PASSWORD=;DATABASE= attendancedb; Convert Zero Datetime=True"
    Public dt As DataTable
    Public i As Integer
    Public dsIfExist As DataSet
    Public directoryPath, Path As String
    Public SQL, userId, userType, uniqueId, action, Insert0Update1 As String
    Public xString, person_id, username, xusername, password, xpassword, is_pmrf, verify_id As String
    ''' <summary>
    ''' Takes the user id and type from the module fields, so those must be set before any logging
    ''' call.
    ''' </summary>
    Function userLogs(ByVal actionsTaken As String)
        SQL = "INSERT INTO ualt (userId,type,action,dt)VALUES(@userId,@type,@action,@dt)"
        Execute(SQL, "@userId,@type,@action,@dt", {userId, userType, actionsTaken, DateTime.Now})
        Return Nothing
    End Function

    Function DataParameter(ByVal mydataadapter As MySqlDataAdapter, ByVal mystring As String, ByVal myvalue As Object)
        Return mydataadapter.SelectCommand.Parameters.Add(New MySqlParameter(mystring, myvalue))
    End Function
    ''' <summary>
    ''' Statements that return no rows, such as the INSERT in userLogs, also go through Fill here.
    ''' </summary>
    Function Execute(ByVal SQL As String, Optional ByVal ParamName As String = Nothing, Optional ByVal paramValue() As Object = Nothing)
        Try
            Dim cnt As Integer = 0
            Dim [paramArray]() As String
            Dim ds As New DataSet
            Dim dta As New MySqlDataAdapter(SQL, con)
            ' Names are split on commas alone and paired with values by position, so "@a,@b" needs
            ' paramValue to hold at least two items. Spaces after commas stay in the names.
            If ParamName <> "" Then
                [paramArray] = ParamName.Split(",")
                For Each pName In [paramArray]
                    dta.SelectCommand.Parameters.Add(New MySqlParameter(pName, paramValue(cnt)))
                    cnt += 1
                Next
            End If
            dta.Fill(ds)
            Return ds
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return Nothing
        End Try
    End Function
    Sub GridViewSettings(ByVal x As DataGridView)
        x.ReadOnly = True
        x.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        x.DefaultCellStyle.SelectionBackColor = Color.DarkSlateBlue
        x.DefaultCellStyle.SelectionForeColor = Color.White
        x.RowsDefaultCellStyle.BackColor = Color.Honeydew
        x.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        x.Font = New Font("Microsoft Sans Serif", 9, FontStyle.Regular)
        x.BackgroundColor = Color.White
        x.GridColor = Color.LightSteelBlue
        ' Columns(0) must already exist, so call this after the grid is bound.
        x.Columns(0).Visible = False
        For i As Integer = 0 To x.ColumnCount - 1
            x.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        Next
    End Sub
    ''' <summary>
    ''' Removes whatever the panel held, then embeds the form borderless and filling the panel.
    ''' </summary>
    Sub FormShow(ByVal x As Form, ByVal panel As Panel)
        panel.Controls.Clear()
        x.KeyPreview = True
        ' A form must stop being top-level before it can be added to another control's Controls.
        x.TopLevel = False
        x.BackColor = Color.White
        x.ForeColor = Color.Black
        x.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        panel.Controls.Add(x)
        x.Parent = panel
        x.Dock = DockStyle.Fill
        x.Show()
    End Sub
    Sub FormShowCenter(ByVal x As Form)
        x.KeyPreview = True
        x.BackColor = Color.White
        x.StartPosition = FormStartPosition.CenterScreen
        x.Text = ""
        x.ForeColor = Color.Black
        x.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow
        x.MinimizeBox = False
        x.MaximizeBox = False
        ' ShowDialog blocks here until the dialog closes.
        x.ShowDialog()
    End Sub
    Sub ClearAll(ByVal parent As Control)
        ' Only direct children are cleared; inputs inside nested containers keep their text.
        For Each ctrl As Control In parent.Controls
            If TypeOf ctrl Is DevComponents.DotNetBar.Controls.TextBoxX Then
                ctrl.Text = ""
            End If
            If TypeOf ctrl Is DevComponents.DotNetBar.Controls.ComboBoxEx Then
                ctrl.Text = String.Empty
            End If
            If TypeOf ctrl Is DateTimePicker Then
                ctrl.Text = String.Empty
            End If
        Next
    End Sub
    Function computeAge(ByVal dt As Date) As Integer
        ' Someone born in June has the year difference reduced by one when checked in March,
        ' because the birthday has not come yet: 24 becomes 23.
        computeAge = Today.Year - dt.Year
        If dt > Today.AddYears(-computeAge) Then computeAge -= 1
    End Function
    Function saveimage(ByVal pict As PictureBox)

        Dim mybitmap As Bitmap = pict.Image
        ' A record loaded with no photo keeps none.
        If mybitmap Is Nothing Then Return Nothing
        ' The stored image is always 200 by 200 pixels whatever the source size, so it may be
        ' stretched.
        Dim MyNewBitmap As New Bitmap(200, 200)
        Using myGraphic As Graphics = Graphics.FromImage(MyNewBitmap)
            myGraphic.DrawImage(mybitmap, 0, 0, MyNewBitmap.Width + 1, MyNewBitmap.Height + 1)
        End Using

        Dim MemStream As New MemoryStream()
        MyNewBitmap.Save(MemStream, System.Drawing.Imaging.ImageFormat.Jpeg)
        MyNewBitmap.Dispose()
        Dim arrImage As Byte() = MemStream.GetBuffer()
        MemStream.Close()
        Return arrImage
    End Function
    ''' <summary>
    ''' A DBNull, a non-byte value or unreadable image data all end in the catch, which leaves the
    ''' picture empty.
    ''' </summary>
    Sub viewimage(ByVal imageval As Object, ByRef pict As Object)
        Try
            Dim arrimage As Byte() = CType(imageval, Byte())
            Dim msimage As New MemoryStream(arrimage)
            pict.Image = Image.FromStream(msimage)
        Catch ex As Exception
            pict.Image = Nothing
        End Try
    End Sub
End Module
