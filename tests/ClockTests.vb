''' <summary>
''' Checks the main clock: the three captions of the start/stop button, the settings locked while it
''' runs, the countdown with a thirty-second notice and blinking last seconds, a waiting period that
''' ends the bout, and the mode that counts up to the first action. Ticks go through OnTick, so
''' tmrMain_Tick calls ShowTime with True, while Load calls it with False.
''' </summary>
Public Class ClockTests
    Inherits FormTest

    <Fact>
    Public Sub StartStopContinueLockTheSettingsUntilEnd()
        Main.chkWaitingTimeL.Checked = True
        ' Starting the clock also clears the athlete-waiting box and locks the time settings and
        ' the time reset.
        Main.btnStartStop.PerformClick()
        Assert.Equal("&Остановить", Main.btnStartStop.Text)
        Assert.True(Main.tmrMain.Enabled)
        Assert.False(Main.gbTime.Enabled)
        Assert.False(Main.btnResetTime.Enabled)
        Assert.False(Main.chkWaitingTimeL.Checked)
        ' A second press pauses the clock, and a third press resumes it with the caption from the
        ' first start.
        Main.btnStartStop.PerformClick()
        Assert.Equal("&Продолжить", Main.btnStartStop.Text)
        Assert.False(Main.tmrMain.Enabled)
        Main.btnStartStop.PerformClick()
        Assert.Equal("&Остановить", Main.btnStartStop.Text)
        Assert.True(Main.tmrMain.Enabled)
        ' End gives the button its first caption again and unlocks the settings.
        Main.btnEnd.PerformClick()
        Assert.Equal("&Начать", Main.btnStartStop.Text)
        Assert.False(Main.tmrMain.Enabled)
        Assert.True(Main.gbTime.Enabled)
        Assert.True(Main.btnResetTime.Enabled)
        Assert.True(Main.chkWaitingTimeL.Enabled)
    End Sub

    <Fact>
    Public Sub TicksCountDownWithTheThirtySecondWarningAndTheTimeInTheTitle()
        Main.nudBasicTimeMin.Value = 0
        Main.nudBasicTimeSec.Value = 35
        ' Changing the basic-time seconds updates the shown time before the clock starts.
        Assert.Equal("00 : 35", Main.lblTime.Text)
        Main.btnStartStop.PerformClick()
        Tick(Main.tmrMain)
        Assert.Equal("00 : 34", Main.lblTime.Text)
        ' While the clock runs, the remaining time is put in front of the program name in the main
        ' title, and frmMain_TextChanged copies that title to the board.
        Assert.Equal("00 : 34  " & Board.Text.Substring(Board.Text.IndexOf("IxvoVo")), Main.Text)
        ' From 33 down to 31 the clock face shows the thirty-second notice instead of the time.
        For i As Integer = 33 To 31 Step -1
            Tick(Main.tmrMain)
            Assert.Equal("30 секунд", Main.lblTime.Text)
        Next
        ' By now the blink timer is on, and tmrBlink_Tick blanks the time once and then switches
        ' itself off.
        Assert.True(Main.tmrBlink.Enabled)
        Tick(Main.tmrMain)
        ' At 30 seconds the board shows the time again.
        Assert.Equal("00 : 30", Board.lblTime.Text)
        Main.btnEnd.PerformClick()
        ' After End the title no longer carries the time.
        Assert.Matches("^IxvoVo \d+\.\d\d$", Main.Text)
    End Sub

    <Fact>
    Public Sub PeriodStopsAtZeroAfterTheBlinkingLastSeconds()
        ' An overtime of two seconds covers both the blinking last seconds and the stop at zero.
        Main.rbOverTime.Checked = True
        Main.nudOverTimeMin.Value = 0
        Main.nudOverTimeSec.Value = 2
        Assert.Equal("Дополнительное время", Board.lblTypeTime.Text)
        Main.btnStartStop.PerformClick()
        Tick(Main.tmrMain)
        Assert.Equal("00 : 01", Main.lblTime.Text)
        ' One blink tick empties the time and turns tmrBlink off, as its handler does.
        Tick(Main.tmrBlink)
        Assert.Equal("", Main.lblTime.Text)
        Assert.False(Main.tmrBlink.Enabled)
        ' Two more ticks from one second end at 00 : 00 with the main timer off, so the count does
        ' not go below zero.
        Tick(Main.tmrMain, 2)
        Assert.Equal("00 : 00", Main.lblTime.Text)
        Assert.False(Main.tmrMain.Enabled)
    End Sub

    <Fact>
    Public Sub WaitingPeriodEndEndsTheBout()
        Main.rbWaitingTime.Checked = True
        Main.nudWaitingTimeMin.Value = 0
        Main.nudWaitingTimeSec.Value = 1
        Main.btnL5.PerformClick()
        Main.btnStartStop.PerformClick()
        ' The first tick reaches zero but keeps the points, and the next tick ends the bout: the
        ' score is cleared and the clock is back to the one-second waiting period.
        Tick(Main.tmrMain)
        Assert.Equal("00 : 00", Main.lblTime.Text)
        Assert.Equal("5", Main.lblScoreL.Text)
        Tick(Main.tmrMain)
        Assert.Equal("0", Main.lblScoreL.Text)
        Assert.Equal("&Начать", Main.btnStartStop.Text)
        Assert.Equal("00 : 01", Main.lblTime.Text)
    End Sub

    <Fact>
    Public Sub ToFirstActionCountsUpFromOne()
        ' This mode starts at zero and counts up, so sixty more ticks take 00 : 01 to 01 : 01.
        Main.rbToActionTime.Checked = True
        Assert.Equal("00 : 00", Main.lblTime.Text)
        Assert.Equal("До первого технического действия", Main.lblTypeTime.Text)
        Main.btnStartStop.PerformClick()
        Tick(Main.tmrMain)
        Assert.Equal("00 : 01", Main.lblTime.Text)
        Tick(Main.tmrMain, 60)
        Assert.Equal("01 : 01", Main.lblTime.Text)
    End Sub
End Class
