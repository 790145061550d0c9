Public Class SocialRequest

    Private Sub SocialRequest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' rmedia stays Nothing until a network is chosen, and then only the name shows.
        If sc.rmedia = "FB" Then
            Label1.Text = "Facebook"
        ElseIf sc.rmedia = "TW" Then
            Label1.Text = "Twitter"
        End If
        Label2.Text = sc.rname
        Me.Width = SecondScreen().Bounds.Width
    End Sub

    Private Sub slidetimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slidetimer.Tick
        ' Button58 places the banner 100 px above the second display. It slides down 10 px a tick
        ' until its top meets the display's top, then stays up as long as closetimer runs.
        If Me.Top < SecondScreen().Bounds.Top Then
            Me.Top += 10
        Else
            slidetimer.Stop()
            closetimer.Start()
        End If
    End Sub

    Private Sub closetimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closetimer.Tick
        closetimer.Stop()
        Me.Close()
    End Sub
End Class
