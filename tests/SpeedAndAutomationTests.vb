''' <summary>
''' The effect windows' hidden menus (Faster Ctrl+Right, Slower Ctrl+Left, Automation Start
''' Ctrl+Alt+Up and Stop Ctrl+Alt+Down) and the automatic show's check boxes.
''' </summary>
Public Class SpeedAndAutomationTests
    Inherits FormsTest

    Private Shared Sub StepsTenWithAFloorAtTen(ByVal faster As ToolStripItem, ByVal slower As ToolStripItem, ByVal box As TextBox)
        box.Text = "200"
        Click(faster)
        Assert.Equal("190", box.Text)
        Click(slower)
        Click(slower)
        Assert.Equal("210", box.Text)
        box.Text = "10"
        Click(faster)
        Assert.Equal("10", box.Text)
        box.Text = ""
        Click(faster)
        Click(slower)
        Assert.Equal("", box.Text)
    End Sub

    <Fact>
    Public Sub FasterAndSlowerStepTheirOwnSpeedBox()
        StepsTenWithAFloorAtTen(F.strobe.FasterToolStripMenuItem, F.strobe.SlowerToolStripMenuItem, F.sc.TextBox4)
        StepsTenWithAFloorAtTen(F.squareflash.FasterToolStripMenuItem, F.squareflash.SlowerToolStripMenuItem, F.sc.TextBox6)
        F.sc.TextBox6.Text = "200"
        StepsTenWithAFloorAtTen(F.dancefloor.FasterToolStripMenuItem, F.dancefloor.SlowerToolStripMenuItem, F.sc.TextBox7)
        Assert.Equal("200", F.sc.TextBox6.Text)
        Assert.Equal(10, F.dancefloor.Timer1.Interval)
    End Sub

    <Fact>
    Public Sub AutomaticShowFollowsItsCheckBoxes()
        Click(F.sc.Button15)
        Assert.True(F.sc.autofunctioncheck.Enabled)
        F.sc.colorcheck.Checked = False
        Tick(F.sc.autofunctioncheck)
        Assert.False(F.sc.colortimer.Enabled)
        Assert.True(F.sc.functiontimer.Enabled And F.sc.speedtimer.Enabled)
        F.sc.colorcheck.Checked = True
        Tick(F.sc.autofunctioncheck)
        Assert.True(F.sc.colortimer.Enabled)
        Click(F.sc.Button15)
        Assert.False(F.sc.autofunctioncheck.Enabled)
    End Sub

    Private Sub StopEndsAShowStartedByStart(ByVal start As ToolStripItem, ByVal [stop] As ToolStripItem)
        Click(start)
        Assert.True(F.sc.functiontimer.Enabled And F.sc.colortimer.Enabled And F.sc.speedtimer.Enabled)
        F.sc.autofunctioncheck.Start()
        Click([stop])
        Assert.False(F.sc.functiontimer.Enabled Or F.sc.colortimer.Enabled Or F.sc.speedtimer.Enabled Or F.sc.autofunctioncheck.Enabled)
    End Sub

    <Fact>
    Public Sub AutomationStopOnEachEffectWindowEndsTheShow()
        StopEndsAShowStartedByStart(F.strobe.StartToolStripMenuItem1, F.strobe.StopToolStripMenuItem1)
        StopEndsAShowStartedByStart(F.squareflash.StartToolStripMenuItem1, F.squareflash.StopToolStripMenuItem1)
        StopEndsAShowStartedByStart(F.dancefloor.StartToolStripMenuItem1, F.dancefloor.StopToolStripMenuItem1)
    End Sub
End Class
