' Stand-in for MySqlBackup.NET's MySql.Data.MySqlClient.MySqlBackup (the build for MySql.Data is not
' served; the served one for MySqlConnector would need the password that an open MySql.Data connection
' no longer gives out). A real export of every table's definition and rows, and a real import,
' both through the command's open connection.
Imports System.Globalization
Imports System.IO
Imports System.Text

Namespace Global.MySql.Data.MySqlClient
    Public Class MySqlBackup
        Private ReadOnly command As MySqlCommand

        Public Sub New(cmd As MySqlCommand)
            command = cmd
        End Sub

        ''' <summary>
        ''' Only tables are written, each as DROP, CREATE and one INSERT per row; the library's
        ''' export by default also writes stored routines, triggers and events.
        ''' </summary>
        Public Sub ExportToFile(filePath As String)
            Dim script As New StringBuilder("SET FOREIGN_KEY_CHECKS=0;" & vbLf)
            For Each table As String In Column("SHOW TABLES")
                command.CommandText = "SHOW CREATE TABLE `" & table & "`"
                Using reader = command.ExecuteReader()
                    reader.Read()
                    script.Append(vbLf & "DROP TABLE IF EXISTS `" & table & "`;" & vbLf & reader.GetString(1) & ";" & vbLf)
                End Using
                command.CommandText = "SELECT * FROM `" & table & "`"
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        Dim values As New List(Of String)
                        For index = 0 To reader.FieldCount - 1
                            values.Add(SqlValue(reader.GetValue(index)))
                        Next
                        script.Append("INSERT INTO `" & table & "` VALUES (" & String.Join(",", values) & ");" & vbLf)
                    End While
                End Using
            Next
            script.Append("SET FOREIGN_KEY_CHECKS=1;" & vbLf)
            File.WriteAllText(filePath, script.ToString(), New UTF8Encoding(False))
        End Sub

        Public Sub ImportFromFile(filePath As String)
            Dim script As New MySqlScript(command.Connection, File.ReadAllText(filePath))
            script.Execute()
        End Sub

        Private Function Column(sql As String) As List(Of String)
            Dim names As New List(Of String)
            command.CommandText = sql
            Using reader = command.ExecuteReader()
                While reader.Read()
                    names.Add(reader.GetString(0))
                End While
            End Using
            Return names
        End Function

        Private Shared Function SqlValue(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return "NULL"
            If TypeOf value Is Byte() Then
                Dim bytes = DirectCast(value, Byte())
                Return If(bytes.Length = 0, "''", "0x" & BitConverter.ToString(bytes).Replace("-", ""))
            End If
            If TypeOf value Is Date Then Return "'" & DirectCast(value, Date).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'"
            If TypeOf value Is Types.MySqlDateTime Then Return If(DirectCast(value, Types.MySqlDateTime).IsValidDateTime, SqlValue(DirectCast(value, Types.MySqlDateTime).GetDateTime()), "NULL")
            If TypeOf value Is Boolean Then Return If(DirectCast(value, Boolean), "1", "0")
            If TypeOf value Is IFormattable AndAlso Not TypeOf value Is TimeSpan Then Return DirectCast(value, IFormattable).ToString(Nothing, CultureInfo.InvariantCulture)
            Return "'" & MySqlHelper.EscapeString(value.ToString()) & "'"
        End Function
    End Class
End Namespace
