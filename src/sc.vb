Partial Public Class sc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets a Handles clause on any method of this class attach to these controls'
    ''' events.
    ''' </summary>
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Button58 As System.Windows.Forms.Button

    ''' <summary>
    ''' This handler runs when this form loads. It places and shows the output window display, so
    ''' display exists as soon as the controls do.
    ''' </summary>
    Private Sub sc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' StartPosition has to be Manual before Show. Otherwise WinForms uses its own default
        ' placement and ignores the Location set on the next line.
        display.StartPosition = FormStartPosition.Manual
        ' SecondScreen is the second monitor, or the only one when a single screen is attached.
        ' Bounds.Location is in virtual-screen coordinates, so the 100, 100 offset is measured
        ' from that monitor's top-left corner.
        display.Location = SecondScreen().Bounds.Location + New Point(100, 100)
        ' Show is modeless, so Load carries on and this form stays usable while display is open.
        display.Show()
        ' This runs after display is shown, so warn2 stays up until the output window exists.
        warn2.Close()
    End Sub

    ''' <summary>
    ''' Each tick rewrites the clock label, so the time shown is only as current as the timer's
    ''' Interval lets it be.
    ''' </summary>
    Private Sub timeset_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timeset.Tick
        ' TimeOfDay holds only the time, so its string form shows no date.
        time.Text = TimeOfDay
    End Sub

    ''' <summary>
    ''' Each of the eight swatch panels opens the shared ColorDialog1. A ColorDialog keeps its Color
    ''' between calls, so the dialog opens on the colour last chosen for any swatch. Cancel exits
    ''' before BackColor is touched, so the old colour stays. Panel1 and Panel2 matter beyond the
    ''' swatches: Button17 copies Panel1 to strobe, Button29 paints the dance floor from Panel1 and
    ''' Panel2, and every preset copies Panel1 to dancefloor.Panel1.
    ''' </summary>
    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Panel1.BackColor = ColorDialog1.Color
    End Sub

    Private Sub Panel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel2.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Panel2.BackColor = ColorDialog1.Color
    End Sub

    Private Sub Panel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel3.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Panel3.BackColor = ColorDialog1.Color
    End Sub

    Private Sub Panel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel4.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Panel4.BackColor = ColorDialog1.Color
    End Sub

    Private Sub Panel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel5.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Panel5.BackColor = ColorDialog1.Color
    End Sub

    Private Sub Panel6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel6.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Panel6.BackColor = ColorDialog1.Color
    End Sub

    Private Sub Panel7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel7.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Panel7.BackColor = ColorDialog1.Color
    End Sub

    Private Sub Panel8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel8.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Panel8.BackColor = ColorDialog1.Color
    End Sub

    ''' <summary>
    ''' strobe takes Panel1's colour only at the moment of the click. A later swatch or preset
    ''' change does not reach strobe until this button is pressed again.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        strobe.BackColor = Panel1.BackColor
        ' Starting strobetimer does not show the window; Button20 does that. The timer can
        ' therefore run while strobe is hidden, and the two buttons work in either order.
        strobe.strobetimer.Start()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        strobe.strobetimer.Stop()
    End Sub

    ''' <summary>
    ''' Placement matches display in sc_Load: Manual before Show so the Location holds, 100 px right
    ''' and down from the second screen's corner.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        strobe.StartPosition = FormStartPosition.Manual
        strobe.Location = SecondScreen().Bounds.Location + New Point(100, 100)
        strobe.Show()
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' The text converts implicitly to whole milliseconds. Empty or non-numeric text, or less
        ' than 1, which Timer.Interval rejects, leaves the interval as it was while the box is
        ' being typed in. speedtimer_Tick also writes this box.
        If Not IsNumeric(TextBox4.Text) OrElse TextBox4.Text < 1 Then Exit Sub
        ' Interval is an Integer, so a fractional entry is rounded when it is converted. For
        ' example, "12.6" becomes 13 ms.
        strobe.strobetimer.Interval = TextBox4.Text
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' flash mirrors the box, 1 when checked and 0 when not.
            flash = 1
        End If
        If CheckBox1.Checked = False Then
            flash = 0
        End If
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Closing disposes the default strobe instance. The next use of strobe creates a fresh
        ' form, so the colour, interval and pictures set on the old one are gone.
        strobe.Close()
    End Sub

    ''' <summary>
    ''' songid and titlertrans are shown as they are. Unlike the output windows, they are not moved
    ''' to the second screen here.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        songid.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        titlertrans.Show()
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        ' The label on message updates on every keystroke, even while message is hidden. After
        ' Button22 closes message, the next instance starts with its initial label text. It only
        ' picks up TextBox5 again when the box next changes.
        message.Label1.Text = TextBox5.Text
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click

        ' This placement matches the other output windows: Manual first, then a Location on the
        ' second screen, then Show.
        message.StartPosition = FormStartPosition.Manual
        message.Location = SecondScreen().Bounds.Location + New Point(100, 100)
        message.Show()

        ' songinfocheck runs only while the message is shown, and Button22 stops it when the
        ' message closes.
        songinfocheck.Start()

    End Sub

    ''' <summary>
    ''' Close disposes message, so Button23 builds a new instance next time. TextBox5_TextChanged
    ''' explains what that does to the label text.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        message.Close()
        songinfocheck.Stop()
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        ' Same conversion rules as TextBox4. speedtimer_Tick also writes this box.
        If Not IsNumeric(TextBox6.Text) OrElse TextBox6.Text < 1 Then Exit Sub
        ' The value is rounded to whole milliseconds like TextBox4's. It reaches only the
        ' squareflash instance that exists now.
        squareflash.squaretimer.Interval = TextBox6.Text
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        squareflash.StartPosition = FormStartPosition.Manual
        squareflash.Location = SecondScreen().Bounds.Location + New Point(100, 100)
        squareflash.Show()
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Closing disposes the default instance, so the square interval must be set again before
        ' the next show.
        squareflash.Close()
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' Starting squaretimer does not show squareflash; Button25 shows it, and the two work in
        ' either order.
        squareflash.squaretimer.Start()
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        squareflash.squaretimer.Stop()
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' Only X paints here. Panels 2, 6, 10, 12, 18, 24, 26, 30 and 34 take palette colour 1,
        ' and every other panel takes colour 2. SP and DL leave the panel colours unchanged.
        If dfmode = "X" Then
            ' Both palette colours are read from Panel1 and Panel2 at click time, so set the
            ' palette before pressing. Between the two lists, every panel from Panel1 to Panel35
            ' is written exactly once: 9 take colour 1 and 26 take colour 2.
            dancefloor.Panel2.BackColor = Panel1.BackColor
            dancefloor.Panel6.BackColor = Panel1.BackColor
            dancefloor.Panel10.BackColor = Panel1.BackColor
            dancefloor.Panel12.BackColor = Panel1.BackColor
            dancefloor.Panel18.BackColor = Panel1.BackColor
            dancefloor.Panel24.BackColor = Panel1.BackColor
            dancefloor.Panel26.BackColor = Panel1.BackColor
            dancefloor.Panel30.BackColor = Panel1.BackColor
            dancefloor.Panel34.BackColor = Panel1.BackColor

            dancefloor.Panel1.BackColor = Panel2.BackColor
            dancefloor.Panel3.BackColor = Panel2.BackColor
            dancefloor.Panel4.BackColor = Panel2.BackColor
            dancefloor.Panel5.BackColor = Panel2.BackColor
            dancefloor.Panel7.BackColor = Panel2.BackColor
            dancefloor.Panel8.BackColor = Panel2.BackColor
            dancefloor.Panel9.BackColor = Panel2.BackColor
            dancefloor.Panel11.BackColor = Panel2.BackColor
            dancefloor.Panel13.BackColor = Panel2.BackColor
            dancefloor.Panel14.BackColor = Panel2.BackColor
            dancefloor.Panel15.BackColor = Panel2.BackColor
            dancefloor.Panel16.BackColor = Panel2.BackColor
            dancefloor.Panel17.BackColor = Panel2.BackColor
            dancefloor.Panel19.BackColor = Panel2.BackColor
            dancefloor.Panel20.BackColor = Panel2.BackColor
            dancefloor.Panel21.BackColor = Panel2.BackColor
            dancefloor.Panel22.BackColor = Panel2.BackColor
            dancefloor.Panel23.BackColor = Panel2.BackColor
            dancefloor.Panel25.BackColor = Panel2.BackColor
            dancefloor.Panel27.BackColor = Panel2.BackColor
            dancefloor.Panel28.BackColor = Panel2.BackColor
            dancefloor.Panel29.BackColor = Panel2.BackColor
            dancefloor.Panel31.BackColor = Panel2.BackColor
            dancefloor.Panel32.BackColor = Panel2.BackColor
            dancefloor.Panel33.BackColor = Panel2.BackColor
            dancefloor.Panel35.BackColor = Panel2.BackColor
        End If
        ' The dance floor is positioned and shown whatever the mode. SP and DL therefore open it
        ' with the panel colours it already has.
        dancefloor.StartPosition = FormStartPosition.Manual
        dancefloor.Location = SecondScreen().Bounds.Location + New Point(100, 100)
        dancefloor.Show()
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ' Closing disposes the default instance, so panel colours and the Timer1 interval must be
        ' set again before the next show.
        dancefloor.Close()
    End Sub

    ''' <summary>
    ''' dfmode is shared with Button29, which acts only on "X", and with functiontimer_Tick, which
    ''' sets it. functiontimer_Tick changes dfmode without touching Label19, so in automatic mode
    ''' the label can show an older setting.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Label19.Text = "Current Setting: X Marks The Spot"
        dfmode = "X"
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Label19.Text = "Current Setting: Square Pulse"
        dfmode = "SP"
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Label19.Text = "Current Setting: Diagonal Line"
        dfmode = "DL"
    End Sub

    Private Sub screencap_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles screencap.Tick

        ' This runs on every tick, so the preview keeps following the layout when the window is
        ' resized. The preview's width ends 20 px short of TabControl1, and the tab control then
        ' takes the preview's height.
        ' The capture it replaces is disposed, so each tick frees the last one's bitmap.
        Dim lastcapture As Image = screenpreview.Image
        ' The new capture is assigned before the old one is disposed, so the PictureBox is not
        ' left holding a disposed Image when it next repaints.
        screenpreview.Image = CaptureScreen()
        If lastcapture IsNot Nothing Then lastcapture.Dispose()
        screenpreview.Width = TabControl1.Location.X - 20
        ' Example: with Panel1 at Y 40 and Label5 at Y 600, the preview starts at Y 76 and is 530
        ' high. TabControl1 then becomes 530 high too.
        screenpreview.Top = Panel1.Location.Y + 36
        screenpreview.Height = Label5.Location.Y - 70

        TabControl1.Height = screenpreview.Height
    End Sub

    ''' <summary>
    ''' Each preset writes all eight swatches at once. colortimer_Tick repeats the same six presets:
    ''' this one is its case 6, Button1 is case 5, Button5 case 4, Button4 case 3, Button6 case 2
    ''' and Button3 case 1. A colour changed in one place is not changed in the other.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Panel1.BackColor = Color.Pink
        Panel2.BackColor = Color.Orange
        Panel3.BackColor = Color.Yellow
        Panel4.BackColor = Color.Lime
        Panel5.BackColor = Color.LightBlue
        Panel6.BackColor = Color.HotPink
        Panel7.BackColor = Color.Red
        Panel8.BackColor = Color.Cyan
        ' Only dancefloor.Panel1 follows the new palette. The other dance-floor panels keep their
        ' colours until Button29 repaints them.
        dancefloor.Panel1.BackColor = Panel1.BackColor
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Panel1.BackColor = Color.Red
        Panel2.BackColor = Color.Orange
        Panel3.BackColor = Color.Yellow
        Panel4.BackColor = Color.Lime
        Panel5.BackColor = Color.Blue
        Panel6.BackColor = Color.Purple
        Panel7.BackColor = Color.DarkBlue
        Panel8.BackColor = Color.Pink
        dancefloor.Panel1.BackColor = Panel1.BackColor
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Panel1.BackColor = Color.Purple
        Panel2.BackColor = Color.Black
        Panel3.BackColor = Color.Purple
        Panel4.BackColor = Color.Black
        Panel5.BackColor = Color.Purple
        Panel6.BackColor = Color.Black
        Panel7.BackColor = Color.Purple
        Panel8.BackColor = Color.Black
        dancefloor.Panel1.BackColor = Panel1.BackColor
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Panel1.BackColor = Color.Black
        Panel2.BackColor = Color.White
        Panel3.BackColor = Color.Black
        Panel4.BackColor = Color.White
        Panel5.BackColor = Color.Black
        Panel6.BackColor = Color.White
        Panel7.BackColor = Color.Black
        Panel8.BackColor = Color.White
        dancefloor.Panel1.BackColor = Panel1.BackColor
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Panel1.BackColor = Color.DarkRed
        Panel2.BackColor = Color.Brown
        Panel3.BackColor = Color.Gold
        Panel4.BackColor = Color.Green
        Panel5.BackColor = Color.DarkBlue
        Panel6.BackColor = Color.Purple
        Panel7.BackColor = Color.DarkCyan
        Panel8.BackColor = Color.Black
        dancefloor.Panel1.BackColor = Panel1.BackColor
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Panel1.BackColor = Color.Red
        Panel2.BackColor = Color.Blue
        Panel3.BackColor = Color.White
        Panel4.BackColor = Color.DarkRed
        Panel5.BackColor = Color.DarkBlue
        Panel6.BackColor = Color.Black
        Panel7.BackColor = Color.Red
        Panel8.BackColor = Color.Blue
        dancefloor.Panel1.BackColor = Panel1.BackColor
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' The flag decides which way the button acts, and all three automatic timers always start
        ' or stop together.
        If automatic = False Then
            ' The timers run at the intervals last accepted from TextBox1, TextBox2 and TextBox3.
            ' autofunctioncheck starts and stops along with them.
            automatic = True
            functiontimer.Start()
            colortimer.Start()
            speedtimer.Start()
            autofunctioncheck.Start()
            Button15.Text = "Stop"
        ElseIf automatic = True Then
            ' Stopping leaves any display opened by automatic mode on screen and running.
            automatic = False
            functiontimer.Stop()
            colortimer.Stop()
            speedtimer.Stop()
            autofunctioncheck.Stop()
            Button15.Text = "Start"
        End If
    End Sub

    ''' <summary>
    ''' Each tick picks one of three output effects at random, shows it on the second screen and
    ''' starts its timer. Random.Next excludes its upper bound, so Next(1, 4) yields 1, 2 or 3.
    ''' </summary>
    Private Sub functiontimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles functiontimer.Tick
        Static previous As Integer
        Static previous2 As Integer
        Dim number As Integer
        Dim number2 As Integer
        Dim generator As New Random
11:     number = generator.Next(1, 4)
        ' The Static previous keeps its value between ticks and starts at 0, so the first draw is
        ' always accepted. After that, the GoTo retries until the draw differs, so two ticks in a
        ' row never pick the same effect. Example: with previous at 2, a draw of 2 loops back, and
        ' a draw of 3 stores 3 and opens the dance floor.
        If number = previous Then GoTo 11
        previous = number
        ' Displays opened earlier are neither stopped nor closed, so several may run at once.
        If previous = 1 Then
            strobe.StartPosition = FormStartPosition.Manual
            strobe.Location = SecondScreen().Bounds.Location + New Point(100, 100)
            strobe.Show()
            strobe.strobetimer.Start()
        ElseIf previous = 2 Then
            squareflash.StartPosition = FormStartPosition.Manual
            squareflash.Location = SecondScreen().Bounds.Location + New Point(100, 100)
            squareflash.Show()
            squareflash.squaretimer.Start()
        ElseIf previous = 3 Then
            ' A second draw, with its own Static previous2, picks the dance floor mode the same
            ' way: 1 gives X, 2 gives SP and 3 gives DL. No mode repeats on two dance-floor picks
            ' in a row. previous2 changes only on ticks that reach this branch.
            Dim generator2 As New Random
22:         number2 = generator2.Next(1, 4)
            If number2 = previous2 Then GoTo 22
            previous2 = number2
            If previous2 = 1 Then
                dfmode = "X"
            ElseIf previous2 = 2 Then
                dfmode = "SP"
            ElseIf previous2 = 3 Then
                dfmode = "DL"
            End If
            ' Only dfmode changes on this path. The X-pattern panel colours are painted by
            ' Button29, not here.
            dancefloor.StartPosition = FormStartPosition.Manual
            dancefloor.Location = SecondScreen().Bounds.Location + New Point(100, 100)
            dancefloor.Show()
            dancefloor.Timer1.Start()
        End If
    End Sub

    ''' <summary>
    ''' Each tick draws a new speed from 10 to 499 that never equals the last one. Writing it into
    ''' the three text boxes raises their TextChanged handlers, which set strobetimer, squaretimer
    ''' and dancefloor.Timer1 to that many milliseconds. Example: a draw of 237 makes all three
    ''' effects tick every 237 ms. Every draw is at least 10, so the handlers' below-1 check never
    ''' rejects it.
    ''' </summary>
    Private Sub speedtimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles speedtimer.Tick
        Static previous As Integer
        Dim number As Integer
        Dim generator As New Random
2:      number = generator.Next(10, 500)
        If number = previous Then GoTo 2
        previous = number
        TextBox4.Text = previous
        TextBox6.Text = previous
        TextBox7.Text = previous
    End Sub

    ''' <summary>
    ''' Each tick picks one of six palettes, since Next(1, 7) gives 1 to 6, with the same no-repeat
    ''' retry as the other tick handlers. Like the preset buttons, each case copies the new Panel1
    ''' colour to dancefloor.Panel1 and to no other dance-floor panel.
    ''' </summary>
    Private Sub colortimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colortimer.Tick
        Static previous As Integer
        Dim number As Integer
        Dim generator As New Random
1:      number = generator.Next(1, 7)
        If number = previous Then GoTo 1
        previous = number

        If previous = 1 Then
            Panel1.BackColor = Color.Red
            Panel2.BackColor = Color.Blue
            Panel3.BackColor = Color.White
            Panel4.BackColor = Color.DarkRed
            Panel5.BackColor = Color.DarkBlue
            Panel6.BackColor = Color.Black
            Panel7.BackColor = Color.Red
            Panel8.BackColor = Color.Blue

            dancefloor.Panel1.BackColor = Panel1.BackColor
        ElseIf previous = 2 Then
            Panel1.BackColor = Color.DarkRed
            Panel2.BackColor = Color.Brown
            Panel3.BackColor = Color.Gold
            Panel4.BackColor = Color.Green
            Panel5.BackColor = Color.DarkBlue
            Panel6.BackColor = Color.Purple
            Panel7.BackColor = Color.DarkCyan
            Panel8.BackColor = Color.Black

            dancefloor.Panel1.BackColor = Panel1.BackColor
        ElseIf previous = 3 Then
            Panel1.BackColor = Color.Black
            Panel2.BackColor = Color.White
            Panel3.BackColor = Color.Black
            Panel4.BackColor = Color.White
            Panel5.BackColor = Color.Black
            Panel6.BackColor = Color.White
            Panel7.BackColor = Color.Black
            Panel8.BackColor = Color.White

            dancefloor.Panel1.BackColor = Panel1.BackColor
        ElseIf previous = 4 Then
            Panel1.BackColor = Color.Purple
            Panel2.BackColor = Color.Black
            Panel3.BackColor = Color.Purple
            Panel4.BackColor = Color.Black
            Panel5.BackColor = Color.Purple
            Panel6.BackColor = Color.Black
            Panel7.BackColor = Color.Purple
            Panel8.BackColor = Color.Black

            dancefloor.Panel1.BackColor = Panel1.BackColor
        ElseIf previous = 5 Then
            Panel1.BackColor = Color.Red
            Panel2.BackColor = Color.Orange
            Panel3.BackColor = Color.Yellow
            Panel4.BackColor = Color.Lime
            Panel5.BackColor = Color.Blue
            Panel6.BackColor = Color.Purple
            Panel7.BackColor = Color.DarkBlue
            Panel8.BackColor = Color.Pink

            dancefloor.Panel1.BackColor = Panel1.BackColor
        ElseIf previous = 6 Then
            Panel1.BackColor = Color.Pink
            Panel2.BackColor = Color.Orange
            Panel3.BackColor = Color.Yellow
            Panel4.BackColor = Color.Lime
            Panel5.BackColor = Color.LightBlue
            Panel6.BackColor = Color.HotPink
            Panel7.BackColor = Color.Red
            Panel8.BackColor = Color.Cyan

            dancefloor.Panel1.BackColor = Panel1.BackColor
        End If
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        autofunctioncheck.Stop()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The text is in seconds and the timer takes milliseconds, so "2.5" gives 2500. CDbl
        ' parses with the current culture. Empty or non-numeric text, or a result below 1 that
        ' Timer.Interval rejects, leaves the interval as it was while the box is being typed in.
        If Not IsNumeric(TextBox1.Text) OrElse CDbl(TextBox1.Text) * 1000 < 1 Then Exit Sub
        ' Example: "0.25" gives 250 ms. An entry above about 2,147,483 seconds is out of Integer
        ' range when assigned, and the conversion raises an OverflowException.
        functiontimer.Interval = CDbl(TextBox1.Text) * 1000
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' The same seconds-to-milliseconds rule as TextBox1 applies here to colortimer. For
        ' example, "4" changes the palette every 4000 ms while automatic mode runs.
        If Not IsNumeric(TextBox2.Text) OrElse CDbl(TextBox2.Text) * 1000 < 1 Then Exit Sub
        colortimer.Interval = CDbl(TextBox2.Text) * 1000
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        If Not IsNumeric(TextBox3.Text) OrElse CDbl(TextBox3.Text) * 1000 < 1 Then Exit Sub
        ' The same rule applies to speedtimer, which sets how often speedtimer_Tick writes a new
        ' random speed into TextBox4, TextBox6 and TextBox7.
        speedtimer.Interval = CDbl(TextBox3.Text) * 1000
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ' This runs the dance floor's timer without showing the window; Button29 shows it.
        dancefloor.Timer1.Start()
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        dancefloor.Timer1.Stop()
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        ' Same conversion rules as TextBox4. speedtimer_Tick also writes this box.
        If Not IsNumeric(TextBox7.Text) OrElse TextBox7.Text < 1 Then Exit Sub
        dancefloor.Timer1.Interval = TextBox7.Text
    End Sub

    Private Sub MinimizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizeToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' The menu item does not close this form itself; it only shows closetrans.
        closetrans.Show()
    End Sub

    Private Sub AboutStrobeControlToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutStrobeControlToolStripMenuItem.Click
        about.Show()
    End Sub


    ''' <summary>
    ''' Setting ImageLocation makes the PictureBox load the chosen file. Cancel leaves the current
    ''' picture in place.
    ''' </summary>
    Private Sub album_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles album.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        album.ImageLocation = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' The same path goes to the preview and to strobe's matching picture, so both load the file.
    ''' After Button19 closes strobe, the new strobe instance has no picture in this slot until one
    ''' is picked again.
    ''' </summary>
    Private Sub BouncingPic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BouncingPic1.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        BouncingPic1.ImageLocation = OpenFileDialog1.FileName
        strobe.BouncingPic1.ImageLocation = OpenFileDialog1.FileName
    End Sub

    Private Sub BouncingPic2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BouncingPic2.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        BouncingPic2.ImageLocation = OpenFileDialog1.FileName
        strobe.BouncingPic2.ImageLocation = OpenFileDialog1.FileName
    End Sub

    Private Sub BouncingPic3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BouncingPic3.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        BouncingPic3.ImageLocation = OpenFileDialog1.FileName
        strobe.BouncingPic3.ImageLocation = OpenFileDialog1.FileName
    End Sub

    Private Sub BouncingPic4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BouncingPic4.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        BouncingPic4.ImageLocation = OpenFileDialog1.FileName
        strobe.BouncingPic4.ImageLocation = OpenFileDialog1.FileName
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' The preview's loaded Image is copied rather than its path. Pic1 starts here and is
        ' stopped again by Button39, which also hides the picture.
        strobe.BouncingPic1.Visible = True
        strobe.BouncingPic1.Image = BouncingPic1.Image
        strobe.Pic1.Start()
    End Sub
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        strobe.BouncingPic1.Visible = False
        ' This only stops Pic1 and hides the picture. Button12 reassigns the image and starts Pic1
        ' again.
        strobe.Pic1.Stop()
    End Sub
End Class
