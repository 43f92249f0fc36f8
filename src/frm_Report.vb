''' <summary>
''' Lists attendance records joined to registrant details in a grid, filtered by the search box, and
''' builds a printable report over a date range. Load styles the grid and makes the date_time column
''' fill spare width, then calls loadDGV. Every change to the search text reruns loadDGV, which also
''' hides the report viewer. The report button runs the same join, limited by both pickers' dates
''' and the same search text, and shows the result in the viewer. Both queries write the shared SQL
''' field and use the shared connection con.
''' </summary>
Public Class frm_Report

    Private Sub frm_Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GridViewSettings(DGView)
        DGView.Columns.Item("date_time").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        loadDGV()
    End Sub

    Sub loadDGV()

        ' The pattern is matched against all five columns run together, so one search term can hit
        ' a name, an id number, a timestamp or an action.
        SQL = "SELECT r.id,fname,lname,id_no,date_time,action FROM attendance r INNER JOIN registrations reg ON reg.id=r.registration_id " & _
              " WHERE CONCAT(fname,lname,id_no,date_time,action) LIKE @txt ORDER BY r.id DESC"
        Using dt As New DataSet
            Using da As New MySql.Data.MySqlClient.MySqlDataAdapter(SQL, con)
                ' Wrapping the text in % makes it a substring match, and an empty box matches
                ' every row.
                DataParameter(da, "@txt", "%" & txtSearch.Text & "%")
                da.Fill(dt)
                DGView.DataSource = dt.Tables(0)
            End Using
        End Using
        ' Hiding the viewer brings the grid back after a report was shown.
        CRV.Visible = False
    End Sub

    Private Sub txtSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.Click

    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        loadDGV()
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Try
            CRV.Visible = True
            ' The report gets one name column formatted as last name, comma, first name.
            SQL = "SELECT r.id,CONCAT(lname,', ',fname)name,id_no,date_time,action FROM attendance r INNER JOIN registrations reg ON reg.id=r.registration_id " & _
                  "WHERE date_time BETWEEN @dtfrom AND @dtTo AND CONCAT(fname,lname,id_no,date_time,action) LIKE @txt ORDER BY r.id DESC"
            Using ds As New DataSet
                Using da As New MySql.Data.MySqlClient.MySqlDataAdapter(SQL, con)
                    ' Picker text holds only a date, so this converts to midnight at the start of
                    ' that day.
                    Dim d1 As Date = DateTimePicker1.Text
                    ' Picker text carries only a date, so the end bound is the last second of
                    ' that day, and every row of the end date falls inside BETWEEN.
                    Dim d2 As Date = CDate(DateTimePicker2.Text).AddDays(1).AddSeconds(-1)
                    DataParameter(da, "@txt", "%" & txtSearch.Text & "%")
                    DataParameter(da, "@dtfrom", d1)
                    DataParameter(da, "@dtTo", d2)
                    da.Fill(ds)

                    ' The report file must sit in the executable's folder, or loading throws.
                    Dim strpath As String = Application.StartupPath + "\CrystalReport1.rpt"
                    Dim rptDoc As New CrystalDecisions.CrystalReports.Engine.ReportDocument()

                    rptDoc.Load(strpath)
                    ' The report binds to the first table the fill produced.
                    rptDoc.SetDataSource(ds.Tables(0))
                    CRV.ShowRefreshButton = False
                    CRV.ShowCloseButton = False
                    CRV.ShowGroupTreeButton = False
                    CRV.ReportSource = rptDoc
                    ds.Clear()
                End Using
            End Using
        Catch ex As Exception
            ' Bad picker text, a missing report file or a database error all end up here as a
            ' message box.
            MsgBox(ex.Message)
            ds.Clear()
        End Try
        ds.Clear()
    End Sub

End Class
