Public Class StartTests
    Inherits FormsTest

    <Fact>
    Public Sub LoadingOpensConsoleAndDisplayOnSecondScreen()
        Dim warning As Form = F.warn2
        F.loading.Show()
        Tick(F.loading.Timer1)
        Assert.True(F.sc.Visible)
        Assert.True(F.display.Visible)
        Assert.True(Second.Contains(F.display.Location))
        Assert.True(warning.IsDisposed)
        Assert.False(F.loading.Visible)
        Tick(F.sc.screencap)
        Dim capture As Image = F.sc.screenpreview.Image
        Assert.Equal(Second.Size, capture.Size)
        Tick(F.sc.screencap)
        Assert.Throws(Of ArgumentException)(Function() capture.Width)
    End Sub

    ''' <summary>
    ''' Mono's Screen keeps the displays it found in a private field; holding only the first there
    ''' gives the program one display.
    ''' </summary>
    <Fact>
    Public Sub OnASingleDisplayEachOutputOpensOnIt()
        Dim screens As Reflection.FieldInfo = GetType(Screen).GetField("all_screens", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
        Dim both As Screen() = Screen.AllScreens
        screens.SetValue(Nothing, New Screen() {both(0)})
        Try
            F.loading.Show()
            Tick(F.loading.Timer1)
            Assert.True(F.display.Visible)
            Tick(F.sc.screencap)
            Assert.Equal(both(0).Bounds.Size, F.sc.screenpreview.Image.Size)
            Click(F.sc.Button51)
            Assert.True(F.fullimage.Visible)
            Click(F.sc.Button58)
            Assert.True(F.SocialRequest.Visible)
            Click(F.sc.Button20)
            Click(F.strobe.SquareFlashToolStripMenuItem)
            Click(F.squareflash.DanceFloorToolStripMenuItem)
            Click(F.dancefloor.StrobeToolStripMenuItem1)
            Click(F.strobe.DanceFloorToolStripMenuItem)
            Click(F.dancefloor.SquareFlashToolStripMenuItem)
            Assert.True(F.squareflash.Visible)
            Click(F.squareflash.StrobeToolStripMenuItem1)
            Assert.True(F.strobe.Visible)
        Finally
            screens.SetValue(Nothing, both)
        End Try
    End Sub
End Class
