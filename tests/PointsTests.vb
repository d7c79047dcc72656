''' <summary>
''' Checks the point buttons: how they add to the score and history on both windows, the limits of 0
''' and 99, the plus or minus sign on every caption, and the keyboard shortcuts handled in
''' ProcessCmdKey.
''' </summary>
Public Class PointsTests
    Inherits FormTest

    <Fact>
    Public Sub PointButtonsAddToScoreAndHistoryOnBothWindows()
        Main.btnL3.PerformClick()
        Main.btnL2.PerformClick()
        Assert.Equal("5", Main.lblScoreL.Text)
        Assert.Equal("3+2", Main.lblHistoryL.Text)
        Assert.Equal("5", Board.lblScoreL.Text)
        Assert.Equal("3+2", Board.lblHistoryL.Text)
        Assert.Equal("0", Main.lblScoreR.Text)
        Dim Lefts = {Main.btnR1.Left, Main.btnR2.Left, Main.btnR3.Left, Main.btnR4.Left, Main.btnR5.Left, Main.btnR6.Left, Main.btnR7.Left}
        ' The seven buttons must stand left to right in numeric order.
        Assert.Equal(Lefts.OrderBy(Function(x) x), Lefts)
    End Sub

    <Fact>
    Public Sub ScoreStaysWithinZeroAndNinetyNine()
        For i As Integer = 1 To 15
            ' Fifteen sevens make 105, so the score has to stop at 99.
            Main.btnR7.PerformClick()
        Next
        Assert.Equal("99", Main.lblScoreR.Text)
        ' In minus mode, 2 and then 1 would take the score to -3, but it stays at 0 while the
        ' history still records both.
        Main.rbMinus.PerformClick()
        Main.btnL2.PerformClick()
        Main.btnL1.PerformClick()
        Assert.Equal("0", Main.lblScoreL.Text)
        Assert.Equal("-2-1", Main.lblHistoryL.Text)
    End Sub

    <Fact>
    Public Sub MinusSignTurnsEveryCaption()
        Main.rbMinus.PerformClick()
        Assert.Equal({"-1", "-2", "-3", "-4", "-5", "-6", "-7"},
                     {Main.btnL1.Text, Main.btnL2.Text, Main.btnL3.Text, Main.btnL4.Text, Main.btnL5.Text, Main.btnL6.Text, Main.btnL7.Text})
        ' The sign applies to the right-hand buttons as well.
        Assert.Equal("-7", Main.btnR7.Text)
        Main.rbPlus.PerformClick()
        Assert.Equal("+1", Main.btnR1.Text)
    End Sub

    <Fact>
    Public Sub ShortcutKeysDriveThePointButtonsAndTheClock()
        ' ProcessCmdKey is protected on Form, so it is called by reflection with a key-down
        ' message built for Main's handle.
        Dim miKey As MethodInfo = GetType(Form).GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim Press = Sub(k As Keys) miKey.Invoke(Main, New Object() {Message.Create(Main.Handle, &H100, IntPtr.Zero, IntPtr.Zero), k})
        ' Control with a digit scores for the left side and Alt with a digit for the right side.
        Press(Keys.Control Or Keys.D4)
        Press(Keys.Alt Or Keys.D6)
        Assert.Equal("4", Main.lblScoreL.Text)
        Assert.Equal("6", Main.lblScoreR.Text)
        Press(Keys.Control Or Keys.Space)
        Assert.True(Main.tmrMain.Enabled)
        ' Alt+Space stops the clock, and the left score of 4 is 0 afterwards.
        Press(Keys.Alt Or Keys.Space)
        Assert.False(Main.tmrMain.Enabled)
        Assert.Equal("0", Main.lblScoreL.Text)
    End Sub
End Class
