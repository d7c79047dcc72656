' Handles the main form's timers, its startup and resizing, and the controls that describe the
' tatami and the competition category, copying their state onto frmScore. Load resets the clock,
' sets the title and the INI path, and colours the buttons from INI settings with fallback
' defaults. The left and right tatami controls are kept equal because each handler copies its
' value to its twin. That re-fires the twin's handler, which stops because the value it copies
' back is unchanged. Tatami handlers end in TopText and category handlers end in CategoryText.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Const MIN_TO_SEC As Decimal = 60D
    ''' <summary>
    ''' The reciprocal of MIN_TO_SEC, which is 1/60 to Decimal precision.
    ''' </summary>
    Private Const SEC_TO_MIN As Decimal = 0.0166666666666666666666666667D

    Private Sub tmrMain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrMain.Tick
        ' Each tick redraws the clock from miSeconds, passing True where Load passes False.
        ShowTime(miSeconds, True)
    End Sub

    Private Sub tmrWaitingL_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrWaitingL.Tick
        ' The left and right waiting timers share WaitingTick, and each passes its own counter,
        ' checkbox and frmScore label.
        WaitingTick(miWaitingSecondsL, chkWaitingTimeL, frmScore.lblWaitingTimeL)
    End Sub
    Private Sub tmrWaitingR_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrWaitingR.Tick
        WaitingTick(miWaitingSecondsR, chkWaitingTimeR, frmScore.lblWaitingTimeR)
    End Sub

    Private Sub tmrBlink_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrBlink.Tick
        ' Clears the time once and then disables its own timer, so each start gives a single
        ' blank.
        lblTime.Text = ""
        tmrBlink.Enabled = False
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        miSeconds = 0
        ShowTime(miSeconds, False)

        oMain = Me
        msText = Application.ProductName & " " & AppVersion()
        Me.Text = msText
        lblStatus.Text = FileVersion()

        ' The INI path is set before any of the GetINI calls below.
        gffnINI = Application.StartupPath & B_S & IXVOVO_INI

        ButtonBackColor(btnBackColorT, BACK_COLOR_T_DEF)
        ButtonBackColor(btnBackColorL, BACK_COLOR_L_DEF)
        ButtonBackColor(btnBackColorR, BACK_COLOR_R_DEF)

        ButtonForeColor(btnForeColorT, FORE_COLOR_T_DEF)
        ButtonForeColor(btnForeColorL, FORE_COLOR_L_DEF)
        ButtonForeColor(btnForeColorR, FORE_COLOR_R_DEF)

        ScoreColor()
        ' The last startup step calls the End button handler directly, passing Nothing as its
        ' event args.
        btnEnd_Click(btnEnd, Nothing)
    End Sub

    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The time labels scale by 0.5 and the score labels by 0.7.
        NewFontSize(lblTypeTime, 0.5)
        NewFontSize(lblTime, 0.5)
        NewFontSize(lblScoreL, 0.7)
        NewFontSize(lblScoreR, 0.7)
    End Sub

    Private Sub frmMain_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        ' The score form's caption follows the main title, including the one set during Load.
        frmScore.Text = Me.Text
    End Sub

    Private Sub ButtonBackColor(ByVal oButton As Button, ByVal sBackColorDef As String)
        Try
            ' The button's Tag is the INI key. If the stored or default value can't be converted
            ' to an ARGB integer, the exception sends control to the Catch, which reads the
            ' default as a colour name.
            oButton.BackColor = System.Drawing.Color.FromArgb(GetINI(oButton.Tag, sBackColorDef))
        Catch ex As Exception
            oButton.BackColor = System.Drawing.Color.FromName(sBackColorDef)
        End Try
    End Sub

    Private Sub ButtonForeColor(ByVal oButton As Button, ByVal sForeColorDef As String)
        Try
            oButton.ForeColor = System.Drawing.Color.FromArgb(GetINI(oButton.Tag, sForeColorDef))
        Catch ex As Exception
            oButton.ForeColor = System.Drawing.Color.FromName(sForeColorDef)
        End Try
    End Sub

    Private Sub txtCompletitionName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompletitionName.TextChanged
        TopText()
    End Sub

    Private Sub nudNumberTatami_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudNumberTatamiL.ValueChanged, nudNumberTatamiR.ValueChanged
        Dim oNud As NumericUpDown = DirectCast(sender, NumericUpDown)
        Select Case True
            Case oNud Is nudNumberTatamiL
                ' Setting the twin to the same value doesn't raise ValueChanged again, so the
                ' mirroring ends after one round.
                nudNumberTatamiR.Value = oNud.Value
            Case oNud Is nudNumberTatamiR
                nudNumberTatamiL.Value = oNud.Value
        End Select
        TopText()
    End Sub

    Private Sub chkTatami_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTatamiR.CheckedChanged, chkTatamiL.CheckedChanged
        Dim oChk As CheckBox = DirectCast(sender, CheckBox)
        Select Case True
            Case oChk Is chkTatamiL
                chkTatamiR.Checked = chkTatamiL.Checked
            Case oChk Is chkTatamiR
                chkTatamiL.Checked = chkTatamiR.Checked
        End Select
        With chkTatamiR
            ' Both boxes are restyled whatever the sender, bold when checked.
            .Font = New System.Drawing.Font(.Font, IIf(.Checked, FontStyle.Bold, FontStyle.Regular))
        End With
        With chkTatamiL
            .Font = New System.Drawing.Font(.Font, IIf(.Checked, FontStyle.Bold, FontStyle.Regular))
        End With
        ' A hidden spinner makes TopText blank that tatami number on frmScore.
        nudNumberTatamiL.Visible = chkTatamiL.Checked
        nudNumberTatamiR.Visible = chkTatamiR.Checked
        TopText()
    End Sub

    Private Sub rbSex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMale.CheckedChanged, rbFemale.CheckedChanged
        With DirectCast(sender, RadioButton)
            .Font = New System.Drawing.Font(.Font, IIf(.Checked, FontStyle.Bold, FontStyle.Regular))
        End With
        CategoryText()
    End Sub

    Private Sub chkVeterans_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVeterans.CheckedChanged
        chkVeterans.Font = New System.Drawing.Font(chkVeterans.Font, IIf(chkVeterans.Checked, FontStyle.Bold, FontStyle.Regular))
        ' Veterans disables the age range, although its values are kept.
        nudYearsFrom.Enabled = Not chkVeterans.Checked
        nudYearsTo.Enabled = Not chkVeterans.Checked
        lblYears.Enabled = Not chkVeterans.Checked
        CategoryText()
    End Sub

    Private Sub rbWeight_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbWeightTo.CheckedChanged, rbWeightOver.CheckedChanged
        With DirectCast(sender, RadioButton)
            .Font = New System.Drawing.Font(.Font, IIf(.Checked, FontStyle.Bold, FontStyle.Regular))
        End With
        CategoryText()
    End Sub

    Public Sub TopText()
        ' Pushes the competition name and tatami labels to frmScore. An unchecked tatami or hidden
        ' number shows as an empty string.
        With frmScore
            .lblCompletitionName.Text = txtCompletitionName.Text
            .lblNumberTatamiL.Text = IIf(nudNumberTatamiL.Visible, nudNumberTatamiL.Value.ToString, "")
            .lblNumberTatamiR.Text = IIf(nudNumberTatamiR.Visible, nudNumberTatamiR.Value.ToString, "")
            .lblTatamiL.Text = IIf(chkTatamiL.Checked, chkTatamiL.Text, "")
            .lblTatamiR.Text = IIf(chkTatamiR.Checked, chkTatamiR.Text, "")
        End With
    End Sub

    Private Sub nudCategory_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudYearsFrom.ValueChanged, nudYearsTo.ValueChanged, nudWeight.ValueChanged
        ' Keeps From no greater than To, and the spinner the user moved wins. For example, setting
        ' To to 15 while From is 16 pulls From down to 15. A change to nudWeight only adjusts ages
        ' that are already inconsistent.
        If nudYearsFrom.Value > nudYearsTo.Value Then
            If sender Is nudYearsTo Then
                nudYearsFrom.Value = nudYearsTo.Value
            ElseIf sender Is nudYearsFrom Then
                nudYearsTo.Value = nudYearsFrom.Value
            End If
        ElseIf nudYearsFrom.Value < nudYearsTo.Value And nudYearsTo.Value = 18 Then
            nudYearsTo.Value = 17
        End If
        CategoryText()
    End Sub

End Class
