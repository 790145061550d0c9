''' <summary>
''' One short test a job, each through the console's own buttons, boxes and timers.
''' </summary>
Public Class JobTests
    Inherits FormsTest

    Private Function Palette() As Color()
        Return New Color() {F.sc.Panel1.BackColor, F.sc.Panel2.BackColor, F.sc.Panel3.BackColor, F.sc.Panel4.BackColor, F.sc.Panel5.BackColor, F.sc.Panel6.BackColor, F.sc.Panel7.BackColor, F.sc.Panel8.BackColor}
    End Function

    <Fact>
    Public Sub PresetButtonRecoloursThePalette()
        Click(F.sc.Button3)
        Assert.Equal(New Color() {Color.Red, Color.Blue, Color.White, Color.DarkRed, Color.DarkBlue, Color.Black, Color.Red, Color.Blue}, Palette())
        Assert.Equal(Color.Red, F.dancefloor.Panel1.BackColor)
        F.sc.ColorDialog1.Color = Color.Green
        ClickAndCancel(F.sc.Panel3)
        Assert.Equal(Color.White, F.sc.Panel3.BackColor)
    End Sub

    <Fact>
    Public Sub StrobeOpensFlashesAndHoldsTheFlashColour()
        Click(F.sc.Button20)
        Dim window = F.strobe
        Assert.True(window.Visible)
        Assert.True(Second.Contains(F.strobe.Location))
        F.sc.TextBox4.Text = "150"
        Click(F.sc.Button17)
        Assert.True(F.strobe.strobetimer.Enabled)
        Assert.Equal(150, F.strobe.strobetimer.Interval)
        F.sc.TextBox4.Text = ""
        Assert.Equal(150, F.strobe.strobetimer.Interval)
        Tick(F.strobe.strobetimer)
        Assert.Contains(F.strobe.BackColor, Palette())
        Click(F.sc.Button18)
        Assert.False(F.strobe.strobetimer.Enabled)

        F.sc.CheckBox1.Checked = True
        F.sc.ComboBox1.SelectedItem = "3"
        Raise(F.strobe, "OnKeyDown", New KeyEventArgs(Keys.A))
        Assert.Equal(F.sc.Panel3.BackColor, F.strobe.BackColor)
        Raise(F.strobe, "OnKeyUp", New KeyEventArgs(Keys.A))
        Assert.Equal(Color.Black, F.strobe.BackColor)

        Click(F.sc.Button19)
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub BouncingPictureStartsMovesAndStops()
        F.strobe.Show()
        Click(F.sc.Button12)
        Dim picture As PictureBox = F.strobe.BouncingPic1
        Assert.True(picture.Visible And F.strobe.Pic1.Enabled)
        Assert.Same(F.sc.BouncingPic1.Image, picture.Image)
        Dim before As Point = picture.Location
        Tick(F.strobe.Pic1)
        Assert.Equal(before + New Size(10, 10), picture.Location)
        Click(F.sc.Button39)
        Assert.False(picture.Visible)
        Assert.False(F.strobe.Pic1.Enabled)
    End Sub

    <Fact>
    Public Sub SquareFlashPlacesASquareInAPaletteColour()
        Click(F.sc.Button25)
        Dim window = F.squareflash
        Assert.True(window.Visible)
        Click(F.sc.Button27)
        Assert.True(F.squareflash.squaretimer.Enabled)
        Tick(F.squareflash.squaretimer)
        Dim square As Panel = F.squareflash.Panel1
        Assert.InRange(square.Width, 10, 299)
        Assert.InRange(square.Height, 10, 299)
        Assert.Contains(square.BackColor, Palette())
        Click(F.sc.Button26)
        Assert.False(F.squareflash.squaretimer.Enabled)
        Click(F.sc.Button24)
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub DanceFloorPaintsTheXStepsAndTakesTextures()
        Click(F.sc.Button29)
        Dim floor = F.dancefloor
        Assert.True(floor.Visible)
        Assert.Equal(F.sc.Panel1.BackColor, floor.Panel18.BackColor)
        Assert.Equal(F.sc.Panel2.BackColor, floor.Panel1.BackColor)
        Click(F.sc.Button31)
        Tick(floor.Timer1)
        Assert.Equal(F.sc.Panel3.BackColor, floor.Panel18.BackColor)
        Assert.Equal(F.sc.Panel4.BackColor, floor.Panel1.BackColor)
        Click(F.sc.Button30)
        Assert.False(floor.Timer1.Enabled)
        F.sc.ComboBox2.SelectedItem = "None"
        Assert.Null(floor.Panel35.BackgroundImage)
        F.sc.ComboBox2.SelectedItem = "Plastic"
        Assert.NotNull(floor.Panel35.BackgroundImage)
        Click(F.sc.Button28)
        Assert.True(floor.IsDisposed)
    End Sub

    <Fact>
    Public Sub AutomaticShowRunsAndStops()
        Click(F.sc.Button15)
        Assert.True(F.sc.functiontimer.Enabled And F.sc.colortimer.Enabled And F.sc.speedtimer.Enabled)
        Assert.Equal("Stop", F.sc.Button15.Text)
        Tick(F.sc.functiontimer)
        Assert.True(F.strobe.Visible Or F.squareflash.Visible Or F.dancefloor.Visible)
        Click(F.sc.Button15)
        Assert.False(F.sc.functiontimer.Enabled Or F.sc.colortimer.Enabled Or F.sc.speedtimer.Enabled)
        Assert.Equal("Start", F.sc.Button15.Text)
    End Sub

    <Fact>
    Public Sub MessageShowsTextThenSongInfo()
        F.sc.TextBox5.Text = "Last call"
        Click(F.sc.Button23)
        Dim window = F.message
        Assert.True(window.Visible)
        Assert.True(Second.Contains(F.message.Location))
        Assert.Equal("Last call", F.message.Label1.Text)
        F.sc.CheckBox2.Checked = True
        Tick(F.sc.songinfocheck)
        Assert.Equal("Unknown Song - Unknown Artist", F.message.Label1.Text)
        Click(F.sc.Button22)
        Assert.True(window.IsDisposed)
        Assert.False(F.sc.songinfocheck.Enabled)
    End Sub

    <Fact>
    Public Sub SongIdCopiesTheSongAndClosesAfterItsTime()
        Dim art As String = IO.Path.GetTempFileName()
        F.sc.album.ImageLocation = art
        ClickAndCancel(F.sc.album)
        Assert.Equal(art, F.sc.album.ImageLocation)
        F.sc.song.Text = "Song"
        F.sc.artist.Text = "Artist"
        F.sc.songidtime = 3000
        Click(F.sc.Button21)
        Dim popup = F.songid
        Assert.True(popup.Visible)
        Assert.Equal("Song", popup.song.Text)
        Assert.Equal("Artist", popup.artist.Text)
        Assert.Same(F.sc.album.Image, popup.album.Image)
        Assert.Equal(3000, popup.sidtimer.Interval)
        Tick(popup.sidtimer)
        Assert.True(popup.IsDisposed)
    End Sub

    <Fact>
    Public Sub FullImageShowsTheChosenPicture()
        Dim path As String = IO.Path.GetTempFileName()
        Using picture As New Bitmap(4, 4)
            picture.Save(path, Imaging.ImageFormat.Png)
        End Using
        ' The path that fullpic's file dialog hands on.
        F.fullimage.PictureBox1.ImageLocation = path
        Click(F.sc.Button51)
        Dim window = F.fullimage
        Assert.True(window.Visible)
        Assert.True(Second.Contains(F.fullimage.Location))
        Assert.Equal(path, F.fullimage.PictureBox1.ImageLocation)
        Click(F.sc.Button50)
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub SocialRequestSlidesInWithNetworkAndName()
        F.sc.ComboBox3.SelectedItem = "Twitter"
        F.sc.TextBox9.Text = "dj_sam"
        Click(F.sc.Button58)
        Dim banner = F.SocialRequest
        Assert.Equal("Twitter", banner.Label1.Text)
        Assert.Equal("dj_sam", banner.Label2.Text)
        Assert.Equal(Second.Top - 100, banner.Top)
        For i As Integer = 1 To 11
            Tick(banner.slidetimer)
        Next
        Assert.Equal(Second.Top, banner.Top)
        Assert.True(banner.closetimer.Enabled)
        Tick(banner.closetimer)
        Assert.True(banner.IsDisposed)
    End Sub

    <Fact>
    Public Sub SocialRequestWithoutNetworkShowsOnlyTheName()
        F.sc.TextBox9.Text = "dj_sam"
        Click(F.sc.Button58)
        Assert.Equal("", F.SocialRequest.Label1.Text)
        Assert.Equal("dj_sam", F.SocialRequest.Label2.Text)
    End Sub

    <Fact>
    Public Sub TitleTransitionShowsTheTitleAndClosesItself()
        Click(F.sc.Button11)
        Dim title = F.titlertrans
        Assert.True(title.Visible)
        Assert.Equal("strbctrl8", title.Label1.Text)
        Tick(title.Timer1)
        Assert.True(title.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersion()
        Click(F.sc.AboutStrobeControlToolStripMenuItem)
        Assert.True(F.about.Visible)
        Assert.Equal("strbctrl8", F.about.Label1.Text)
        Assert.Equal("Version 1.0.0.0", F.about.Label2.Text)
        Dim window = F.about
        Click(window.Button1)
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub ClosePromptNoReturnsYesEnds()
        Dim main = F.loading
        main.Show()
        F.sc.Show()
        Click(F.sc.Button55)
        Dim fade = F.closetrans
        Tick(fade.Timer1)
        Dim prompt = F.closeprompt
        Assert.True(prompt.Visible)
        Click(prompt.Button2)
        Assert.True(fade.IsDisposed)
        Assert.True(prompt.IsDisposed)
        Assert.True(F.sc.Visible)

        Click(F.sc.CloseToolStripMenuItem)
        Tick(F.closetrans.Timer1)
        Click(F.closeprompt.Button1)
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub MinimizeFromButtonAndMenu()
        Click(F.sc.Button54)
        Assert.Equal(FormWindowState.Minimized, F.sc.WindowState)
        F.sc.WindowState = FormWindowState.Normal
        Click(F.sc.MinimizeToolStripMenuItem)
        Assert.Equal(FormWindowState.Minimized, F.sc.WindowState)
    End Sub
End Class
