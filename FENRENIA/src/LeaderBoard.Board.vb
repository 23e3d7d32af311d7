' Runs the leaderboard window: up to eight teams' names and scores, a match clock, a response
' countdown, and mouse and key input that is passed back to the set-up menu and the main form. The
' window shares its state with the rest of the program through variables such as the team rows in
' strName, the flags, Minutes, Seconds, ndigit1 and Increment. Each time the window is activated
' it rebuilds the display from the set-up menu's text boxes. Timer2 counts the match clock down
' and writes it back to that menu, and ResponseTimer counts ndigit1 down to zero and then clears
' the main form's state. Clicking the name label resets flags and highlights through MainForm, and
' closing the window or pressing the set-up button hands control back to MenuNew.
Imports VB = Microsoft.VisualBasic

Partial Friend Class LeaderBoard
	Inherits System.Windows.Forms.Form
	'This variable is used to detect the difference between left and right mouse pair action

	Public Shared Property DefInstance() As LeaderBoard
		Get
			' A new board is built when none exists or the last one was disposed, so callers
			' always get a live form. The initializing flag is raised only around the constructor
			' call.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New LeaderBoard()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As LeaderBoard)
			' This replaces the cached instance directly; a Nothing or disposed value is rebuilt
			' on the next Get.
			m_vb6FormDefInstance = Value
		End Set
	End Property

	'UPGRADE_NOTE: Event ScoreBoard.FormClosing was upgraded to ScoreBoard_FormClosing. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
	Private Sub ScoreBoard_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' Closing the board by hand carries its scores and statistics back as the Set-up Menu
		' button does.
		If eventArgs.CloseReason = CloseReason.UserClosing Then Commandsetupmenu_Click_1(Commandsetupmenu, eventArgs)
		' For any close reason the menu is shown and the board hidden. Cancel is not set here, so
		' the close itself still goes ahead, and DefInstance builds a fresh board if this one ends
		' up disposed.
		MenuNew.Show()
		Hide()
	End Sub


	'UPGRADE_WARNING: Event ScoreBoard.Load may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub ScoreBoard_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim j As Integer

		If PPTFlag Then
			' Showing and then hiding the viewer makes it load before OpenNewPPTfile runs on it.
			' The wait form is put up before the file is opened.
			PPTViewer.Show()
			PPTViewer.Hide()
			PleaseWait.Show()
			PPTViewer.OpenNewPPTfile()
			'UPGRADE_WARNING: Screen property LeaderBoard.gbQuestTools has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
			gbQuestTools.Visible = True
		End If

		' Question display is only switched on here, never off, so the flag stays True once the
		' moderator's box has been checked at any load.
		If CompModerator.cb1.Checked = True Then
			QuestShowFlag = True
		End If

		If QuestReadFlag = True Then btnRptQuestion.Visible = True

		' This runs after the presentation block, so a presentation already opened above stays
		' open. Clearing PPTFlag only stops the slide advance and panel logic in the other
		' handlers.
		If TxtFlag Or VRFlag Then
			PPTFlag = False
			'UPGRADE_WARNING: Screen property LeaderBoard.gbQuestTools has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
			gbQuestTools.Visible = True
		End If

		' j takes the values 1, 7, 13, 19, 25, 31, 37 and 43, the first row of each of eight
		' six-row team blocks. Activated reads names and scores from these same rows. Each sort
		' entry gets the team name and a zero before BubbleSort runs.
		For j = 1 To 43 Step 6
			strSortName(j, 1) = strName(j, 1)
			strSortName(j, 2) = 0
		Next

		BubbleSort()

		' The same timing-button visibility is set again in Activated, so a change to the menu
		' item takes effect whenever the board regains focus.
		If MenuNew.DisplayTimingTabsToolStripMenuItem.Checked = True Then
			CommandT.Visible = True
			CommandB.Visible = True
			CommandA.Visible = True
			Command20.Visible = True
		Else
			CommandT.Visible = False
			CommandB.Visible = False
			CommandA.Visible = False
			Command20.Visible = False
		End If
	End Sub


	Private Sub ascorelabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		' Dividing the MouseButtons value by &H100000 gives 1 for the left button and 2 for the
		' right. Other buttons give values that match neither test below.
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim scorechange As Short


		' The change is a single step, not a running total: left gives +Increment, right gives
		' -Increment, and any other button gives 0. Only a left click raises ScoreIncreasedFlag,
		' which namelabel_MouseDown reads.
		scorechange = 0
		If Button = 1 Then
			scorechange = scorechange + Increment
			ScoreIncreasedFlag = True
		End If
		If Button = 2 Then scorechange = scorechange - Increment

		' Str pads a positive number with a leading space, so Right(…, 3) keeps the sign and up to
		' two digits: 5 gives " 5", 10 gives " 10" and -10 gives "-10". This label feeds
		' txtScore0.
		MenuNew.txtScore0.Text = VB.Right(Str(scorechange), 3)
		Exit Sub
	End Sub
	Private Sub ascorelabel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		' Prompts go to TextLabel, which Activated shows or hides from the Display Prompts menu
		' item. Moving over the bare form clears the prompt again.
		TextLabel.Text = "Left click increments score if highlighted.  Right click decrements score if highlighted"
		Exit Sub
	End Sub
	Private Sub bscorelabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim scorechange As Short


		scorechange = 0
		If Button = 1 Then
			' Same single-step rule as ascorelabel_MouseDown.
			scorechange = scorechange + Increment
			ScoreIncreasedFlag = True
		End If
		If Button = 2 Then scorechange = scorechange - Increment

		' This label's change goes to txtScore2.
		MenuNew.txtScore2.Text = VB.Right(Str(scorechange), 3)
		Exit Sub
	End Sub
	Private Sub bscorelabel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Left click increments score if highlighted.  Right click decrements score if highlighted"
		Exit Sub
	End Sub
	Private Sub clocklabel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Left click starts 'match' clock.  Right click stops 'match' clock."
		Exit Sub
	End Sub
	Private Sub CommandQuestion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
	End Sub
	Private Sub Commandsetupmenu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' Marking a score as raised makes the next name-label click take the full-reset path
		' instead of the second-responder path.
		ScoreIncreasedFlag = True
		Call spacekey()
		ResponseTimer.Enabled = True
		MainForm.ResetMods()
		' This stops the match clock and loads the response countdown from the menu's time-out
		' field, the same as stopping the clock by clicking it.
		Timer2.Enabled = False
		clocklabel.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
		ndigit1 = Val(MenuNew._Texttimer_9.Text)
		timerlabel.Text = CStr(ndigit1)
		namelabel.Text = "Time Out"
		ResponseTimer.Enabled = True
		' The clock is copied back to the menu so the next Activated resumes from it. Timer2
		' leaves " 0:00" at expiry, because Str(0) is " 0", and in that case the full match time
		' is put back instead.
		MenuNew._Texttimer_6.Text = clocklabel.Text
		If clocklabel.Text = " 0:00" Then
			MenuNew._Texttimer_6.Text = MatchTime
		End If
		MenuNew.Show()
		Exit Sub
	End Sub
	Private Sub Commandsetupmenu_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Commandsetupmenu.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Click here to set 'time-out' timer and return to Set-Up Menu."
	End Sub
	Private Sub ScoreBoard_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
		'used to clear the prompts from the tool bar.
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		' Empty text clears whatever prompt a control's MouseMove left behind.
		TextLabel.Text = ""
		Exit Sub
	End Sub
	Private Sub gscorelabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim scorechange As Short


		scorechange = 0
		If Button = 1 Then
			' Same single-step rule as ascorelabel_MouseDown.
			scorechange = scorechange + Increment
			ScoreIncreasedFlag = True
		End If
		If Button = 2 Then scorechange = scorechange - Increment

		' This label's change goes to txtScore1.
		MenuNew.txtScore1.Text = VB.Right(Str(scorechange), 3)
		Exit Sub
	End Sub
	Private Sub gscorelabel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Left click increments score if highlighted.  Right click decrements score if highlighted"
	End Sub

	Private Sub Labelalpha_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
	End Sub
	Private Sub Labelalpha_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Left click makes this team ineligible.  Right click to edit this team's score"
		Exit Sub
	End Sub


	Private Sub LabelBeta_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
	End Sub
	Private Sub LabelBeta_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Left click makes this team ineligible.  Right click to edit this team's score"
		Exit Sub
	End Sub
	Private Sub LabelGamma_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
	End Sub
	Private Sub LabelGamma_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Left click makes this team ineligible.  Right click to edit this team's score"
	End Sub


	Private Sub NameLabel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles namelabel.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Left click clears and arms the system. Right click arms unhighlighted teams only"
	End Sub

	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' Each option writes Increment only when it becomes checked, so unchecking the previous
		' option in the group does not overwrite the value. eventSender is late bound, so this
		' needs a sender with a Checked member.
		If eventSender.Checked Then Increment = 1
	End Sub
	Private Sub Option1_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Option1.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Sets score to change in increments of 1."
	End Sub
	Private Sub Option10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option10.CheckedChanged
		If eventSender.Checked Then Increment = 10
	End Sub
	Private Sub Option10_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Option10.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Sets score to change in increments of 10."
	End Sub
	Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
		If eventSender.Checked Then Increment = 5
	End Sub
	Private Sub Option5_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Option5.MouseMove
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Sets score to change in increments of 5."
	End Sub
	Private Sub porttimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles porttimer.Tick
	End Sub
	'UPGRADE_WARNING: Event ScoreBoard3.Activate may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub ScoreBoard3_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		Dim ts As Short

		ts = 0

		lblAns.Visible = False
		lblQuestion.Visible = False
		WebBrowser1.Visible = False

		' Increment is read again from the menu on every activation. Values outside 1 to 10 fall
		' back to 1, and so does non-numeric text, which Val turns into 0.
		Increment = Val(MenuNew.TextScoreIncrement.Text)
		If Increment < 1 Or Increment > 10 Then Increment = 1

		' Only 1, 5 and 10 have an option. A value such as 3 is kept in Increment but leaves the
		' options as they were. Checking an option fires its CheckedChanged, which writes the same
		' value back.
		Select Case Increment
			Case 1
				Option1.Checked = True
			Case 5
				Option5.Checked = True
			Case 10
				Option10.Checked = True

		End Select

		If MenuNew.DisplayTimingTabsToolStripMenuItem.Checked = True Then
			CommandT.Visible = True
			CommandB.Visible = True
			CommandA.Visible = True
			Command20.Visible = True
		Else
			CommandT.Visible = False
			CommandB.Visible = False
			CommandA.Visible = False
			Command20.Visible = False
		End If

		' The three blocks run in order, so the last true flag wins. With SBFlag and TxtFlag both
		' set, the question tools show and the science panel is hidden; PPTFlag hides both.
		If SBFlag Then
			'UPGRADE_WARNING: Screen property LeaderBoard.gbScienceBowl has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
			gbScienceBowl.Visible = True
			'UPGRADE_WARNING: Screen property LeaderBoard.gbQuestTools has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
			gbQuestTools.Visible = False
		End If

		If TxtFlag Then
			'UPGRADE_WARNING: Screen property LeaderBoard.gbQuestTools has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
			gbQuestTools.Visible = True

			'UPGRADE_WARNING: Screen property LeaderBoard.gbScienceBowl has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
			gbScienceBowl.Visible = False
		End If

		If PPTFlag Then
			'UPGRADE_WARNING: Screen property LeaderBoard.gbQuestTools has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
			gbQuestTools.Visible = False
			'UPGRADE_WARNING: Screen property LeaderBoard.gbScienceBowl has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
			gbScienceBowl.Visible = False
		End If

		MainForm.ResetMods()
		MainForm.NopRead()

		' Team k (bolTeams index 0 to 7) reads row 6k+1 of strName, taking column 1 as its name
		' and column 2 as its score. Teams whose flag is off are left untouched.
		If bolTeams(0) Then
			lblT1.Enabled = True
			lblS1.Enabled = True
			lbl1.Enabled = True
			lblT1.Text = strName(1, 1)
			lblS1.Text = strName(1, 2)
		End If

		If bolTeams(1) Then
			lblT2.Enabled = True
			lblS2.Enabled = True
			lbl2.Enabled = True
			lblT2.Text = strName(7, 1)
			lblS2.Text = strName(7, 2)
		End If

		If bolTeams(2) Then
			lblT3.Enabled = True
			lblS3.Enabled = True
			lbl5.Enabled = True
			lblT3.Text = strName(13, 1)
			lblS3.Text = strName(13, 2)
		End If

		If bolTeams(3) Then
			lblT4.Enabled = True
			lblS4.Enabled = True
			_L4_3.Enabled = True
			lblT4.Text = strName(19, 1)
			lblS4.Text = strName(19, 2)
		End If

		If bolTeams(4) Then
			lblT5.Enabled = True
			lblS5.Enabled = True
			_L5_4.Enabled = True
			lblT5.Text = strName(25, 1)
			lblS5.Text = strName(25, 2)
		End If

		If bolTeams(5) Then
			lblT6.Enabled = True
			lblS6.Enabled = True
			lbl6.Enabled = True
			lblT6.Text = strName(31, 1)
			lblS6.Text = strName(31, 2)
		End If

		If bolTeams(6) Then
			lblT7.Enabled = True
			lblS7.Enabled = True
			lbl7.Enabled = True
			lblT7.Text = strName(37, 1)
			lblS7.Text = strName(37, 2)
		End If

		If bolTeams(7) Then
			lblT8.Enabled = True
			lblS8.Enabled = True
			lbl8.Enabled = True
			lblT8.Text = strName(43, 1)
			lblS8.Text = strName(43, 2)
		End If

		' This parses the menu's clock text. For " 5:07", Left 3 is " 5:" and Val stops at the
		' colon, giving 5. Right 2 is "07", giving 7, and the seconds are rebuilt as "0" plus the
		' last character, "07", so the label shows " 5:07".
		Minutes = Val(VB.Left(MenuNew._Texttimer_6.Text, 3))
		Seconds = Val(VB.Right(MenuNew._Texttimer_6.Text, 2))
		SecString = Trim(Str(Seconds))

		If Seconds < 10 Then
			SecString = "0" & Trim(Str(Val(VB.Right(MenuNew._Texttimer_6.Text, 1))))
		End If

		' Zero seconds always shows as "00", whatever the text's last character was.
		If Seconds = 0 Then SecString = "00"

		clocklabel.Text = Str(Minutes) & ":" & SecString
		' The stopped-clock colour is set here without touching Timer2.
		clocklabel.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
		BubbleSort()
		' The name label is empty after a click, so it gets a placeholder.
		If namelabel.Text = "" Then namelabel.Text = "Inquisitor"
		If MenuNew.DisplayPromptsToolStripMenuItem.Checked = True Then
			TextLabel.Visible = True
		Else
			TextLabel.Visible = False
		End If

		lblQuestion.Visible = False
		WebBrowser1.Visible = False

	End Sub
	'UPGRADE_WARNING: Event clocklabel.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub clocklabel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clocklabel.Click
		' Each click toggles the match clock, and this handler leaves at most one of the two
		' timers running. Starting the clock stops the response countdown and blanks its display.
		' Stopping it reloads ndigit1 from the menu's time-out field, shows "Time Out" and starts
		' the countdown.
		If Timer2.Enabled = False Then
			Timer2.Enabled = True
			ResponseTimer.Enabled = False
			timerlabel.Text = ""
			clocklabel.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
		Else
			Timer2.Enabled = False
			clocklabel.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
			ndigit1 = Val(MenuNew._Texttimer_9.Text)
			timerlabel.Text = CStr(ndigit1)
			ndigit1 = Val(MenuNew._Texttimer_9.Text)
			timerlabel.Text = CStr(ndigit1)
			namelabel.Text = "Time Out"
			ResponseTimer.Enabled = True
		End If


	End Sub
	'UPGRADE_WARNING: Event ScoreBoard.namelabel.MouseDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub namelabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles namelabel.MouseDown
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000

		' Sorting runs on every click, before anything is cleared.
		BubbleSort()

		' Both buttons clear the same four labels and stop the response countdown. Which reset
		' follows depends on the flags below, not on the button.
		If Button = 1 Then
			namelabel.Text = ""
			Labelteam.Text = ""
			timerlabel.Text = ""
			Labeltimerstate.Text = ""
			ResponseTimer.Enabled = False
		End If
		If Button = 2 Then
			namelabel.Text = ""
			Labelteam.Text = ""
			timerlabel.Text = ""
			Labeltimerstate.Text = ""
			ResponseTimer.Enabled = False

		End If


		' A second responder is pending when SecondResponderFlag and GotOneFlag are set and no
		' score has been raised since. In that case only those two flags and the blink are
		' cleared, and the highlights stay. Any other state, including one after a score increase,
		' takes the full reset of highlights, flags, main form state and speech.
		If SecondResponderFlag And (Not ScoreIncreasedFlag) And GotOneFlag = True Then
			SecondResponderFlag = False
			GotOneFlag = False
			TimerBlink.Enabled = False
			MainForm.ResetMods()
		Else
			GotOneFlag = False
			TimerBlink.Enabled = False
			ScoreIncreasedFlag = False
			SecondResponderFlag = False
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
			' Speech is called with Nothing and SpeechInterupt when either question reading or
			' spotting is on.
			If QuestReadFlag Then Voice.speak(Nothing, SpeechInterupt)
			If CompSpotterFlag Then Voice.speak(Nothing, SpeechInterupt)

			' doneThat allows one slide advance until that flag is reset.
			If PPTFlag And (Not doneThat) Then
				PPTViewer.NextSlide()
				doneThat = True
			End If
			If QuestShowFlag Then
				lblQuestion.SendToBack()
				lblQuestion.Visible = False
				WebBrowser1.Visible = False
			End If
			' This restores the text that ResponseTimer_Tick compares against, so the next expiry
			' is treated as a response time-out, not hesitation.
			Label2.Text = "Response Timer"
		End If
	End Sub
	'UPGRADE_WARNING: Event ResponseTimer.Timer may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub ResponseTimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ResponseTimer.Tick

		' The count drops by one per tick. With a menu time-out of 5, ndigit1 reads 4, 3, 2 and 1,
		' and the fifth tick reaches 0 and runs the expiry block. The timer stops itself there, so
		' no further ticks follow.
		ndigit1 = ndigit1 - 1
		timerlabel.Text = CStr(ndigit1)
		If ndigit1 <= 0 Then
			MainForm.Timer1.Enabled = False
			MainForm.Clear()
			porttimer.Enabled = False
			ResponseTimer.Enabled = False
			' Label2's text selects the outcome. "Hesitation Timer" shows Hesitation with no buzz;
			' any other text shows Time Expired and buzzes. Only the exact text "Response Timer"
			' also speaks it when spotting is on.
			If Label2.Text = "Hesitation Timer" Then
				namelabel.Text = "Hesitation"
			Else
				namelabel.Text = "Time Expired"
				MainForm.BuzzSnd((Sound(1)))
			End If
			' Refresh repaints at once, so the message appears before the slide change and speech
			' calls that follow.
			Refresh()
			If PPTFlag And (Not doneThat) Then
				PPTViewer.NextSlide()
				doneThat = True
			End If
			If QuestShowFlag Then
				lblQuestion.SendToBack()
				lblQuestion.Visible = False
			End If
			If CompSpotterFlag And Label2.Text = "Response Timer" Then Voice.speak("Time Expired", SpeechInterupt)

			MainForm.ResetMods()
			' Both expiry paths, this one and the match clock's, start soundtimer and clear
			' ClearSoundFlag.
			soundtimer.Enabled = True
			ClearSoundFlag = False
			Labeltimerstate.Text = ""

		End If
	End Sub


	'UPGRADE_WARNING: Event Timer2.Timer may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
		' At 0:00 the clock stops itself. Because Timer2 is then disabled, the minute rollover
		' below is skipped and Seconds is clamped at 0, so the label settles on " 0:00".
		If Minutes = 0 And Seconds = 0 Then
			Timer2.Enabled = False
			namelabel.Text = "Clock Expired"

			Refresh()
			If CompSpotterFlag Then Voice.speak("clock expired", SpeechInterupt)
			soundtimer.Enabled = True
			ClearSoundFlag = False
			Refresh()
			If CompSpotterFlag Then Voice.speak("clock expired", SpeechInterupt)
		End If
		' This runs only at expiry. doneThat limits it to one slide advance per
		' reset of that flag.
		If PPTFlag And (Not doneThat) And Minutes = 0 And Seconds = 0 Then
			PPTViewer.NextSlide()
			doneThat = True
		End If
		' Rollover example: at 1:00, Minutes drops to 0 and Seconds becomes 60. The decrement
		' below makes it 59, and the clock shows " 0:59".
		If Seconds = 0 And Timer2.Enabled Then
			Minutes = Minutes - 1
			Seconds = 60
			SecString = "00"
		End If

		Seconds = Seconds - 1
		If Seconds < 0 Then Seconds = 0

		' For Seconds 9, Str gives " 9", so the next line builds "09". For 30, this line alone
		' gives "30".
		SecString = VB.Right(Str(Seconds), 2)

		If Seconds < 10 Then SecString = "0" & VB.Right(Str(Seconds), 1)
		clocklabel.Text = Str(Minutes) & ":" & SecString
		' Writing back keeps the menu's copy current, so Activated and the set-up button resume
		' from the live time.
		MenuNew._Texttimer_6.Text = Str(Minutes) & ":" & SecString

	End Sub


	'UPGRADE_WARNING: Event ScoreBoard.KeyDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub ScoreBoard_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		' The Space key hands off to spacekey, the same routine the set-up button calls first.
		If KeyCode = System.Windows.Forms.Keys.Space Then
			spacekey()
		End If
	End Sub
End Class
