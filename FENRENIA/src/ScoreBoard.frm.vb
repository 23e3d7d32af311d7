' Runs the quiz scoreboard form. USBwired takes one buzz for team W and a player number. It drops
' the buzz while a name is shown or the team is marked orange. Otherwise it shows the team and
' player, plays the team's sound, and adds to toss-up counts, reaction-time averages and
' per-player tallies in strName. ResponseTimer counts ndigit1 down for toss-up, bonus or
' hesitation, while Timer2 runs the minutes-and-seconds game clock. A left click on the name label
' or the Space key clears the display, re-arms through MainForm.ClearArm and recomputes the
' toss-up and bonus percentages; a right click first marks the answering team orange or passes
' play to the second responder.
Partial Friend Class ScoreBoard
	Inherits System.Windows.Forms.Form
	Public Sub namelabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles namelabel.MouseDown
		' MouseButtons.Left is &H100000 and Right is &H200000, so this integer division gives 1
		' for left and 2 for right; other buttons match neither branch.
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		If Button = 1 Then
			namelabel.Text = ""
			Labelteam.Text = ""
			' The system button-face colour (Control) restores the default label background.
			ascorelabel.BackColor = System.Drawing.SystemColors.Control
			gscorelabel.BackColor = System.Drawing.SystemColors.Control
			bscorelabel.BackColor = System.Drawing.SystemColors.Control
			Labelalpha.BackColor = System.Drawing.SystemColors.Control
			LabelGamma.BackColor = System.Drawing.SystemColors.Control
			LabelBeta.BackColor = System.Drawing.SystemColors.Control
			timerlabel.Text = ""
			Labeltimerstate.Text = ""
			ResponseTimer.Enabled = False
		End If
		If Button = 2 Then

			' Without second-responder mode, the matching team label turns exactly Color.Orange,
			' and USBwired drops later buzzes from that team until a left click or Space restores
			' the colours.
			If SecondResponderFlag = False Then
				If Labelteam.Text = Labelalpha.Text Then
					Labelalpha.BackColor = System.Drawing.Color.Orange
				End If
				If Labelteam.Text = LabelGamma.Text Then
					LabelGamma.BackColor = System.Drawing.Color.Orange
				End If
				If Labelteam.Text = LabelBeta.Text Then
					LabelBeta.BackColor = System.Drawing.Color.Orange
				End If

			Else
				' Passes play to the second TeamPlayerList slot when it holds a different team.
				' namelabel is cleared only after this call, so if it still shows the first
				' responder, USBwired only re-arms.
				If TeamPlayerList(0, 2) <> TeamPlayerList(1, 2) Then
					Playernumber = TeamPlayerList(1, 1)
					W = TeamPlayerList(1, 2)
					USBwired(W, Playernumber)
				End If

			End If
			' Unlike a left click, team label colours are left alone here, so an orange lockout
			' carries into the next buzz.
			namelabel.Text = ""
			Labelteam.Text = ""
			ascorelabel.BackColor = System.Drawing.SystemColors.Control
			gscorelabel.BackColor = System.Drawing.SystemColors.Control
			bscorelabel.BackColor = System.Drawing.SystemColors.Control
			timerlabel.Text = ""
			Labeltimerstate.Text = ""
			ResponseTimer.Enabled = False

		End If
		If VRFlag = True Then
			My.Computer.Audio.Stop()
		End If
		If QuestReadFlag = True Then
			Voice.speak(vbNullString, SpeechInterupt)

		End If
		If CompSpotterFlag = True Then
			Voice.speak(vbNullString, SpeechInterupt)
		End If
		If PPTFlag = True And doneThat = False Then
			doneThat = True
		End If
		If QuestShowFlag = True Then
			lblQuestion.Visible = False
			lblAns.Visible = False
			WebBrowser1.Visible = False
		End If
		' This call comes after the display is cleared, so USBwired takes its full path and shows
		' the second responder; it needs more than one recorded hit.
		If SecondResponderFlag = True And HitCounter > 1 Then
			If TeamPlayerList(0, 2) <> TeamPlayerList(1, 2) Then
				Playernumber = TeamPlayerList(1, 1)
				W = TeamPlayerList(1, 2)
				USBwired(W, Playernumber)
			End If
		End If
		' Both slots go back to player 0 and team value 8; the second-responder checks compare
		' column 2 of the two slots.
		HitCounter = 0
		TeamPlayerList(0, 1) = 0
		TeamPlayerList(0, 2) = 8
		TeamPlayerList(1, 1) = 0
		TeamPlayerList(1, 2) = 8
		MainForm.ClearArm()
		MainForm.Timer1.Enabled = True
		W = 0
		Playernumber = 0
		Label2.Text = "Response Timer"

		' Each percentage is correct answers over attempts times 100 with floating division: 3 of
		' 4 gives 75, 2 of 3 shows 66.666.... The zero check skips teams with no attempts and
		' leaves the old text.
		If TU_1a <> 0 Then
			TU_1p = (TU_1c / TU_1a) * 100
			Label22.Text = CStr(TU_1p)
		End If
		If B_1a <> 0 Then
			B_1p = (B_1c / B_1a) * 100
			Label14.Text = CStr(B_1p)
		End If

		If TU_2a <> 0 Then
			TU_2p = (TU_2c / TU_2a) * 100
			Label26.Text = CStr(TU_2p)
		End If
		If B_2a <> 0 Then
			B_2p = (B_2c / B_2a) * 100
			Label18.Text = CStr(B_2p)
		End If

		If TU_3a <> 0 Then
			TU_3p = (TU_3c / TU_3a) * 100
			Label19.Text = CStr(TU_3p)
		End If
		If B_3a <> 0 Then
			B_3p = (B_3c / B_3a) * 100
			Label20.Text = CStr(B_3p)
		End If
	End Sub


    Private Sub ResponseTimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ResponseTimer.Tick
        ' ndigit1 is loaded by a timerlabel click or by USBwired; each tick removes one.
        ndigit1 = ndigit1 - 1
        timerlabel.Text = CStr(ndigit1)
        If ndigit1 <= 0 Then

            MainForm.Timer1.Enabled = False
            MainForm.Clear()

            porttimer.Enabled = False
            ResponseTimer.Enabled = False

            ' Label2 records which countdown ran: hesitation expiry shows a message without a
            ' buzz, while response or bonus expiry buzzes Sound(1).
            If Label2.Text = "Hesitation Timer" Then
                namelabel.Text = "Hesitation"
            Else
                namelabel.Text = "Time Expired"
                MainForm.BuzzSnd(Sound(1))
            End If
            ' Repaints so the message appears before the slide change and speech that follow.
            Refresh()


            If PPTFlag = True And doneThat = False Then
                PPTViewer.NextSlide()
                doneThat = True

            End If
            If QuestShowFlag = True Then
                lblQuestion.SendToBack()
                lblQuestion.Visible = False
            End If
            If CompSpotterFlag = True And Label2.Text = "Response Timer" Then

                Voice.speak("Time Expired", SpeechInterupt)

            End If

            MainForm.ResetMods()
            soundtimer.Enabled = True
            ClearSoundFlag = False
            Labeltimerstate.Text = ""
        End If
    End Sub
    Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
        ' Expiry is tested before the decrement, so the tick that reaches 0:00 shows it and the
        ' next tick reports the clock expired.
        If Minutes = 0 And Seconds = 0 Then

            If VRFlag = True Then My.Computer.Audio.Stop()

            Timer2.Enabled = False
            namelabel.Text = "Clock Expired"
            MainForm.BuzzSnd(Sound(2))
            Refresh()
            If CompSpotterFlag = True Then
                Voice.speak("clock expired", SpeechInterupt)
            End If
        End If
        If PPTFlag = True And doneThat = False Then
            doneThat = True
        End If

        ' Borrows a minute: Seconds becomes 60 and the decrement makes it 59, so 3:00 becomes
        ' 2:59. After expiry Timer2 is disabled, so no minute is borrowed and Seconds stays
        ' clamped at 0.
        If Seconds = 0 And Timer2.Enabled Then
            Minutes = Minutes - 1
            Seconds = 60
            SecString = "00"

        End If
        Seconds = Seconds - 1
        If Seconds < 0 Then Seconds = 0
        ' Str puts a leading space before non-negative numbers, so Right 2 gives two digits only
        ' from 10 up; smaller values get the zero padding below. Minutes keep their space, so 2:05
        ' shows as " 2:05".
        SecString = Strings.Right(Str(Seconds), 2)

        If Seconds < 10 Then
            SecString = "0" & Strings.Right(Str(Seconds), 1)
        End If
        ClockLabel.Text = Str(Minutes) & ":" & SecString
        MenuNew._Texttimer_6.Text = Str(Minutes) & ":" & SecString
    End Sub
    Private Sub ScoreBoard_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Space Then SpaceKey()
    End Sub
    ''' <summary>
    ''' Clears like a left click on the name, but also hides the answer, replays a held buzz and
    ''' steps Qnum back by one.
    ''' </summary>
    Sub SpaceKey()
        namelabel.Text = ""
        Labelteam.Text = ""
        ascorelabel.BackColor = System.Drawing.SystemColors.Control
        gscorelabel.BackColor = System.Drawing.SystemColors.Control
        bscorelabel.BackColor = System.Drawing.SystemColors.Control
        Labelalpha.BackColor = System.Drawing.SystemColors.Control
        LabelGamma.BackColor = System.Drawing.SystemColors.Control
        LabelBeta.BackColor = System.Drawing.SystemColors.Control
        timerlabel.Text = ""
        Labeltimerstate.Text = ""
        ResponseTimer.Enabled = False
        lblAns.Visible = False
        If QuestReadFlag = True Then Voice.speak(vbNullString, SpeechInterupt)

        If CompSpotterFlag = True Then
            Voice.speak(vbNullString, SpeechInterupt)
        End If
        If PPTFlag = True And doneThat = False Then
            doneThat = True
        End If
        If VRFlag = True Then My.Computer.Audio.Stop()

        If QuestShowFlag = True Then
            lblQuestion.SendToBack()
            lblQuestion.Visible = False
            WebBrowser1.Visible = False
        End If

        ' As on a left click on the name, the second-responder list starts again.
        HitCounter = 0
        TeamPlayerList(1, 2) = 8
        MainForm.ClearArm()
        ' FlagIt marks a buzz held in TeamWaiting and PlayerWaiting. namelabel was cleared above,
        ' so USBwired shows it rather than just re-arming.
        If FlagIt = True Then
            FlagIt = False
            GotOneFlag = True
            OldRawData = 0
            USBwired(TeamWaiting, PlayerWaiting)
            MainForm.Timer1.Enabled = True
        Else
            MainForm.Timer1.Enabled = True
        End If

        MainForm.ClearArm()
        Qnum = Qnum - 1


        Label2.Text = "Response Timer"
        If TU_1a <> 0 Then
            TU_1p = (TU_1c / TU_1a) * 100
            Label22.Text = CStr(TU_1p)
        End If
        If B_1a <> 0 Then
            B_1p = (B_1c / B_1a) * 100
            Label14.Text = CStr(B_1p)
        End If
        If TU_2a <> 0 Then
            TU_2p = (TU_2c / TU_2a) * 100
            Label26.Text = CStr(TU_2p)
        End If
        If B_2a <> 0 Then
            B_2p = (B_2c / B_2a) * 100
            Label18.Text = CStr(B_2p)
        End If

        If TU_3a <> 0 Then
            TU_3p = (TU_3c / TU_3a) * 100
            Label19.Text = CStr(TU_3p)
        End If
        If B_3a <> 0 Then
            B_3p = (B_3c / B_3a) * 100
            Label20.Text = CStr(B_3p)
        End If

    End Sub
    Private Sub TimerBlink_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TimerBlink.Tick
    End Sub
    Private Sub timerlabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles timerlabel.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        ' Starts the toss-up countdown only when no name is shown. TimerContFlag False lets
        ' USBwired stop or replace the countdown when a buzz arrives.
        If Button = 1 And namelabel.Text = "" Then
            TimerContFlag = False
            ResponseTimer.Enabled = False
            ndigit1 = Val(MenuNew._Texttimer_7.Text)
            timerlabel.Text = CStr(ndigit1)
            Labeltimerstate.Text = "Toss Up"
            ResponseTimer.Enabled = True
        End If
        ' Setting namelabel to Bonus makes USBwired drop buzzes during the bonus. Label2 set to
        ' Response Timer makes expiry buzz and speak.
        If Button = 2 Then
            MainForm.ResetMods()
            ResponseTimer.Enabled = False
            porttimer.Enabled = False
            ndigit1 = Val(MenuNew._Texttimer_8.Text)
            timerlabel.Text = CStr(ndigit1)
            Labeltimerstate.Text = "Bonus"
            namelabel.Text = "Bonus"
            Label2.Text = "Response Timer"
            ResponseTimer.Enabled = True
            ' Labelteam still holds the team that took the toss-up, so that team gets the bonus
            ' attempt.
            If Labelteam.Text = MenuNew._Text_0.Text Then B_1a = B_1a + 1
            If Labelteam.Text = MenuNew._Text_6.Text Then B_2a = B_2a + 1
            If Labelteam.Text = MenuNew._Text_12.Text Then B_3a = B_3a + 1
        End If
    End Sub
    ''' <summary>
    ''' strName keeps six rows per team: row W*6+1 holds the team name compared with the team
    ''' labels, and row W*6+playernumber+1 holds the player's tallies, so W = 1 and player 2 use
    ''' rows 7 and 9.
    ''' </summary>
    Sub USBwired(ByVal W As Integer, ByVal playernumber As Integer)
        Dim evalue As String
        ' While a name is shown, the buzz is dropped and the buzzers re-armed.
        If namelabel.Text <> "" Then
            MainForm.ClearArm()

        Else
        ResponseTimer.Enabled = False
        ' For model 712, team numbers from rfTeams up are rejected.
        If nModel = 712 Then
            If W > rfTeams - 1 Then

                MainForm.ClearArm()
                Exit Sub
            End If
        End If
        If SecondResponderFlag = True And HitCounter = 0 Then
            MainForm.ClearArm()
        End If
        If Labelalpha.Text = strName(W * 6 + 1, 1) And Labelalpha.BackColor = System.Drawing.Color.Orange Then

            MainForm.ClearArm()
            Exit Sub
        End If
        If LabelBeta.Text = strName(W * 6 + 1, 1) And LabelBeta.BackColor = System.Drawing.Color.Orange Then

            MainForm.ClearArm()
            Exit Sub
        End If
        If LabelGamma.Text = strName(W * 6 + 1, 1) And LabelGamma.BackColor = System.Drawing.Color.Orange Then

            MainForm.ClearArm()
            Exit Sub
        End If
        If QuestReadFlag = True Then
            Voice.speak(vbNullString, SpeechInterupt)
        End If
        If QuestShowFlag = True Then
            lblQuestion.SendToBack()
            lblQuestion.Visible = False
        End If
        If PPTFlag = True And doneThat = False Then
            doneThat = True
        End If
        If VRFlag = True Then My.Computer.Audio.Stop()
        ' The OLE value is in BGR order, giving red 255, green 128, blue 0. That is not
        ' Color.Orange, so this highlight alone does not lock the team out.
        If Labelalpha.Text = strName(W * 6 + 1, 1) Then _
                                                                               Labelalpha.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF)

        If LabelGamma.Text = strName(W * 6 + 1, 1) Then _
                                                                               LabelGamma.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF)
        If LabelBeta.Text = strName(W * 6 + 1, 1) Then _
                                                                               LabelBeta.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF)

        Labelteam.Text = Team(CObj(W), CObj(playernumber))
        namelabel.Text = Player(CObj(W), CObj(playernumber))

        ' Team sounds start at index 3, after the expiry sounds at 1 and 2.
        MainForm.BuzzSnd(Sound(W + 3))


        ' Each team block counts a toss-up attempt. An empty or zero timer adds to i1 with no
        ' time. Otherwise elapsed time (toss-up start minus time left) goes into ET1. AT1 divides
        ' by all attempts and shows three characters: start 5 with 3 and then 4 left gives ET1 3
        ' and AT1 1.5.
        If Labelteam.Text = MenuNew._Text_0.Text Then

            TU_1a = TU_1a + 1

            If Val(timerlabel.Text) = 0 Then
                i1 = i1 + 1
                Label25.Text = CStr(i1)
            End If

            If Val(timerlabel.Text) <> 0 Then _
           ET1 = ET1 + Val(MenuNew._Texttimer_7.Text) - Val(timerlabel.Text)
            If TU_1a <> 0 Then AT1 = ET1 / TU_1a
            evalue = CStr(AT1)
            Label27.Text = Mid(evalue, 1, 3)
        End If


        If Labelteam.Text = MenuNew._Text_6.Text Then
            TU_2a = TU_2a + 1
            If Val(timerlabel.Text) = 0 Then
                i2 = i2 + 1
                Label24.Text = CStr(i2)
            End If
            If Val(timerlabel.Text) <> 0 Then _
       ET2 = ET2 + Val(MenuNew._Texttimer_7.Text) - Val(timerlabel.Text)
            If TU_2a <> 0 Then AT2 = ET2 / TU_2a
            evalue = CStr(AT2)
            Label28.Text = Mid(evalue, 1, 3)
        End If


        If Labelteam.Text = MenuNew._Text_12.Text Then
            TU_3a = TU_3a + 1
            If Val(timerlabel.Text) = 0 Then
                i3 = i3 + 1
                Label23.Text = CStr(i3)
            End If
            If Val(timerlabel.Text) <> 0 Then _
      ET3 = ET3 + Val(MenuNew._Texttimer_7.Text) - Val(timerlabel.Text)
            If TU_3a <> 0 Then AT3 = ET3 / TU_3a
            evalue = CStr(AT3)
            Label21.Text = Mid(evalue, 1, 3)
        End If



        ' Player tallies split on empty timer text, not on a zero value. Column 4 counts timed
        ' buzzes, column 5 sums their elapsed time, and column 6 counts untimed ones; column 6 is
        ' written through Str, so it gains a leading space.
        If timerlabel.Text <> "" Then
            strName(W * 6 + playernumber + 1, 4) = Val(strName(W * 6 + playernumber + 1, 4)) + 1
            strName(W * 6 + playernumber + 1, 5) = Val(strName(W * 6 + playernumber + 1, 5)) + _
          Val(MenuNew._Texttimer_7.Text) - Val(timerlabel.Text)
        Else
            strName(W * 6 + playernumber + 1, 6) = Str(Val(strName(W * 6 + playernumber + 1, 6)) + 1)

        End If
        If Labelteam.Text = Labelalpha.Text Then _
                               ascorelabel.BackColor = System.Drawing.Color.LightGreen
        If Labelteam.Text = LabelBeta.Text Then _
                               bscorelabel.BackColor = System.Drawing.Color.LightGreen
        If Labelteam.Text = LabelGamma.Text Then _
                               gscorelabel.BackColor = System.Drawing.Color.LightGreen
        If TimerContFlag = False Then ResponseTimer.Enabled = False
        ' With the menu option on, a hesitation countdown replaces the response countdown, and its
        ' expiry shows Hesitation with no buzz.
        If MenuNew.ActivateResponseTimerToolStripMenuItem.Checked = True And _
       TimerContFlag = False Then
            ResponseTimer.Enabled = False
            ndigit1 = Val(MenuNew.TextResponseTimer.Text)
            timerlabel.Text = CStr(ndigit1)
            Label2.Text = "Hesitation Timer"
            ResponseTimer.Enabled = True
        End If
        End If

        ' These run outside the outer If, so they also run when a shown name caused the buzz to be
        ' only re-armed; the Exit Sub paths skip them.
        If CompSpotterFlag = True Then Voice.speak(Team(CObj(W), CObj(playernumber)) & _
           "      " & Player(CObj(W), CObj(playernumber)), 3)
        soundtimer.Enabled = True

    End Sub

End Class
