Public Class closeprompt

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' loading is the main form, so closing it ends the program.
        loading.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' closetrans fades out as it closes, and the console is back.
        closetrans.Close()
        Me.Close()
    End Sub
End Class
