''' <summary>
''' Checks the athlete waiting time run by tmrWaitingL and tmrWaitingR through WaitingTick: the
''' countdown on the check box and on the board, and the box clearing itself at zero.
''' </summary>
Public Class WaitingTests
    Inherits FormTest

    <Fact>
    Public Sub AthleteWaitingTimeCountsDownAndUnchecksAtZero()
        Main.nudWaitingTimeMin.Value = 0
        Main.nudWaitingTimeSec.Value = 2
        Main.chkWaitingTimeL.Checked = True
        ' While the time runs, the box caption shows the remaining time instead of its label.
        Assert.Equal("00 : 02", Main.chkWaitingTimeL.Text)
        Assert.Equal("00 : 02", Board.lblWaitingTimeL.Text)
        Assert.True(Main.tmrWaitingL.Enabled)
        Tick(Main.tmrWaitingL)
        Assert.Equal("00 : 01", Board.lblWaitingTimeL.Text)
        Tick(Main.tmrWaitingL)
        ' The second tick reaches zero, which clears the box, stops its timer and restores the
        ' caption.
        Assert.False(Main.chkWaitingTimeL.Checked)
        Assert.False(Main.tmrWaitingL.Enabled)
        Assert.Equal("Ож&идание спортсмена", Main.chkWaitingTimeL.Text)
        Assert.Equal("", Board.lblWaitingTimeL.Text)
    End Sub

    <Fact>
    Public Sub ZeroWaitingTimeUnchecksAtOnce()
        Main.nudWaitingTimeMin.Value = 0
        ' Checking the box with a zero waiting time clears it again at once, without leaving
        ' tmrWaitingR running.
        Main.chkWaitingTimeR.Checked = True
        Assert.False(Main.chkWaitingTimeR.Checked)
        Assert.False(Main.tmrWaitingR.Enabled)
        ' The restored caption differs from the left box's only in where its access key sits.
        Assert.Equal("Ожид&ание спортсмена", Main.chkWaitingTimeR.Text)
    End Sub
End Class
