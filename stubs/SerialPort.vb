' Stand-in for System.IO.Ports.SerialPort (Mono's cannot open a pseudo-terminal and does not
' implement ReceivedBytesThreshold). Open opens PortName as a file for reading and writing; a reader
' thread buffers what arrives and raises DataReceived. A source type wins over System.dll's in VB.
Imports System.ComponentModel
Imports System.IO
Imports System.Text
Imports System.Threading

Namespace Global.System.IO.Ports
    Public Class SerialDataReceivedEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub SerialDataReceivedEventHandler(sender As Object, e As SerialDataReceivedEventArgs)

    Public Class SerialPort
        Inherits Component
        Private stream As FileStream
        Private ReadOnly received As New StringBuilder
        Public Event DataReceived As SerialDataReceivedEventHandler
        Public Property PortName As String = "COM1"
        ''' <summary>
        ''' BaudRate through RtsEnable, and ReadTimeout, are only stored and never applied to the
        ''' opened file, unlike the library, which applies them to the port.
        ''' </summary>
        Public Property BaudRate As Integer = 9600
        Public Property Parity As Parity
        Public Property StopBits As StopBits = StopBits.One
        Public Property DataBits As Integer = 8
        Public Property Handshake As Handshake
        Public Property RtsEnable As Boolean
        Public Property ReceivedBytesThreshold As Integer = 1
        Public Property NewLine As String = vbLf
        Public Property ReadTimeout As Integer = -1

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return stream IsNot Nothing
            End Get
        End Property

        Public Sub Open()
            If IsOpen Then Throw New InvalidOperationException("The port is already open.")
            stream = New FileStream(PortName, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Dim reader As New Thread(AddressOf ReadLoop) With {.IsBackground = True}
            reader.Start(stream)
        End Sub

        Public Sub Close()
            Dim open = stream
            stream = Nothing
            If open IsNot Nothing Then open.Dispose()
        End Sub

        Public Sub Write(text As String)
            If Not IsOpen Then Throw New InvalidOperationException("The port is closed.")
            Dim bytes = Encoding.ASCII.GetBytes(text)
            stream.Write(bytes, 0, bytes.Length)
            stream.Flush()
        End Sub

        Public Function ReadExisting() As String
            SyncLock received
                Dim text = received.ToString()
                received.Clear()
                Return text
            End SyncLock
        End Function

        Private Sub ReadLoop(source As Object)
            Dim input = DirectCast(source, FileStream)
            Dim buffer(255) As Byte
            Try
                Do
                    Dim count = input.Read(buffer, 0, buffer.Length)
                    If count <= 0 OrElse input IsNot stream Then Exit Do
                    SyncLock received
                        received.Append(Encoding.ASCII.GetString(buffer, 0, count))
                    End SyncLock
                    ' Raised after every read of any size, since ReceivedBytesThreshold is never
                    ' checked; the library waits until at least that many bytes are buffered.
                    RaiseEvent DataReceived(Me, New SerialDataReceivedEventArgs)
                Loop
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is ObjectDisposedException
            End Try
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
