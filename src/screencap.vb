Module screencap

    ''' <summary>
    ''' The second display, or the only one when a single display is attached.
    ''' </summary>
    Public Function SecondScreen() As Screen
        Return Screen.AllScreens(Math.Min(1, Screen.AllScreens.Length - 1))
    End Function

    ''' <summary>
    ''' Returns a full-size 32bpp capture of the second display. The caller owns the bitmap and
    ''' should dispose it. With a single display, it captures that one.
    ''' </summary>
    Public Function CaptureScreen() As Bitmap
        'take screen capture of the second screen

        Dim MyScreenCapture As New Bitmap(SecondScreen().Bounds.Width, SecondScreen().Bounds.Height, Imaging.PixelFormat.Format32bppArgb)
        Dim MyGraphics As Graphics = Graphics.FromImage(MyScreenCapture)
        ' The source is that screen's desktop position, which can be negative. The destination
        ' is the bitmap origin.
        MyGraphics.CopyFromScreen(SecondScreen().Bounds.X, SecondScreen().Bounds.Y, 0, 0, SecondScreen().Bounds.Size, CopyPixelOperation.SourceCopy)
        MyGraphics.Dispose()
        Return MyScreenCapture

    End Function

End Module
