' Shows a scoreboard whose content is driven by frmMain. On load it blanks both waiting-time
' labels and has frmMain fill in the top text, category, score colors and warnings. On resize it
' rescales each label's font by a per-label factor, then passes the window state to frmMain. On
' close it resets frmMain's scoreboard button.
Option Explicit On

Public Class frmScore

    Private Sub frmScore_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing resets the main form's scoreboard button to no background image and the
        ' SCORE_BOARD caption.
        frmMain.btnScoreBoard.BackgroundImage = Nothing
        frmMain.btnScoreBoard.Text = SCORE_BOARD
    End Sub

    Private Sub frmScore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Waiting times start empty; frmMain refills the remaining text after this.
        lblWaitingTimeL.Text = ""
        lblWaitingTimeR.Text = ""
        With frmMain
            .TopText()
            .CategoryText()
            .ScoreColor()
            .WarningCheckedChanged()
        End With
    End Sub

    Private Sub frmScore_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        ' NewFontSize takes a per-label factor, so tatami numbers (0.75) end up larger than the
        ' history lines (0.5).
        Call NewFontSize(lblCompletitionName, 0.6)
        Call NewFontSize(lblCategory, 0.6)
        Call NewFontSize(lblTypeTime, 0.6)
        Call NewFontSize(lblTime, 0.6)
        Call NewFontSize(lblNumberTatamiL, 0.75)
        Call NewFontSize(lblNumberTatamiR, 0.75)
        Call NewFontSize(lblTatamiL, 0.55)
        Call NewFontSize(lblTatamiR, 0.55)
        Call NewFontSize(lblWaitingTimeL, 0.65)
        Call NewFontSize(lblWaitingTimeR, 0.65)
        Call NewFontSize(lblNameL, 0.6)
        Call NewFontSize(lblNameR, 0.6)
        Call NewFontSize(lblHistoryR, 0.5)
        Call NewFontSize(lblHistoryL, 0.5)
        Call NewFontSize(lblScoreL, 0.7)
        Call NewFontSize(lblScoreR, 0.7)
        ' Замечания
        Call NewFontSize(lblWarningL1, 0.2) : Call NewFontSize(lblWarningL2, 0.2) : Call NewFontSize(lblWarningL3, 0.2) : Call NewFontSize(lblWarningL4, 0.2)
        ' With the line above, the eight left and eight right warning labels all share factor 0.2.
        Call NewFontSize(lblWarningL5, 0.2) : Call NewFontSize(lblWarningL6, 0.2) : Call NewFontSize(lblWarningL7, 0.2) : Call NewFontSize(lblWarningL8, 0.2)
        Call NewFontSize(lblWarningR1, 0.2) : Call NewFontSize(lblWarningR2, 0.2) : Call NewFontSize(lblWarningR3, 0.2) : Call NewFontSize(lblWarningR4, 0.2)
        Call NewFontSize(lblWarningR5, 0.2) : Call NewFontSize(lblWarningR6, 0.2) : Call NewFontSize(lblWarningR7, 0.2) : Call NewFontSize(lblWarningR8, 0.2)

        ' An exception from ScoreBoardResize is caught and ignored, so the font changes above
        ' still stand.
        Try
            frmMain.ScoreBoardResize(Me.WindowState)
        Catch ex As Exception

        End Try
    End Sub

End Class
