' Asks, repeats and answers questions on the LeaderBoard form from several sources that can be on
' at once: a text table (txtQuestions), slide steps in PPTViewer, recorded .wav files, and a
' Science Bowl text stream read line by line from SBTextLine. Each source has its own flag
' (TxtFlag, PPTFlag, VRFlag, SBFlag). QuestReadFlag and QuestShowFlag choose whether the text is
' spoken through Voice, shown in lblQuestion, or both. Qnum is shared state: it is a row in
' txtQuestions and a line cursor in SBTextLine, and btnQuestionSB_Click leaves it just past the
' answer block, so the Science Bowl answer and repeat buttons must follow that call.
' CurrentQuestNum is the next recording to play; asking plays it and then advances it, while
' answering and repeating step back one, play, and restore it.
Partial Friend Class LeaderBoard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows a hint in TextLabel while the pointer moves over lblS1; the next handler is wired to
    ''' the same event with the same text.
    ''' </summary>
    Private Sub _SLabel_6_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lblS1.MouseMove
        TextLabel.Text = "Left click increments score.  Right click decrements score."
    End Sub
    Private Sub _SLabel_7_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lblS1.MouseMove
        TextLabel.Text = "Left click increments score.  Right click decrements score."
    End Sub
    ''' <summary>
    ''' Shows the hint for the clock label's left and right click actions.
    ''' </summary>
    Private Sub ClockLabel_MouseMove1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles clocklabel.MouseMove
        TextLabel.Text = "Left click starts clock.  Right click stops clock and sets Time Out timer."
    End Sub
    ''' <summary>
    ''' Has no Handles clause here. Qnum is raised to at least 1 so that txtQuestions is read from
    ''' row 1; column 1 holds the question text and column 2 holds the answer.
    ''' </summary>
    Private Sub btnQuestion_Click(sender As System.Object, e As System.EventArgs)
        If Qnum < 1 Then
            Qnum = 1
        End If
        If QuestReadFlag = True Then
            Voice.speak(txtQuestions(Qnum, 1), SpeechInterupt)
        End If
        If QuestShowFlag = True Then
            lblQuestion.BringToFront()
            lblQuestion.Visible = True
            lblQuestion.Text = (txtQuestions(Qnum, 1))
        End If
    End Sub


    ''' <summary>
    ''' A left click speaks or shows the answer with an "Answer: " prefix. A right click only puts
    ''' the bare answer in lblAns and does not speak it.
    ''' </summary>
    Private Sub btnAnswer_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnAnswer.MouseDown
        Dim result As MsgBoxResult
        ' e.Button is stored as an Integer and compared with the MouseButtons values below.
        Dim AvI As Integer = e.Button
        Dim slideno As Integer
        If TxtFlag = True Then
            If AvI = MouseButtons.Left Then
                If QuestReadFlag = True Then
                    Voice.speak(txtQuestions(Qnum, 2), SpeechInterupt)
                End If
                If QuestShowFlag = True Then
                    lblQuestion.BringToFront()
                    lblQuestion.Visible = True
                    lblQuestion.Text = ("Answer: " & txtQuestions(Qnum, 2))
                End If
            End If
            If AvI = MouseButtons.Right Then
                lblAns.Visible = True
                lblAns.Text = (txtQuestions(Qnum, 2))
            End If
        End If
        If PPTFlag = True Then

            doneThat = False
            Screen.Hide()
            Screen.PictureBox1.Visible = False
            If currentSlide <= lastSlide Then
                ' The test is true only for even slide numbers: for 4, 4/2 = 2 = Int(2); for 5,
                ' 2.5 differs from Int(2.5) = 2.
                If currentSlide / 2 = Int(currentSlide / 2) Then
                    slideno = currentSlide
                    PPTViewer.NextSlide()
                End If
                If currentSlide / 2 = Int(currentSlide / 2) Then
                    slideno = currentSlide
                    PPTViewer.NextSlide()
                End If
                ' Screen stays hidden while the viewer steps back one slide, and it reappears
                ' before the step forward. When neither parity test fires, the back and forward
                ' steps cancel out.
                PPTViewer.PreviousSlide()
                Screen.Show()
                Screen.PictureBox1.Visible = True
                PPTViewer.NextSlide()
            Else
                result = MsgBox("You've reached the end of the Power PPoint questions", MsgBoxStyle.OkOnly)
            End If
        End If
        Dim InfoString As String
        ' Past this line VRFlag is true and CurrentQuestNum is not 1, so the GoTo below always
        ' runs.
        If VRFlag = False Or CurrentQuestNum = 1 Then Exit Sub
        If VRFlag = True Then GoTo RestartVRA
        Exit Sub
RestartVRA:
        ' CurrentQuestNum is the next question to ask, so one less is the question last asked. For
        ' example, after Q3.wav the counter is 4, this plays A3.wav, and the counter is restored
        ' to 4.
        CurrentQuestNum = CurrentQuestNum - 1
        If CurrentQuestNum <= Qnum Then
            ' Str gives a leading space for non-negative numbers, and LTrim removes it so the file
            ' name is "A3.wav" rather than "A 3.wav".
            InfoString = LTrim(Str(CurrentQuestNum))
            Dim strFilename As String
            strFilename = VRPath & "A" & InfoString & ".wav"
            My.Computer.Audio.Play(strFilename)
            CurrentQuestNum = CurrentQuestNum + 1
            Exit Sub
        Else : result = MsgBox("End of questions", MsgBoxStyle.OkOnly)
            ' The counter is restored on this path too, so pressing Answer again does not keep
            ' stepping it back.
            CurrentQuestNum = CurrentQuestNum + 1
        End If
        Exit Sub
    End Sub
    ''' <summary>
    ''' Moves to the next question in every enabled source. Slides go forward, the text index
    ''' advances and the old answer labels are hidden, and the next recorded question plays.
    ''' </summary>
    Private Sub btnAskQuestion_Click(sender As System.Object, e As System.EventArgs) Handles btnAskQuestion.Click
        Dim result As MsgBoxResult
        Dim slideno As Integer
        Dim InfoString As String
        If PPTFlag = True Then
            doneThat = False
            Screen.Hide()
            Screen.PictureBox1.Visible = False
            If currentSlide <= lastSlide Then
                If currentSlide / 2 = Int(currentSlide / 2) Then
                    slideno = currentSlide
                    PPTViewer.NextSlide()
                End If
                If currentSlide / 2 = Int(currentSlide / 2) Then
                    slideno = currentSlide
                    PPTViewer.NextSlide()
                End If
                ' Unlike the answer handler, this makes no PreviousSlide step, so the net move is
                ' forward.
                Screen.Show()
                Screen.PictureBox1.Visible = True
                PPTViewer.NextSlide()
            Else
                result = MsgBox("You've reached the end of the Power PPoint questions", MsgBoxStyle.OkOnly)
            End If
        End If
        If TxtFlag = True Then
            ' Qnum is reset to 0 and then advanced. So after question 45 the next text question
            ' shown is number 1.
            If Qnum = 45 Then
                Qnum = 0

            End If
            Qnum = Qnum + 1
            ' Both labels are hidden first, so an answer shown for the previous question does not
            ' stay on screen with the new one.
            lblAns.Visible = False
            lblQuestion.Visible = False
            If QuestReadFlag = True Then
                Voice.speak(txtQuestions(Qnum, 1), SpeechInterupt)

            End If
            If QuestShowFlag = True Then
                lblQuestion.BringToFront()
                lblQuestion.Visible = True
                lblQuestion.Text = (txtQuestions(Qnum, 1))
            End If
        Else : 'skip text
        End If
        If VRFlag = False Then Exit Sub
        If VRFlag = True Then GoTo RestartR
        Exit Sub
RestartR:
        ' This plays Q{CurrentQuestNum}.wav and then advances the counter. For example, counter 1
        ' plays Q1.wav and leaves 2. If the counter is above Qnum, only the end message is shown
        ' and the counter does not change. When TxtFlag is off, Qnum is not advanced here.
        If CurrentQuestNum <= Qnum Then
            InfoString = LTrim(Str(CurrentQuestNum))
            Dim strFilename As String
            strFilename = VRPath & "Q" & InfoString & ".wav"
            My.Computer.Audio.Play(strFilename)
            CurrentQuestNum = CurrentQuestNum + 1
            Exit Sub
        Else : result = MsgBox("End of questions", MsgBoxStyle.OkOnly)
        End If
    End Sub

    ''' <summary>
    ''' Stops the running clock and shows the time-out countdown, which starts from the value typed
    ''' in MenuNew's timer box.
    ''' </summary>
    Public Sub TimeOut()
        'Stop the clock
        Timer2.Enabled = False
        ' FromOle turns the OLE colour value into a Color, which changes the clock's look while it
        ' is stopped.
        clocklabel.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
        ' Val gives 0 when the box text does not start with a number, so the countdown would then
        ' start at 0.
        ndigit1 = Val(MenuNew._Texttimer_9.Text)
        timerlabel.Text = ndigit1
        ndigit1 = Val(MenuNew._Texttimer_9.Text)
        timerlabel.Text = ndigit1
        namelabel.Text = "Time Out"
        ' ResponseTimer takes over after Timer2 has been turned off above.
        ResponseTimer.Enabled = True
    End Sub
    ''' <summary>
    ''' Rows in strName come in blocks of six, indexed by W. The player's row W*6+Playernumber+1 and
    ''' the block's first row W*6+1 both get Increment added to column 3 and 1 added to column 2.
    ''' For example, W=1 and Playernumber=2 update rows 9 and 7.
    ''' </summary>
    Public Sub IncrementStats()
        ' The tallies are kept as strings: Val reads them back (an empty cell reads as 0), and Str
        ' writes them with a leading space.
        strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) + Increment)
        strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) + 1)
        strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) + Increment)
        strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) + 1)
    End Sub
    ''' <summary>
    ''' This mirrors IncrementStats by subtracting the same amounts from the same two rows. Values
    ''' can go below zero, since there is no lower bound.
    ''' </summary>
    Public Sub DecrementStats()
        strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) - Increment)
        strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) - 1)
        strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) - Increment)
        strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) - 1)
    End Sub
    Private Sub btnRepeatSB_Click(sender As System.Object, e As System.EventArgs) Handles btnRepeatSB.Click
        Dim i As Integer
        Dim result As MsgBoxResult
        If Qnum < 1 Then
            Qnum = 1
        End If
        ' SpinWait busy-waits on the UI thread, so each 5000-pass loop freezes the form until the
        ' viewer has had time to change slides.
        If PPTFlag = True Then
            PPTViewer.PreviousSlide()
            For i = 1 To 5000 Step 1
                Threading.Thread.SpinWait(100000)
            Next i
            Screen.Hide()
            Screen.PictureBox1.Visible = False
            ' doneThat is cleared by the ask and answer handlers shown here. When it is true, the
            ' viewer backs up three slides instead of one before the final step forward.
            If doneThat = False Then
                PPTViewer.PreviousSlide()
                For i = 1 To 5000 Step 1
                    Threading.Thread.SpinWait(100000)
                Next i
                Screen.Show()
                Screen.PictureBox1.Visible = True
                PPTViewer.NextSlide()
            End If
            If doneThat = True Then
                PPTViewer.PreviousSlide()
                PPTViewer.PreviousSlide()
                PPTViewer.PreviousSlide()
                Screen.Show()
                Screen.PictureBox1.Visible = True
                PPTViewer.NextSlide()
            End If
        End If
        If TxtFlag = True Then
            If QuestReadFlag = True Then
                Voice.speak(txtQuestions(Qnum, 1), SpeechInterupt)
            End If
            If QuestShowFlag = True Then
                lblQuestion.BringToFront()
                lblQuestion.Visible = True
                lblQuestion.Text = (txtQuestions(Qnum, 1))
            End If
        Else : 'skip text
        End If
        ' This is the Science Bowl console's button: it repeats the question btnQuestionSB_Click kept.
        If SBFlag = True Then
            If QuestReadFlag = True Then
                Voice.speak(strRepeat, SpeechInterupt)
            End If
            If QuestShowFlag = True Then
                lblQuestion.BringToFront()
                lblQuestion.Visible = True
                lblQuestion.Text = strRepeat
            End If
        End If
        Dim InfoString As String
        ' As in the answer handler, this replays the question last asked,
        ' Q{CurrentQuestNum-1}.wav, and then restores the counter.
        If VRFlag = False Or CurrentQuestNum = 1 Then Exit Sub
        If VRFlag = True Then GoTo RestartR
        Exit Sub
RestartR:
        CurrentQuestNum = CurrentQuestNum - 1
        If CurrentQuestNum <= Qnum Then
            InfoString = LTrim(Str(CurrentQuestNum))
            Dim strFilename As String
            strFilename = VRPath & "Q" & InfoString & ".wav"
            My.Computer.Audio.Play(strFilename)
            CurrentQuestNum = CurrentQuestNum + 1
            Exit Sub
        Else : result = MsgBox("End of questions", MsgBoxStyle.OkOnly)
            CurrentQuestNum = CurrentQuestNum + 1
        End If
    End Sub

    ''' <summary>
    ''' Builds one question from the Science Bowl lines, starting at Qnum, and leaves Qnum on the
    ''' line after the answer, or after the solution if there is one.
    ''' </summary>
    Private Sub btnQuestionSB_Click(sender As System.Object, e As System.EventArgs) Handles btnQuestionSB.Click
        Dim mystring, myPngName As String
        ' Chr(34) is a double quote, so the question text starts with an opening quote mark.
        mystring = Chr(34)
        myPngName = ""
        WebBrowser1.Visible = False
        lblQuestion.Visible = False
        lblAns.Visible = False
        Refresh()
        ' This is cleared so that a solution from the previous question cannot keep btnSolution
        ' enabled.
        strSolution = ""
        If Qnum < 1 Then
            Qnum = 1
        End If
        Do
            lblAns.Visible = False
            WebBrowser1.Visible = False
            ' Header lines are skipped: blank lines, and lines starting with TOSS-UP, BONUS,
            ' High/Middle School, or matching sbTxtFile. The first line that is none of these ends
            ' the loop, and an EOF line is caught just below.
            If Not (SBTextLine(Qnum) = "" Or Strings.Left(SBTextLine(Qnum), 7) = "TOSS-UP" Or Strings.Left(SBTextLine(Qnum), 5) = "BONUS" Or Strings.Left(SBTextLine(Qnum), 10) = "High Schoo" Or Strings.Left(SBTextLine(Qnum), 12) = "Middle Schoo" Or Strings.Left(SBTextLine(Qnum), 8) = sbTxtFile) Then Exit Do
            Qnum = Qnum + 1
        Loop
        If Strings.Left(SBTextLine(Qnum), 3) = "EOF" Then
            MsgBox("End of question Set")
            Exit Sub
        End If
        ' Body lines are joined with no separator until the ANSWER line is reached. A line ending
        ' in "png" is taken as the image name instead of text, and if there are several, the last
        ' one wins.
        While Strings.Left(SBTextLine(Qnum), 6) <> "ANSWER" And Strings.Left(SBTextLine(Qnum), 3) <> "EOF"
            'check graphics file flag
            If Strings.Right(SBTextLine(Qnum), 3) <> "png" Then
                mystring = mystring + SBTextLine(Qnum)
                Qnum = Qnum + 1
            Else
                myPngName = SBTextLine(Qnum)
                Qnum = Qnum + 1
            End If
        End While
        If Strings.Left(SBTextLine(Qnum), 3) = "EOF" Then
            MsgBox("End of question Set")
            Exit Sub
        End If
        ' The question is kept so that btnRepeatSB_Click can speak or show it again without
        ' reparsing.
        strRepeat = mystring
        If QuestReadFlag = True Then
            Voice.speak(mystring, SpeechInterupt)
        End If
        If QuestShowFlag = True Then
            lblQuestion.BringToFront()
            lblQuestion.Visible = True
            lblQuestion.Text = mystring
            'graphics text
            If myPngName = "" Then GoTo Skip
            ' The image is loaded only when QuestShowFlag is set, so when the text is only spoken,
            ' no picture appears.
            WebBrowser1.Navigate(pngDirectory & myPngName)
            WebBrowser1.Visible = True
            Label6.Text = pngDirectory & myPngName

Skip:
        End If
        'now get answer
        strAnswer = SBTextLine(Qnum)
        Qnum = Qnum + 1
        ' A line starting with "(Solut" straight after the answer is taken as the worked solution
        ' and consumed. Its presence alone decides whether btnSolution is offered.
        If Strings.Left(SBTextLine(Qnum), 6) = "(Solut" Then
            strSolution = SBTextLine(Qnum)
            Qnum = Qnum + 1
        End If
        If strSolution <> "" Then
            btnSolution.Visible = True
            btnSolution.Enabled = True
        Else : btnSolution.Visible = False
            btnSolution.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Speaks or shows the answer that btnQuestionSB_Click stored, with either mouse button.
    ''' </summary>
    Private Sub btnAnsSB_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnAnsSB.MouseDown
        Dim CurDir As String = Application.StartupPath
        Dim AvI As Integer
        Dim myPngName As String = ""
        AvI = e.Button

        ' If the line after the answer block names a .png file, it is shown and consumed, which
        ' moves Qnum past it before the next question is parsed.
        If Strings.Right(SBTextLine(Qnum), 4) = ".png" Then
            myPngName = SBTextLine(Qnum)
            WebBrowser1.Navigate(pngDirectory & myPngName)
            WebBrowser1.Visible = True
            Qnum = Qnum + 1
        End If
        If QuestReadFlag = True Then
            Voice.speak(strAnswer, SpeechInterupt)
        End If
        If QuestShowFlag = True Then
            lblQuestion.BringToFront()
            lblQuestion.Visible = True
            lblQuestion.Text = strAnswer
        End If
    End Sub
    ''' <summary>
    ''' strSolution is only non-empty when the last parsed question had a solution line, and the
    ''' button is enabled only in that case.
    ''' </summary>
    Private Sub btnSolution_Click(sender As System.Object, e As System.EventArgs) Handles btnSolution.Click
        If QuestReadFlag = True Then
            Voice.speak(strSolution, SpeechInterupt)
        End If
        If QuestShowFlag = True Then
            lblQuestion.BringToFront()
            lblQuestion.Visible = True
            lblQuestion.Text = strSolution
        End If
    End Sub

    ''' <summary>
    ''' Works like btnRepeatSB_Click without the Science Bowl step. It repeats the current slide,
    ''' the text question at Qnum, and the recorded question last played.
    ''' </summary>
    Private Sub btnRptQuestion_Click(sender As System.Object, e As System.EventArgs) Handles btnRptQuestion.Click
        Dim i As Integer
        Dim result As MsgBoxResult
        If Qnum < 1 Then
            Qnum = 1
        End If
        If PPTFlag = True Then
            PPTViewer.PreviousSlide()
            For i = 1 To 5000 Step 1
                Threading.Thread.SpinWait(100000)
            Next i
            Screen.Hide()
            Screen.PictureBox1.Visible = False
            If doneThat = False Then
                PPTViewer.PreviousSlide()
                For i = 1 To 5000 Step 1
                    Threading.Thread.SpinWait(100000)
                Next i
                Screen.Show()
                Screen.PictureBox1.Visible = True
                PPTViewer.NextSlide()
            End If
            If doneThat = True Then
                PPTViewer.PreviousSlide()
                PPTViewer.PreviousSlide()
                PPTViewer.PreviousSlide()
                Screen.Show()
                Screen.PictureBox1.Visible = True
                PPTViewer.NextSlide()
            End If
        End If
        If TxtFlag = True Then
            If QuestReadFlag = True Then
                Voice.speak(txtQuestions(Qnum, 1), SpeechInterupt)
            End If
            If QuestShowFlag = True Then
                lblQuestion.BringToFront()
                lblQuestion.Visible = True
                lblQuestion.Text = (txtQuestions(Qnum, 1))
            End If
        Else : 'skip text
        End If
        Dim InfoString As String
        If VRFlag = False Then Exit Sub
        If VRFlag = True Then GoTo RestartR
        Exit Sub
RestartR:
        ' The check sits after the label here, but it has the same effect as the earlier exits:
        ' with the counter at 1 there is no earlier recording to replay.
        If CurrentQuestNum = 1 Then Exit Sub
        CurrentQuestNum = CurrentQuestNum - 1
        If CurrentQuestNum <= Qnum Then
            InfoString = LTrim(Str(CurrentQuestNum))
            Dim strFilename As String
            strFilename = VRPath & "Q" & InfoString & ".wav"
            My.Computer.Audio.Play(strFilename)
            CurrentQuestNum = CurrentQuestNum + 1
            Exit Sub
        Else : result = MsgBox("End of questions", MsgBoxStyle.OkOnly)
            CurrentQuestNum = CurrentQuestNum + 1
        End If
    End Sub
End Class
