Public Class squareflash
    Dim wsize As New Random
    Dim hsize As New Random
    Dim colr As New Random
    Dim wcheck As Integer
    Dim hcheck As Integer
    Dim ccheck As Integer
    Dim x As Integer = Me.Width * Rnd()
    Dim y As Integer = Me.Height * Rnd()
    Dim c As Integer
    Dim w As Integer
    Dim h As Integer
    ''' <summary>
    ''' Any key press runs one step by hand, the same step the squaretimer Tick handler runs, so the
    ''' square can be driven without the timer.
    ''' </summary>
    Private Sub squareflash_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
Again:
        ' Next's upper bound is exclusive, so the colour index is 1 to 8, one for each palette
        ' panel on sc, and each side is 10 to 299 pixels.
        ccheck = colr.Next(1, 9)
        wcheck = wsize.Next(10, 300)
        hcheck = hsize.Next(10, 300)
        ' All three values are drawn again until the colour index differs from the last one, so
        ' two steps in a row never use the same palette panel. On the first step c is still 0, so
        ' any index is accepted. Panels with equal colours, such as Panel1 and Panel7 in the
        ' Police palette, can still repeat a colour.
        If ccheck = c Then
            GoTo Again
        End If
        c = ccheck
        w = wcheck
        h = hcheck
        Panel1.Width = w
        Panel1.Height = h
        ' Rnd returns a value from 0 up to just under 1, and the product is narrowed to Integer.
        ' Only the corner is kept inside the form, so the square can run past the edge. For
        ' example, with Width 800, a draw of 0.9 gives x = 720, and a 200-pixel square then spans
        ' 720 to 920 and is clipped.
        Panel1.Location = New System.Drawing.Point(Me.Width * Rnd(), Me.Height * Rnd())
        ' The colour is read from sc's panel at the moment of each step, so a palette chosen from
        ' the menu shows on the next square.
        If c = 1 Then
            Panel1.BackColor = sc.Panel1.BackColor

        End If
        If c = 2 Then
            Panel1.BackColor = sc.Panel2.BackColor

        End If
        If c = 3 Then
            Panel1.BackColor = sc.Panel3.BackColor

        End If
        If c = 4 Then
            Panel1.BackColor = sc.Panel4.BackColor

        End If
        If c = 5 Then
            Panel1.BackColor = sc.Panel5.BackColor

        End If
        If c = 6 Then
            Panel1.BackColor = sc.Panel6.BackColor

        End If
        If c = 7 Then
            Panel1.BackColor = sc.Panel7.BackColor

        End If
        If c = 8 Then
            Panel1.BackColor = sc.Panel8.BackColor

        End If
    End Sub
    ''' <summary>
    ''' Opening this form closes the strobe and message windows, so only one effect window stays up
    ''' at a time.
    ''' </summary>
    Private Sub squareflash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If strobe.Visible Then
            strobe.Close()
        End If
        If message.Visible Then
            message.Close()
        End If
        ' The text is converted to Integer implicitly. Non-numeric text, or less than 1, which
        ' Interval rejects, keeps the interval the timer has.
        If IsNumeric(sc.TextBox6.Text) AndAlso sc.TextBox6.Text >= 1 Then squaretimer.Interval = sc.TextBox6.Text
    End Sub

    ''' <summary>
    ''' This is the same step as the KeyDown handler: a new colour index that differs from the last,
    ''' a new size and a new position. The interval comes from TextBox6 and is read only once, when
    ''' the form loads.
    ''' </summary>
    Private Sub squaretimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles squaretimer.Tick
Again:
        ccheck = colr.Next(1, 9)
        wcheck = wsize.Next(10, 300)
        hcheck = hsize.Next(10, 300)
        If ccheck = c Then
            GoTo Again
        End If
        c = ccheck
        w = wcheck
        h = hcheck
        Panel1.Width = w
        Panel1.Height = h
        Panel1.Location = New System.Drawing.Point(Me.Width * Rnd(), Me.Height * Rnd())
        If c = 1 Then
            Panel1.BackColor = sc.Panel1.BackColor

        End If
        If c = 2 Then
            Panel1.BackColor = sc.Panel2.BackColor

        End If
        If c = 3 Then
            Panel1.BackColor = sc.Panel3.BackColor

        End If
        If c = 4 Then
            Panel1.BackColor = sc.Panel4.BackColor

        End If
        If c = 5 Then
            Panel1.BackColor = sc.Panel5.BackColor

        End If
        If c = 6 Then
            Panel1.BackColor = sc.Panel6.BackColor

        End If
        If c = 7 Then
            Panel1.BackColor = sc.Panel7.BackColor

        End If
        If c = 8 Then
            Panel1.BackColor = sc.Panel8.BackColor

        End If
    End Sub

    ''' <summary>
    ''' Each palette handler overwrites all eight of sc's colour panels, which this form samples on
    ''' every step. Each also copies the first colour to dancefloor's Panel1.
    ''' </summary>
    Private Sub DiscoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscoToolStripMenuItem.Click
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

    Private Sub NeonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeonToolStripMenuItem.Click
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

    Private Sub PoliceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PoliceToolStripMenuItem.Click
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

    Private Sub StrobeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StrobeToolStripMenuItem.Click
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

    Private Sub BlacklightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlacklightToolStripMenuItem.Click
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

    Private Sub SlowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlowToolStripMenuItem.Click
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

    ''' <summary>
    ''' This starts and stops only this form's timer. The timers on sc are run by the second Start
    ''' and Stop items.
    ''' </summary>
    Private Sub StartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartToolStripMenuItem.Click
        squaretimer.Start()
    End Sub

    Private Sub StopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem.Click
        squaretimer.Stop()
    End Sub

    ''' <summary>
    ''' The test is a text comparison, so the floor is the exact text "10". Otherwise the text is
    ''' converted to a number, reduced by 10 and written back, so "50" becomes "40". Nothing here
    ''' sets squaretimer.Interval.
    ''' </summary>
    Private Sub FasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FasterToolStripMenuItem.Click
        If sc.TextBox6.Text = "10" OrElse Not IsNumeric(sc.TextBox6.Text) Then
            Exit Sub
        Else
            sc.TextBox6.Text -= 10
        End If

    End Sub

    Private Sub SlowerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlowerToolStripMenuItem.Click
        ' VB adds a number to numeric text arithmetically, so "50" becomes "60". Non-numeric text
        ' is left as it is.
        If IsNumeric(sc.TextBox6.Text) Then sc.TextBox6.Text += 10
    End Sub

    ''' <summary>
    ''' This starts sc's function, speed and colour timers together. autofunctioncheck is not
    ''' started here, but the matching Stop item does stop it.
    ''' </summary>
    Private Sub StartToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartToolStripMenuItem1.Click
        sc.functiontimer.Start()
        sc.speedtimer.Start()
        sc.colortimer.Start()
    End Sub

    ''' <summary>
    ''' This stops autofunctioncheck as well as the three timers the Start item runs.
    ''' </summary>
    Private Sub StopToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem1.Click
        sc.functiontimer.Stop()
        sc.speedtimer.Stop()
        sc.colortimer.Stop()
        sc.autofunctioncheck.Stop()
    End Sub

    Private Sub StrobeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StrobeToolStripMenuItem1.Click
        ' The strobe window opens 100 pixels right of and below the top-left corner of the chosen
        ' screen, and then this form closes.
        strobe.StartPosition = FormStartPosition.Manual
        ' SecondScreen is the second monitor, or the only one when a single monitor is attached.
        ' StartPosition must be Manual before Show, or this Location is ignored.
        strobe.Location = SecondScreen().Bounds.Location + New Point(100, 100)
        strobe.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' This form is shown first, and then the dancefloor and strobe windows are closed, so it is
    ''' left as the only effect window.
    ''' </summary>
    Private Sub SquareFlashToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SquareFlashToolStripMenuItem.Click
        Me.Show()
        dancefloor.Close()
        strobe.Close()
    End Sub

    Private Sub DanceFloorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DanceFloorToolStripMenuItem.Click
        ' This follows the same pattern as the strobe item. Manual placement offset from the
        ' screen's corner, then Show, then this form closes.
        dancefloor.StartPosition = FormStartPosition.Manual
        dancefloor.Location = SecondScreen().Bounds.Location + New Point(100, 100)
        dancefloor.Show()
        Me.Close()
    End Sub
End Class
