Public Class loading

    Private Sub loading_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title
    End Sub

    ''' <summary>
    ''' This form is the main form, so it only hides. Closing it ends the program.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stop before showing, so the console opens only once.
        Timer1.Stop()
        warn2.Show()
        sc.Show()
        Me.Hide()
    End Sub
End Class
