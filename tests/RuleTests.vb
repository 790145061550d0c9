''' <summary>
''' The rules that the jobs rest on: the dance floor's patterns, colour picks, the console's
''' boxes and lists, the song ID marquee and the bouncing pictures.
''' </summary>
Public Class RuleTests
    Inherits FormsTest

    Private Function Cells(ParamArray numbers As Integer()) As Color()
        Return Array.ConvertAll(numbers, Function(n) F.dancefloor.Controls("Panel" & n).BackColor)
    End Function

    <Fact>
    Public Sub DanceFloorXLoopsOverFourStepsFromAPreset()
        Click(F.sc.Button1)
        Dim fields = {Color.Yellow, Color.Blue, Color.DarkBlue, Color.Red}
        Dim xs = {Color.Orange, Color.Lime, Color.Purple, Color.Pink}
        For i As Integer = 0 To 3
            Tick(F.dancefloor.Timer1)
            Assert.All(Cells(2, 6, 10, 12, 18, 24, 26, 30, 34), Sub(c) Assert.Equal(xs(i), c))
            Assert.All(Cells(1, 3, 17, 19, 35), Sub(c) Assert.Equal(fields(i), c))
        Next
    End Sub

    <Fact>
    Public Sub DanceFloorSquarePulseMovesRingsOutwardByTimerAndKey()
        Click(F.sc.Button1)
        Click(F.sc.Button33)
        Assert.Equal("Current Setting: Square Pulse", F.sc.Label19.Text)
        Tick(F.dancefloor.Timer1)
        Assert.Equal({Color.Orange, Color.Orange, Color.Yellow, Color.Yellow, Color.Lime}, Cells(1, 22, 9, 20, 18))
        Raise(F.dancefloor, "OnKeyDown", New KeyEventArgs(Keys.Space))
        Assert.Equal({Color.Yellow, Color.Yellow, Color.Lime, Color.Lime, Color.Blue}, Cells(1, 22, 9, 20, 18))
    End Sub

    <Fact>
    Public Sub DanceFloorDiagonalLineSharesColoursDownRight()
        Click(F.sc.Button1)
        Click(F.sc.Button34)
        Tick(F.dancefloor.Timer1)
        Assert.Equal({Color.Orange, Color.Orange, Color.Orange, Color.Yellow, Color.Red}, Cells(1, 9, 17, 2, 8))
    End Sub

    <Fact>
    Public Sub StrobeAndSquareFlashNeverRepeatTheLastColour()
        Click(F.sc.Button1)
        Dim last As Color = F.strobe.BackColor
        Dim lastSquare As Color = F.squareflash.Panel1.BackColor
        For i As Integer = 1 To 40
            Tick(F.strobe.strobetimer)
            Tick(F.squareflash.squaretimer)
            Assert.NotEqual(last, F.strobe.BackColor)
            Assert.NotEqual(lastSquare, F.squareflash.Panel1.BackColor)
            last = F.strobe.BackColor
            lastSquare = F.squareflash.Panel1.BackColor
        Next
    End Sub

    <Fact>
    Public Sub FlashColourListSetsStrobeClrAndIgnoresNoSelection()
        For i As Integer = 1 To 8
            F.sc.ComboBox1.SelectedItem = CStr(i)
            Assert.Equal(i, F.strobe.clr)
        Next
        F.sc.ComboBox1.SelectedIndex = -1
        Assert.Equal(8, F.strobe.clr)
    End Sub

    <Fact>
    Public Sub TextureListCoversAllPanelsAndNoneClearsThem()
        For Each texture As String In {"None", "Glass", "None", "Chrome", "None", "Plastic"}
            F.sc.ComboBox2.SelectedItem = texture
            For n As Integer = 1 To 35
                Assert.Equal(texture = "None", F.dancefloor.Controls("Panel" & n).BackgroundImage Is Nothing)
            Next
        Next
    End Sub

    <Fact>
    Public Sub NetworkListKeepsTheLastNetworkForOtherText()
        F.sc.ComboBox3.SelectedItem = "Facebook"
        Assert.Equal("FB", F.sc.rmedia)
        F.sc.ComboBox3.Text = "Other"
        Raise(F.sc.ComboBox3, "OnSelectedIndexChanged")
        Assert.Equal("FB", F.sc.rmedia)
        F.sc.ComboBox3.SelectedItem = "Twitter"
        Assert.Equal("TW", F.sc.rmedia)
    End Sub

    <Fact>
    Public Sub AutomaticIntervalsTurnSecondsIntoMilliseconds()
        F.sc.TextBox1.Text = "3"
        F.sc.TextBox2.Text = "4"
        F.sc.TextBox3.Text = "6"
        Assert.Equal({3000, 4000, 6000}, {F.sc.functiontimer.Interval, F.sc.colortimer.Interval, F.sc.speedtimer.Interval})
        F.sc.TextBox1.Text = "0"
        F.sc.TextBox1.Text = "0.5"
        Assert.Equal(500, F.sc.functiontimer.Interval)
    End Sub

    <Fact>
    Public Sub SongIdMarqueeScrollsOnlyALongTitleAndWraps()
        Click(F.sc.Button21)
        Assert.False(F.songid.songmarquee.Enabled)
        F.songid.Close()
        F.sc.song.Text = "A title far too long to fit beside the album art in the pop-up"
        Click(F.sc.Button21)
        Dim popup = F.songid
        Assert.True(popup.songmarquee.Enabled)
        popup.song.Left = popup.album.Right - popup.song.Width + 5
        Tick(popup.songmarquee)
        Assert.Equal(popup.Width, popup.song.Left)
    End Sub

    <Fact>
    Public Sub BouncingPictureTurnsAtTheEdge()
        Dim picture As PictureBox = F.strobe.BouncingPic1
        picture.Location = New Point(F.strobe.Width - 10 - picture.Width - 5, 50)
        Dim start As Point = picture.Location
        Tick(F.strobe.Pic1)
        Assert.Equal(start + New Size(-10, 10), picture.Location)
    End Sub
End Class
