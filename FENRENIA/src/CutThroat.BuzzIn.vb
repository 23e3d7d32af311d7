' Runs the buzz-in side of the cut-throat form. USBwired takes a buzz, shows the responder,
' records buzz counts and times in strName, and may start a response countdown. spacekey clears
' the responder, re-sorts the scoreboard and can replay a buzz held under FlagIt. The timer
' buttons and the timerlabel start countdowns, and the score labels edit the sorted table
' strSortName. namelabel.Text acts as a lock: it is empty only when a new buzz may be shown.
' CutNumber links the shown responder to its strName row.
Option Strict Off
Option Explicit On

Partial Friend Class CutThroat
	Inherits System.Windows.Forms.Form

    Public Sub spacekey()
        If Not namelabel.Focus() Then
            namelabel.TabIndex = 9
        End If
        ' Disposed rather than hidden, so the next Show/Edit All Scores lists the scores as they
        ' are then.
        My.Forms.ShowAll.Dispose()
        ' Clearing namelabel reopens buzz-ins, since USBwired drops every buzz while this label
        ' has any text.
        namelabel.Text = ""
        ScoreLabel.Text = ""
        ScoreLabel.BackColor = Color.Transparent
        timerlabel.Text = ""
        Labeltimerstate.Text = ""
        ResponseTimer.Enabled = False
        ScoreLabel.BackColor = Color.Transparent
        ' With a second responder up, a first buzz handled and no score added, only the responder
        ' flags are cleared. The scoreboard, slides, question display and Timer1 stay as they are.
        ' A left click on any sorted score label sets ScoreIncreasedFlag and so forces the full
        ' reset below.
        If SecondResponderFlag And Not ScoreIncreasedFlag And GotOneFlag Then
            SecondResponderFlag = False
            GotOneFlag = False
            TimerBlink.Enabled = False
            My.Forms.MainForm.ResetMods()
        Else
            GotOneFlag = False
            TimerBlink.Enabled = False
            ScoreIncreasedFlag = False
            SecondResponderFlag = False
            My.Forms.MainForm.ResetMods()
            My.Forms.MainForm.NopRead()
            My.Forms.MainForm.ClearArm()
            ' BubbleSort reorders strSortName and repaints the top ten, so score edits made while
            ' a responder was shown appear in rank order here.
            BubbleSort()
            lblAns.Visible = False
            If QuestReadFlag Then
                Voice.speak(Nothing, SpeechInterupt)
            End If
            If CompSpotterFlag Then
                Voice.speak(Nothing, SpeechInterupt)
            End If
            ' doneThat is left True after one advance, so while it stays True, later resets here
            ' and buzzes in USBwired skip NextSlide.
            If PPTFlag And Not doneThat Then
                My.Forms.PPTViewer.NextSlide()
                doneThat = True
            End If
            If QuestShowFlag Then
                lblQuestion.SendToBack()
                lblQuestion.Visible = False
                WebBrowser1.Visible = False
            End If
            My.Forms.MainForm.ClearArm()
            ' FlagIt is cleared before USBwired is called, so a nested spacekey from USBwired
            ' (model 712, team out of range) takes this Else path without replaying again.
            ' namelabel was emptied above, so USBwired gets past its first check.
            If FlagIt Then
                FlagIt = False
                GotOneFlag = True
                OldRawData = 0
                USBwired(TeamWaiting, PlayerWaiting)
                My.Forms.MainForm.Timer1.Enabled = True
            Else
                My.Forms.MainForm.Timer1.Enabled = True
            End If
            My.Forms.ShowAll.Visible = False
            My.Forms.ShowAll.Hide()
            namelabel.Text = ""
            Label2.Text = "Response Timer"
        End If
    End Sub

    Private Sub TimerBlink_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TimerBlink.Tick
    End Sub

    Private Sub timerlabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles timerlabel.MouseDown
        ' MouseButtons.Left is &H100000 and Right is &H200000, so integer division gives 1 for
        ' left, 2 for right and 4 for middle. In the same way Shift comes out as 1, 2 or 4 for the
        ' Shift, Control and Alt keys.
        Dim mouseButton As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        ' A left click starts the toss-up countdown only when nobody is shown. For example,
        ' _Texttimer_7 holding "15" gives ndigit1 = 15. Val yields 0 for non-numeric text, and
        ' CShort fails for values above 32767.
        If mouseButton = 1 And namelabel.Text = "" Then
            TimerContFlag = False
            ResponseTimer.Enabled = False
            ndigit1 = CShort(Val(My.Forms.MenuNew._Texttimer_7.Text))
            timerlabel.Text = CStr(ndigit1)
            Labeltimerstate.Text = "Toss Up"
            ResponseTimer.Enabled = True
        End If
        If mouseButton = 2 Then
            My.Forms.MainForm.ResetMods()
            ResponseTimer.Enabled = False
            porttimer.Enabled = False
            ndigit1 = CShort(Val(My.Forms.MenuNew._Texttimer_8.Text))
            timerlabel.Text = CStr(ndigit1)
            Labeltimerstate.Text = "Bonus"
            namelabel.Text = "Bonus"
            ResponseTimer.Enabled = True
        End If
        ' This block runs right after the one above on the same right click. Its spacekey call
        ' empties timerlabel, Labeltimerstate and namelabel and stops ResponseTimer, so the bonus
        ' values are written again afterwards, and porttimer ends up enabled.
        If mouseButton = 2 Then
            ResponseTimer.Enabled = False
            porttimer.Enabled = True
            spacekey()
            ndigit1 = CShort(Val(My.Forms.MenuNew._Texttimer_8.Text))
            timerlabel.Text = CStr(ndigit1)
            Labeltimerstate.Text = "Bonus"
            namelabel.Text = "Bonus"
            ResponseTimer.Enabled = True
        End If
    End Sub

    Public Sub USBwired(ByVal w As Integer, ByVal playernumber As Integer)
        ' While a responder, "Bonus" or "Math Bonus" is shown, the buzz is dropped with no change
        ' to any state.
        If namelabel.Text <> "" Then
        ElseIf nModel = 712 AndAlso w > rfTeams - 1 Then
            spacekey()
        Else
            Dim teamName As String
            If QuestReadFlag Then
                Voice.speak(Nothing, SpeechInterupt)
            End If
            If QuestShowFlag Then
                lblQuestion.SendToBack()
                lblQuestion.Visible = False
            End If
            If PPTFlag And Not doneThat Then
                My.Forms.PPTViewer.NextSlide()
                doneThat = True
            End If
            teamName = Team(w, playernumber)
            namelabel.Text = Player(w, playernumber)
            ScoreLabel.BackColor = Color.LightGreen
            ' Each team takes six strName rows, with player 0 on the first. For example, w = 2 and
            ' playernumber = 3 gives row 16, and the team's first row is 13.
            ScoreLabel.Text = strName(w * 6 + playernumber + 1, 2)
            ' ScoreLabel_MouseDown uses CutNumber to adjust this same row when the shown score is
            ' clicked.
            CutNumber = w * 6 + playernumber + 1
            My.Forms.MainForm.BuzzSnd(Sound(3))
            ResponseTimer.Enabled = False
            ' Column 4 counts buzzes on both the player's row and the team's first row. Str puts a
            ' leading space before non-negative numbers, so a count of 4 is stored as " 4".
            strName(w * 6 + playernumber + 1, 4) = Str(Val(strName(w * 6 + playernumber + 1, 4)) + 1)
            strName(w * 6 + 1, 4) = Str(Val(strName(w * 6 + 1, 4)) + 1)
            ' Column 5 adds the time taken: the toss-up start value minus what is left. For
            ' example, toss-up 10 with timerlabel at 7 adds 3. Nothing is added when timerlabel is
            ' empty, as it is after spacekey.
            If timerlabel.Text <> "" Then
                strName(w * 6 + playernumber + 1, 5) = CStr(Val(strName(w * 6 + playernumber + 1, 5)) + Val(My.Forms.MenuNew._Texttimer_7.Text) - Val(timerlabel.Text))
                strName(w * 6 + 1, 5) = CStr(Val(strName(w * 6 + 1, 5)) + Val(My.Forms.MenuNew._Texttimer_7.Text) - Val(timerlabel.Text))
            End If
            If CompSpotterFlag Then
                Voice.speak(Team(w, playernumber) & "      " & Player(w, playernumber), 3)
            End If
            soundtimer.Enabled = True
            ' TimerContFlag, set by CommandA when its menu item is checked, keeps the auxiliary
            ' countdown running instead of replacing it with the response countdown.
            If My.Forms.MenuNew.ActivateResponseTimerToolStripMenuItem.Checked And Not TimerContFlag Then
                ResponseTimer.Enabled = False
                ndigit1 = CShort(Val(My.Forms.MenuNew.TextResponseTimer.Text))
                timerlabel.Text = CStr(ndigit1)
                Labeltimerstate.Text = "Response"
                ResponseTimer.Enabled = True
            End If
            ' spacekey's full reset sets this label back to "Response Timer".
            Label2.Text = "Hesitation Timer"
        End If
    End Sub

    Private Sub timerlabel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles timerlabel.MouseMove
        Dim mouseButton As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        TextLabel.Text = "Left click starts 'toss-up' timer.  Right click starts 'bonus' timer."
    End Sub

    Private Sub CommandT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandT.Click
        ' This does the same as a left click on timerlabel but starts even while a responder is
        ' shown. Clearing TimerContFlag lets the next buzz switch to the response countdown.
        TimerContFlag = False
        ResponseTimer.Enabled = False
        ndigit1 = CShort(Val(My.Forms.MenuNew._Texttimer_7.Text))
        timerlabel.Text = CStr(ndigit1)
        Labeltimerstate.Text = "Toss Up"
        ResponseTimer.Enabled = True
    End Sub

    Private Sub CommandA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandA.Click
        ' TimerContFlag stays True until a toss-up start clears it, so every buzz until then keeps
        ' this countdown running.
        If My.Forms.MenuNew.MathTimerContinuesToolStripMenuItem.Checked Then
            TimerContFlag = True
        End If
        ResponseTimer.Enabled = False
        ndigit1 = CShort(Val(My.Forms.MenuNew._Texttimer_10.Text))
        timerlabel.Text = CStr(ndigit1)
        Labeltimerstate.Text = "Auxillary"
        ResponseTimer.Enabled = True
    End Sub

    Private Sub CommandB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandB.Click
        My.Forms.MainForm.ResetMods()
        ResponseTimer.Enabled = False
        ndigit1 = CShort(Val(My.Forms.MenuNew._Texttimer_8.Text))
        timerlabel.Text = CStr(ndigit1)
        Labeltimerstate.Text = "Bonus"
        ' With namelabel set to "Bonus", USBwired ignores buzzes until spacekey clears it.
        namelabel.Text = "Bonus"
        ResponseTimer.Enabled = True
    End Sub

    Private Sub Command20_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command20.Click
        ResponseTimer.Enabled = False
        ' Like the bonus button, this blocks buzzes by filling namelabel, but it does not call
        ' ResetMods.
        ndigit1 = CShort(Val(My.Forms.MenuNew.TextMathBonus.Text))
        timerlabel.Text = CStr(ndigit1)
        Labeltimerstate.Text = "Math Bonus"
        namelabel.Text = "Math Bonus"
        ResponseTimer.Enabled = True
    End Sub

    Private Sub ReadRptsBtn_Click()
        Dim i As Integer
        ' FourCh is walked from 1 to Count. Pl ends with the value from the last device whose
        ' ReadAllReports returned True, and each device that fails beeps once.
        For i = 1 To FourCh.Count
            If FourCh(i).ReadAllReports Then
                Pl = FourCh(i).Data1.UnScaledValue
            Else
                Beep()
            End If
        Next i
    End Sub

    Private Sub Labeltimerstate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labeltimerstate.Click
    End Sub

    Private Sub Commandsetupmenu_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commandsetupmenu.Click
        ' FillStatArray runs before MenuNew is shown, so the menu opens with its stats already
        ' filled.
        TimeOut()
        My.Forms.MenuNew.FillStatArray()
        My.Forms.MenuNew.Show()
        Me.Hide()
    End Sub

    Private Sub _SLabel_0_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS1.MouseDown
        Dim button As Integer = e.Button
        Dim score As Integer
        ' A left click adds Increment and a right click subtracts it. Only the left click sets
        ' ScoreIncreasedFlag, which makes spacekey's next call take the full reset with a re-sort.
        If button = MouseButtons.Left Then
            score = CInt(Val(lblS1.Text))
            score = score + Increment
            ' Right keeps the last three characters of Str's output. For example, 25 becomes " 25"
            ' and 125 becomes "125".
            lblS1.Text = Microsoft.VisualBasic.Right(Str(score), 3)
            ScoreIncreasedFlag = True
        End If
        If button = MouseButtons.Right Then
            score = CInt(Val(lblS1.Text))
            score = score - Increment
            lblS1.Text = Microsoft.VisualBasic.Right(Str(score), 3)
        End If
        ' This writes the shown text back to strSortName row 1, which after BubbleSort holds the
        ' team shown in lblT1, so the next sort uses the edited score.
        strSortName(1, 2) = lblS1.Text
    End Sub

    ''' <summary>
    ''' The same pattern repeats for lblS2 to lblS10: label N reads from and writes to strSortName
    ''' row N.
    ''' </summary>
    Private Sub _SLabel_1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS2.MouseDown
        Dim button As Integer = e.Button
        Dim score As Integer
        If button = MouseButtons.Left Then
            score = CInt(Val(lblS2.Text))
            score = score + Increment
            lblS2.Text = Microsoft.VisualBasic.Right(Str(score), 3)
            ScoreIncreasedFlag = True
        End If
        If button = MouseButtons.Right Then
            score = CInt(Val(lblS2.Text))
            score = score - Increment
            lblS2.Text = Microsoft.VisualBasic.Right(Str(score), 3)
        End If
        strSortName(2, 2) = lblS2.Text
    End Sub

    Private Sub _SLabel_2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS3.MouseDown
        Dim button As Integer = e.Button
        Dim score As Integer
        If button = MouseButtons.Left Then
            score = CInt(Val(lblS3.Text))
            score = score + Increment
            lblS3.Text = Microsoft.VisualBasic.Right(Str(score), 3)
            ScoreIncreasedFlag = True
        End If
        If button = MouseButtons.Right Then
            score = CInt(Val(lblS3.Text))
            score = score - Increment
            lblS3.Text = Microsoft.VisualBasic.Right(Str(score), 3)
        End If
        strSortName(3, 2) = lblS3.Text
    End Sub

    Private Sub _SLabel_3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS4.MouseDown
        Dim button As Integer = e.Button
        Dim score As Integer
        If button = MouseButtons.Left Then
            score = CInt(Val(lblS4.Text))
            score = score + Increment
            lblS4.Text = Microsoft.VisualBasic.Right(Str(score), 3)
            ScoreIncreasedFlag = True
        End If
        If button = MouseButtons.Right Then
            score = CInt(Val(lblS4.Text))
            score = score - Increment
            lblS4.Text = Microsoft.VisualBasic.Right(Str(score), 3)
        End If
        strSortName(4, 2) = lblS4.Text
    End Sub

    Private Sub _SLabel_4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS5.MouseDown
        Dim button As Integer = e.Button
        Dim score As Integer
        If button = MouseButtons.Left Then
            score = CInt(Val(lblS5.Text))
            score = score + Increment
            lblS5.Text = Microsoft.VisualBasic.Right(Str(score), 3)
            ScoreIncreasedFlag = True
        End If
        If button = MouseButtons.Right Then
            score = CInt(Val(lblS5.Text))
            score = score - Increment
            lblS5.Text = Microsoft.VisualBasic.Right(Str(score), 3)
        End If
        strSortName(5, 2) = lblS5.Text
    End Sub

    Private Sub _SLabel_5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS6.MouseDown
        Dim button As Integer = e.Button
        Dim score As Integer
        If button = MouseButtons.Left Then
            score = CInt(Val(lblS6.Text))
            score = score + Increment
            lblS6.Text = Microsoft.VisualBasic.Right(Str(score), 3)
            ScoreIncreasedFlag = True
        End If
        If button = MouseButtons.Right Then
            score = CInt(Val(lblS6.Text))
            score = score - Increment
            lblS6.Text = Microsoft.VisualBasic.Right(Str(score), 3)
        End If
        strSortName(6, 2) = lblS6.Text
    End Sub

    Private Sub _SLabel_6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS7.MouseDown
        Dim button As Integer = e.Button
        Dim score As Integer
        If button = MouseButtons.Left Then
            score = CInt(Val(lblS7.Text))
            score = score + Increment
            lblS7.Text = Microsoft.VisualBasic.Right(Str(score), 3)
            ScoreIncreasedFlag = True
        End If
        If button = MouseButtons.Right Then
            score = CInt(Val(lblS7.Text))
            score = score - Increment
            lblS7.Text = Microsoft.VisualBasic.Right(Str(score), 3)
        End If
        strSortName(7, 2) = lblS7.Text
    End Sub

    Private Sub _SLabel_7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS8.MouseDown
        Dim button As Integer = e.Button
        Dim score As Integer
        If button = MouseButtons.Left Then
            score = CInt(Val(lblS8.Text))
            score = score + Increment
            lblS8.Text = Microsoft.VisualBasic.Right(Str(score), 3)
            ScoreIncreasedFlag = True
        End If
        If button = MouseButtons.Right Then
            score = CInt(Val(lblS8.Text))
            score = score - Increment
            lblS8.Text = Microsoft.VisualBasic.Right(Str(score), 3)
        End If
        strSortName(8, 2) = lblS8.Text
    End Sub

    Private Sub _SLabel_8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS9.MouseDown
        Dim button As Integer = e.Button
        Dim score As Integer
        If button = MouseButtons.Left Then
            score = CInt(Val(lblS9.Text))
            score = score + Increment
            lblS9.Text = Microsoft.VisualBasic.Right(Str(score), 3)
            ScoreIncreasedFlag = True
        End If
        If button = MouseButtons.Right Then
            score = CInt(Val(lblS9.Text))
            score = score - Increment
            lblS9.Text = Microsoft.VisualBasic.Right(Str(score), 3)
        End If
        strSortName(9, 2) = lblS9.Text
    End Sub

    Private Sub _SLabel_9_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblS10.MouseDown
        Dim button As Integer = e.Button
        Dim score As Integer
        If button = MouseButtons.Left Then
            score = CInt(Val(lblS10.Text))
            score = score + Increment
            lblS10.Text = Microsoft.VisualBasic.Right(Str(score), 3)
            ScoreIncreasedFlag = True
        End If
        If button = MouseButtons.Right Then
            score = CInt(Val(lblS10.Text))
            score = score - Increment
            lblS10.Text = Microsoft.VisualBasic.Right(Str(score), 3)
        End If
        strSortName(10, 2) = lblS10.Text
    End Sub

    Public Sub BubbleSort()
        Dim i As Integer
        Dim j As Integer

        ' 41 passes of 41 comparisons cover rows 1 to 42, enough for 42 rows, and sort them in
        ' descending order of column 2. A swap happens only when the lower row is strictly
        ' greater, so ties keep their order. Val gives 0 for blank text, so blank scores rank with
        ' zeros. For example, row 1 " 10" and row 2 " 30" are swapped.
        For j = 1 To 41
            For i = 1 To 41

                If Val(strSortName(i + 1, 2)) > Val(strSortName(i, 2)) Then
                    Dim temp1 As String
                    Dim temp2 As String
                    temp1 = strSortName(i, 1)
                    temp2 = strSortName(i, 2)

                    strSortName(i, 1) = strSortName(i + 1, 1)
                    strSortName(i, 2) = strSortName(i + 1, 2)

                    strSortName(i + 1, 1) = temp1
                    strSortName(i + 1, 2) = temp2
                End If

            Next i
        Next j

        ' Only the ten highest rows are shown; lower ranks stay in strSortName without a label.
        lblT1.Text = strSortName(1, 1)
        lblS1.Text = strSortName(1, 2)
        lblT2.Text = strSortName(2, 1)
        lblS2.Text = strSortName(2, 2)
        lblT3.Text = strSortName(3, 1)
        lblS3.Text = strSortName(3, 2)
        lblT4.Text = strSortName(4, 1)
        lblS4.Text = strSortName(4, 2)
        lblT5.Text = strSortName(5, 1)
        lblS5.Text = strSortName(5, 2)
        lblT6.Text = strSortName(6, 1)
        lblS6.Text = strSortName(6, 2)
        lblT7.Text = strSortName(7, 1)
        lblS7.Text = strSortName(7, 2)
        lblT8.Text = strSortName(8, 1)
        lblS8.Text = strSortName(8, 2)
        lblT9.Text = strSortName(9, 1)
        lblS9.Text = strSortName(9, 2)
        lblT10.Text = strSortName(10, 1)
        lblS10.Text = strSortName(10, 2)
    End Sub

    Private Sub CommandShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandShowAll.Click
        My.Forms.ShowAll.Show()
    End Sub

    Private Sub ClockLabel_MouseMove1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles clocklabel.MouseMove
        TextLabel.Text = "Left click starts clock.  Right click stops clock and sets Time Out timer."
    End Sub

    Private Sub ScoreLabel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScoreLabel.MouseDown
        Dim mouseButton As Short = e.Button \ &H100000
        Dim score As Integer
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim i As Integer
        ' This scans rows 1 to 40 of strSortName for the name in column 1 of the responder's
        ' strName row, and every matching row is changed.
        For i = 1 To 40
            If strName(CutNumber, 1) = strSortName(i, 1) Then
                ScoreLabel.Text = strSortName(i, 2)
                score = CInt(Val(strSortName(i, 2)))
                ' For example, with Increment 10 and a sorted score of " 20", a left click gives "
                ' 30" in ScoreLabel and in the sorted row. A middle click just shows the sorted
                ' score unchanged. ScoreIncreasedFlag is not set here.
                If mouseButton = 1 Then
                    ' Columns 2 and 3 of the responder's strName row move by Increment together
                    ' with the sorted score.
                    strName(CutNumber, 3) = Str(Val(strName(CutNumber, 3)) + Increment)
                    strName(CutNumber, 2) = Str(Val(strName(CutNumber, 2)) + Increment)
                    score = score + Increment
                    ScoreLabel.Text = Str(score)
                End If
                If mouseButton = 2 Then
                    strName(CutNumber, 3) = Str(Val(strName(CutNumber, 3)) - Increment)
                    strName(CutNumber, 2) = Str(Val(strName(CutNumber, 2)) - Increment)
                    score = score - Increment
                    ScoreLabel.Text = Str(score)
                End If
                ' The score is stored with Str's leading space and, unlike the side labels, is not
                ' cut to three characters. The board reorders only at the next BubbleSort.
                strSortName(i, 2) = Str(score)
            End If
        Next i
    End Sub

    Private Sub ScoreLabel_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScoreLabel.MouseMove
        TextLabel.Text = "Left click increments score.  Right click decrements score."
    End Sub

    Private Sub btnQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Qnum below 1 is raised to 1, so the first question is read and shown.
        If Qnum < 1 Then
            Qnum = 1
        End If
        If QuestReadFlag Then
            Voice.speak(txtQuestions(Qnum, 1), SpeechInterupt)
        End If
        ' The question stays visible until spacekey or USBwired hides it.
        If QuestShowFlag Then
            lblQuestion.BringToFront()
            lblQuestion.Visible = True
            lblQuestion.Text = CStr(txtQuestions(Qnum, 1))
        End If
    End Sub

End Class
