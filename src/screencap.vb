Module screencap

    ''' <summary>
    ''' Returns a full-size 32bpp capture of the second display. The caller owns the bitmap and
    ''' should dispose it. This needs two displays.
    ''' </summary>
    Public Function CaptureScreen() As Bitmap
        'take screen capture of the second screen

        Dim MyScreenCapture As New Bitmap(System.Windows.Forms.Screen.AllScreens(1).Bounds.Width, System.Windows.Forms.Screen.AllScreens(1).Bounds.Height, Imaging.PixelFormat.Format32bppArgb)
        Dim MyGraphics As Graphics = Graphics.FromImage(MyScreenCapture)
        ' The source is that screen's desktop position, which can be negative. The destination
        ' is the bitmap origin.
        MyGraphics.CopyFromScreen(System.Windows.Forms.Screen.AllScreens(1).Bounds.X, System.Windows.Forms.Screen.AllScreens(1).Bounds.Y, 0, 0, System.Windows.Forms.Screen.AllScreens(1).Bounds.Size, CopyPixelOperation.SourceCopy)
        Return MyScreenCapture

    End Function

End Module
