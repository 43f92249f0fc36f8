Imports MySql.Data.MySqlClient
Public Class frm_UALT

    Private Sub frm_UALT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridViewSettings(DGView)
        DGView.Columns("xaction").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        filldgv()
    End Sub
    Sub filldgv()
        ' Names are joined with a space for matching, as the grid shows them, and CONCAT_WS skips a
        ' NULL column instead of hiding the row.
        SQL = "SELECT ul.id,role,CONCAT(fname,' ',lname) as fullname , ul.action, ul.dt  FROM ualt ul INNER JOIN users s ON ul.userID=s.id  WHERE CONCAT_WS('',fname,' ',lname,role,dt,action) LIKE @txt  ORDER by ul.ID DESC"
        Using msda As New MySqlDataAdapter(SQL, con), ds As New DataSet
            DataParameter(msda, "@txt", "%" & txtSearch.Text & "%")
            msda.Fill(ds)
            DGView.DataSource = ds.Tables(0)
        End Using
    End Sub

    ''' <summary>
    ''' Every keystroke reruns the full database query.
    ''' </summary>
    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        filldgv()
    End Sub
End Class
