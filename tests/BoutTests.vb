''' <summary>
''' Checks the warning boxes' texts on the board, the separate reset buttons that each clear only
''' their own part of the bout, and End, which clears score, history, warnings and clock together.
''' Clock ticks come from FormTest.Tick, not from waiting.
''' </summary>
Public Class BoutTests
    Inherits FormTest

    <Fact>
    Public Sub WarningBoxShowsItsTextOnTheBoard()
        Main.chkWarningL3.Checked = True
        Main.chkWarningR8.Checked = True
        ' The check box's own text appears on the board as it stands, and an unchecked box leaves
        ' its board label empty.
        Assert.Equal("1" & vbNewLine & "Хансоку" & vbNewLine & "Чуй", Board.lblWarningL3.Text)
        Assert.Equal("2" & vbNewLine & "Хансоку", Board.lblWarningR8.Text)
        Assert.Equal("", Board.lblWarningL4.Text)
        Main.chkWarningL3.Checked = False
        Assert.Equal("", Board.lblWarningL3.Text)
        Dim Lefts = {Board.lblWarningL1.Left, Board.lblWarningL2.Left, Board.lblWarningL3.Left, Board.lblWarningL4.Left,
                     Board.lblWarningL5.Left, Board.lblWarningL6.Left, Board.lblWarningL7.Left, Board.lblWarningL8.Left}
        ' The eight labels must stand left to right in numeric order, so their positions are
        ' compared with the same positions sorted.
        Assert.Equal(Lefts.OrderBy(Function(x) x), Lefts)
    End Sub

    <Fact>
    Public Sub EachResetClearsWhatItNames()
        Main.btnL4.PerformClick()
        Main.btnR2.PerformClick()
        Main.chkWarningR1.Checked = True
        ' Resetting the score zeroes both totals but keeps each side's history, so 4 and 2 remain.
        Main.btnResetScore.PerformClick()
        Assert.Equal({"0", "0", "4", "2"}, {Main.lblScoreL.Text, Main.lblScoreR.Text, Main.lblHistoryL.Text, Main.lblHistoryR.Text})
        Main.btnResetHistory.PerformClick()
        Assert.Equal({"", ""}, {Main.lblHistoryL.Text, Board.lblHistoryR.Text})
        ' The history reset leaves the warnings as they were.
        Assert.True(Main.chkWarningR1.Checked)
        Main.btnResetWarnings.PerformClick()
        Assert.False(Main.chkWarningR1.Checked)
        Assert.Equal("", Board.lblWarningR1.Text)
        ' One tick moves the clock off its start, so the time reset has to restore 03 : 00.
        Tick(Main.tmrMain)
        Main.chkWaitingTimeR.Checked = True
        Main.btnResetTime.PerformClick()
        Assert.Equal("03 : 00", Main.lblTime.Text)
        Assert.False(Main.chkWaitingTimeR.Checked)
        Assert.Equal("", Board.lblWaitingTimeR.Text)
    End Sub

    <Fact>
    Public Sub EndClearsTheWholeBout()
        Main.btnL7.PerformClick()
        Main.chkWarningL1.Checked = True
        Main.btnStartStop.PerformClick()
        Tick(Main.tmrMain, 5)
        Main.btnEnd.PerformClick()
        ' After five ticks of a running clock, End brings back the same fresh state that Load
        ' produces through btnEnd_Click.
        Assert.Equal({"0", "", "03 : 00"}, {Main.lblScoreL.Text, Main.lblHistoryL.Text, Main.lblTime.Text})
        Assert.False(Main.chkWarningL1.Checked)
        Assert.False(Main.tmrMain.Enabled)
    End Sub
End Class
