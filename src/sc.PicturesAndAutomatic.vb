' Event handlers on a control panel that drive the strobe instance and a few other forms. Paired
' buttons show or hide the strobe's three bouncing pictures, passing in this form's images and
' starting or stopping the matching Pic2, Pic3 or Pic4. A combo box sets strobe.clr, and an image
' chosen here feeds both fullpic and the fullimage window, which can be opened on a second screen.
' Several timer ticks poll check boxes to keep the function, color and speed timers in step, copy
' song details into a text box and show songid.
Partial Public Class sc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filled by songinfocheck_Tick with the song and artist text while CheckBox2 is checked.
    ''' </summary>
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        strobe.BouncingPic2.Visible = True

        ' Reads this form's picture at the moment of the click, so a picture loaded here later
        ' only reaches the strobe after another click.
        strobe.BouncingPic2.Image = BouncingPic2.Image

        ' Starts Pic2 after the picture is made visible and given its image. Button38 reverses
        ' both steps.
        strobe.Pic2.Start()
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        strobe.BouncingPic2.Visible = False
        strobe.Pic2.Stop()


    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        strobe.BouncingPic3.Visible = True

        ' Same pattern as Button13, for the third picture and Pic3.
        strobe.BouncingPic3.Image = BouncingPic3.Image

        strobe.Pic3.Start()

    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        strobe.BouncingPic3.Visible = False
        strobe.Pic3.Stop()


    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        strobe.BouncingPic4.Visible = True

        ' Same pattern again, for the fourth picture and Pic4.
        strobe.BouncingPic4.Image = BouncingPic4.Image

        strobe.Pic4.Start()
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        strobe.BouncingPic4.Visible = False
        strobe.Pic4.Stop()
    End Sub

    Private Sub songinfocheck_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles songinfocheck.Tick
        ' When CheckBox2 is unchecked, TextBox5 keeps its last value. For example, song "A" and
        ' artist "B" give "A - B".
        If CheckBox2.Checked Then
            TextBox5.Text = song.Text & " - " & artist.Text

        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Items "1" to "8" each set clr to the same number. Any other selection leaves clr
        ' unchanged.
        If ComboBox1.SelectedItem = "1" Then
            strobe.clr = 1
        End If
        If ComboBox1.SelectedItem = "2" Then
            strobe.clr = 2
        End If
        If ComboBox1.SelectedItem = "3" Then
            strobe.clr = 3
        End If
        If ComboBox1.SelectedItem = "4" Then
            strobe.clr = 4
        End If
        If ComboBox1.SelectedItem = "5" Then
            strobe.clr = 5
        End If
        If ComboBox1.SelectedItem = "6" Then
            strobe.clr = 6
        End If
        If ComboBox1.SelectedItem = "7" Then
            strobe.clr = 7
        End If
        If ComboBox1.SelectedItem = "8" Then
            strobe.clr = 8

        End If
    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub fullpic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fullpic.Click
        ' A cancelled dialog leaves both pictures as they were.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        fullpic.ImageLocation = OpenFileDialog1.FileName
        ' The same file path goes to the preview here and to fullimage, so both show the same
        ' picture.
        fullimage.PictureBox1.ImageLocation = OpenFileDialog1.FileName

    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        fullimage.StartPosition = FormStartPosition.Manual
        ' SecondScreen is the second entry in Screen.AllScreens, or the only one when a single
        ' monitor is attached.
        ' Manual start position lets this location apply. The window's top-left lands 100 px right
        ' and 100 px down from the second screen's top-left corner, e.g. a screen at (1920, 0)
        ' gives (2020, 100).
        fullimage.Location = SecondScreen().Bounds.Location + New Point(100, 100)

        fullimage.Show()


    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ' Pairs with Button51, which opens this window.
        fullimage.Close()
    End Sub

    Private Sub autofunctioncheck_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autofunctioncheck.Tick
        ' For each check box and timer pair, the timer is started only when its box is checked and
        ' it is idle, and stopped only when its box is clear and it is running. Each timer
        ' therefore follows its box within one tick.
        If functioncheck.Checked = True Then
            If functiontimer.Enabled = True Then

            Else
                functiontimer.Start()
            End If
        ElseIf functioncheck.Checked = False Then
            If functiontimer.Enabled = False Then

            Else
                functiontimer.Stop()
            End If
        End If


        ' Same rule for colorcheck and colortimer.
        If colorcheck.Checked = True Then
            If colortimer.Enabled = True Then

            Else
                colortimer.Start()
            End If
        ElseIf colorcheck.Checked = False Then
            If colortimer.Enabled = False Then

            Else
                colortimer.Stop()
            End If
        End If

        ' Same rule for speedcheck and speedtimer.
        If speedcheck.Checked = True Then
            If speedtimer.Enabled = True Then

            Else
                speedtimer.Start()
            End If
        ElseIf speedcheck.Checked = False Then
            If speedtimer.Enabled = False Then

            Else
                speedtimer.Stop()
            End If
        End If

    End Sub

    Private Sub autosongid_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autosongid.Tick
        ' Calls Show on songid on every tick.
        songid.Show()


    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        ' Minimizes only this form; other open windows such as the strobe keep their state.
        WindowState = FormWindowState.Minimized


    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ' Opens closetrans without blocking this form.
        closetrans.Show()

    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        ' Opens the about form without blocking this form.
        about.Show()

    End Sub


End Class
