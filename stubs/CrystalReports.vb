' Stand-in for the Crystal Reports engine and viewer (a report renderer that no package registry
' serves). ReportDocument.Load needs the report file to exist, SetDataSource keeps a copy of the rows,
' and the viewer lists those rows in a grid once ReportSource is set.
Imports System.IO

Namespace Global.CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Public ReadOnly Property Data As New DataTable

        Public Sub Load(filename As String)
            If Not File.Exists(filename) Then Throw New FileNotFoundException("Load report failed: " & filename, filename)
        End Sub

        Public Sub SetDataSource(table As DataTable)
            Data.Clear()
            Data.Merge(table.Copy())
        End Sub
    End Class
End Namespace

Namespace Global.CrystalDecisions.Windows.Forms
    Public Enum ToolPanelViewType
        None
        GroupTree
    End Enum

    Public Class CrystalReportViewer
        Inherits Panel
        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
        Private _source As Object
        Public Property ActiveViewIndex As Integer
        Public Property ShowRefreshButton As Boolean
        Public Property ShowCloseButton As Boolean
        Public Property ShowGroupTreeButton As Boolean
        Public Property ToolPanelView As ToolPanelViewType

        Public Sub New()
            Controls.Add(grid)
        End Sub

        Public Property ReportSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value
                grid.DataSource = TryCast(value, CrystalReports.Engine.ReportDocument)?.Data
            End Set
        End Property
    End Class
End Namespace
