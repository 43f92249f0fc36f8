' Stand-in for System.Management's WMI query (Mono's throws NotImplementedException). A query of
' Win32_POTSModem lists each COM<n> device link in the working directory as a modem with Status "OK".
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Global.System.Management
    Public Class ManagementException
        Inherits Exception
    End Class

    Public Class ManagementObject
        Private ReadOnly properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Friend Sub New(values As Dictionary(Of String, Object))
            properties = values
        End Sub
        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return If(properties.ContainsKey(name), properties(name), Nothing)
            End Get
        End Property
    End Class

    Public Class ManagementObjectSearcher
        ''' <summary>
        ''' Scope and queryString are ignored, so every search returns the COM entries whatever it
        ''' asks for, unlike WMI, which runs it.
        ''' </summary>
        Public Sub New(scope As String, queryString As String)
        End Sub

        Public Function [Get]() As List(Of ManagementObject)
            Dim modems As New List(Of ManagementObject)
            For Each entry In Directory.GetFileSystemEntries(Directory.GetCurrentDirectory())
                Dim name = Path.GetFileName(entry)
                If Regex.IsMatch(name, "^COM\d+$") Then
                    modems.Add(New ManagementObject(New Dictionary(Of String, Object) From {
                        {"AttachedTo", name}, {"Description", "GSM modem stand-in"}, {"Status", "OK"}}))
                End If
            Next
            Return modems
        End Function
    End Class
End Namespace
