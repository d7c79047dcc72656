''' <summary>
''' Checks that colours written to IxvoVo.ini come back at a new start of frmMain, that the
''' default-colours button restores all six defaults, and how GetINI reads a missing key and a value
''' with a line break. Dispose deletes the file, so no test sees another test's settings.
''' </summary>
Public Class ColourTests
    Inherits FormTest

    ''' <summary>
    ''' A new start of the program: a new default frmMain, whose Load reads IxvoVo.ini again.
    ''' </summary>
    Private Function Restart() As IxvoVo.frmMain
        ' Dropping the default instances first makes the next My.Forms access build a new frmMain,
        ' so Load runs ButtonBackColor and ButtonForeColor against the file again.
        MyBase.Dispose()
        Dim frm As IxvoVo.frmMain = Global.IxvoVo.My.MyProject.Forms.frmMain
        frm.Show()
        Return frm
    End Function

    Public Overrides Sub Dispose()
        ' The settings file is deleted before the base Dispose drops the forms, using gffnINI with
        ' its backslashes turned into forward slashes.
        IO.File.Delete(IxvoVo.gffnINI.Replace("\", "/"))
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub SavedColourComesBackAtTheNextStart()
        ' Colours are stored as ARGB integers in text, the form that ButtonBackColor reads back
        ' with FromArgb.
        IxvoVo.SetINI("BackColorL", Color.Green.ToArgb.ToString)
        IxvoVo.SetINI("ForeColorT", Color.Blue.ToArgb.ToString)
        Dim frm As IxvoVo.frmMain = Restart()
        Assert.Equal(Color.Green.ToArgb, frm.btnBackColorL.BackColor.ToArgb)
        Assert.Equal(Color.Green.ToArgb, frm.lblScoreL.BackColor.ToArgb)
        Assert.Equal(Color.Green.ToArgb, Board.lblNameL.BackColor.ToArgb)
        Assert.Equal(Color.Blue.ToArgb, Board.tlpTop.ForeColor.ToArgb)
        ' Nothing was saved for the right side, so its button keeps the default.
        Assert.Equal(Color.Gray.ToArgb, frm.btnBackColorR.BackColor.ToArgb)
    End Sub

    <Fact>
    Public Sub DefaultColoursSurviveARestartForAllSix()
        For Each sKey As String In New String() {"BackColorT", "BackColorL", "BackColorR", "ForeColorT", "ForeColorL", "ForeColorR"}
            IxvoVo.SetINI(sKey, Color.Green.ToArgb.ToString)
        Next
        ' The defaults button is pressed after one restart, and the next restart must then load
        ' the defaults instead of the saved green.
        Restart().btnDefColors.PerformClick()
        Dim frm As IxvoVo.frmMain = Restart()
        Assert.Equal(Color.Yellow.ToArgb, frm.btnBackColorT.BackColor.ToArgb)
        Assert.Equal(Color.Silver.ToArgb, frm.btnBackColorL.BackColor.ToArgb)
        Assert.Equal(Color.Gray.ToArgb, frm.btnBackColorR.BackColor.ToArgb)
        Assert.Equal(SystemColors.ControlText.ToArgb, frm.btnForeColorT.ForeColor.ToArgb)
        Assert.Equal(Color.Red.ToArgb, frm.btnForeColorL.ForeColor.ToArgb)
        Assert.Equal(Color.White.ToArgb, frm.btnForeColorR.ForeColor.ToArgb)
    End Sub

    <Fact>
    Public Sub IniReadsTheDefaultForAnAbsentKeyAndStopsAValueAtALineBreak()
        Assert.Equal("Silver", IxvoVo.GetINI("NoSuchKey", "Silver"))
        IxvoVo.SetINI("Name", "first" & vbCrLf & "second")
        ' Only the text before the line break is read back.
        Assert.Equal("first", IxvoVo.GetINI("Name", ""))
    End Sub
End Class
