' Runs the bout console: it keeps the clock, scores, histories, warnings and category on frmMain,
' and mirrors them onto the frmScore display form. Text-changed handlers copy each main-form label
' to its twin on frmScore whenever it changes. The plus/minus buttons add their signed text to one
' side's score and history. ShowTime moves the shared counter miSeconds by one per call according
' to the checked time mode, and reloads it from the settings when it is zero. The per-side
' counters miWaitingSecondsL/R are passed ByRef through WaitingTimeCheckedChanged, WaitingTick and
' WaitingTime. Start locks the time settings, and only btnEnd_Click unlocks them again.
#Region " Imports "

Imports System.Text

#End Region

Partial Public Class frmMain
    Inherits Form

#Region " Form control "

    ''' <summary>
    ''' Builds the category caption for frmScore. The gender word, age range, veteran tag and weight
    ''' clause are appended in that order. Example: male, ages 12 to 13, rbWeightTo checked, weight
    ''' 55 gives BOYS S1 "12" EM_DASH "13" S1 YEARS S1 WEIGHT S_DO_S "55" S_KG. If neither gender
    ''' radio is checked, the text has no leading word.
    ''' </summary>
    Public Sub CategoryText()
        Dim sbText As New StringBuilder

        Select Case True
            Case rbMale.Checked
                ' The junior word is chosen only when both ages are under 18 and veterans is
                ' unchecked. A checked veterans box forces MANS/WOMENS even for young ages.
                sbText.Append(IIf(nudYearsFrom.Value < 18 And nudYearsTo.Value < 18 And chkVeterans.Checked = False, BOYS, MANS))
            Case rbFemale.Checked
                sbText.Append(IIf(nudYearsFrom.Value < 18 And nudYearsTo.Value < 18 And chkVeterans.Checked = False, GIRLS, WOMENS))
        End Select

        If chkVeterans.Checked Then
            sbText.Append(S1).Append(VETERANS)
        ElseIf nudYearsFrom.Value < 18 And nudYearsTo.Value < 18 Then
            sbText.Append(S1)
            sbText.Append(nudYearsFrom.Value.ToString)
            ' When From is not below To, only the From age is printed. For example, 14 to 12
            ' prints just "14".
            If nudYearsFrom.Value < nudYearsTo.Value Then
                sbText.Append(EM_DASH)
                sbText.Append(nudYearsTo.Value.ToString)
            End If
            sbText.Append(S1).Append(YEARS)
        End If

        ' A weight of zero leaves out the whole weight clause. If neither weight radio is checked,
        ' the number follows WEIGHT with no connector.
        If nudWeight.Value > 0 Then
            sbText.Append(S1).Append(WEIGHT)
            Select Case True
                Case rbWeightTo.Checked : sbText.Append(S_DO_S)
                Case rbWeightOver.Checked : sbText.Append(S_SV_S)
            End Select
            ' Convert.ToInt32 rounds, so the values compare equal only for whole weights. 60
            ' prints as "60", while 60.5 falls back to the decimal's own ToString.
            If nudWeight.Value = Convert.ToInt32(nudWeight.Value) Then
                sbText.Append(Format(nudWeight.Value, "0"))
            Else
                sbText.Append(nudWeight.Value.ToString)
            End If
            sbText.Append(S_KG)
        End If

        frmScore.lblCategory.Text = sbText.ToString
    End Sub 'CategoryText

    Private Sub lblTypeTime_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTypeTime.TextChanged
        frmScore.lblTypeTime.Text = lblTypeTime.Text
    End Sub
    Private Sub lblTime_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTime.TextChanged
        frmScore.lblTime.Text = lblTime.Text

        ' The title bar shows the clock only while tmrMain runs. An empty time label is replaced
        ' by a run of spaces; when stopped, the title is just msText.
        If tmrMain.Enabled Then
            If lblTime.Text.Length = 0 Then
                Me.Text = "              " & msText
            Else
                Me.Text = lblTime.Text & S2 & msText
            End If
        Else
            Me.Text = msText
        End If
    End Sub
    Private Sub chkWaitingTimeL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkWaitingTimeL.CheckedChanged
        ' The left counter is passed ByRef so the shared routine can load it or zero it in place.
        WaitingTimeCheckedChanged(miWaitingSecondsL, chkWaitingTimeL, frmScore.lblWaitingTimeL, tmrWaitingL)
    End Sub
    Private Sub chkWaitingTimeR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkWaitingTimeR.CheckedChanged
        WaitingTimeCheckedChanged(miWaitingSecondsR, chkWaitingTimeR, frmScore.lblWaitingTimeR, tmrWaitingR)
    End Sub
    Private Sub txtName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameL.TextChanged, txtNameR.TextChanged
        ' Both sides are copied on every change, so one handler serves both text boxes.
        frmScore.lblNameL.Text = txtNameL.Text : frmScore.lblNameR.Text = txtNameR.Text
    End Sub 'txtName_TextChanged
    Private Sub lblHistory_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHistoryL.TextChanged, lblHistoryR.TextChanged
        frmScore.lblHistoryL.Text = lblHistoryL.Text : frmScore.lblHistoryR.Text = lblHistoryR.Text
    End Sub
    Private Sub lblScore_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblScoreL.TextChanged, lblScoreR.TextChanged
        frmScore.lblScoreL.Text = lblScoreL.Text : frmScore.lblScoreR.Text = lblScoreR.Text
    End Sub
    Private Sub btnPlusMinus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        btnR7.Click, btnR6.Click, btnR5.Click, btnR4.Click, btnR3.Click, btnR2.Click, btnR1.Click, _
        btnL7.Click, btnL6.Click, btnL5.Click, btnL4.Click, btnL3.Click, btnL2.Click, btnL1.Click
        ' The side is chosen by matching the button's name against the MASK_L / MASK_R Like
        ' patterns. The button text is a signed integer built by ButtonTextPlusMinus.
        Dim btnMask As Button = CType(sender, Button)
        Dim iResult As Integer

        Select Case True
            Case btnMask.Name Like MASK_L
                ' The first entry of an empty history is parsed and reprinted, so "+2" is stored
                ' as "2". Later entries keep their sign, giving for example "2-3+1".
                If lblHistoryL.Text.Length = 0 Then
                    lblHistoryL.Text = CType(btnMask.Text, Integer).ToString
                Else
                    lblHistoryL.Text &= btnMask.Text
                End If
                ' The score label must hold integer text, or CType throws. Example: score 1 with
                ' button "-3" gives -2, which is clamped to 0; 98 with "+5" is clamped to 99.
                iResult = CType(lblScoreL.Text, Integer) + CType(btnMask.Text, Integer)
                If iResult < 0 Then iResult = 0
                If iResult > 99 Then iResult = 99
                lblScoreL.Text = iResult.ToString
            Case btnMask.Name Like MASK_R
                If lblHistoryR.Text.Length = 0 Then
                    lblHistoryR.Text = CType(btnMask.Text, Integer).ToString
                Else
                    lblHistoryR.Text &= btnMask.Text
                End If
                iResult = CType(lblScoreR.Text, Integer) + CType(btnMask.Text, Integer)
                If iResult < 0 Then iResult = 0
                If iResult > 99 Then iResult = 99
                lblScoreR.Text = iResult.ToString
        End Select

        ' Focus returns to the pressed button; any exception raised by Select is ignored.
        Try
            btnMask.Select()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub chkWarning_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        chkWarningL1.CheckedChanged, chkWarningL2.CheckedChanged, chkWarningL3.CheckedChanged, chkWarningL4.CheckedChanged, _
        chkWarningL5.CheckedChanged, chkWarningL6.CheckedChanged, chkWarningL7.CheckedChanged, chkWarningL8.CheckedChanged, _
        chkWarningR1.CheckedChanged, chkWarningR2.CheckedChanged, chkWarningR3.CheckedChanged, chkWarningR4.CheckedChanged, _
        chkWarningR5.CheckedChanged, chkWarningR6.CheckedChanged, chkWarningR7.CheckedChanged, chkWarningR8.CheckedChanged
        ' Warnings
        Dim chkWarning As CheckBox = CType(sender, CheckBox)
        ' A checked warning is drawn bold and an unchecked one regular.
        With chkWarning
            .Font = New Font(.Font, IIf(.Checked, FontStyle.Bold, FontStyle.Regular))
        End With
        ' All sixteen board labels are rewritten, not just the one matching the sender.
        WarningCheckedChanged()
    End Sub 'chkWarning_CheckedChanged

    ''' <summary>
    ''' Each checked box shows a multi-line text on its frmScore label, and an unchecked box clears
    ''' it. Boxes 1–4 on each side are prefixed "1" and boxes 5–8 are prefixed "2". The same term
    ''' order repeats in both groups.
    ''' </summary>
    Public Sub WarningCheckedChanged()
        With frmScore
            .lblWarningL1.Text = IIf(chkWarningL1.Checked, "1" & vbNewLine & "Чукоку", "")
            .lblWarningL2.Text = IIf(chkWarningL2.Checked, "1" & vbNewLine & "Кейкоку", "")
            .lblWarningL3.Text = IIf(chkWarningL3.Checked, "1" & vbNewLine & "Хансоку" & vbNewLine & "Чуй", "")
            .lblWarningL4.Text = IIf(chkWarningL4.Checked, "1" & vbNewLine & "Хансоку", "")
            .lblWarningL5.Text = IIf(chkWarningL5.Checked, "2" & vbNewLine & "Чукоку", "")
            .lblWarningL6.Text = IIf(chkWarningL6.Checked, "2" & vbNewLine & "Кейкоку", "")
            .lblWarningL7.Text = IIf(chkWarningL7.Checked, "2" & vbNewLine & "Хансоку" & vbNewLine & "Чуй", "")
            .lblWarningL8.Text = IIf(chkWarningL8.Checked, "2" & vbNewLine & "Хансоку", "")
            .lblWarningR1.Text = IIf(chkWarningR1.Checked, "1" & vbNewLine & "Чукоку", "")
            .lblWarningR2.Text = IIf(chkWarningR2.Checked, "1" & vbNewLine & "Кейкоку", "")
            .lblWarningR3.Text = IIf(chkWarningR3.Checked, "1" & vbNewLine & "Хансоку" & vbNewLine & "Чуй", "")
            .lblWarningR4.Text = IIf(chkWarningR4.Checked, "1" & vbNewLine & "Хансоку", "")
            .lblWarningR5.Text = IIf(chkWarningR5.Checked, "2" & vbNewLine & "Чукоку", "")
            .lblWarningR6.Text = IIf(chkWarningR6.Checked, "2" & vbNewLine & "Кейкоку", "")
            .lblWarningR7.Text = IIf(chkWarningR7.Checked, "2" & vbNewLine & "Хансоку" & vbNewLine & "Чуй", "")
            .lblWarningR8.Text = IIf(chkWarningR8.Checked, "2" & vbNewLine & "Хансоку", "")
        End With
    End Sub 'WarningCheckedChanged

    Private Sub rbTime_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        rbBasicTime.CheckedChanged, rbOverTime.CheckedChanged, rbWaitingTime.CheckedChanged, rbToActionTime.CheckedChanged
        ' Time
        Dim bEnabling As Boolean
        ' The handler fires for both the radio being unchecked and the one being checked, so it
        ' runs twice per mode switch. Each run restyles the sender.
        Dim rbTime As RadioButton = CType(sender, RadioButton)

        'Change font
        With rbTime
            .Font = New Font(.Font, IIf(.Checked, FontStyle.Bold, FontStyle.Regular))
        End With

        'Change font
        bEnabling = rbBasicTime.Checked
        With nudBasicTimeMin
            .Font = New Font(.Font, IIf(bEnabling, FontStyle.Bold, FontStyle.Regular))
        End With
        With lblBasicTimeMin
            .Font = New Font(.Font, IIf(bEnabling, FontStyle.Bold, FontStyle.Regular))
        End With
        With nudBasicTimeSec
            .Font = New Font(.Font, IIf(bEnabling, FontStyle.Bold, FontStyle.Regular))
        End With
        With lblBasicTimeSec
            .Font = New Font(.Font, IIf(bEnabling, FontStyle.Bold, FontStyle.Regular))
        End With

        bEnabling = rbOverTime.Checked
        With nudOverTimeMin
            .Font = New Font(.Font, IIf(bEnabling, FontStyle.Bold, FontStyle.Regular))
        End With
        With lblOverTimeMin
            .Font = New Font(.Font, IIf(bEnabling, FontStyle.Bold, FontStyle.Regular))
        End With
        With nudOverTimeSec
            .Font = New Font(.Font, IIf(bEnabling, FontStyle.Bold, FontStyle.Regular))
        End With
        With lblOverTimeSec
            .Font = New Font(.Font, IIf(bEnabling, FontStyle.Bold, FontStyle.Regular))
        End With

        bEnabling = rbWaitingTime.Checked
        With nudWaitingTimeMin
            .Font = New Font(.Font, IIf(bEnabling, FontStyle.Bold, FontStyle.Regular))
        End With
        With lblWaitingTimeMin
            .Font = New Font(.Font, IIf(bEnabling, FontStyle.Bold, FontStyle.Regular))
        End With
        With nudWaitingTimeSec
            .Font = New Font(.Font, IIf(bEnabling, FontStyle.Bold, FontStyle.Regular))
        End With
        With lblWaitingTimeSec
            .Font = New Font(.Font, IIf(bEnabling, FontStyle.Bold, FontStyle.Regular))
        End With

        ' Zeroing miSeconds makes ShowTime, called without bTick, reload the count from the newly
        ' checked mode's inputs.
        miSeconds = 0 : ShowTime(miSeconds)
    End Sub
    Private Sub nudTime_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        nudBasicTimeMin.ValueChanged, nudBasicTimeSec.ValueChanged, _
        nudOverTimeMin.ValueChanged, nudOverTimeSec.ValueChanged, _
        nudWaitingTimeMin.ValueChanged, nudWaitingTimeSec.ValueChanged
        ' Any change to a time input discards the current count and reloads it from the inputs via
        ' the zero branch of ShowTime.
        miSeconds = 0 : ShowTime(miSeconds)
    End Sub
    Private Sub btnStartStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStartStop.Click
        ' The button text serves as the clock state. START goes to STOP and locks the settings;
        ' CONTINUE goes to STOP and only resumes; STOP goes to CONTINUE and pauses.
        Select Case btnStartStop.Text
            Case CMD_START
                btnStartStop.Text = CMD_STOP
                btnStartStop.BackColor = Color.FromName("PaleGreen")
                ToolTip1.SetToolTip(btnStartStop, STOP_TIME_RECKONING)
                ' Starting unchecks and disables both waiting boxes and disables gbTime and the
                ' time reset. Only btnEnd_Click re-enables them.
                chkWaitingTimeL.Checked = False : chkWaitingTimeR.Checked = False
                chkWaitingTimeL.Enabled = False : chkWaitingTimeR.Enabled = False
                gbTime.Enabled = False
                btnResetTime.Enabled = False
                tmrMain.Enabled = True

            Case CMD_CONTINUE
                btnStartStop.Text = CMD_STOP
                btnStartStop.BackColor = Color.FromName("PaleGreen")
                ToolTip1.SetToolTip(btnStartStop, STOP_TIME_RECKONING)
                tmrMain.Enabled = True

            Case CMD_STOP
                btnStartStop.Text = CMD_CONTINUE
                btnStartStop.BackColor = Color.FromName("Tomato")
                ToolTip1.SetToolTip(btnStartStop, CONTINUE_TIME_RECKONING)
                tmrMain.Enabled = False

            ' Any other button text is ignored.
            Case Else
        End Select
    End Sub
    Private Sub btnEnd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnd.Click
        ' The reset handlers are called directly with their own buttons as sender. Time goes
        ' first, so all timers are stopped before scores, history and warnings are cleared.
        btnResetTime_Click(btnResetTime, Nothing)
        btnResetScore_Click(btnResetScore, Nothing)
        btnResetHistory_Click(btnResetHistory, Nothing)
        btnResetWarnings_Click(btnResetWarnings, Nothing)
        chkWaitingTimeL.Checked = False : chkWaitingTimeR.Checked = False
        btnStartStop.Text = CMD_START
        btnStartStop.BackColor = Color.FromName("Control")
        ToolTip1.SetToolTip(btnStartStop, START_TIME_RECKONING)
        chkWaitingTimeL.Enabled = True : chkWaitingTimeR.Enabled = True
        gbTime.Enabled = True
        btnResetTime.Enabled = True
    End Sub 'btnEnd_Click

    ''' <summary>
    ''' Toggles the scoreboard form. Before showing it, the current texts are copied across so the
    ''' board starts in sync. Warning and category labels are not copied here.
    ''' </summary>
    Private Sub btnScoreBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScoreBoard.Click
        With frmScore
            If .Visible Then
                .Hide() : btnScoreBoard.Text = SCORE_BOARD
                btnScoreBoard.BackgroundImage = Nothing
            Else
                .lblTypeTime.Text = lblTypeTime.Text
                .lblTime.Text = lblTime.Text
                .lblNameL.Text = txtNameL.Text
                .lblNameR.Text = txtNameR.Text
                .lblHistoryL.Text = lblHistoryL.Text
                .lblHistoryR.Text = lblHistoryR.Text
                .lblScoreL.Text = lblScoreL.Text
                .lblScoreR.Text = lblScoreR.Text
                ' Show(Me) makes frmMain the owner of the board. The button then shows the icon
                ' from ilIcon48 in place of text.
                .Show(Me) : btnScoreBoard.Text = ""
                btnScoreBoard.BackgroundImage = ilIcon48.Images(0)
            End If
        End With 'frmScore
    End Sub 'btnScoreBoard_Click

    Private Sub rbSign_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPlus.CheckedChanged, rbMinus.CheckedChanged
        ' Sign
        If Not Visible Then Return
        Dim rbSign As RadioButton = CType(sender, RadioButton)
        If rbSign.Checked Then ButtonTextPlusMinus(rbSign.Text)
    End Sub

    Private Sub btnResetTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetTime.Click
        ' Stops the main clock and reloads miSeconds from the current mode's inputs. It then stops
        ' both waiting timers and zeroes their counters.
        tmrMain.Enabled = False
        'Main time
        miSeconds = 0 : ShowTime(miSeconds)
        'WaitingTimes
        tmrWaitingL.Enabled = False : tmrWaitingR.Enabled = False
        ' Unchecking the waiting boxes also runs WaitingTimeCheckedChanged for each side, which
        ' restores the checkbox captions.
        chkWaitingTimeL.Checked = False : chkWaitingTimeR.Checked = False
        miWaitingSecondsL = 0 : miWaitingSecondsR = 0
        WaitingTime(miWaitingSecondsL, chkWaitingTimeL, frmScore.lblWaitingTimeL)
        WaitingTime(miWaitingSecondsR, chkWaitingTimeR, frmScore.lblWaitingTimeR)
    End Sub
    Private Sub btnResetScore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetScore.Click
        ' Scores must stay integer text, because btnPlusMinus_Click parses them.
        lblScoreL.Text = ZERO : lblScoreR.Text = ZERO
    End Sub
    Private Sub btnResetHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetHistory.Click
        ' An empty history makes the next button press start a fresh entry without a leading plus
        ' sign.
        lblHistoryL.Text = "" : lblHistoryR.Text = ""
    End Sub
    Private Sub btnResetWarnings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetWarnings.Click
        ' Each assignment that changes a box raises chkWarning_CheckedChanged, which unbolds the
        ' box and refreshes the board labels.
        chkWarningL1.Checked = False : chkWarningL2.Checked = False : chkWarningL3.Checked = False : chkWarningL4.Checked = False
        chkWarningL5.Checked = False : chkWarningL6.Checked = False : chkWarningL7.Checked = False : chkWarningL8.Checked = False
        chkWarningR1.Checked = False : chkWarningR2.Checked = False : chkWarningR3.Checked = False : chkWarningR4.Checked = False
        chkWarningR5.Checked = False : chkWarningR6.Checked = False : chkWarningR7.Checked = False : chkWarningR8.Checked = False
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Form close
        Application.Exit()
    End Sub
    Private Sub lblStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStatus.Click
        ' Opens the TALTADOR_PROGS target through the shell.
        Process.Start(TALTADOR_PROGS)
    End Sub

    ''' <summary>
    ''' Zero branch: without bTick, the count is loaded as minutes × MIN_TO_SEC + seconds from the
    ''' checked mode. With bTick, basic and over time just stop tmrMain, while waiting time also
    ''' beeps for two seconds and ends the bout. Non-zero branch: basic, over and waiting count down
    ''' by one, and to-action counts up.
    ''' </summary>
    Private Sub ShowTime(ByRef iSeconds As Integer, Optional ByVal bTick As Boolean = False)
        Dim bOpen As Boolean = False, bClose As Boolean = False, bBlink As Boolean = False
        Dim sTime As String

        If iSeconds = 0 Then
            Select Case True
                Case rbBasicTime.Checked
                    If bTick Then
                        tmrMain.Enabled = False
                    Else
                        iSeconds = nudBasicTimeMin.Value * MIN_TO_SEC + nudBasicTimeSec.Value
                    End If
                    ' If the count is reloaded while tmrMain runs, the first second is consumed at
                    ' once.
                    If tmrMain.Enabled Then iSeconds -= 1
                Case rbOverTime.Checked
                    If bTick Then
                        tmrMain.Enabled = False
                    Else
                        iSeconds = nudOverTimeMin.Value * MIN_TO_SEC + nudOverTimeSec.Value
                    End If
                    If tmrMain.Enabled Then iSeconds -= 1
                Case rbWaitingTime.Checked
                    If bTick Then
                        tmrMain.Enabled = False : Console.Beep(440, 2000)
                        btnEnd_Click(btnEnd, Nothing)
                    Else
                        iSeconds = nudWaitingTimeMin.Value * MIN_TO_SEC + nudWaitingTimeSec.Value
                    End If
                    If tmrMain.Enabled Then iSeconds -= 1
                Case rbToActionTime.Checked
                    ' To-action time counts up from 0: it becomes 1 if the clock is running and
                    ' stays 0 otherwise.
                    iSeconds = IIf(tmrMain.Enabled, 1, 0)
            End Select
        Else
            Select Case True
                Case rbBasicTime.Checked
                    iSeconds -= 1
                    ' Example: a basic count going 34→33 displays THIRTY_SECONDS instead of the
                    ' time, starts tmrBlink and beeps. This happens for 33, 32 and 31. At 3, 2 and
                    ' 1 the real time blinks with a beep, and at 0 it shows "00:00" with a beep.
                    bBlink = (iSeconds = 33 Or iSeconds = 32 Or iSeconds = 31)
                    bClose = (iSeconds = 3 Or iSeconds = 2 Or iSeconds = 1)
                    bOpen = (iSeconds = 0)
                Case rbOverTime.Checked
                    iSeconds -= 1
                    bBlink = (iSeconds = 33 Or iSeconds = 32 Or iSeconds = 31)
                    bClose = (iSeconds = 3 Or iSeconds = 2 Or iSeconds = 1)
                    bOpen = (iSeconds = 0)
                Case rbWaitingTime.Checked
                    ' Waiting mode flags no warnings; its end is handled by the bTick path once
                    ' the count reaches zero.
                    iSeconds -= 1
                Case rbToActionTime.Checked
                    iSeconds += 1
            End Select
        End If

        sTime = FormatTime(iSeconds)
        If bOpen Then
            lblTime.Text = sTime
            Console.Beep(440, 500)
        ElseIf bClose Then
            tmrBlink.Enabled = True : lblTime.Text = sTime
            Console.Beep(440, 500)
        ElseIf bBlink Then
            tmrBlink.Enabled = True : lblTime.Text = THIRTY_SECONDS
            Console.Beep(440, 500)
        Else
            lblTime.Text = sTime
        End If

        ' The mode caption is refreshed on every call, so it always matches the checked radio.
        Select Case True
            Case rbBasicTime.Checked : lblTypeTime.Text = BASIC_TIME
            Case rbOverTime.Checked : lblTypeTime.Text = OVER_TIME
            Case rbWaitingTime.Checked : lblTypeTime.Text = WAITING_TIME
            Case rbToActionTime.Checked : lblTypeTime.Text = TO_ACTION_TIME
        End Select
    End Sub 'ShowTime
    ''' <summary>
    ''' Only runs while the side's box is checked. It lowers the counter with a floor of 0 and shows
    ''' it, passing the box's Tag as the side name.
    ''' </summary>
    Private Sub WaitingTick(ByRef iWaitingSeconds As Integer, ByVal chkWaitingTime As CheckBox, ByVal lblWaitingTime As Label)
        If chkWaitingTime.Checked Then
            iWaitingSeconds -= 1
            If iWaitingSeconds < 0 Then iWaitingSeconds = 0
            WaitingTime(iWaitingSeconds, chkWaitingTime, lblWaitingTime, chkWaitingTime.Tag)
            ' At zero, unchecking the box raises WaitingTimeCheckedChanged, which stops the side's
            ' timer and restores the caption. A three-second beep follows, and the board label is
            ' then cleared.
            If iWaitingSeconds = 0 Then
                chkWaitingTime.Checked = False : Console.Beep(440, 3000)
                WaitingTime(iWaitingSeconds, chkWaitingTime, lblWaitingTime)
            End If
        End If
    End Sub
    ''' <summary>
    ''' A positive count shows mm:ss on both the checkbox and the board label. At zero, with a side
    ''' given, the caption becomes WAITING_L for "Left" and WAITING_R for anything else, and the
    ''' label clears. With no side given, only the label clears.
    ''' </summary>
    Private Sub WaitingTime(ByVal iWaitingSeconds As Integer, ByVal chkWaitingTime As CheckBox, ByVal lblWaitingTime As Label, Optional ByVal sLeftRight As String = "")
        Dim sWaitingTime As String = FormatTime(iWaitingSeconds)
        If iWaitingSeconds > 0 Then
            chkWaitingTime.Text = sWaitingTime : lblWaitingTime.Text = sWaitingTime
        ElseIf sLeftRight.Length > 0 Then
            chkWaitingTime.Text = IIf(sLeftRight.Equals("Left"), WAITING_L, WAITING_R)
            lblWaitingTime.Text = IIf(iWaitingSeconds = 0, "", sWaitingTime)
        Else
            lblWaitingTime.Text = ""
        End If
    End Sub
    Private Sub WaitingTimeCheckedChanged(ByRef iWaitingSeconds As Integer, ByVal chkWaitingTime As CheckBox, ByVal lblWaitingTime As Label, ByVal tmrWaiting As Timer)
        If chkWaitingTime.Checked Then
            ' Checking loads the configured waiting time. If that is zero, the box is unchecked
            ' again, which re-enters this method on the unchecked branch, and nothing starts.
            iWaitingSeconds = nudWaitingTimeMin.Value * MIN_TO_SEC + nudWaitingTimeSec.Value
            If iWaitingSeconds = 0 Then chkWaitingTime.Checked = False : Return
            WaitingTime(iWaitingSeconds, chkWaitingTime, lblWaitingTime)
            tmrWaiting.Enabled = True
        Else
            ' Unchecking stops the side's timer, zeroes its counter and restores the checkbox
            ' caption from its Tag.
            tmrWaiting.Enabled = False : iWaitingSeconds = 0
            WaitingTime(iWaitingSeconds, chkWaitingTime, lblWaitingTime, chkWaitingTime.Tag)
        End If
    End Sub
    ''' <summary>
    ''' Splits seconds into minutes and remainder using integer division. Example: 125 gives 2 and
    ''' 5, each formatted with ZERO2 and joined with COLON.
    ''' </summary>
    Private Function FormatTime(ByVal iSeconds As Integer) As String
        Dim iMinutes As Integer
        Dim iTempSeconds As Integer
        iMinutes = iSeconds \ 60
        iTempSeconds = iSeconds - iMinutes * 60
        Return Format(iMinutes, ZERO2) & COLON & Format(iTempSeconds, ZERO2)
    End Function

    ''' <summary>
    ''' Each button text becomes the sign followed by the button's Tag, so "-" and Tag 3 give "-3".
    ''' The Tag must be digit text for btnPlusMinus_Click to parse the result.
    ''' </summary>
    Private Sub ButtonTextPlusMinus(ByVal sSign As String)
        ' Change buttons plus-minus
        btnR1.Text = sSign & btnR1.Tag.ToString
        btnR2.Text = sSign & btnR2.Tag.ToString
        btnR3.Text = sSign & btnR3.Tag.ToString
        btnR4.Text = sSign & btnR4.Tag.ToString
        btnR5.Text = sSign & btnR5.Tag.ToString
        btnR6.Text = sSign & btnR6.Tag.ToString
        btnR7.Text = sSign & btnR7.Tag.ToString
        btnL1.Text = sSign & btnL1.Tag.ToString
        btnL2.Text = sSign & btnL2.Tag.ToString
        btnL3.Text = sSign & btnL3.Tag.ToString
        btnL4.Text = sSign & btnL4.Tag.ToString
        btnL5.Text = sSign & btnL5.Tag.ToString
        btnL6.Text = sSign & btnL6.Tag.ToString
        btnL7.Text = sSign & btnL7.Tag.ToString
    End Sub 'ButtonTextPlusMinus

    Private Function AppVersion() As String
        ' Version
        Dim vParts() As String = Split(Application.ProductVersion, ".")
        Return (vParts(0) & "." & Format(CType(vParts(1), Integer), ZERO2))
    End Function

    Private Function FileVersion() As String
        With My.Application.Info
            Return (String.Format("Версия файла {0}{1}{2}", .Version.ToString, _
                              S3, .Copyright))
        End With
    End Function

    ''' <summary>
    ''' Opens the color dialog at the button's current back color. Cancel changes nothing. An
    ''' accepted color is stored on the button, saved with SetINI as an ARGB integer keyed by the
    ''' button's Tag, and applied through ScoreColor.
    ''' </summary>
    Private Sub btnBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackColorT.Click, btnBackColorR.Click, btnBackColorL.Click
        With CType(sender, Button)
            cdColor.FullOpen = True
            cdColor.Color = .BackColor
            If cdColor.ShowDialog = DialogResult.Cancel Then Return
            .BackColor = cdColor.Color : SetINI(.Tag, .BackColor.ToArgb.ToString)
            ScoreColor()
        End With 'Sender
    End Sub 'btnBackColor_Click

    ''' <summary>
    ''' Same flow as btnBackColor_Click, but for the fore color, saved under the same Tag key.
    ''' </summary>
    Private Sub btnForeColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForeColorT.Click, btnForeColorR.Click, btnForeColorL.Click
        With CType(sender, Button)
            cdColor.FullOpen = True
            cdColor.Color = .ForeColor
            If cdColor.ShowDialog = DialogResult.Cancel Then Return
            .ForeColor = cdColor.Color : SetINI(.Tag, .ForeColor.ToArgb.ToString)
            ScoreColor()
        End With 'Sender
    End Sub 'btnForeColor_Click

#End Region

End Class 'frmMain
