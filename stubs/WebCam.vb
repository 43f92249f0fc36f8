' Stand-in for the WebCAM.WebCam camera control (a device). After Start it shows a new frame every
' MilisegundosCaptura milliseconds, a drawn picture that carries the time, and Imagen is the last frame.
Namespace Global.WebCAM
    Public Class WebCam
        Inherits PictureBox
        Private WithEvents frameTimer As New Timer
        Public Property MilisegundosCaptura As Integer = 100

        Public Property Imagen As Image
            Get
                Return Image
            End Get
            Set(value As Image)
                Image = value
            End Set
        End Property

        Public Sub Start()
            frameTimer.Interval = Math.Max(1, MilisegundosCaptura)
            frameTimer.Start()
            TakeFrame()
        End Sub

        Private Sub TakeFrame() Handles frameTimer.Tick
            Dim frame As New Bitmap(Math.Max(1, Width), Math.Max(1, Height))
            Using g = Graphics.FromImage(frame), font As New Font(FontFamily.GenericSansSerif, 10)
                g.Clear(Color.DimGray)
                g.DrawString("CAMERA" & vbCrLf & Date.Now.ToString("yyyy-MM-dd HH:mm:ss.f"), font, Brushes.White, 4, 4)
            End Using
            Image = frame
        End Sub
    End Class
End Namespace
