' Keeps the colour scheme and the menu shortcuts of the main form in step with its buttons and
' with frmScore. Six picker buttons hold the chosen colours: back colours in the BackColor of
' btnBackColorT/L/R, and fore colours in the ForeColor of btnForeColorT/L/R. ScoreColor reads
' those six buttons and paints the top (T), left (L) and right (R) areas of both forms. The reset
' handler therefore has to set the buttons first, save them through SetINI, and only then call
' ScoreColor. The menu handlers pass menu clicks on to the existing button handlers, so a menu
' item and its button run the same code.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The picker buttons are the only source of colour here, so anything that changes a picker
    ''' must call this afterwards for the change to show. Each of the T, L and R groups gets its own
    ''' back and fore pair.
    ''' </summary>
    Public Sub ScoreColor()
        Dim BackT As Color = btnBackColorT.BackColor
        Dim BackL As Color = btnBackColorL.BackColor
        Dim BackR As Color = btnBackColorR.BackColor
        Dim ForeT As Color = btnForeColorT.ForeColor
        Dim ForeL As Color = btnForeColorL.ForeColor
        Dim ForeR As Color = btnForeColorR.ForeColor
        ' Each fore-colour picker takes the back colour of its group, so its sample text previews
        ' the final fore-on-back pairing.
        btnForeColorT.BackColor = BackT
        btnForeColorL.BackColor = BackL
        btnForeColorR.BackColor = BackR
        tlpTop.BackColor = BackT
        rbMale.BackColor = BackT
        rbFemale.BackColor = BackT
        pnlOverTo.BackColor = BackT
        tlpWeight.BackColor = BackT
        rbWeightOver.BackColor = BackT
        rbWeightTo.BackColor = BackT
        lblKg.BackColor = BackT
        lblTypeTime.BackColor = BackT
        lblTime.BackColor = BackT
        chkWaitingTimeL.BackColor = BackL
        chkWaitingTimeR.BackColor = BackR
        lblHistoryL.BackColor = BackL
        lblHistoryR.BackColor = BackR
        lblScoreL.BackColor = BackL
        lblScoreR.BackColor = BackR
        tlpPlusMinusR.BackColor = BackR
        tlpPlusMinusL.BackColor = BackL
        btnL1.BackColor = BackL
        btnL2.BackColor = BackL
        btnL3.BackColor = BackL
        btnL4.BackColor = BackL
        btnL5.BackColor = BackL
        btnL6.BackColor = BackL
        btnL7.BackColor = BackL
        btnR1.BackColor = BackR
        btnR2.BackColor = BackR
        btnR3.BackColor = BackR
        btnR4.BackColor = BackR
        btnR5.BackColor = BackR
        btnR6.BackColor = BackR
        btnR7.BackColor = BackR
        tlpTop.ForeColor = ForeT
        rbMale.ForeColor = ForeT
        rbFemale.ForeColor = ForeT
        pnlOverTo.ForeColor = ForeT
        tlpWeight.ForeColor = ForeT
        rbWeightOver.ForeColor = ForeT
        rbWeightTo.ForeColor = ForeT
        lblKg.ForeColor = ForeT
        lblTypeTime.ForeColor = ForeT
        lblTime.ForeColor = ForeT
        chkWaitingTimeL.ForeColor = ForeL
        chkWaitingTimeR.ForeColor = ForeR
        lblHistoryL.ForeColor = ForeL
        lblHistoryR.ForeColor = ForeR
        lblScoreL.ForeColor = ForeL
        lblScoreR.ForeColor = ForeR
        btnL1.ForeColor = ForeL
        btnL2.ForeColor = ForeL
        btnL3.ForeColor = ForeL
        btnL4.ForeColor = ForeL
        btnL5.ForeColor = ForeL
        btnL6.ForeColor = ForeL
        btnL7.ForeColor = ForeL
        btnR1.ForeColor = ForeR
        btnR2.ForeColor = ForeR
        btnR3.ForeColor = ForeR
        btnR4.ForeColor = ForeR
        btnR5.ForeColor = ForeR
        btnR6.ForeColor = ForeR
        btnR7.ForeColor = ForeR

        'frmScore
        With frmScore
            ' On frmScore the eight warning labels per side get only a fore colour. Their back
            ' colour is not set here; only the surrounding tlpWarningsL/R panels are painted.
            .tlpTop.BackColor = BackT
            .tlpTime.BackColor = BackT
            .lblWaitingTimeL.BackColor = BackL
            .lblWaitingTimeR.BackColor = BackR
            .lblNameL.BackColor = BackL
            .lblNameR.BackColor = BackR
            .lblHistoryL.BackColor = BackL
            .lblHistoryR.BackColor = BackR
            .lblScoreL.BackColor = BackL
            .lblScoreR.BackColor = BackR
            .tlpWarningsL.BackColor = BackL
            .tlpWarningsR.BackColor = BackR
            .tlpTop.ForeColor = ForeT
            .tlpTime.ForeColor = ForeT
            .lblWaitingTimeL.ForeColor = ForeL
            .lblWaitingTimeR.ForeColor = ForeR
            .lblNameL.ForeColor = ForeL
            .lblNameR.ForeColor = ForeR
            .lblHistoryL.ForeColor = ForeL
            .lblHistoryR.ForeColor = ForeR
            .lblScoreL.ForeColor = ForeL
            .lblScoreR.ForeColor = ForeR
            .lblWarningL1.ForeColor = ForeL
            .lblWarningL2.ForeColor = ForeL
            .lblWarningL3.ForeColor = ForeL
            .lblWarningL4.ForeColor = ForeL
            .lblWarningL5.ForeColor = ForeL
            .lblWarningL6.ForeColor = ForeL
            .lblWarningL7.ForeColor = ForeL
            .lblWarningL8.ForeColor = ForeL

            .lblWarningR1.ForeColor = ForeR
            .lblWarningR2.ForeColor = ForeR
            .lblWarningR3.ForeColor = ForeR
            .lblWarningR4.ForeColor = ForeR
            .lblWarningR5.ForeColor = ForeR
            .lblWarningR6.ForeColor = ForeR
            .lblWarningR7.ForeColor = ForeR
            .lblWarningR8.ForeColor = ForeR
        End With
    End Sub

    Private Sub btnDefColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefColors.Click
        ' Color.FromName turns each default constant into a colour by its known-colour name. The
        ' pickers must be set before the SetINI calls and ScoreColor, because both read their
        ' colours back from the buttons.
        btnBackColorT.BackColor = System.Drawing.Color.FromName(BACK_COLOR_T_DEF)
        btnBackColorL.BackColor = System.Drawing.Color.FromName(BACK_COLOR_L_DEF)
        btnBackColorR.BackColor = System.Drawing.Color.FromName(BACK_COLOR_R_DEF)
        btnForeColorT.ForeColor = System.Drawing.Color.FromName(FORE_COLOR_T_DEF)
        btnForeColorL.ForeColor = System.Drawing.Color.FromName(FORE_COLOR_L_DEF)
        btnForeColorR.ForeColor = System.Drawing.Color.FromName(FORE_COLOR_R_DEF)
        ' Each picker's Tag is the settings key, and the value is the ARGB packed into an Int32 as
        ' decimal text. Opaque colours therefore come out negative; for example, White gives alpha
        ' 255 in the top byte, so it is stored as "-1".
        SetINI(btnBackColorT.Tag, btnBackColorT.BackColor.ToArgb.ToString)
        SetINI(btnBackColorL.Tag, btnBackColorL.BackColor.ToArgb.ToString)
        SetINI(btnBackColorR.Tag, btnBackColorR.BackColor.ToArgb.ToString)
        SetINI(btnForeColorT.Tag, btnForeColorT.ForeColor.ToArgb.ToString)
        SetINI(btnForeColorL.Tag, btnForeColorL.ForeColor.ToArgb.ToString)
        SetINI(btnForeColorR.Tag, btnForeColorR.ForeColor.ToArgb.ToString)
        ScoreColor()
    End Sub

    ''' <summary>
    ''' One handler serves all fourteen menu items. Select Case True checks the cases in order and
    ''' runs the first branch whose reference test holds, so mnuR3 calls btnPlusMinus_Click with
    ''' btnR3 as sender. A sender that matches none of the fourteen items does nothing.
    ''' </summary>
    Private Sub MenuPlusMinus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuR1.Click, mnuR2.Click, mnuR3.Click, mnuR4.Click, mnuR5.Click, mnuR6.Click, mnuL1.Click, mnuL2.Click, mnuL3.Click, mnuL4.Click, mnuL5.Click, mnuL6.Click, mnuL7.Click, mnuR7.Click

        Dim oMenu As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Select Case True
            Case oMenu Is mnuL1
                ' Nothing is passed as the event args, so the plus/minus handler is driven only by
                ' which button is passed as the sender.
                btnPlusMinus_Click(btnL1, Nothing)
            Case oMenu Is mnuL2
                btnPlusMinus_Click(btnL2, Nothing)
            Case oMenu Is mnuL3
                btnPlusMinus_Click(btnL3, Nothing)
            Case oMenu Is mnuL4
                btnPlusMinus_Click(btnL4, Nothing)
            Case oMenu Is mnuL5
                btnPlusMinus_Click(btnL5, Nothing)
            Case oMenu Is mnuL6
                btnPlusMinus_Click(btnL6, Nothing)
            Case oMenu Is mnuL7
                btnPlusMinus_Click(btnL7, Nothing)
            Case oMenu Is mnuR1
                btnPlusMinus_Click(btnR1, Nothing)
            Case oMenu Is mnuR2
                btnPlusMinus_Click(btnR2, Nothing)
            Case oMenu Is mnuR3
                btnPlusMinus_Click(btnR3, Nothing)
            Case oMenu Is mnuR4
                btnPlusMinus_Click(btnR4, Nothing)
            Case oMenu Is mnuR5
                btnPlusMinus_Click(btnR5, Nothing)
            Case oMenu Is mnuR6
                btnPlusMinus_Click(btnR6, Nothing)
            Case oMenu Is mnuR7
                btnPlusMinus_Click(btnR7, Nothing)
        End Select
    End Sub

    Private Sub MenuStartPause_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuStartStop.Click
        ' The menu item reuses the Start/Stop button's handler, passing the button as sender and
        ' Nothing as the event args, so both routes take the same path.
        btnStartStop_Click(btnStartStop, Nothing)
    End Sub

    Private Sub mnuEnd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEnd.Click
        ' Ending from the menu goes through btnEnd_Click in the same way, with btnEnd as sender
        ' and no event args.
        btnEnd_Click(btnEnd, Nothing)
    End Sub

    Private Sub lblScoreR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScoreR.Click
    End Sub

    ''' <summary>
    ''' Picks how btnScoreBoard draws its background image from the window state it is given.
    ''' Maximized uses Zoom, which scales the image to fit the button. Minimized and Normal use
    ''' Center, which shows the image at its own size. No other value is handled, so the layout is
    ''' left unchanged for those.
    ''' </summary>
    Public Sub ScoreBoardResize(ByVal oScoreBoardState As FormWindowState)
        With btnScoreBoard
            Select Case oScoreBoardState
                Case FormWindowState.Maximized
                    .BackgroundImageLayout = ImageLayout.Zoom
                Case FormWindowState.Minimized, FormWindowState.Normal
                    .BackgroundImageLayout = ImageLayout.Center
            End Select
        End With
    End Sub
End Class
