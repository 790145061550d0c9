''' <summary>
''' Fades the form in after it is shown and out after it closes, stepping Opacity in tenths with a
''' repaint and 50 ms sleep each step; a timer tick shows closeprompt.
''' </summary>
Public Class closetrans

    Private Sub closetrans_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Opacity = 0.99
        ' Eight steps, 0.8 down to 0.1, block the UI thread for about 400 ms.
        For s As Integer = 80 To 10 Step -10
            Opacity = s / 100
            Me.Refresh()
            Threading.Thread.Sleep(50)

        Next

    End Sub

    Private Sub closetrans_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Opacity = 0.1

        For s As Integer = 10 To 80 Step 10
            Opacity = s / 100
            Me.Refresh()
            Threading.Thread.Sleep(50)
        Next

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first makes each timer start show closeprompt only once.
        Timer1.Stop()
        closeprompt.Show()

    End Sub
End Class
