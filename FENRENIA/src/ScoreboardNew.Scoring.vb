' Handles buzz-ins and score clicks on the scoreboard form. USBwired takes a buzz for team w and
' player playernumber, locks the board to that responder, and updates per-team toss-up tallies,
' average response times and the strName statistics rows. The timer buttons load ResponseTimer
' from MenuNew settings and put the question type into namelabel, and that text later decides
' whether a score click counts as a toss-up or a bonus. Score clicks write to the strName rows
' picked by the class-level W and PlayerNumber, not by USBwired's parameters. The setup button
' stops the clock, hands the scores to MenuNew and closes this form.
Imports VB = Microsoft.VisualBasic

Partial Class ScoreboardNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works only while namelabel is empty, so the first accepted responder holds the board until
    ''' namelabel is cleared; the spotter speech and soundtimer at the end also run for calls
    ''' skipped because namelabel was already filled.
    ''' </summary>
    Sub USBwired(ByVal w As Integer, ByVal playernumber As Integer) 'Gets team name and player name for indicated w.  
        If namelabel.Text = "" Then

            ' With model 712, a station index above rfTeams - 1 is rejected: the arm is cleared
            ' and the buzz dropped.
            If (nModel = 712) Then
                If (w > (rfTeams - 1)) Then
                    MainForm.ClearArm()
                    Exit Sub
                End If
            End If


            ' Clears the arm on the first hit when SecondResponderFlag is on, but unlike the
            ' checks around it this does not leave, so the buzz is still processed.
            If (SecondResponderFlag And (HitCounter = 0)) Then MainForm.ClearArm()


            ' Row w * 6 + 1, column 1 of strName is compared with each team label; a matching
            ' label already colored Color.Orange means the buzz is ignored.
            If (Labelalpha.Text = strName(w * 6 + 1, 1)) And Labelalpha.BackColor = Color.Orange Then
                MainForm.ClearArm()
                Exit Sub
            End If


            If (LabelBeta.Text = strName(w * 6 + 1, 1)) And LabelBeta.BackColor = Color.Orange Then
                MainForm.ClearArm()
                Exit Sub
            End If

            If (LabelGamma.Text = strName(w * 6 + 1, 1)) And LabelGamma.BackColor = Color.Orange Then
                MainForm.ClearArm()
                Exit Sub
            End If

            ' Speaking an empty string with SpeechInterupt cuts off a question being read aloud.
            If QuestReadFlag Then Voice.speak(vbNullString, SpeechInterupt)

            If QuestShowFlag Then
                Me.lblQuestion.SendToBack()
                Me.lblQuestion.Visible = False
            End If

            If (PPTFlag And Not doneThat) Then doneThat = True

            If (VRFlag) Then My.Computer.Audio.Stop()


            Dim a As String
            ' Marks the buzzing team's label with the OLE color &H80FF.
            If (Labelalpha.Text = strName(w * 6 + 1, 1)) Then Labelalpha.BackColor =
               ColorTranslator.FromOle(&H80FF)

            If (LabelGamma.Text = strName(w * 6 + 1, 1)) Then LabelGamma.BackColor =
               ColorTranslator.FromOle(&H80FF)

            If (LabelBeta.Text = strName(w * 6 + 1, 1)) Then LabelBeta.BackColor =
               ColorTranslator.FromOle(&H80FF)

            ' Filling namelabel here is what makes the empty-namelabel test at the top reject
            ' later buzzes.
            Labelteam.Text = Team(w, playernumber)
            namelabel.Text = Player(w, playernumber)
            MainForm.BuzzSnd(Sound(w + 3))        ' This is the buzz sound

            ' Each of the three blocks matches the team against a MenuNew team box: TU_na counts
            ' buzzes, i counts buzzes made with the timer at zero, and ET adds elapsed time as the
            ' _Texttimer_7 setting minus the time left.
            If Labelteam.Text = MenuNew._Text_0.Text Then
                TU_1a = TU_1a + 1

                Label12.Text = TU_1a
                If (Val(timerlabel.Text) = 0) Then
                    i1 = i1 + 1
                    Label36.Text = i1
                End If


                If (Val(timerlabel.Text)) <> 0 Then
                    ET1 = ET1 + Val(MenuNew._Texttimer_7.Text) - Val(timerlabel.Text)
                End If

                ' Average response time; ET1 = 7 over TU_1a = 2 gives 3.5, and Mid keeps three
                ' characters, so 3.3333 shows as 3.3 and 10.25 as 10.
                If TU_1a <> 0 Then AT1 = ET1 / TU_1a
                a = AT1
                Label27.Text = Mid(a, 1, 3)
            End If

            If Labelteam.Text = MenuNew._Text_6.Text Then
                TU_2a = TU_2a + 1
                Label16.Text = TU_2a
                If (Val(timerlabel.Text) = 0) Then
                    i2 = i2 + 1
                    Label37.Text = i2
                End If

                If (Val(timerlabel.Text)) <> 0 Then
                    ET2 = ET2 + Val(MenuNew._Texttimer_7.Text) - Val(timerlabel.Text)
                End If

                If TU_2a <> 0 Then AT2 = ET2 / TU_2a
                a = AT2
                Label28.Text = Mid(a, 1, 3)
            End If
            If Labelteam.Text = MenuNew._Text_12.Text Then
                TU_3a = TU_3a + 1
                Label20.Text = TU_3a
                If (Val(timerlabel.Text) = 0) Then
                    i3 = i3 + 1
                    Label24.Text = i3
                End If

                If (Val(timerlabel.Text)) <> 0 Then 'not a manually entered score
                    ET3 = ET3 + Val(MenuNew._Texttimer_7.Text) - Val(timerlabel.Text)
                End If

                If TU_3a <> 0 Then AT3 = ET3 / TU_3a
                a = AT3
                Label23.Text = Mid(a, 1, 3)
            End If

            ' Now below is some attempt at gathering stats about who answers and who doesn't
            strName(w * 6 + playernumber + 1, 4) = Str(Val(strName(w * 6 + playernumber + 1, 4)) + 1) ' Player Tu 
            ' Player rows follow the team row at w * 6 + playernumber + 1, giving each team six
            ' rows; column 4 counts toss-ups buzzed for both the player and the team.
            strName(w * 6 + 1, 4) = Str(Val(strName(w * 6 + 1, 4)) + 1) ' Team Tu
            ' Unlike the team blocks above, any non-empty timer text adds elapsed time here, so a
            ' buzz with the timer showing 0 adds the whole _Texttimer_7 value to column 5.
            If timerlabel.Text <> "" Then
                strName(w * 6 + playernumber + 1, 5) = Val(strName(w * 6 + playernumber + 1, 5)) + Val(MenuNew._Texttimer_7.Text) - Val(timerlabel.Text) ' Player Total Et
                strName(w * 6 + 1, 5) = Val(strName(w * 6 + 1, 5)) + Val(MenuNew._Texttimer_7.Text) - Val(timerlabel.Text) ' Team Total Et
            End If
            ' Column 6 is kept for the player row only and counts buzzes made after the timer
            ' reached zero.
            If Val(timerlabel.Text) = 0 Then strName(w * 6 + playernumber + 1, 6) = Val(strName(w * 6 + playernumber + 1, 6) + 1) ' Ignores Completely

            ' Turns the buzzing team's score label LightGreen.
            If Labelteam.Text = Labelalpha.Text Then
                ascorelabel.BackColor = Color.LightGreen
            End If

            If Labelteam.Text = LabelBeta.Text Then
                bscorelabel.BackColor = Color.LightGreen
            End If
            If Labelteam.Text = LabelGamma.Text Then
                gscorelabel.BackColor = Color.LightGreen
            End If


            ' With TimerContFlag set by the math toss-up option, the countdown keeps running
            ' through the buzz.
            If Not (TimerContFlag) Then ResponseTimer.Enabled = False


            ' The hesitation timer is switched off, reloaded from TextResponseTimer and switched
            ' on again, the same stop, load, start order every timer button below uses.
            If MenuNew.ActivateResponseTimerToolStripMenuItem.Checked And Not TimerContFlag Then
                ResponseTimer.Enabled = False
                ndigit1 = Val(MenuNew.TextResponseTimer.Text)
                timerlabel.Text = ndigit1
                Label2.Text = "Hesitation Timer"
                ResponseTimer.Enabled = True
            End If
        End If

        ' Announces team and player by voice whenever the method reaches this point, even when
        ' namelabel was already filled.
        If CompSpotterFlag Then
            Voice.speak(Team(w, playernumber) & "      " & Player(w, playernumber), 3)
        End If

        soundtimer.Enabled = True
    End Sub

    Private Sub timerlabel_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles timerlabel.MouseMove
        TextLabel.Text = "Left click starts 'toss-up' timer.  Right click starts 'bonus' timer."
    End Sub

    ''' <summary>
    ''' Starts the toss-up countdown from _Texttimer_7, the value USBwired subtracts from to get
    ''' elapsed time, and clears any TimerContFlag left by CommandA.
    ''' </summary>
    Private Sub CommandT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandT.Click
        TimerContFlag = False
        ResponseTimer.Enabled = False
        ndigit1 = Val(MenuNew._Texttimer_7.Text)
        timerlabel.Text = ndigit1
        Labeltimerstate.Text = "Toss Up"
        ResponseTimer.Enabled = True
    End Sub

    Private Sub CommandA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandA.Click

        ' Within this file only CommandT clears TimerContFlag again, so once set it lets later
        ' countdowns run through buzzes in USBwired.
        If (MenuNew.MathTimerContinuesToolStripMenuItem.Checked) Then
            TimerContFlag = True
        End If

        ResponseTimer.Enabled = False
        ndigit1 = Val(MenuNew._Texttimer_10.Text)
        timerlabel.Text = ndigit1
        Labeltimerstate.Text = "Math Toss-up"
        ResponseTimer.Enabled = True
    End Sub

    Private Sub CommandB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandB.Click
        MainForm.ResetMods()

        ResponseTimer.Enabled = False
        ndigit1 = Val(MenuNew._Texttimer_8.Text)
        timerlabel.Text = ndigit1
        Labeltimerstate.Text = "Bonus"
        ' Bonus in namelabel makes USBwired ignore buzzes and sends the next left score click to
        ' the bonus branch instead of toss-up statistics.
        namelabel.Text = "Bonus"
        ResponseTimer.Enabled = True

    End Sub

    ''' <summary>
    ''' Like the bonus button but loads TextMathBonus and skips ResetMods; the score handlers treat
    ''' Math Bonus the same as Bonus.
    ''' </summary>
    Private Sub Command20_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command20.Click
        ResponseTimer.Enabled = False
        ndigit1 = Val(MenuNew.TextMathBonus.Text)
        timerlabel.Text = ndigit1
        Labeltimerstate.Text = "Math Bonus"
        namelabel.Text = "Math Bonus"
        ResponseTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Team alpha's score label; it keeps the running value in the class-level Score and credits
    ''' whichever player W and PlayerNumber name at the time of the click.
    ''' </summary>
    Private Sub ascorelabel_MouseDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ascorelabel.MouseDown
        Dim Button As Integer = e.Button

        Select Case Button
            Case &H100000   ' Left Button
                Score = Val(ascorelabel.Text)
                Score = Score + Increment
                ' A PlayerNumber of 255 skips strName; otherwise column 3 gains the points and
                ' column 2 one more correct answer, for the player row and the team row. Time
                ' Expired is not excluded here, so with a player set it counts as both a toss-up
                ' and a bonus.
                If namelabel.Text <> "Bonus" And namelabel.Text <> "Math Bonus" And Not Playernumber = 255 Then
                    strName(W * 6 + PlayerNumber + 1, 3) =
                       Str(Val(strName(W * 6 + PlayerNumber + 1, 3)) + Increment)
                    strName(W * 6 + PlayerNumber + 1, 2) =
                       Str(Val(strName(W * 6 + PlayerNumber + 1, 2)) + 1)

                    strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) + Increment)
                    strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) + 1)
                    TU_1c = TU_1c + 1


                    If TU_1a <> 0 Then
                        ' Toss-up success percentage: TU_1c = 3 of TU_1a = 4 gives 75; the zero
                        ' test leaves the label unchanged until a buzz has been counted.
                        TU_1p = (TU_1c / TU_1a) * 100
                        Label13.Text = TU_1p
                    End If
                End If

                ' Bonus states stop the countdown and count a bonus success toward B_1p.
                If namelabel.Text = "Bonus" Or namelabel.Text = "Math Bonus" Or namelabel.Text = "Time Expired" Then
                    ResponseTimer.Enabled = False
                    B_1c = B_1c + 1
                    If B_1a <> 0 Then
                        B_1p = (B_1c / B_1a) * 100
                        Label14.Text = B_1p
                    End If
                End If

                ' Right keeps the last three characters of Str, which pads non-negative values
                ' with a space: 15 becomes " 15", and 1050 becomes "050".
                ascorelabel.Text = VB.Right(Str(Score), 3)

                ' Only left clicks set ScoreIncreasedFlag.
                ScoreIncreasedFlag = True

            Case &H200000   ' Right Button

                Score = Val(ascorelabel.Text)
                Score = Score - Increment


                ' A right click undoes the strName points and count whatever namelabel shows, but
                ' leaves TU_1c, B_1c and their percentages unchanged.
                If Playernumber <> 255 Then
                    strName(W * 6 + PlayerNumber + 1, 3) = Str(Val(strName(W * 6 + PlayerNumber + 1, 3)) - Increment)
                    strName(W * 6 + PlayerNumber + 1, 2) = Str(Val(strName(W * 6 + PlayerNumber + 1, 2)) - 1)
                    strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) - Increment)
                    strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) - 1)
                End If

                ascorelabel.Text = VB.Right(Str(Score), 3)

        End Select
    End Sub

    ''' <summary>
    ''' Team beta's version of the alpha logic, using a local bscore and the TU_2 and B_2 counters
    ''' shown in Label17 and Label18.
    ''' </summary>
    Private Sub bscorelabel_MouseDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bscorelabel.MouseDown
        Dim Button As Integer = e.Button
        Dim bscore As Integer

        Select Case Button
            Case &H100000   ' Left Button
                bscore = Val(bscorelabel.Text)
                bscore = bscore + Increment
                If namelabel.Text <> "Bonus" And namelabel.Text <> "Math Bonus" And Not Playernumber = 255 Then
                    strName(W * 6 + PlayerNumber + 1, 3) = Str(Val(strName(W * 6 + PlayerNumber + 1, 3)) + Increment)
                    strName(W * 6 + PlayerNumber + 1, 2) = Str(Val(strName(W * 6 + PlayerNumber + 1, 2)) + 1)
                    strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) + Increment)
                    strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) + 1)
                    TU_2c = TU_2c + 1

                    If TU_2a <> 0 Then
                        TU_2p = (TU_2c / TU_2a) * 100 ' win percent
                        Label17.Text = TU_2p
                    End If
                End If

                If namelabel.Text = "Bonus" Or namelabel.Text = "Math Bonus" Or namelabel.Text = "Time Expired" Then
                    ResponseTimer.Enabled = False
                    B_2c = B_2c + 1
                    If B_2a <> 0 Then
                        B_2p = (B_2c / B_2a) * 100
                        Label18.Text = B_2p
                    End If
                End If

                bscorelabel.Text = VB.Right(Str(bscore), 3)
                ScoreIncreasedFlag = True
            Case &H200000   ' Right Button
                bscore = Val(bscorelabel.Text)
                bscore = bscore - Increment

                If Playernumber <> 255 Then
                    strName(W * 6 + PlayerNumber + 1, 3) = Str(Val(strName(W * 6 + PlayerNumber + 1, 3)) - Increment)
                    strName(W * 6 + PlayerNumber + 1, 2) = Str(Val(strName(W * 6 + PlayerNumber + 1, 2)) - 1)
                    strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) - Increment)
                    strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) - 1)
                End If
                bscorelabel.Text = VB.Right(Str(bscore), 3)
        End Select
    End Sub

    ''' <summary>
    ''' Team gamma's version, feeding TU_3 and B_3 into Label21 and Label22.
    ''' </summary>
    Private Sub gscorelabel_MouseDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gscorelabel.MouseDown

        Dim Button As Integer = e.Button
        Dim gscore As Integer

        Select Case Button
            Case &H100000   ' Left Button
                gscore = Val(gscorelabel.Text)
                gscore = gscore + Increment
                If namelabel.Text <> "Bonus" And namelabel.Text <> "Math Bonus" And Not Playernumber = 255 Then
                    strName(W * 6 + PlayerNumber + 1, 3) =
                       Str(Val(strName(W * 6 + PlayerNumber + 1, 3)) + Increment)
                    strName(W * 6 + PlayerNumber + 1, 2) =
                       Str(Val(strName(W * 6 + PlayerNumber + 1, 2)) + 1)

                    strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) + Increment)
                    strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) + 1)
                    TU_3c = TU_3c + 1

                    If TU_3a <> 0 Then
                        TU_3p = (TU_3c / TU_3a) * 100
                        Label21.Text = TU_3p
                    End If
                End If

                If namelabel.Text = "Bonus" Or namelabel.Text = "Math Bonus" Or namelabel.Text = "Time Expired" Then
                    ResponseTimer.Enabled = False
                    B_3c = B_3c + 1
                    If B_3a <> 0 Then
                        B_3p = (B_3c / B_3a) * 100
                        Label22.Text = B_3p
                    End If
                End If

                gscorelabel.Text = VB.Right(Str(gscore), 3)
                ' Here the flag is set for the left button only.
                ScoreIncreasedFlag = True
        End Select

        ' The right button is handled in a second Select Case; since a click carries one button
        ' value, it behaves the same as a single Select.
        Select Case Button
            Case &H200000   ' Right Button

                gscore = Val(gscorelabel.Text)
                gscore = gscore - Increment ' subtract increment


                If Playernumber <> 255 Then
                    strName(W * 6 + PlayerNumber + 1, 3) = Str(Val(strName(W * 6 + PlayerNumber + 1, 3)) - Increment)
                    strName(W * 6 + PlayerNumber + 1, 2) = Str(Val(strName(W * 6 + PlayerNumber + 1, 2)) - 1)
                    strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) - Increment)
                    strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) - 1)
                End If

                gscorelabel.Text = VB.Right(Str(gscore), 3)
        End Select
    End Sub


    Private Sub Labeltimerstate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labeltimerstate.Click

    End Sub

    ''' <summary>
    ''' TimeOut runs before the clock is read; StopTime becomes minutes rounded to two places, so 7
    ''' min 20 s gives 7.3333 and Int(733.83) / 100 = 7.33.
    ''' </summary>
    Private Sub Commandsetupmenu_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commandsetupmenu.Click
        TimeOut()
        StopTime = Minutes + Seconds / 60

        StopTime = Int(StopTime * 100 + 0.5) / 100

        ' The three scores go into MenuNew before FillStatArray runs and before this form closes.
        MenuNew.txtScore0.Text = ascorelabel.Text
        MenuNew.txtScore1.Text = bscorelabel.Text
        MenuNew.txtScore2.Text = gscorelabel.Text

        MenuNew.FillStatArray()
        MenuNew.Show()
        Me.Close()
    End Sub

    Private Sub ascorelabel_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ascorelabel.MouseMove
        TextLabel.Text = "Left click increments score.  Right click decrements score"
    End Sub

    Private Sub bscorelabel_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gscorelabel.MouseMove
        TextLabel.Text = "Left click increments score.  Right click decrements score"
    End Sub

    Private Sub gscorelabel_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bscorelabel.MouseMove

        TextLabel.Text = "Left click increments score.  Right click decrements score"

    End Sub

    ''' <summary>
    ''' These MouseMove handlers only put hint text for the control under the pointer into
    ''' TextLabel.
    ''' </summary>
    Private Sub ClockLabel_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ClockLabel.MouseMove
        TextLabel.Text = "Left click starts clock.  Right click stops clock and sets Time Out timer."
    End Sub
End Class
