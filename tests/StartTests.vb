''' <summary>
''' Checks the state right after Load, with the title, version, fresh clock and scores, and that the
''' exit button closes both windows.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub LoadShowsTitleVersionAndAFreshBout()
        Assert.Matches("^IxvoVo \d+\.\d\d$", Main.Text)
        Assert.StartsWith("Версия файла", Main.lblStatus.Text)
        Assert.Equal("03 : 00", Main.lblTime.Text)
        Assert.Equal("Основное время", Main.lblTypeTime.Text)
        Assert.Equal("0", Main.lblScoreL.Text)
        Assert.Equal("0", Main.lblScoreR.Text)
        Assert.Equal("&Начать", Main.btnStartStop.Text)
        ' The board's title matches the main title through frmMain_TextChanged.
        Assert.Equal(Main.Text, Board.Text)
    End Sub

    <Fact>
    Public Sub ExitButtonClosesTheWindows()
        ' The board is opened first so the test can see the exit hide it too.
        Main.btnScoreBoard.PerformClick()
        Main.btnExit.PerformClick()
        Assert.False(Main.Visible)
        Assert.False(Board.Visible)
    End Sub
End Class
