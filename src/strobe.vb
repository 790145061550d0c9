''' <summary>
''' A full-window light show that paints its background from the eight colour swatches sc.Panel1 to
''' sc.Panel8 and bounces four pictures off its edges. Every strobetimer tick picks a random swatch
''' index that differs from the last one, kept in previous. Key presses also change the colour, in a
''' way chosen by sc.flash: at 0 each key picks a new random swatch, and at 1 the swatch numbered
''' clr shows only while a key is held. Menu handlers load preset palettes into the swatches, start
''' and stop this form's and sc's timers, step the number in sc.TextBox4, and switch between this
''' form, squareflash and dancefloor.
''' </summary>
Public Class strobe
    ''' <summary>
    ''' Last swatch index shown, 1 to 8, shared by KeyDown and the timer tick so that neither
    ''' repeats the index the other just used.
    ''' </summary>
    Dim previous As Integer = 1
    ''' <summary>
    ''' Swatch index used while sc.flash is 1; it is read only in KeyDown and is set from outside
    ''' this class, since it is Public.
    ''' </summary>
    Public clr As Integer
    ''' <summary>
    ''' Per-tick step in pixels for each bouncing picture; the sign is the direction and only the
    ''' sign ever changes. The start signs send picture 1 right and down, 2 left and down, 3 right
    ''' and up, and 4 left and up.
    ''' </summary>
    Dim p1x As Integer = 10
    Dim p1y As Integer = 10
    Dim p2x As Integer = -10
    Dim p2y As Integer = 10
    Dim p3x As Integer = 10
    Dim p3y As Integer = -10
    Dim p4x As Integer = -10
    Dim p4y As Integer = -10
    Private Sub strobe_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Any clr outside 1 to 8 matches no line and leaves the colour as it was; KeyUp turns it
        ' black again, so the colour shows only while the key is down.
        If sc.flash = 1 Then
            If clr = 1 Then Me.BackColor = sc.Panel1.BackColor
            If clr = 2 Then Me.BackColor = sc.Panel2.BackColor
            If clr = 3 Then Me.BackColor = sc.Panel3.BackColor
            If clr = 4 Then Me.BackColor = sc.Panel4.BackColor
            If clr = 5 Then Me.BackColor = sc.Panel5.BackColor
            If clr = 6 Then Me.BackColor = sc.Panel6.BackColor
            If clr = 7 Then Me.BackColor = sc.Panel7.BackColor
            If clr = 8 Then Me.BackColor = sc.Panel8.BackColor
        End If
        If sc.flash = 0 Then
            ' B blacks the window out without picking, so previous keeps its value.
            If e.KeyCode = Keys.B Then
                Me.BackColor = Color.Black
                Exit Sub
            End If
            Dim generator As Random = New Random()
            If sc.flash = 0 Then
                Dim number As Integer
                ' Next(1, 9) returns 1 to 8, since the upper bound is excluded; the loop redraws
                ' until the index differs from previous, so with previous = 3 a draw of 3 is
                ' rejected and a draw of 6 is kept.
                Do
                    number = generator.Next(1, 9)
                Loop While number = previous
                previous = number
            End If
            If previous = 1 Then Me.BackColor = sc.Panel1.BackColor
            If previous = 2 Then Me.BackColor = sc.Panel2.BackColor
            If previous = 3 Then Me.BackColor = sc.Panel3.BackColor
            If previous = 4 Then Me.BackColor = sc.Panel4.BackColor
            If previous = 5 Then Me.BackColor = sc.Panel5.BackColor
            If previous = 6 Then Me.BackColor = sc.Panel6.BackColor
            If previous = 7 Then Me.BackColor = sc.Panel7.BackColor
            If previous = 8 Then Me.BackColor = sc.Panel8.BackColor
        End If
    End Sub

    Private Sub strobe_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' At flash 0 releasing a key does nothing, so the colour picked in KeyDown stays.
        If sc.flash = 1 Then Me.BackColor = Color.Black
    End Sub

    Private Sub strobe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Closes the other display windows, so only one of them is open at a time.
        If message.Visible = True Then message.Close()
        If squareflash.Visible = True Then squareflash.Close()
        If dancefloor.Visible = True Then dancefloor.Close()
        ' Starts on the first palette colour, matching previous = 1.
        Me.BackColor = sc.Panel1.BackColor
    End Sub

    Private Sub strobetimer_Tick(sender As Object, e As EventArgs) Handles strobetimer.Tick
        Dim generator As Random = New Random()
        Dim number As Integer
        ' The same pick as in KeyDown, but it runs on every tick whatever sc.flash holds.
        Do
            number = generator.Next(1, 9)
        Loop While number = previous
        previous = number
        If previous = 1 Then Me.BackColor = sc.Panel1.BackColor
        If previous = 2 Then Me.BackColor = sc.Panel2.BackColor
        If previous = 3 Then Me.BackColor = sc.Panel3.BackColor
        If previous = 4 Then Me.BackColor = sc.Panel4.BackColor
        If previous = 5 Then Me.BackColor = sc.Panel5.BackColor
        If previous = 6 Then Me.BackColor = sc.Panel6.BackColor
        If previous = 7 Then Me.BackColor = sc.Panel7.BackColor
        If previous = 8 Then Me.BackColor = sc.Panel8.BackColor
    End Sub

    Private Sub Pic1_Tick(sender As Object, e As EventArgs) Handles Pic1.Tick
        Dim q1, q2 As Integer
        q1 = BouncingPic1.Location.X + BouncingPic1.Width
        q2 = BouncingPic1.Location.X
        Dim r1, r2 As Integer
        r1 = BouncingPic1.Location.Y + BouncingPic1.Height
        r2 = BouncingPic1.Location.Y
        ' Each edge is tested against the position after the step, with a 10 px margin. With Width
        ' 800 and a picture at X 700 that is 90 wide, q1 + 10 = 800 >= 790, so p1x becomes -10 and
        ' the picture moves to X 690 instead of crossing the edge.
        If (q1 + p1x >= Me.Width - 10) Then p1x = -p1x
        If (q2 + p1x <= 10) Then p1x = -p1x
        If (r1 + p1y >= Me.Height - 10) Then p1y = -p1y
        If (r2 + p1y <= 10) Then p1y = -p1y
        BouncingPic1.Left = BouncingPic1.Left + p1x
        BouncingPic1.Top = BouncingPic1.Top + p1y
    End Sub

    Private Sub Pic2_Tick(sender As Object, e As EventArgs) Handles Pic2.Tick
        ' The same bounce rule as Pic1_Tick, using p2x and p2y.
        Dim q1, q2 As Integer
        q1 = BouncingPic2.Location.X + BouncingPic2.Width
        q2 = BouncingPic2.Location.X
        Dim r1, r2 As Integer
        r1 = BouncingPic2.Location.Y + BouncingPic2.Height
        r2 = BouncingPic2.Location.Y
        If (q1 + p2x >= Me.Width - 10) Then p2x = -p2x
        If (q2 + p2x <= 10) Then p2x = -p2x
        If (r1 + p2y >= Me.Height - 10) Then p2y = -p2y
        If (r2 + p2y <= 10) Then p2y = -p2y
        BouncingPic2.Left = BouncingPic2.Left + p2x
        BouncingPic2.Top = BouncingPic2.Top + p2y
    End Sub

    Private Sub Pic3_Tick(sender As Object, e As EventArgs) Handles Pic3.Tick
        ' The same bounce rule as Pic1_Tick, using p3x and p3y.
        Dim q1, q2 As Integer
        q1 = BouncingPic3.Location.X + BouncingPic3.Width
        q2 = BouncingPic3.Location.X
        Dim r1, r2 As Integer
        r1 = BouncingPic3.Location.Y + BouncingPic3.Height
        r2 = BouncingPic3.Location.Y
        If (q1 + p3x >= Me.Width - 10) Then p3x = -p3x
        If (q2 + p3x <= 10) Then p3x = -p3x
        If (r1 + p3y >= Me.Height - 10) Then p3y = -p3y
        If (r2 + p3y <= 10) Then p3y = -p3y
        BouncingPic3.Left = BouncingPic3.Left + p3x
        BouncingPic3.Top = BouncingPic3.Top + p3y
    End Sub

    Private Sub Pic4_Tick(sender As Object, e As EventArgs) Handles Pic4.Tick
        ' The same bounce rule as Pic1_Tick, using p4x and p4y.
        Dim q1, q2 As Integer
        q1 = BouncingPic4.Location.X + BouncingPic4.Width
        q2 = BouncingPic4.Location.X
        Dim r1, r2 As Integer
        r1 = BouncingPic4.Location.Y + BouncingPic4.Height
        r2 = BouncingPic4.Location.Y
        If (q1 + p4x >= Me.Width - 10) Then p4x = -p4x
        If (q2 + p4x <= 10) Then p4x = -p4x
        If (r1 + p4y >= Me.Height - 10) Then p4y = -p4y
        If (r2 + p4y <= 10) Then p4y = -p4y
        BouncingPic4.Left = BouncingPic4.Left + p4x
        BouncingPic4.Top = BouncingPic4.Top + p4y
    End Sub

    Private Sub DiscoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiscoToolStripMenuItem.Click
        ' Each palette handler overwrites all eight swatches and then copies swatch 1 into
        ' dancefloor.Panel1. A new palette takes effect on the next pick, because the colour on
        ' screen is not repainted here.
        sc.Panel1.BackColor = Color.Red
        sc.Panel2.BackColor = Color.Orange
        sc.Panel3.BackColor = Color.Yellow
        sc.Panel4.BackColor = Color.Lime
        sc.Panel5.BackColor = Color.Blue
        sc.Panel6.BackColor = Color.Purple
        sc.Panel7.BackColor = Color.DarkBlue
        sc.Panel8.BackColor = Color.Pink
        dancefloor.Panel1.BackColor = sc.Panel1.BackColor
    End Sub

    Private Sub NeonToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NeonToolStripMenuItem.Click
        sc.Panel1.BackColor = Color.Pink
        sc.Panel2.BackColor = Color.Orange
        sc.Panel3.BackColor = Color.Yellow
        sc.Panel4.BackColor = Color.Lime
        sc.Panel5.BackColor = Color.LightBlue
        sc.Panel6.BackColor = Color.HotPink
        sc.Panel7.BackColor = Color.Red
        sc.Panel8.BackColor = Color.Cyan
        dancefloor.Panel1.BackColor = sc.Panel1.BackColor
    End Sub

    Private Sub PoliceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PoliceToolStripMenuItem.Click
        ' Red and Blue each sit at two indices (1 and 7, 2 and 8), so two picks with different
        ' indices can still show the same colour.
        sc.Panel1.BackColor = Color.Red
        sc.Panel2.BackColor = Color.Blue
        sc.Panel3.BackColor = Color.White
        sc.Panel4.BackColor = Color.DarkRed
        sc.Panel5.BackColor = Color.DarkBlue
        sc.Panel6.BackColor = Color.Black
        sc.Panel7.BackColor = Color.Red
        sc.Panel8.BackColor = Color.Blue
        dancefloor.Panel1.BackColor = sc.Panel1.BackColor
    End Sub

    Private Sub StrobeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StrobeToolStripMenuItem.Click
        ' Odd indices are black and even ones white, so the rule that the next index must differ
        ' does not force the colour to alternate.
        sc.Panel1.BackColor = Color.Black
        sc.Panel2.BackColor = Color.White
        sc.Panel3.BackColor = Color.Black
        sc.Panel4.BackColor = Color.White
        sc.Panel5.BackColor = Color.Black
        sc.Panel6.BackColor = Color.White
        sc.Panel7.BackColor = Color.Black
        sc.Panel8.BackColor = Color.White
        dancefloor.Panel1.BackColor = sc.Panel1.BackColor
    End Sub

    Private Sub BlacklightToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlacklightToolStripMenuItem.Click
        sc.Panel1.BackColor = Color.Purple
        sc.Panel2.BackColor = Color.Black
        sc.Panel3.BackColor = Color.Purple
        sc.Panel4.BackColor = Color.Black
        sc.Panel5.BackColor = Color.Purple
        sc.Panel6.BackColor = Color.Black
        sc.Panel7.BackColor = Color.Purple
        sc.Panel8.BackColor = Color.Black
        dancefloor.Panel1.BackColor = sc.Panel1.BackColor
    End Sub

    Private Sub SlowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SlowToolStripMenuItem.Click
        sc.Panel1.BackColor = Color.DarkRed
        sc.Panel2.BackColor = Color.Brown
        sc.Panel3.BackColor = Color.Gold
        sc.Panel4.BackColor = Color.Green
        sc.Panel5.BackColor = Color.DarkBlue
        sc.Panel6.BackColor = Color.Purple
        sc.Panel7.BackColor = Color.DarkCyan
        sc.Panel8.BackColor = Color.Black
        dancefloor.Panel1.BackColor = sc.Panel1.BackColor
    End Sub

    Private Sub StartToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartToolStripMenuItem.Click
        ' Starts the random colour cycling in strobetimer_Tick.
        strobetimer.Start()
    End Sub

    Private Sub StopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StopToolStripMenuItem.Click
        strobetimer.Stop()
    End Sub

    Private Sub FasterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FasterToolStripMenuItem.Click
        ' The text is changed through Visual Basic's implicit string-to-number conversion, so
        ' "100" becomes "90". The guard stops at exactly "10" and skips any text that is not
        ' numeric.
        If sc.TextBox4.Text = "10" OrElse Not IsNumeric(sc.TextBox4.Text) Then Exit Sub
        sc.TextBox4.Text -= 10
    End Sub

    Private Sub SlowerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SlowerToolStripMenuItem.Click
        ' + with a numeric string and an Integer adds numerically, so "100" becomes "110"; text
        ' that is not numeric is left alone.
        If IsNumeric(sc.TextBox4.Text) Then sc.TextBox4.Text += 10
    End Sub

    Private Sub StartToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StartToolStripMenuItem1.Click
        ' Starts three timers on sc together.
        sc.functiontimer.Start()
        sc.speedtimer.Start()
        sc.colortimer.Start()
    End Sub

    Private Sub StopToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StopToolStripMenuItem1.Click
        sc.functiontimer.Stop()
        sc.speedtimer.Stop()
        sc.colortimer.Stop()
        ' Stops autofunctioncheck as well, a timer that the matching Start handler does not start.
        sc.autofunctioncheck.Stop()
    End Sub

    Private Sub StrobeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StrobeToolStripMenuItem1.Click
        ' Shows this form and closes the other two display windows.
        Me.Show()
        dancefloor.Close()
        squareflash.Close()
    End Sub

    Private Sub SquareFlashToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SquareFlashToolStripMenuItem.Click
        ' Manual start position is needed for the Location set below to take effect when the form
        ' is shown.
        squareflash.StartPosition = FormStartPosition.Manual
        ' SecondScreen is the second monitor, or the only one when a single screen is attached.
        ' Places the window 100 px right and down from the second screen's top-left corner.
        squareflash.Location = SecondScreen().Bounds.Location + New Point(100, 100)
        squareflash.Show()
        Me.Close()
    End Sub

    Private Sub DanceFloorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DanceFloorToolStripMenuItem.Click
        dancefloor.StartPosition = FormStartPosition.Manual
        ' The same placement as squareflash: 100 px right and down from the top-left corner of
        ' SecondScreen.
        dancefloor.Location = SecondScreen().Bounds.Location + New Point(100, 100)
        dancefloor.Show()
        Me.Close()
    End Sub

    Private Sub SelectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectToolStripMenuItem.Click
        ' Toggles sc.flash between 0 and 1; any other value is left unchanged, and in that case
        ' KeyDown matches neither branch and ignores keys.
        If sc.flash = 0 Then
            sc.flash = 1
        ElseIf sc.flash = 1 Then
            sc.flash = 0
        End If
    End Sub
End Class
