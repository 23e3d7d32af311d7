Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class ScoreBoard
	Inherits System.Windows.Forms.Form
	
    Private Sub timerlabel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles timerlabel.MouseMove
        TextLabel.Text = "Left click starts 'toss-up' timer.  Right click starts 'bonus' timer."
		
	End Sub
	
    Private Sub CommandT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandT.Click
		' Only this handler clears TimerContFlag. CommandA_Click sets it but never clears it, so
		' it stays True until a toss-up is started here.
		TimerContFlag = False
		' Disabling before re-enabling restarts the Windows Forms timer interval, so the first
		' tick comes a full interval after the click.
		ResponseTimer.Enabled = False
        ' Val returns 0 for empty or non-numeric text. It is converted to Short, so a value above
        ' 32767 raises an overflow.
        ndigit1 = Val(MenuNew._Texttimer_7.Text)
		timerlabel.Text = CStr(ndigit1)
		Labeltimerstate.Text = "Toss Up"
		ResponseTimer.Enabled = True
		
	End Sub
	
    Private Sub CommandA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandA.Click
		' When the menu item is unchecked, TimerContFlag keeps whatever value it already had.
		If MenuNew.MathTimerContinuesToolStripMenuItem.Checked Then 
			TimerContFlag = True
		End If 
		
        ResponseTimer.Enabled = False
        ndigit1 = Val(MenuNew._Texttimer_10.Text)
		timerlabel.Text = CStr(ndigit1)
		
		Labeltimerstate.Text = "Math Toss-up"
		ResponseTimer.Enabled = True
		
	End Sub
	
    Private Sub CommandB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandB.Click
		MainForm.ResetMods()
		ResponseTimer.Enabled = False
        ndigit1 = Val(MenuNew._Texttimer_8.Text)
		timerlabel.Text = CStr(ndigit1)
		
		Labeltimerstate.Text = "Bonus"
		' namelabel holding exactly "Bonus" is what sends a left score click into the bonus
		' statistics branch.
		namelabel.Text = "Bonus"
		ResponseTimer.Enabled = True
		
	End Sub
	
    Private Sub Command20_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command20.Click
		ResponseTimer.Enabled = False
        ndigit1 = Val(MenuNew.TextMathBonus.Text)
		timerlabel.Text = CStr(ndigit1)
		
		Labeltimerstate.Text = "Math Bonus"
		namelabel.Text = "Math Bonus"
		ResponseTimer.Enabled = True
		
	End Sub
	
    Private Sub ascorelabel_MouseDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ascorelabel.MouseDown
		Dim Button As Integer = e.Button
		
        If Button = MouseButtons.Left Then
			'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
            'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
			Score = Val(ascorelabel.Text)
            Score = Score + Increment
            ' "Bonus" and the "Math Bonus" text set by Command20_Click skip the toss-up count. When
            ' Playernumber is 255, no player row or toss-up count changes.
            If (namelabel.Text <> "Bonus") And (namelabel.Text <> "Math Bonus") And (Playernumber <> 255) Then
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) + Increment)
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) + 1)
                TU_1c = TU_1c + 1
                If TU_1a <> 0 Then
                    ' This is a percentage of correct answers, so 3 of 4 gives 75. When TU_1a is 0
                    ' the label keeps its old value instead of dividing by zero.
                    TU_1p = TU_1c / TU_1a * 100
                    Label22.Text = CStr(TU_1p)
                End If
            End If

            If (namelabel.Text = "Bonus") Or (namelabel.Text = "Timer Expired") Then
            End If

            ' This test is separate from the toss-up test above. With namelabel set to "Time
            ' Expired" and a player chosen, one click counts in both.
            If (namelabel.Text = "Bonus") Or (namelabel.Text = "Math Bonus") Or (namelabel.Text = "Time Expired") Then
                ResponseTimer.Enabled = False
                B_1c = B_1c + 1
                If B_1a <> 0 Then
                    ' With B_1c = 2 and B_1a = 5 this shows 40. It is skipped while B_1a is 0.
                    B_1p = B_1c / B_1a * 100
                    Label14.Text = CStr(B_1p)
                End If
            End If

            ' Str puts a leading space before a non-negative number, and Right keeps the last
            ' three characters. So 45 shows as " 45" and 120 as "120". A score of 1005 shows as
            ' "005" and -150 as "150".
            ascorelabel.Text = VB.Right(Str(Score), 3)
            ' Any left click sets this flag, and nothing in this form clears it.
            ScoreIncreasedFlag = True

        End If
		
        If Button = MouseButtons.Right Then
			'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
            'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
			Score = Val(ascorelabel.Text)
			Score = Score - Increment
            ' A right click changes only the score label and the player rows. The team percentages
            ' and ScoreIncreasedFlag stay as they were.
            If Playernumber <> 255 Then
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) - Increment)
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) - 1)
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) - Increment)
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) - 1)
            End If
            ascorelabel.Text = VB.Right(Str(Score), 3)

        End If
		
    End Sub
	
    ''' <summary>
    ''' Despite its name, this handler serves gscorelabel, and its statistics go to TU_3, B_3,
    ''' Label19 and Label20.
    ''' </summary>
    Private Sub bscorelabel_MouseDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gscorelabel.MouseDown
		
		Dim Button As Integer = e.Button
		Dim Slocal As Integer
		
        If Button = MouseButtons.Left Then
			'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
			Slocal = Val(gscorelabel.Text)
            Slocal = Slocal + Increment
            If (namelabel.Text <> "Bonus") And (namelabel.Text <> "Math Bonus") And (Playernumber <> 255) Then
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) + Increment)
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) + 1)

                TU_3c = TU_3c + 1
                If TU_3a <> 0 Then
                    TU_3p = TU_3c / TU_3a * 100
                    Label19.Text = CStr(TU_3p)
                End If
            End If

            If (namelabel.Text = "Bonus") Or (namelabel.Text = "Math Bonus") Or (namelabel.Text = "Time Expired") Then
                ResponseTimer.Enabled = False
                B_3c = B_3c + 1
                MsgBox("B_3a+  " & B_3a)
                MsgBox(B_3c)
                If B_3a <> 0 Then
                    B_3p = B_3c / B_3a * 100
                    Label20.Text = CStr(B_3p)
                End If
            End If

            gscorelabel.Text = VB.Right(Str(Slocal), 3)
            ScoreIncreasedFlag = True
        End If
		
        If Button = MouseButtons.Right Then
			'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
			Slocal = Val(gscorelabel.Text)
			Slocal = Slocal - Increment
            If Playernumber <> 255 Then
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) - Increment)
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) - 1)
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) - Increment)
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) - 1)
            End If
            gscorelabel.Text = VB.Right(Str(Slocal), 3)

        End If
		
	End Sub
	
    ''' <summary>
    ''' Despite its name, this handler serves bscorelabel, and its statistics go to TU_2, B_2,
    ''' Label26 and Label18.
    ''' </summary>
    Private Sub gscorelabel_MouseDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bscorelabel.MouseDown
		
		Dim Button As Integer = e.Button
		Dim Slocal As Integer
		
        If Button = MouseButtons.Left Then
			'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
			Slocal = Val(bscorelabel.Text)
            Slocal = Slocal + Increment
            If (namelabel.Text <> "Bonus") And (namelabel.Text <> "Math Bonus") And (Playernumber <> 255) Then
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) + Increment)
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) + 1)
                TU_2c = TU_2c + 1
                If TU_2a <> 0 Then
                    TU_2p = TU_2c / TU_2a * 100
                    Label26.Text = CStr(TU_2p)
                End If
            End If

            If (namelabel.Text = "Bonus") Or (namelabel.Text = "Math Bonus") Or (namelabel.Text = "Time Expired") Then
                ResponseTimer.Enabled = False
                B_2c = B_2c + 1
                If B_2a <> 0 Then
                    B_2p = B_2c / B_2a * 100
                    Label18.Text = CStr(B_2p)
                End If
            End If

            bscorelabel.Text = VB.Right(Str(Slocal), 3)
            ScoreIncreasedFlag = True
        End If
		
        If Button = MouseButtons.Right Then
			'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
			Slocal = Val(bscorelabel.Text)
			Slocal = Slocal - Increment
            If Playernumber <> 255 Then
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) - Increment)
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) - 1)
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) - Increment)
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) - 1)
            End If
            bscorelabel.Text = VB.Right(Str(Slocal), 3)
        End If
		
	End Sub
	
	
    'UPGRADE_WARNING: Event Labeltimerstate.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub Labeltimerstate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labeltimerstate.Click
		
	End Sub
	
    Private Sub Commandsetupmenu_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commandsetupmenu.Click
		
		TimeOut()
		' Minutes and seconds become decimal minutes rounded to two places, so 7 min 20 s is
		' 7.3333, which rounds to 7.33.
		StopTime = CSng(Minutes + (Seconds / 60))
		StopTime = Int((StopTime * 100) + 0.5) / 100
		
		' The scores are copied into MenuNew before Me.Close, while this form's labels still hold
		' them.
		MenuNew.txtScore0.Text = ascorelabel.Text
		MenuNew.txtScore1.Text = bscorelabel.Text
		MenuNew.txtScore2.Text = gscorelabel.Text
		' This calls MenuNew's FillStatArray, not the one in this class.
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
	
    Private Sub ClockLabel_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ClockLabel.MouseMove
		TextLabel.Text = "Left click starts clock.  Right click stops clock and sets Time Out timer."
		
	End Sub
	
    Private Sub btnAskQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAskQuestion.Click
        Dim Slocal As Integer
        Dim SlocalStr As String
        Dim FileSound As String


        If PPTFlag Then 'PowerPoint?
            doneThat = False
            Screen.Hide()
            Screen.PictureBox1.Visible = False
            If currentSlide <= lastSlide Then

                ' An even slide number passes this test, since 6 / 2 = 3 = Int(3), while 5 / 2 =
                ' 2.5 does not.
                If currentSlide / 2 = Int(currentSlide / 2) Then Slocal = currentSlide


                If currentSlide / 2 = Int(currentSlide / 2) Then Slocal = currentSlide
                Screen.Show()
                Screen.PictureBox1.Visible = True
            Else
                MsgBox("You've reached the end of the Power PPoint questions")
            End If
        End If


        If TxtFlag Then 'Text?
            ' Qnum runs 44, 45, then 1, so the question after 45 is question 1.
            If Qnum = 45 Then Qnum = 0
            Qnum = Qnum + 1
            ' Both labels are hidden first so an earlier answer is not left on screen with the new
            ' question.
            lblAns.Visible = False
            lblQuestion.Visible = False
            If QuestReadFlag Then
                ' Column 1 of txtQuestions holds the question and column 2 the answer.
                Voice.speak(txtQuestions(Qnum, 1), SpeechInterupt) 'read questions
            End If
            If QuestShowFlag Then
                lblQuestion.BringToFront()
                lblQuestion.Visible = True
                lblQuestion.Text = txtQuestions(Qnum, 1) 'display questions
            End If 'start from the top with q1 (option)
        End If

        If VRFlag Then 'Voice Recording?

            ' Recorded questions play only while CurrentQuestNum has not passed Qnum.
            If CurrentQuestNum <= Qnum Then
                ' LTrim strips the space Str adds, so question 7 plays "Q7.wav" rather than "Q
                ' 7.wav".
                SlocalStr = LTrim(Str(CurrentQuestNum))

                FileSound = VRPath & "Q" & SlocalStr & ".wav"
                ' Audio.Play returns at once and stops any sound already playing.
                My.Computer.Audio.Play(FileSound)
                CurrentQuestNum += 1
            Else
                MsgBox("End of questions")
            End If
        End If
    End Sub
	
    Private Sub btnRptQuestion_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRptQuestion.Click
        Dim i As Integer
        Dim Qlocal As String
        Dim FileSound As String

        ' Before any question is asked, Qnum is raised to 1 so txtQuestions is indexed from row 1.
        If Qnum < 1 Then Qnum = 1
        If PPTFlag Then  'PPT
            ' These loops run on the window's own thread, so the form takes no input until they
            ' end.
            For i = 1 To 5000
                System.Threading.Thread.SpinWait(100000)
            Next i
            Screen.Hide()
            Screen.PictureBox1.Visible = False

            If doneThat = False Then
                For i = 1 To 5000
                    System.Threading.Thread.SpinWait(100000)
                Next i
                Screen.Show()
                Screen.PictureBox1.Visible = True
            End If

            If doneThat = True Then
                Screen.Show()
            End If
        End If

        If TxtFlag Then 'Text?
            If QuestReadFlag Then
                Voice.speak(txtQuestions(Qnum, 1), SpeechInterupt) 'read questions
            End If
            If QuestShowFlag Then
                lblQuestion.BringToFront()
                lblQuestion.Visible = True
                lblQuestion.Text = txtQuestions(Qnum, 1) 'display questions
            End If 'start from the top with q1 (option)
        End If

        ' When the counter is 1, nothing has been asked yet and nothing plays. Otherwise, stepping
        ' back and forward again replays the last file without moving on. After Q3 the counter is
        ' 4, Q3.wav plays, and it is 4 again.
        If VRFlag And CurrentQuestNum <> 1 Then
            CurrentQuestNum -= 1
            If CurrentQuestNum <= Qnum Then
                Qlocal = LTrim(Str(CurrentQuestNum))

                FileSound = VRPath & "Q" & Qlocal & ".wav"
                My.Computer.Audio.Play(FileSound)
                CurrentQuestNum += 1
            Else
                MsgBox("End of questions")
                CurrentQuestNum += 1
            End If

        End If
    End Sub


    ''' <summary>
    ''' This merges rows 1 to 12 of strName into strStat, matching on the exact text in column 1.
    ''' </summary>
    Sub FillStatArray()
        ' The Static count survives between calls, so names found earlier are matched again
        ' instead of being added twice.
        Static StNumStudent As Integer = 0
        Dim Student As Integer ' Student name index
        Dim StudentFound As Integer ' Stat name index
        Dim data As Integer
        For Student = 1 To 12 'number of students loop
            StudentFound = 0

            For data = 1 To StNumStudent 'search for existing name
                If strName(Student, 1) = strStat(data, 1) Then StudentFound = data  'enter existing name
            Next data
            If StudentFound <> 0 Then
                ' Columns 2 to 5 are summed as numbers through Val and stored back as Str text, so
                ' " 3" plus " 4" gives " 7".
                For data = 2 To 5
                    'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                    'UPGRADE_WARNING: Val has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
                    strStat(StudentFound, data) = Str(Val(strStat(StudentFound, data)) + Val(strName(Student, data)))

                Next data
            Else
                ' A name not yet in strStat gets the next row, with columns 1 to 5 copied from
                ' strName.
                StNumStudent += 1
                strStat(StNumStudent, 1) = strName(Student, 1)
                For data = 2 To 5
                    strStat(StNumStudent, data) = strName(Student, data)
                Next data
            End If

        Next Student
    End Sub

    Private Sub btnAnswer_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAnswer.MouseDown
        Dim FileSound As String
        Dim Button As Integer = e.Button
        Dim Slocal As Integer
        Dim SlocalStr As String

        If TxtFlag Then 'Text?
            ' A left click speaks the answer and shows it with an "Answer: " prefix. A right click
            ' only fills lblAns and says nothing.
            If Button = MouseButtons.Left Then
                If QuestReadFlag Then
                    Voice.speak(txtQuestions(Qnum, 2), SpeechInterupt) 'read questions
                End If
                If QuestShowFlag Then
                    lblQuestion.BringToFront()
                    lblQuestion.Visible = True
                    lblQuestion.Text = "Answer: " & txtQuestions(Qnum, 2) 'display questions
                End If 'start from the top with q1 (option)
            End If

            If Button = MouseButtons.Right Then
                lblAns.Visible = True
                lblAns.Text = txtQuestions(Qnum, 2)
            End If
        End If

        If PPTFlag Then 'PowerPoint?
            doneThat = False
            Screen.Hide()
            Screen.PictureBox1.Visible = False
            If currentSlide <= lastSlide Then

                ' NextSlide is called only when currentSlide is even. Slide 4 advances but slide 5
                ' stays.
                If currentSlide / 2 = Int(currentSlide / 2) Then Slocal = currentSlide

                If currentSlide / 2 = Int(currentSlide / 2) Then
                    Slocal = currentSlide
                    PPTViewer.NextSlide()
                End If
                Screen.Show()
                Screen.PictureBox1.Visible = True
            Else
                MsgBox("You've reached the end of the Power PPoint questions")
            End If
        End If

        ' As with the repeat button, the counter steps back to the last asked number. After Q3
        ' this plays A3.wav and leaves the counter at 4.
        If VRFlag And CurrentQuestNum <> 1 Then
            If VRFlag Then
                CurrentQuestNum -= 1
                If CurrentQuestNum <= Qnum Then
                    SlocalStr = LTrim(Str(CurrentQuestNum))

                    FileSound = VRPath & "A" & SlocalStr & ".wav"
                    My.Computer.Audio.Play(FileSound)
                    CurrentQuestNum += 1
                Else
                    MsgBox("End of questions")
                    CurrentQuestNum += 1
                End If
            End If
        End If
    End Sub
End Class
