#Region "Imports Statements"
' ---------------- Imports Statements
Imports System.Threading
Imports System.Drawing.Drawing2D
#End Region

Partial Friend Class CutThroat
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs a quiz-match scoreboard form. It counts down a match clock and a per-response timer,
	''' shows mouse prompts and question displays, and passes score adjustments back to the MenuNew
	''' set-up form. DefInstance returns one shared form and builds a new one whenever none exists
	''' or the last was disposed, raising m_InitializingDefInstance only while the constructor runs.
	''' Load fills strSortName and calls BubbleSort, and Activated rebuilds the clock and score
	''' increment from MenuNew's text boxes each time the form gains focus. Clicking the clock label
	''' toggles Timer2, which writes the time back to MenuNew; stopping it starts ResponseTimer, and
	''' clicking the name label clears the response and rearms MainForm.
	''' </summary>
	Public Shared Property DefInstance() As CutThroat
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New CutThroat
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As CutThroat)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub ScoreBoard_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' Closing the board by hand carries its statistics back as the Set-up Menu button does.
		If e.CloseReason = CloseReason.UserClosing Then Commandsetupmenu_Click_1(Commandsetupmenu, e)
		' MenuNew is shown and the board hidden for every close reason, not only user closes.
		MenuNew.Show()
		Me.Hide()
	End Sub
	
	Private Sub ScoreBoard_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Dim x As Integer
		' With PowerPoint questions on, the viewer form is shown and hidden at once, PleaseWait is
		' shown, and the presentation file is opened before the question tools appear.
		If PPTFlag Then
			PPTViewer.Show()
			PPTViewer.Hide()
			PleaseWait.Show()
			PPTViewer.OpenNewPPTfile()
			gbQuestTools.Visible = True
		End If
		If CompModerator.cb1.Checked = True Then QuestShowFlag = True
		If QuestReadFlag = True Then btnRptQuestion.Visible = True
		' A text or VR question source switches PPTFlag off, so the slide-advance steps in the
		' clock, timer and name-label handlers are skipped.
		If TxtFlag = True Or VRFlag = True Then
			PPTFlag = False
			gbQuestTools.Visible = True
		End If
		
		' strSortName rows 1 to 40 are filled from strName in blocks of five, and each later block
		' skips one more source row. Rows 2 to 6 copy to 1 to 5, then x = 7 copies strName(8) into
		' strSortName(6). strName rows 1, 7, 13, 19, 25, 31, 37 and 43 are never read.
		For x = 2 To 6
			strSortName(x - 1, 1) = strName(x, 1)
			strSortName(x - 1, 2) = strName(x, 2)
			If strSortName(x - 1, 2) = "" Then strSortName(x - 1, 2) = "0"
		Next 
		For x = 7 To 11
			strSortName(x - 1, 1) = strName(x + 1, 1)
			strSortName(x - 1, 2) = strName(x + 1, 2)
			If strSortName(x - 1, 2) = "" Then strSortName(x - 1, 2) = "0"
		Next 
		For x = 12 To 16
			strSortName(x - 1, 1) = strName(x + 2, 1)
			strSortName(x - 1, 2) = strName(x + 2, 2)
			If strSortName(x - 1, 2) = "" Then strSortName(x - 1, 2) = "0"
		Next 
		' From this block on, a blank column 2 is copied as it is, without the "0" substitute.
		For x = 17 To 21
			strSortName(x - 1, 1) = strName(x + 3, 1)
			strSortName(x - 1, 2) = strName(x + 3, 2)
		Next 
		For x = 22 To 26
			strSortName(x - 1, 1) = strName(x + 4, 1)
			strSortName(x - 1, 2) = strName(x + 4, 2)
		Next 
		For x = 27 To 31
			strSortName(x - 1, 1) = strName(x + 5, 1)
			strSortName(x - 1, 2) = strName(x + 5, 2)
		Next 
		For x = 32 To 36
			strSortName(x - 1, 1) = strName(x + 6, 1)
			strSortName(x - 1, 2) = strName(x + 6, 2)
		Next 
		For x = 37 To 41
			strSortName(x - 1, 1) = strName(x + 7, 1)
			strSortName(x - 1, 2) = strName(x + 7, 2)
		Next 
		BubbleSort()
		
		' The four timing buttons follow the Display Timing Tabs menu check each time the form
		' loads.
		If MenuNew.DisplayTimingTabsToolStripMenuItem.Checked = True Then
			Me.CommandT.Visible = True
			Me.CommandB.Visible = True
			Me.CommandA.Visible = True
			Me.Command20.Visible = True
		Else
			Me.CommandT.Visible = False
			Me.CommandB.Visible = False
			Me.CommandA.Visible = False
			Me.Command20.Visible = False
		End If
	End Sub
	Private Sub ascorelabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		
		' MouseButtons.Left is &H100000 and Right is &H200000, so integer division yields 1 for
		' left and 2 for right. Shift likewise maps Shift, Control and Alt to 1, 2 and 4. The same
		' conversion opens every mouse handler here.
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		' score starts at zero on every click, so the result is one step, not a running total.
		' With Increment 5, a left click writes " 5" and a right click "-5", and any other button
		' leaves " 0". Right(Str(...), 3) keeps the sign or the leading space that Str adds.
		Dim score As Short
		score = 0
		If Button = 1 Then
			' Only a left click raises ScoreIncreasedFlag, which namelabel_MouseDown checks before
			' deciding whether to rearm fully.
			score = score + Increment
			ScoreIncreasedFlag = True
		End If
		If Button = 2 Then
			score = score - Increment
		End If
		' The a label feeds txtScore0, while b feeds txtScore2 and g feeds txtScore1.
		MenuNew.txtScore0.Text = Strings.Right(Str(score), 3)
	End Sub
	
	Private Sub ascorelabel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Left click increments score if highlighted.  Right click decrements score if highlighted"
	End Sub
	
	Private Sub bscorelabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim score As Short
		score = 0
		If Button = 1 Then
			score = score + Increment
			ScoreIncreasedFlag = True
		End If
		If Button = 2 Then
			score = score - Increment
		End If
		MenuNew.txtScore2.Text = Strings.Right(Str(score), 3)
	End Sub
	
	Private Sub bscorelabel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Left click increments score if highlighted.  Right click decrements score if highlighted"
	End Sub
	
	Private Sub clocklabel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Left click starts 'match' clock.  Right click stops 'match' clock."
	End Sub
	
	Private Sub CommandQuestion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
	End Sub
	Private Sub Commandsetupmenu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		ScoreIncreasedFlag = True
		' spacekey runs before the timers change. Then the match clock is stopped and drawn in its
		' stopped colour, and the response timer restarts from MenuNew._Texttimer_9 with the name
		' label showing Time Out.
		spacekey()
		ResponseTimer.Enabled = True
		MainForm.ResetMods()
		Timer2.Enabled = False
		clocklabel.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
		ndigit1 = Val(MenuNew._Texttimer_9.Text)
		timerlabel.Text = ndigit1
		namelabel.Text = "Time Out"
		ResponseTimer.Enabled = True
		' The current clock text is stored back in MenuNew. Str gives a leading space, so an
		' expired clock reads " 0:00", and in that case MatchTime is stored instead.
		MenuNew._Texttimer_6.Text = clocklabel.Text
		If clocklabel.Text = " 0:00" Then
			MenuNew._Texttimer_6.Text = MatchTime
		End If
		MenuNew.Show()
	End Sub
	
	Private Sub Commandsetupmenu_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Commandsetupmenu.MouseMove
		
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Click here to set 'time-out' timer and return to Set-Up Menu."
	End Sub
	
	
	Private Sub ScoreBoard_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
		
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		' Moving over the bare form clears any prompt left by a control's MouseMove handler.
		TextLabel.Text = ""
	End Sub
	
	Private Sub gscorelabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim score As Short
		score = 0
		If Button = 1 Then
			score = score + Increment
			ScoreIncreasedFlag = True
		End If
		If Button = 2 Then
			score = score - Increment
		End If
		MenuNew.txtScore1.Text = Strings.Right(Str(score), 3)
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
	End Sub
	
	
	Private Sub LabelBeta_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		
	End Sub
	
	Private Sub LabelBeta_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Left click makes this team ineligible.  Right click to edit this team's score"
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
		' CheckedChanged also fires when an option is cleared, so only the option becoming checked
		' sets Increment.
		If eventSender.Checked Then
			Increment = 1
			
		End If
	End Sub
	
	Private Sub Option1_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Option1.MouseMove
		
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Sets score to change in increments of 1."
	End Sub
	
	Private Sub Option10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option10.CheckedChanged
		If eventSender.Checked Then
			Increment = 10
			
		End If
	End Sub
	
	Private Sub Option10_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Option10.MouseMove
		
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Sets score to change in increments of 10."
	End Sub
	
	Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
		If eventSender.Checked Then
			Increment = 5
			
		End If
	End Sub
	
	Private Sub Option5_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Option5.MouseMove
		
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		TextLabel.Text = "Sets score to change in increments of 5."
	End Sub
	
	Private Sub porttimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles porttimer.Tick
		
	End Sub
	
	Private Sub ScoreBoard3_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		
		
		Dim itmp As Short
		Dim i As Short
		itmp = 0
		rfTeams = 4
		lblAns.Visible = False
		lblQuestion.Visible = False
		WebBrowser1.Visible = False
		
		' Increment is reread from MenuNew on every activation, and a blank or out-of-range value
		' such as 0 or 12 becomes 1. Values 1, 5 and 10 check their option, which fires
		' CheckedChanged and sets the same value again. Any other value in range, such as 3, is
		' kept with no option checked.
		Increment = Val(MenuNew.TextScoreIncrement.Text)
		If Increment < 1 Or Increment > 10 Then Increment = 1
		Select Case Increment
			Case 1
				Option1.Checked = True
			Case 5
				Option5.Checked = True
			Case 10
				Option10.Checked = True
		End Select
		' show science bowl question bank
		If SBFlag Then gbScienceBowl.Visible = True : gbQuestTools.Visible = False
		' show text question bank
		If TxtFlag Then gbQuestTools.Visible = True : gbScienceBowl.Visible = False
		' hide question display if using ppt
		If PPTFlag Then gbQuestTools.Visible = False : gbScienceBowl.Visible = False
		' reset all processor modules
		MainForm.ResetMods()
		' reset the Nop state
		MainForm.NopRead()
		' count the active teams
		For i = 0 To 7
			' itmp counts active teams among bolTeams 0 to 7 but stops rising at 3, so with five
			' teams active it ends at 3.
			If bolTeams(i) = True Then
				Select Case itmp
					Case 0
						itmp = itmp + 1
					Case 1
						itmp = itmp + 1
					Case 2
						itmp = itmp + 1
					Case Is > 2
				End Select
			End If
		Next 
		If itmp = 2 Then
		End If
		' The clock is rebuilt from MenuNew._Texttimer_6. For " 5:07", Left 3 gives " 5:" and Val
		' reads 5, while Right 2 gives "07", so Seconds is 7. Because Seconds is under 10,
		' SecString becomes "07" from the last character. Str(5) adds a leading space, giving "
		' 5:07" in the same form Timer2_Tick writes.
		Minutes = Val(Strings.Left(MenuNew._Texttimer_6.Text, 3))
		Seconds = Val(Strings.Right(MenuNew._Texttimer_6.Text, 2))
		SecString = Trim(Str(Seconds))
		If Seconds < 10 Then SecString = "0" & Trim(Str(Val(Strings.Right(MenuNew._Texttimer_6.Text, 1))))
		If Seconds = 0 Then SecString = "00"
		clocklabel.Text = Str(Minutes) & ":" & SecString
		clocklabel.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
		If QuestReadFlag Or QuestShowFlag Then GroupBox1.Visible = True
		If namelabel.Text = "" Then namelabel.Text = "Inquisitor"
		' TextLabel carries every mouse prompt and is shown only when Display Prompts is checked.
		If MenuNew.DisplayPromptsToolStripMenuItem.Checked = True Then
			TextLabel.Visible = True
		Else
			TextLabel.Visible = False
		End If
		lblQuestion.Visible = False
		WebBrowser1.Visible = False
		
	End Sub
	
	Private Sub clocklabel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clocklabel.Click
		
		'Start and stop question clock
		
		If Timer2.Enabled = False Then
			' Starting the match clock stops any running response countdown and blanks its
			' display.
			Timer2.Enabled = True
			ResponseTimer.Enabled = False
			timerlabel.Text = ""
			clocklabel.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
		Else
			' Stopping the clock reloads the response countdown from MenuNew._Texttimer_9 and
			' starts ResponseTimer, which then ticks down toward Time Expired.
			Timer2.Enabled = False
			clocklabel.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
			ndigit1 = Val(MenuNew._Texttimer_9.Text)
			timerlabel.Text = ndigit1
			ndigit1 = Val(MenuNew._Texttimer_9.Text)
			timerlabel.Text = ndigit1
			namelabel.Text = "Time Out"
			ResponseTimer.Enabled = True
		End If
		
		'clear arm system to receive new inputs
		lblAns.Visible = False
		' Speaking an empty string with SpeechInterupt cuts off a reading in progress. This
		' clearing runs whether the clock was just started or stopped.
		If QuestReadFlag Then Voice.speak(vbNullString, SpeechInterupt)
		If CompSpotterFlag Then Voice.speak(vbNullString, SpeechInterupt)
		If PPTFlag Then
		End If
		If QuestShowFlag Then lblQuestion.SendToBack() : lblQuestion.Visible = False
		' ClearArm readies MainForm for new inputs. When FlagIt is set, the held response is
		' passed to USBwired with the waiting team and player, and GotOneFlag is raised.
		' MainForm.Timer1 is re-enabled in both branches.
		MainForm.ClearArm()
		If FlagIt Then
			FlagIt = False
			GotOneFlag = True
			OldRawData = 0 ' led to lockup
			USBwired(TeamWaiting, PlayerWaiting)
			MainForm.Timer1.Enabled = True
			
		Else
			MainForm.Timer1.Enabled = True
		End If
	End Sub
	
	Private Sub namelabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles namelabel.MouseDown
		
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		
		' Both buttons clear the same response display and stop the countdown.
		If Button = 1 Then
			namelabel.Text = ""
			ScoreLabel.Text = ""
			ScoreLabel.BackColor = System.Drawing.Color.Transparent
			timerlabel.Text = ""
			Labeltimerstate.Text = ""
			ResponseTimer.Enabled = False
		End If
		If Button = 2 Then
			namelabel.Text = ""
			ScoreLabel.Text = ""
			ScoreLabel.BackColor = System.Drawing.Color.Transparent
			timerlabel.Text = ""
			Labeltimerstate.Text = ""
			ResponseTimer.Enabled = False
		End If
		' With a second responder pending, no score added and a response already taken, only the
		' modules are reset before returning. The sort, NopRead, ClearArm and slide advance are
		' left for a later click. Otherwise the flags are cleared, and the modules are reset, read
		' and rearmed in that order.
		If SecondResponderFlag = True And ScoreIncreasedFlag = False And GotOneFlag = True Then
			SecondResponderFlag = False : GotOneFlag = False : TimerBlink.Enabled = False
			MainForm.ResetMods()
			Exit Sub
		End If
		GotOneFlag = False
		TimerBlink.Enabled = False
		ScoreIncreasedFlag = False
		SecondResponderFlag = False
		
		MainForm.ResetMods()
		MainForm.NopRead()
		MainForm.ClearArm()
		
		BubbleSort()
		
		' doneThat lets a question advance the slide once; none of the handlers here clear it, so
		' each later check skips the advance.
		If PPTFlag And doneThat = False Then
			PPTViewer.NextSlide()
			doneThat = True
		End If
		If QuestReadFlag Then Voice.speak(vbNullString, SpeechInterupt)
		If QuestShowFlag Then
			lblQuestion.SendToBack()
			lblQuestion.Visible = False
			WebBrowser1.Visible = False
		End If
		
		'get ready for new question
		Label2.Text = "Response Timer"
		
	End Sub
	
	Private Sub ResponseTimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ResponseTimer.Tick
		
		' ndigit1 drops by one each tick, so from 5 the label shows 4, 3, 2, 1 and 0, and at 0 the
		' response ends.
		ndigit1 = ndigit1 - 1
		timerlabel.Text = ndigit1
		If ndigit1 <= 0 Then
			' On expiry, MainForm's Timer1, porttimer and this timer are all stopped and MainForm
			' is cleared.
			MainForm.Timer1.Enabled = False
			MainForm.Clear()
			porttimer.Enabled = False
			ResponseTimer.Enabled = False
			' In a single-line If, the Else covers both statements after it. So the buzzer plays
			' only for Time Expired, and when Label2 reads Hesitation Timer the name shows
			' Hesitation without sound.
			If Label2.Text = "Hesitation Timer" Then namelabel.Text = "Hesitation" Else namelabel.Text = "Time Expired" : MainForm.BuzzSnd(Sound(1))
			Refresh()
			If PPTFlag And doneThat = False Then
				PPTViewer.NextSlide()
				doneThat = True
			End If
			If QuestShowFlag Then
				lblQuestion.SendToBack()
				lblQuestion.Visible = False
			End If
			
			' Time Expired is spoken only for the response timer, and namelabel_MouseDown resets
			' Label2 to that text.
			If CompSpotterFlag And Label2.Text = "Response Timer" Then Voice.speak("Time Expired", SpeechInterupt)
			MainForm.ResetMods()
			' soundtimer starts with ClearSoundFlag lowered, the same pair Timer2_Tick sets when
			' the match clock runs out.
			soundtimer.Enabled = True
			ClearSoundFlag = False
			Labeltimerstate.Text = ""
		End If
	End Sub
	
	Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
		
		'Member variable update by change timer
		If Minutes = 0 And Seconds = 0 Then
			Timer2.Enabled = False
			namelabel.Text = "Clock Expired"
			MainForm.BuzzSnd(Sound(2))
			Refresh()
			If CompSpotterFlag Then Voice.speak("clock expired", SpeechInterupt)
			soundtimer.Enabled = True
			ClearSoundFlag = False
		End If
		' This runs only at expiry. doneThat is set as soon as the slide advances, so it advances
		' once until the flag is reset.
		If PPTFlag And doneThat = False And Minutes = 0 And Seconds = 0 Then
			PPTViewer.NextSlide()
			doneThat = True
		End If
		' A minute is borrowed only while the clock runs. At 3:00, Minutes becomes 2 and Seconds
		' 60, then the decrement below gives 59 and the clock shows " 2:59". After expiry Timer2
		' is off, so Seconds goes to -1 and is held at 0.
		If Seconds = 0 And Timer2.Enabled = True Then
			Minutes = Minutes - 1
			Seconds = 60
			SecString = "00"
		End If
		Seconds = Seconds - 1
		If Seconds < 0 Then Seconds = 0
		' Str adds a leading space, so Right 2 of " 45" is "45", and a single digit is padded, so
		' 7 gives "07".
		SecString = Strings.Right(Str(Seconds), 2)
		If Seconds < 10 Then SecString = "0" & Strings.Right(Str(Seconds), 1)
		clocklabel.Text = Str(Minutes) & ":" & SecString
		' The time is mirrored into MenuNew._Texttimer_6, which Activated and the set-up menu
		' handler read back.
		MenuNew._Texttimer_6.Text = Str(Minutes) & ":" & SecString
	End Sub
	
	Private Sub ScoreBoard_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' The space bar runs spacekey, the same routine the set-up menu handler calls first.
		If KeyCode = System.Windows.Forms.Keys.Space Then Call spacekey()
	End Sub
	
End Class
