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
    End Sub
End Class
