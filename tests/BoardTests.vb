''' <summary>
''' Checks how frmMain's settings are copied onto the audience window frmScore: the competition and
''' fighter names, the mirrored mat box and mat number, the score-board button with its icon and
''' image layout, and font scaling on resize. Each test gets a new pair of forms from FormTest, so
''' the starting values asserted are the ones Load leaves behind.
''' </summary>
Public Class BoardTests
    Inherits FormTest

    <Fact>
    Public Sub CompetitionMatAndNamesAreMirroredOntoTheBoard()
        Main.txtCompletitionName.Text = "Кубок города"
        Main.txtNameL.Text = "Иванов"
        Main.txtNameR.Text = "Петров"
        Assert.Equal({"Кубок города", "Иванов", "Петров"}, {Board.lblCompletitionName.Text, Board.lblNameL.Text, Board.lblNameR.Text})
        ' The mat box starts cleared, so TopText has written an empty mat label.
        Assert.Equal("", Board.lblTatamiL.Text)
        ' Checking only the right box is enough, because chkTatami_CheckedChanged mirrors it to
        ' the left box and shows both number boxes before TopText runs.
        Main.chkTatamiR.Checked = True
        Assert.True(Main.chkTatamiL.Checked)
        Assert.True(Main.nudNumberTatamiL.Visible)
        ' Setting the right number mirrors it to the left one, so both board labels read 3 after
        ' this single change.
        Main.nudNumberTatamiR.Value = 3
        Assert.Equal(3D, Main.nudNumberTatamiL.Value)
        Assert.Equal({"татами", "3", "3"}, {Board.lblTatamiL.Text, Board.lblNumberTatamiL.Text, Board.lblNumberTatamiR.Text})
        ' Clearing the left box clears the right one too, and the hidden number boxes make TopText
        ' write empty labels.
        Main.chkTatamiL.Checked = False
        Assert.False(Main.chkTatamiR.Checked)
        Assert.Equal({"", ""}, {Board.lblTatamiR.Text, Board.lblNumberTatamiR.Text})
    End Sub

    <Fact>
    Public Sub BoardButtonShowsTheBoardWithItsIconAndHidesIt()
        ' The point is given while the board is still hidden, so this checks that the board
        ' carries it once shown.
        Main.btnR6.PerformClick()
        Main.btnScoreBoard.PerformClick()
        Assert.True(Board.Visible)
        Assert.Equal("6", Board.lblScoreR.Text)
        Assert.Equal("Мальчики 10—11 лет весом до 42 кг", Board.lblCategory.Text)
        Assert.Equal("", Main.btnScoreBoard.Text)
        Assert.Equal(New Size(48, 48), Main.btnScoreBoard.BackgroundImage.Size)
        Main.btnScoreBoard.PerformClick()
        Assert.False(Board.Visible)
        Assert.Equal("Электронное" & vbCrLf & "табло", Main.btnScoreBoard.Text)
        Assert.Null(Main.btnScoreBoard.BackgroundImage)
    End Sub

    <Fact>
    Public Sub ClosingTheBoardRestoresTheButtonAndItsSizeSetsTheImageLayout()
        Main.btnScoreBoard.PerformClick()
        ' ScoreBoardResize is called directly with Maximized, and a plain width change on the
        ' board then switches the layout back to Center.
        Main.ScoreBoardResize(FormWindowState.Maximized)
        Assert.Equal(ImageLayout.Zoom, Main.btnScoreBoard.BackgroundImageLayout)
        Board.Width += 1
        Assert.Equal(ImageLayout.Center, Main.btnScoreBoard.BackgroundImageLayout)
        Board.Close()
        Assert.Equal("Электронное" & vbCrLf & "табло", Main.btnScoreBoard.Text)
        Assert.Null(Main.btnScoreBoard.BackgroundImage)
    End Sub

    <Fact>
    Public Sub ResizingScalesTheFonts()
        Main.btnScoreBoard.PerformClick()
        Main.Height += 100
        ' The expected size is 0.7 of the label height, the factor frmMain_Resize passes to
        ' NewFontSize for the score labels, compared to two decimal places.
        Assert.Equal(Main.lblScoreL.Height * 0.7F, Main.lblScoreL.Font.Size, 2)
        Board.Height += 100
        Assert.Equal(Board.lblScoreR.Height * 0.7F, Board.lblScoreR.Font.Size, 2)
    End Sub
End Class
