''' <summary>
''' Checks the category line that the board gets from the sex, age range, veterans box and weight,
''' and the From &lt;= To rule kept by nudCategory_ValueChanged.
''' </summary>
Public Class CategoryTests
    Inherits FormTest

    <Fact>
    Public Sub BoysAgeRangeAndWeightMakeTheBoardCategory()
        ' With no changes, the category comes from the initial settings left by Load.
        Assert.Equal("Мальчики 10—11 лет весом до 42 кг", Board.lblCategory.Text)
    End Sub

    <Fact>
    Public Sub CategoryFollowsSexAgeVeteransAndWeight()
        Main.rbFemale.Checked = True
        ' Lowering To to 10 while From is 10 leaves a single age, so the text shows one age
        ' instead of a range.
        Main.nudYearsTo.Value = 10
        Assert.Equal("Девочки 10 лет весом до 42 кг", Board.lblCategory.Text)
        ' The veterans box disables the age boxes, and the age drops out of the text.
        Main.chkVeterans.Checked = True
        Assert.False(Main.nudYearsFrom.Enabled)
        Assert.Equal("Женщины ветераны весом до 42 кг", Board.lblCategory.Text)
        Main.chkVeterans.Checked = False
        Main.rbMale.Checked = True
        Main.nudYearsFrom.Value = 18
        Main.rbWeightOver.Checked = True
        Main.nudWeight.Value = 62.5D
        Assert.Equal("Мужчины весом св. " & 62.5D.ToString & " кг", Board.lblCategory.Text)
        ' A weight of zero removes the weight part completely.
        Main.nudWeight.Value = 0
        Assert.Equal("Мужчины", Board.lblCategory.Text)
    End Sub

    <Fact>
    Public Sub AgeFromNeverExceedsTo()
        Main.nudYearsFrom.Value = 15
        Assert.Equal(15D, Main.nudYearsTo.Value)
        ' Lowering To below From pulls From down with it, because the control just changed keeps
        ' its value.
        Main.nudYearsTo.Value = 12
        Assert.Equal(12D, Main.nudYearsFrom.Value)
        ' With From at 12, a To of 18 is turned into 17 by nudCategory_ValueChanged, and that is
        ' what the category shows.
        Main.nudYearsTo.Value = 18
        Assert.Equal(17D, Main.nudYearsTo.Value)
        Assert.Equal("Мальчики 12—17 лет весом до 42 кг", Board.lblCategory.Text)
    End Sub
End Class
