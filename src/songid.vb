''' <summary>
''' Shows a song notice that copies title, artist and album art from sc, fades in at an offset on
''' the second screen, and closes itself when sidtimer fires after sc.songidtime. A title too wide
''' for the form scrolls leftward, and closing fades the form out.
''' </summary>
Public Class songid

    Private Sub songid_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The fade-out steps from 0.9 down to 0.1 in nine 50 ms sleeps on the UI thread.
        Me.Opacity = 0.99
        For i As Integer = 90 To 10 Step -10
            Me.Opacity = (i / 100) ' set the opacity level
            Me.Refresh()
            System.Threading.Thread.Sleep(50) ' wait 50 milliseconds
        Next i
        Me.Opacity = 0
    End Sub

    Private Sub songid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        song.Text = sc.song.Text
        artist.Text = sc.artist.Text
        album.Image = sc.album.Image
        sidtimer.Interval = sc.songidtime
        ' The marquee runs only when the title's right edge would pass the form's right edge.
        If song.Width > Me.Width - song.Left Then
            songmarquee.Start()
        End If

        Dim StartX As Integer = display.Width - 313
        Dim StartY As Integer = display.Height - 132

        Me.StartPosition = FormStartPosition.Manual
        ' The second screen, or the only one when a single screen is attached.
        Me.Location = SecondScreen().Bounds.Location + New Point(StartX, StartY)
        Me.Opacity = 0.1
        ' Nine 50 ms steps from 0.1 to 0.9 block the UI thread for about 450 ms before the form
        ' reaches full opacity.
        For i As Integer = 10 To 90 Step 10
            Me.Opacity = (i / 100) ' set the opacity level
            Me.Refresh()
            System.Threading.Thread.Sleep(50) ' wait 50 milliseconds
        Next i
        Me.Opacity = 1
    End Sub


    Private Sub sidtimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sidtimer.Tick
        sidtimer.Stop()
        Me.Close()
    End Sub

    Private Sub songmarquee_Tick(sender As Object, e As EventArgs) Handles songmarquee.Tick
        song.Left -= 5
        ' The title moves 5 px per tick, and once its right edge reaches the album image's right
        ' edge it restarts at the form's right edge.
        If song.Left + song.Width <= album.Left + album.Width Then
            song.Left = Me.Width
        End If
    End Sub
End Class
