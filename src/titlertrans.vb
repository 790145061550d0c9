Public Class titlertrans

    Private Sub titlertrans_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Opacity = 0.99
        For s As Integer = 80 To 10 Step -10
            Opacity = s / 100
            Me.Refresh()
            Threading.Thread.Sleep(50)
        Next
    End Sub

    Private Sub titlertrans_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title
        ' Fades in as closetrans does, blocking the UI thread about 0.4 s.
        Opacity = 0.1
        For s As Integer = 10 To 80 Step 10
            Opacity = s / 100
            Me.Refresh()
            Threading.Thread.Sleep(50)
        Next
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Me.Close()
    End Sub
End Class
