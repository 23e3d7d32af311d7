' Handles the buzz-in and scoring side of the leaderboard form. A buzzer call locks in the first
' responder, shows their name, colours their team's score label and records response counts and
' times in strName. The space-key routine clears all of that so the next buzz can be accepted.
' Timer buttons and clicks on the timer label load the toss-up, bonus, auxiliary or math bonus
' start value into timerlabel and restart ResponseTimer. Clicks on the eight score labels change
' scores and write them back into strSortName, which BubbleSort reorders by score and the setup
' button copies back to the menu form by team name; namelabel acts as the shared lock, since any
' text in it makes new buzzes be ignored.
Imports System.Math

Partial Friend Class LeaderBoard
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Returns the form to waiting for a buzz: it empties the name, team and timer labels, restarts
	''' porttimer, stops ResponseTimer, clears the flags, whitens every score label and resets the
	''' main form's arm state. Emptying namelabel here is what lets USBwired accept the next
	''' responder.
	''' </summary>
	Sub spacekey()
		
		namelabel.Text = ""
		Labelteam.Text = ""
		porttimer.Enabled = True
        timerlabel.Text = ""
		Labeltimerstate.Text = ""
		ResponseTimer.Enabled = False
		
		' Comparisons bind tighter than And, so this branch runs only when SecondResponderFlag and
		' GotOneFlag are set and ScoreIncreasedFlag is not.
		If SecondResponderFlag And ScoreIncreasedFlag = False And GotOneFlag = True Then
			SecondResponderFlag = False
			GotOneFlag = False
			TimerBlink.Enabled = False
			
			MainForm.ResetMods()
			MainForm.NopRead()
			MainForm.ClearArm()
		End If
		GotOneFlag = False
		TimerBlink.Enabled = False
		
		ScoreIncreasedFlag = False
		
		SecondResponderFlag = False
		
		' Undo the LightGreen highlight that USBwired puts on the buzzing team's score label; all
		' eight are reset because the highlighted one is found by name match and not tracked.
		lblS1.BackColor = System.Drawing.Color.WhiteSmoke
		lblS2.BackColor = System.Drawing.Color.WhiteSmoke
		lblS3.BackColor = System.Drawing.Color.WhiteSmoke
		lblS4.BackColor = System.Drawing.Color.WhiteSmoke
		lblS5.BackColor = System.Drawing.Color.WhiteSmoke
		lblS6.BackColor = System.Drawing.Color.WhiteSmoke
		lblS7.BackColor = System.Drawing.Color.WhiteSmoke
		lblS8.BackColor = System.Drawing.Color.WhiteSmoke
		
		MainForm.ResetMods()
		MainForm.NopRead()
		MainForm.ClearArm()
		
		
		If QuestReadFlag = True Then
			Voice.Speak(Nothing, SpeechInterupt) ' turn off speech
		End If
		
		'stop speaking upon response
		If CompSpotterFlag = True Then
            Voice.Speak(Nothing, SpeechInterupt) ' turn off speech
		End If
		
		' doneThat lets the slide advance only once; nothing in this file sets it back to False,
		' so while it stays True later calls skip the advance.
		If PPTFlag And doneThat = False Then
			PPTViewer.NextSlide()
			doneThat = True
		End If
		
		If QuestReadFlag = True Then
            Voice.Speak(Nothing, SpeechInterupt) ' turn off speech
		End If
		
		' Hide the question text and the browser panel once the response is cleared.
		If QuestShowFlag = True Then
			lblQuestion.SendToBack()
			lblQuestion.Visible = False
			WebBrowser1.Visible = False
		End If
		
		' Restore the caption that USBwired changes to "Hesitation Timer".
		Label2.Text = "Response Timer"
		
		
	End Sub
	
	
	
	
	
	Private Sub TimerBlink_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TimerBlink.Tick

    End Sub
	
	
	Private Sub timerlabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles timerlabel.MouseDown
        ' MouseButtons.Left is &H100000 and Right is &H200000, so integer division gives 1 for a
        ' left click and 2 for a right click.
        Dim Button As Short = CShort(eventArgs.Button \ &H100000)
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000

        ' A left click starts a toss-up only when nobody has buzzed and no bonus is showing;
        ' clearing TimerContFlag lets a later buzz switch to the hesitation timer.
        If Button = 1 And namelabel.Text = "" Then
            TimerContFlag = False
            ResponseTimer.Enabled = False
            ndigit1 = Val(MenuNew._Texttimer_7.Text)
            timerlabel.Text = CStr(ndigit1)
            Labeltimerstate.Text = "Toss Up"
            ResponseTimer.Enabled = True
        End If

        ' Right click loads the bonus time and stops porttimer; the next block runs on the same
        ' click and repeats this after spacekey.
        If Button = 2 Then

            MainForm.ResetMods()

            ResponseTimer.Enabled = False
            porttimer.Enabled = False
            ndigit1 = Val(MenuNew._Texttimer_8.Text)
            timerlabel.Text = CStr(ndigit1)
            Labeltimerstate.Text = "Bonus"
            namelabel.Text = "Bonus"
            ResponseTimer.Enabled = True
        End If

        ' This runs straight after the block above on the same right click. spacekey clears the
        ' buzz state, so the bonus value and the name label are set again after that call.
        If Button = 2 Then
            ResponseTimer.Enabled = False
            porttimer.Enabled = True

            spacekey()
            ndigit1 = Val(MenuNew._Texttimer_8.Text)
            timerlabel.Text = CStr(ndigit1)
            Labeltimerstate.Text = "Bonus"
            namelabel.Text = "Bonus"
            ResponseTimer.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Receives a buzz from team slot w and player playernumber. The first call wins, because it
    ''' fills namelabel and every later call leaves at the check below until spacekey empties it.
    ''' </summary>
    Sub USBwired(ByVal w As Integer, ByVal playernumber As Integer)

        Dim index As Integer

        If namelabel.Text <> "" Then
            Exit Sub
        End If

        ' For model 712, slots at or above rfTeams are rejected and the arm state is cleared, so
        ' the buzz is dropped.
        If nModel = 712 Then
            If w > rfTeams - 1 Then
                MainForm.ClearArm()
                Exit Sub
            End If
        End If

        index = w

        If QuestReadFlag = True Then
            Voice.Speak(Nothing, SpeechInterupt) ' turn off speech
        End If

        If QuestShowFlag = True Then
            lblQuestion.SendToBack()
            lblQuestion.Visible = False
        End If

        If PPTFlag And doneThat = False Then
            PPTViewer.NextSlide()
            doneThat = True
        End If

        ' Labelteam is what the score labels are matched against further down.
        Labelteam.Text = Team(w, playernumber)
        namelabel.Text = Player(w, playernumber)

        ' Each slot plays its own sound, taken from PC_Consts.Sound at an offset of three.
        MainForm.BuzzSnd(PC_Consts.Sound(w + 3))
        ResponseTimer.Enabled = False

        ' strName rows are grouped six per team slot, with the team row at index*6+1; for w = 2
        ' and playernumber = 3 the player row is 16 and the team row is 13. Column 4 counts
        ' responses for both rows.
        strName(index * 6 + playernumber + 1, 4) = Str(Val(strName(index * 6 + playernumber + 1, 4)) + 1) 'number of responses
        strName(index * 6 + 1, 4) = Str(Val(strName(index * 6 + 1, 4)) + 1)

        ' Column 5 adds up how long the responder took: the toss-up start value minus what
        ' timerlabel shows, so a 10 second toss-up buzzed at 7 adds 3. This is skipped when
        ' timerlabel is empty, as it is after spacekey.
        If timerlabel.Text <> "" Then
            strName(index * 6 + playernumber + 1, 5) = _
                 Val(strName(index * 6 + playernumber + 1, 5)) _
                  + Val(MenuNew._Texttimer_7.Text) - Val(timerlabel.Text)
            strName(index * 6 + 1, 5) = Val(strName(index * 6 + 1, 5)) _
                  + Val(MenuNew._Texttimer_7.Text) _
                  - Val(timerlabel.Text)
        End If

        ' The score label is chosen by comparing team names, because BubbleSort may have moved the
        ' team to any of the eight positions.
        If Labelteam.Text = lblT1.Text Then
            lblS1.BackColor = System.Drawing.Color.LightGreen
        End If

        If Labelteam.Text = lblT2.Text Then
            lblS2.BackColor = System.Drawing.Color.LightGreen
        End If

        If Labelteam.Text = lblT3.Text Then
            lblS3.BackColor = System.Drawing.Color.LightGreen
        End If

        If Labelteam.Text = lblT4.Text Then
            lblS4.BackColor = System.Drawing.Color.LightGreen
        End If

        If Labelteam.Text = lblT5.Text Then
            lblS5.BackColor = System.Drawing.Color.LightGreen
        End If

        If Labelteam.Text = lblT6.Text Then
            lblS6.BackColor = System.Drawing.Color.LightGreen
        End If

        If Labelteam.Text = lblT7.Text Then
            lblS7.BackColor = System.Drawing.Color.LightGreen
        End If

        If Labelteam.Text = lblT8.Text Then
            lblS8.BackColor = System.Drawing.Color.LightGreen
        End If

        If CompSpotterFlag = True Then
            ' In spotter mode the team name and then the player name are spoken.
            Voice.Speak(Team(w, playernumber) & "      " & Player(w, playernumber), 3)
        End If

        soundtimer.Enabled = True

        ' Unless an auxiliary timer set TimerContFlag, a buzz replaces the running time with the
        ' hesitation time and relabels the timer.
        If MenuNew.ActivateResponseTimerToolStripMenuItem.Checked = True And TimerContFlag = False Then
            ResponseTimer.Enabled = False
            ndigit1 = Val(MenuNew.TextResponseTimer.Text)
            timerlabel.Text = CStr(ndigit1)
            Label2.Text = "Hesitation Timer"
            ResponseTimer.Enabled = True 'remember to turn timer off when button is pushed to prevent timer reset
        End If

    End Sub


    Private Sub timerlabel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles timerlabel.MouseMove
        Dim Button As Short = CShort(eventArgs.Button \ &H100000)
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        TextLabel.Text = "Left click starts 'toss-up' timer.  Right click starts 'bonus' timer."

    End Sub


    ''' <summary>
    ''' Toss-up button; it does the same as a left click on timerlabel, but it does not first check
    ''' that namelabel is empty.
    ''' </summary>
    Private Sub CommandT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandT.Click

        TimerContFlag = False
        ResponseTimer.Enabled = False
        ndigit1 = Val(MenuNew._Texttimer_7.Text)
        timerlabel.Text = CStr(ndigit1)
        Labeltimerstate.Text = "Toss Up"
        ResponseTimer.Enabled = True

    End Sub


    Private Sub CommandA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandA.Click

        ' With the menu option checked, TimerContFlag is set so that a buzz during this timer
        ' leaves it running instead of switching to the hesitation timer in USBwired. If the
        ' option is unchecked, the flag keeps whatever value it already had.
        If MenuNew.MathTimerContinuesToolStripMenuItem.Checked = True Then
            TimerContFlag = True
        End If
        ResponseTimer.Enabled = False
        ndigit1 = Val(MenuNew._Texttimer_10.Text)
        timerlabel.Text = CStr(ndigit1)
        Labeltimerstate.Text = "Auxillary"
        ResponseTimer.Enabled = True

    End Sub


    ''' <summary>
    ''' Bonus button; writing "Bonus" into namelabel makes USBwired ignore buzzes until spacekey
    ''' clears it.
    ''' </summary>
    Private Sub CommandB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandB.Click

        MainForm.ResetMods()

        ResponseTimer.Enabled = False
        ndigit1 = Val(MenuNew._Texttimer_8.Text)
        timerlabel.Text = CStr(ndigit1)
        Labeltimerstate.Text = "Bonus"
        namelabel.Text = "Bonus"
        ResponseTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Math bonus timer; like the bonus button it fills namelabel, so buzzes are ignored, but it
    ''' leaves the main form's mods as they are.
    ''' </summary>
    Private Sub Command20_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command20.Click

        ResponseTimer.Enabled = False
        ndigit1 = Val(MenuNew.TextMathBonus.Text)
        timerlabel.Text = CStr(ndigit1)
        Labeltimerstate.Text = "Math Bonus"
        namelabel.Text = "Math Bonus"
        ResponseTimer.Enabled = True
    End Sub


    Private Sub ReadRptsBtn_Click()

    End Sub


    Private Sub Commandsetupmenu_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commandsetupmenu.Click
        Dim k As Integer

        TimeOut()

        ' k takes 1, 7, 13, 19, 25, 31, 37, 43, the eight sorted team rows. After sorting, the
        ' rows no longer match the menu positions, so each score is placed by matching its team
        ' name.
        For k = 1 To 43 Step 6

            If strSortName(k, 1) = MenuNew.lblTeam_0.Text Then
                MenuNew.txtScore0.Text = strSortName(k, 2)
            End If

            If strSortName(k, 1) = MenuNew.lblTeam_1.Text Then
                MenuNew.txtScore1.Text = strSortName(k, 2)
            End If

            If strSortName(k, 1) = MenuNew.lblTeam_2.Text Then
                MenuNew.txtScore2.Text = strSortName(k, 2)
            End If

            If strSortName(k, 1) = MenuNew.lblTeam_3.Text Then
                MenuNew.txtScore3.Text = strSortName(k, 2)
            End If

            If strSortName(k, 1) = MenuNew.lblTeam_4.Text Then
                MenuNew.txtScore4.Text = strSortName(k, 2)
            End If

            If strSortName(k, 1) = MenuNew.lblTeam_5.Text Then
                MenuNew.txtScore5.Text = strSortName(k, 2)
            End If

            If strSortName(k, 1) = MenuNew.lblTeam_6.Text Then
                MenuNew.txtScore6.Text = strSortName(k, 2)
            End If

            If strSortName(k, 1) = MenuNew.lblTeam_7.Text Then
                MenuNew.txtScore7.Text = strSortName(k, 2)
            End If

        Next k

        ' Once the menu's score boxes hold the current scores, the stats are rebuilt and the menu
        ' form is shown in place of this one.
        MenuNew.FillStatArray()
        MenuNew.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Sorts the team rows of strSortName (1, 7, 13 and so on, step 6) by the score in column 2,
    ''' highest first, and then shows the result in the eight label pairs. Val is used for the
    ''' comparison, so " 9" ranks below " 10", and only columns 1 and 2 are moved.
    ''' </summary>
    Sub BubbleSort()
        Dim itemp1 As String
        Dim itemp2 As String

        Dim K As Integer
        Dim J As Integer

        ' For model 712, J runs from 1 to 25 and is compared with J+6, so six rows up to 31 are
        ' sorted; otherwise J runs to 37 and all eight rows up to 43 are sorted. The outer loop
        ' makes as many passes as there are compared pairs, which is enough for any row to bubble
        ' all the way. For example, 10 in row 1 and 30 in row 7 swap, so that row 1 holds 30.
        If nModel = 712 Then
            'bubble sort
            For K = 1 To 30 Step 6  ' Determine number of times to loop
                For J = 1 To 30 Step 6  ' Loop through array
                    If Val(strSortName(J + 6, 2)) > Val(strSortName(J, 2)) Then
                        itemp1 = strSortName(J, 1)
                        itemp2 = strSortName(J, 2)
                        strSortName(J, 1) = strSortName(J + 6, 1)
                        strSortName(J, 2) = strSortName(J + 6, 2)
                        strSortName(J + 6, 1) = itemp1
                        strSortName(J + 6, 2) = itemp2
                    End If
                Next J
            Next K
        Else
            'bubble sort
            For K = 1 To 42 Step 6  ' Determine number of times to loop
                For J = 1 To 42 Step 6  ' Loop through array
                    If Val(strSortName(J + 6, 2)) > Val(strSortName(J, 2)) Then
                        itemp1 = strSortName(J, 1)
                        itemp2 = strSortName(J, 2)
                        strSortName(J, 1) = strSortName(J + 6, 1)
                        strSortName(J, 2) = strSortName(J + 6, 2)
                        strSortName(J + 6, 1) = itemp1
                        strSortName(J + 6, 2) = itemp2
                    End If
                Next J
            Next K
        End If

        ' Label pair N shows row (N-1)*6+1, so lblT3 and lblS3 show row 13.
        lblT1.Text = strSortName(1, 1)
        lblS1.Text = strSortName(1, 2)
        lblT2.Text = strSortName(7, 1)
        lblS2.Text = strSortName(7, 2)
        lblT3.Text = strSortName(13, 1)
        lblS3.Text = strSortName(13, 2)
        lblT4.Text = strSortName(19, 1)
        lblS4.Text = strSortName(19, 2)
        lblT5.Text = strSortName(25, 1)
        lblS5.Text = strSortName(25, 2)
        lblT6.Text = strSortName(31, 1)
        lblS6.Text = strSortName(31, 2)
        lblT7.Text = strSortName(37, 1)
        lblS7.Text = strSortName(37, 2)
        lblT8.Text = strSortName(43, 1)
        lblS8.Text = strSortName(43, 2)

    End Sub


    ''' <summary>
    ''' Score label 1 is tied to row 1 of strSortName. A left click adds Increment, a right click
    ''' subtracts it, and the shown text is cut to its last three characters.
    ''' </summary>
    Private Sub _SLabel_0_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS1.MouseDown
        Dim Button As Integer = e.Button
        Dim x As Integer

        'left click
        If Button = 1048576 Then
            ' Str puts a leading space before non-negative numbers, so Right(...,3) gives " 25"
            ' for 25 and "120" for 120. Above 999 the leading digit is lost, so 1050 shows as
            ' "050".
            x = Val(lblS1.Text) : x = x + Increment : lblS1.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            IncrementStats()
            ' spacekey reads this flag to tell a scored response from an unscored one.
            ScoreIncreasedFlag = True
        End If

        'right click
        If Button = 2097152 Then
            x = Val(lblS1.Text) : x = x - Increment : lblS1.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            DecrementStats()
        End If

        ' Write the new score back into the team's row so that the next BubbleSort and the setup
        ' button see it.
        strSortName(1, 2) = lblS1.Text

    End Sub


    ''' <summary>
    ''' Same handling as score label 1, for row 7; label N always writes row (N-1)*6+1.
    ''' </summary>
    Private Sub _SLabel_1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS2.MouseDown
        Dim Button As Integer = e.Button
        Dim x As Integer

        'left click
        If Button = 1048576 Then
            x = Val(lblS2.Text) : x = x + Increment : lblS2.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            ScoreIncreasedFlag = True
            IncrementStats()
        End If

        'right click
        If Button = 2097152 Then
            x = Val(lblS2.Text) : x = x - Increment : lblS2.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            DecrementStats()
        End If

        strSortName(7, 2) = lblS2.Text

    End Sub


    Private Sub _SLabel_2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS3.MouseDown
        Dim Button As Integer = e.Button
        Dim x As Integer

        'left click
        If Button = 1048576 Then
            x = Val(lblS3.Text) : x = x + Increment : lblS3.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            ScoreIncreasedFlag = True
            IncrementStats()
        End If

        'right click
        If Button = 2097152 Then
            x = Val(lblS3.Text) : x = x - Increment : lblS3.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            DecrementStats()
        End If

        strSortName(13, 2) = lblS3.Text

    End Sub


    Private Sub _SLabel_3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS4.MouseDown
        Dim Button As Integer = e.Button
        Dim x As Integer

        'left click
        If Button = 1048576 Then
            x = Val(lblS4.Text) : x = x + Increment : lblS4.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            ScoreIncreasedFlag = True
            IncrementStats()
        End If

        'right click
        If Button = 2097152 Then
            x = Val(lblS4.Text) : x = x - Increment : lblS4.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            DecrementStats()
        End If

        strSortName(19, 2) = lblS4.Text

    End Sub


    Private Sub _SLabel_4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS5.MouseDown
        Dim Button As Integer = e.Button
        Dim x As Integer

        'left click
        If Button = 1048576 Then
            x = Val(lblS5.Text) : x = x + Increment : lblS5.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            ScoreIncreasedFlag = True
            IncrementStats()
        End If

        'right click
        If Button = 2097152 Then
            x = Val(lblS5.Text) : x = x - Increment : lblS5.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            DecrementStats()
        End If

        strSortName(25, 2) = lblS5.Text

    End Sub


    Private Sub _SLabel_5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS6.MouseDown
        Dim Button As Integer = e.Button
        Dim x As Integer

        'left click
        If Button = 1048576 Then
            x = Val(lblS6.Text) : x = x + Increment : lblS6.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            ScoreIncreasedFlag = True
            IncrementStats()
        End If

        'right click
        If Button = 2097152 Then
            x = Val(lblS6.Text) : x = x - Increment : lblS6.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            DecrementStats()
        End If

        strSortName(31, 2) = lblS6.Text

    End Sub


    Private Sub _SLabel_6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS7.MouseDown
        Dim Button As Integer = e.Button
        Dim x As Integer

        'left click
        If Button = 1048576 Then
            x = Val(lblS7.Text) : x = x + Increment : lblS7.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            ScoreIncreasedFlag = True
            IncrementStats()
        End If

        'right click
        If Button = 2097152 Then
            x = Val(lblS7.Text) : x = x - Increment : lblS7.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            DecrementStats()
        End If

        strSortName(37, 2) = lblS7.Text

    End Sub


    Private Sub _SLabel_7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS8.MouseDown
        Dim Button As Integer = e.Button
        Dim x As Integer

        'left click
        If Button = 1048576 Then
            x = Val(lblS8.Text) : x = x + Increment : lblS8.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            ScoreIncreasedFlag = True
            IncrementStats()
        End If

        'right click
        If Button = 2097152 Then
            x = Val(lblS8.Text) : x = x - Increment : lblS8.Text = Microsoft.VisualBasic.Right(Str(x), 3)
            DecrementStats()
        End If

        strSortName(43, 2) = lblS8.Text

    End Sub


	''' <summary>
	''' Sorts by score and redraws the eight team and score label pairs from the sorted rows.
	''' </summary>
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		BubbleSort()
		
		lblT1.Text = strSortName(1, 1)
		lblS1.Text = strSortName(1, 2)
		lblT2.Text = strSortName(7, 1)
		lblS2.Text = strSortName(7, 2)
		lblT3.Text = strSortName(13, 1)
		lblS3.Text = strSortName(13, 2)
		lblT4.Text = strSortName(19, 1)
		lblS4.Text = strSortName(19, 2)
		lblT5.Text = strSortName(25, 1)
		lblS5.Text = strSortName(25, 2)
		lblT6.Text = strSortName(31, 1)
		lblS6.Text = strSortName(31, 2)
		lblT7.Text = strSortName(37, 1)
		lblS7.Text = strSortName(37, 2)
		lblT8.Text = strSortName(43, 1)
		lblS8.Text = strSortName(43, 2)

	End Sub
	
	
	''' <summary>
	''' A click here only shows help text; starting and stopping the clock is not handled in this
	''' method.
	''' </summary>
	Private Sub ClockLabel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles clocklabel.MouseDown
		TextLabel.Text = "Left click starts clock.  Right click stops clock and sets Time Out Timer"
	End Sub


    ''' <summary>
    ''' Hovering over a score label shows how clicks change the score.
    ''' </summary>
    Private Sub _SLabel_0_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS1.MouseMove

        TextLabel.Text = "Left click increments score.  Right click decrements score."

    End Sub

    Private Sub _SLabel_1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS1.MouseMove

        TextLabel.Text = "Left click increments score.  Right click decrements score."

    End Sub

    Private Sub _SLabel_2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS1.MouseMove

        TextLabel.Text = "Left click increments score.  Right click decrements score."

    End Sub

    Private Sub _SLabel_3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS1.MouseMove

        TextLabel.Text = "Left click increments score.  Right click decrements score."

    End Sub

    Private Sub _SLabel_4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS1.MouseMove

        TextLabel.Text = "Left click increments score.  Right click decrements score."

    End Sub

    Private Sub _SLabel_5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS1.MouseMove

        TextLabel.Text = "Left click increments score.  Right click decrements score."

    End Sub

End Class
