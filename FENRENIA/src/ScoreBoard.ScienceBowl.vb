' Runs the Science Bowl side of the ScoreBoard form: it steps through a loaded question set, reads
' questions aloud or shows them, and adjusts team scores by 4 or 10 points. The question button
' moves PC_Consts.Qnum through the lines in PC_Consts.SBTextLine and stores the question, answer
' and solution text in PC_Consts. The repeat, answer and solution buttons then replay that stored
' text, so the question button has to run first. The score buttons read a team's score back from
' its label, change it, and write it back. When a player is selected, they also update the player
' and team tallies in PC_Consts.strName.
Option Strict Off
Option Explicit On

Imports System

Partial Friend Class ScoreBoard
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Stops Timer2, dims the clock label with a system colour, resets the timer display from the
	''' menu's timer field, and then starts ResponseTimer.
	''' </summary>
	Public Sub TimeOut()

		Timer2.Enabled = False

		ClockLabel.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000011)

		' Val turns text that is not numeric into 0, so an empty timer field shows 0.
		ndigit1 = Val(MenuNew._Texttimer_9.Text)

		timerlabel.Text = CStr(ndigit1)
		ndigit1 = Val(MenuNew._Texttimer_9.Text)

		timerlabel.Text = CStr(ndigit1)

		namelabel.Text = "Time Out"

		ResponseTimer.Enabled = True

	End Sub

	''' <summary>
	''' Works as a one-shot timer: it disables itself before ending the sound, so each time it is
	''' enabled it fires only once.
	''' </summary>
	Private Sub soundtimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles soundtimer.Tick
		soundtimer.Enabled = False

		MainForm.EndSnd()

	End Sub

	''' <summary>
	''' Moves the question pointer ahead by two.
	''' </summary>
	Public Sub PPTAsk()

		PC_Consts.CurrentQuestNum = PC_Consts.CurrentQuestNum + 2
	End Sub

	''' <summary>
	''' Replays the last question collected by btnQuestionSB_Click. The image browser stays visible
	''' only if that question set pngFile.
	''' </summary>
	Private Sub btnRepeatSB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnRepeatSB.Click

		If pngFile = "" Then
			WebBrowser1.Visible = False
		Else
			WebBrowser1.Visible = True
		End If

		If PC_Consts.QuestReadFlag = True Then PC_Consts.Voice.speak(PC_Consts.strRepeat, PC_Consts.SpeechInterupt)

		If PC_Consts.QuestShowFlag = True Then
			lblQuestion.BringToFront()
			lblQuestion.Visible = True
			lblQuestion.Text = PC_Consts.strRepeat
		End If

	End Sub

	''' <summary>
	''' Collects the next question starting at PC_Consts.Qnum and leaves Qnum on the line after the
	''' answer, or after the solution if there is one. Those later lines are what btnAnsSB_MouseDown
	''' reads.
	''' </summary>
	Private Sub btnQuestionSB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnQuestionSB.Click

		Dim st1 As String = ""

		' Clears the image, answer and solution from the previous question so they cannot show
		' alongside the new one.
		pngFile = ""
		WebBrowser1.Visible = False
		lblQuestion.Visible = False
		lblAns.Visible = False
		Refresh()
		PC_Consts.strSolution = ""
		' Qnum is used as a 1-based index into SBTextLine, so values below 1 are raised to 1.
		If PC_Consts.Qnum < 1 Then PC_Consts.Qnum = 1
		Do
			lblAns.Visible = False
			WebBrowser1.Visible = False
			' Skips blank lines, section headers and lines that begin with the first 8 characters
			' of sbTxtFile. The loop ends only at a line that matches none of these, so at the end
			' of a set the EOF line is what stops it.
			If Not (PC_Consts.SBTextLine(PC_Consts.Qnum) = "" Or Strings.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 7) = "TOSS-UP" Or Strings.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 5) = "BONUS" Or Strings.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 10) = "High Schoo" Or Strings.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 12) = "Middle Schoo" Or Strings.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 8) = PC_Consts.sbTxtFile) Then Exit Do

			PC_Consts.Qnum = PC_Consts.Qnum _
			 + 1
		Loop
		' Reaching EOF here means no question remains. Qnum stays on the EOF line, so every later
		' press gives the same message.
		If Strings.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 3) = "EOF" Then
			MsgBox("End of question Set")
		Else
			' Joins the question lines with no separator until an ANSWER or EOF line. Example: the
			' lines "1) Name X", "fig.png", "ANSWER: Y" give st1 = "1) Name X" and pngFile =
			' "fig.png", and Qnum stops on the ANSWER line.
			While Strings.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 6) <> "ANSWER" And Strings.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 3) <> "EOF"
				' Any line whose last three characters are "png" is taken as an image file name
				' instead of text. If there are several, the last one wins.
				If Strings.Right(PC_Consts.SBTextLine(PC_Consts.Qnum), 3) <> "png" Then
					st1 = st1 & PC_Consts.SBTextLine(PC_Consts.Qnum)

					PC_Consts.Qnum = PC_Consts.Qnum _
					 + 1
				Else

					pngFile = PC_Consts.SBTextLine(PC_Consts.Qnum)

					PC_Consts.Qnum = PC_Consts.Qnum _
					 + 1
				End If

			End While
			' The file ended before an ANSWER line, so the partial question is dropped and
			' strRepeat keeps the previous question.
			If Strings.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 3) = "EOF" Then
				MsgBox("End of question Set")
				Exit Sub
			End If
			' Saved for the repeat button.
			PC_Consts.strRepeat = st1
			If PC_Consts.QuestReadFlag = True Then PC_Consts.Voice.speak(st1, PC_Consts.SpeechInterupt)
			If PC_Consts.QuestShowFlag = True Then
				lblQuestion.BringToFront()
				lblQuestion.Visible = True
				lblQuestion.Text = st1
				If Not pngFile = "" Then
					' The path is plain concatenation, so pngDirectory must already end with a
					' path separator.
					WebBrowser1.Navigate(PC_Consts.pngDirectory & pngFile)
					WebBrowser1.Visible = True
				End If
			End If

			' Qnum is on the ANSWER line, and the whole line, label included, becomes the answer
			' text.
			PC_Consts.strAnswer = PC_Consts.SBTextLine(PC_Consts.Qnum)

			PC_Consts.Qnum = PC_Consts.Qnum _
			 + 1
			' A solution is recognised only on the line directly after the answer.
			If Strings.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 6) = "(Solut" Then
				PC_Consts.strSolution = PC_Consts.SBTextLine(PC_Consts.Qnum)

				PC_Consts.Qnum = PC_Consts.Qnum _
				 + 1
			End If
			' Since strSolution was cleared at the start, the solution button appears only when
			' this question has its own solution line.
			If PC_Consts.strSolution <> "" Then
				btnSolution.Visible = True
				btnSolution.Enabled = True
			Else
				btnSolution.Visible = False
				btnSolution.Enabled = False
			End If
		End If
	End Sub

	''' <summary>
	''' Reads out or shows the answer stored by the last question. If the line at Qnum, just past
	''' the answer and any solution, ends in ".png", that image is shown and Qnum steps past it.
	''' </summary>
	Private Sub btnAnsSB_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles btnAnsSB.MouseDown

		Dim path As String = Application.StartupPath
		' Clearing pngFile means a later repeat hides the question image, unless an answer image
		' was found just below.
		pngFile = ""

		Dim Button As Integer = eventArgs.Button

		If Strings.Right(PC_Consts.SBTextLine(PC_Consts.Qnum), 4) = ".png" Then
			pngFile = PC_Consts.SBTextLine(PC_Consts.Qnum)

			WebBrowser1.Navigate(PC_Consts.pngDirectory & pngFile)
			WebBrowser1.Visible = True
			PC_Consts.Qnum = PC_Consts.Qnum + 1
		End If

		If PC_Consts.QuestReadFlag = True Then PC_Consts.Voice.speak(PC_Consts.strAnswer, PC_Consts.SpeechInterupt)
		If PC_Consts.QuestShowFlag = True Then
			lblQuestion.BringToFront()
			lblQuestion.Visible = True
			lblQuestion.Text = PC_Consts.strAnswer
		End If

	End Sub

	Private Sub btnSolution_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSolution.Click

		If PC_Consts.QuestReadFlag = True Then PC_Consts.Voice.speak(PC_Consts.strSolution, PC_Consts.SpeechInterupt)
		If PC_Consts.QuestShowFlag = True Then
			lblQuestion.BringToFront()
			lblQuestion.Visible = True
			lblQuestion.Text = PC_Consts.strSolution
		End If

	End Sub

	''' <summary>
	''' Team A's 10-point button: a left click adds 10 and a right click takes 10 away. Each click
	''' updates the score label and, when Playernumber is not 255, the player and team rows in
	''' strName.
	''' </summary>
	Private Sub btnA10_MouseDown1(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles btnA10.MouseDown

		Dim Button As Integer = eventArgs.Button

		Increment = 10
		If Button = System.Windows.Forms.MouseButtons.Left Then
			' The label is the score's only store, so its text is read back with Val before each
			' change.
			PC_Consts.Score = Val(ascorelabel.Text)

			PC_Consts.Score = PC_Consts.Score + Increment

			If PC_Consts.Playernumber <> 255 Then

				' Player rows sit at W * 6 + Playernumber + 1 and the team row at W * 6 + 1, for
				' example W = 1 and Playernumber = 2 give row 9 and row 7. Column 3 holds points
				' and column 2 a count of scoring clicks, both kept as Str text.
				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3)) + Increment)

				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2)) + 1)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 3)) + Increment)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 2)) + 1)

			End If
			If namelabel.Text = "Bonus" Or namelabel.Text = "Timer Expired" Then

			End If

			' Str puts a leading space before values that are not negative, and Right keeps the
			' last three characters. So 40 shows as " 40", 120 as "120", -10 as "-10", and 1000 as
			' "000".
			ascorelabel.Text = Strings.Right(Str(PC_Consts.Score), 3)
			' Only left clicks set ScoreIncreasedFlag.
			ScoreIncreasedFlag = True
		End If
		If Button = System.Windows.Forms.MouseButtons.Right Then
			PC_Consts.Score = Val(ascorelabel.Text)

			PC_Consts.Score = PC_Consts.Score - Increment

			If PC_Consts.Playernumber <> 255 Then
				' A right click subtracts both the points and the count, so it exactly undoes one
				' left click on the same player.
				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3)) - Increment)

				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2)) - 1)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 3)) - Increment)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 2)) - 1)

			End If

			ascorelabel.Text = Strings.Right(Str(PC_Consts.Score), 3)
		End If

	End Sub

	''' <summary>
	''' Team B's 4-point button, which follows the same left-add and right-subtract pattern as
	''' btnA10 on bscorelabel.
	''' </summary>
	Private Sub btnB4_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles btnB4.MouseDown

		Dim Button As Integer = eventArgs.Button

		Increment = 4
		If Button = System.Windows.Forms.MouseButtons.Left Then
			PC_Consts.Score = Val(bscorelabel.Text)

			PC_Consts.Score = PC_Consts.Score + Increment
			If PC_Consts.Playernumber <> 255 Then
				' With Playernumber 255, no player is selected and only the label changes.
				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3)) + Increment)

				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2)) + 1)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 3)) + Increment)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 2)) + 1)

			End If
			If namelabel.Text = "Bonus" Or namelabel.Text = "Timer Expired" Then

			End If
			bscorelabel.Text = Strings.Right(Str(PC_Consts.Score), 3)
			ScoreIncreasedFlag = True
		End If
		If Button = System.Windows.Forms.MouseButtons.Right Then
			PC_Consts.Score = Val(bscorelabel.Text)

			PC_Consts.Score = PC_Consts.Score - Increment
			If PC_Consts.Playernumber <> 255 Then
				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3)) - Increment)

				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2)) - 1)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 3)) - Increment)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 2)) - 1)

			End If

			bscorelabel.Text = Strings.Right(Str(PC_Consts.Score), 3)
		End If

	End Sub

	''' <summary>
	''' Team B's 10-point button, with the same logic as btnB4 but Increment set to 10.
	''' </summary>
	Private Sub btnB10_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles btnB10.MouseDown

		Dim Button As Integer = eventArgs.Button

		Increment = 10
		If Button = System.Windows.Forms.MouseButtons.Left Then
			PC_Consts.Score = Val(bscorelabel.Text)

			PC_Consts.Score = PC_Consts.Score + Increment
			If PC_Consts.Playernumber <> 255 Then
				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3)) + Increment)

				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2)) + 1)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 3)) + Increment)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 2)) + 1)

			End If
			If namelabel.Text = "Bonus" Or namelabel.Text = "Timer Expired" Then

			End If

			bscorelabel.Text = Strings.Right(Str(PC_Consts.Score), 3)
			ScoreIncreasedFlag = True
		End If
		If Button = System.Windows.Forms.MouseButtons.Right Then
			PC_Consts.Score = Val(bscorelabel.Text)

			PC_Consts.Score = PC_Consts.Score - Increment

			If PC_Consts.Playernumber <> 255 Then
				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3)) - Increment)

				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2)) - 1)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 3)) - Increment)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 2)) - 1)

			End If

			bscorelabel.Text = Strings.Right(Str(PC_Consts.Score), 3)
		End If

	End Sub

	''' <summary>
	''' Team G's 10-point button, which works on gscorelabel with the same left and right click
	''' handling.
	''' </summary>
	Private Sub BtnG10_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnG10.MouseDown

		Dim Button As Integer = eventArgs.Button

		Increment = 10
		If Button = System.Windows.Forms.MouseButtons.Left Then
			PC_Consts.Score = Val(gscorelabel.Text)

			PC_Consts.Score = PC_Consts.Score + Increment
			If PC_Consts.Playernumber <> 255 Then
				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3)) + Increment)

				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2)) + 1)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 3)) + Increment)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 2)) + 1)

			End If
			If namelabel.Text = "Bonus" Or namelabel.Text = "Timer Expired" Then

			End If
			gscorelabel.Text = Strings.Right(Str(PC_Consts.Score), 3)
			ScoreIncreasedFlag = True
		End If
		If Button = System.Windows.Forms.MouseButtons.Right Then
			PC_Consts.Score = Val(gscorelabel.Text)

			PC_Consts.Score = PC_Consts.Score - Increment
			If PC_Consts.Playernumber <> 255 Then
				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3)) - Increment)

				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2)) - 1)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 3)) - Increment)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 2)) - 1)

			End If
			gscorelabel.Text = Strings.Right(Str(PC_Consts.Score), 3)
		End If

	End Sub

	''' <summary>
	''' Team G's 4-point button. Increment is a shared field that each button handler sets before
	''' use.
	''' </summary>
	Private Sub btnG4_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles btnG4.MouseDown

		Dim Button As Integer = eventArgs.Button

		Increment = 4
		If Button = System.Windows.Forms.MouseButtons.Left Then
			PC_Consts.Score = Val(gscorelabel.Text)

			PC_Consts.Score = PC_Consts.Score + Increment
			If PC_Consts.Playernumber <> 255 Then
				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3)) + Increment)

				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2)) + 1)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 3)) + Increment)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 2)) + 1)

			End If
			If namelabel.Text = "Bonus" Or namelabel.Text = "Timer Expired" Then

			End If
			gscorelabel.Text = Strings.Right(Str(PC_Consts.Score), 3)
			ScoreIncreasedFlag = True
		End If
		If Button = System.Windows.Forms.MouseButtons.Right Then
			PC_Consts.Score = Val(gscorelabel.Text)

			PC_Consts.Score = PC_Consts.Score - Increment
			If PC_Consts.Playernumber <> 255 Then
				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3)) - Increment)

				PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2)) - 1)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 3) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 3)) - Increment)

				PC_Consts.strName(PC_Consts.W * 6 + 1, 2) = Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 2)) - 1)

			End If
			gscorelabel.Text = Strings.Right(Str(PC_Consts.Score), 3)
		End If

	End Sub
End Class
