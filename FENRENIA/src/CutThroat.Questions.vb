' Runs a quiz form's question flow over three sources: a text question table indexed by Qnum,
' PowerPoint slides stepped through PPTViewer behind the cover form Screen, and numbered wav
' recordings under VRPath tracked by CurrentQuestNum. The ask, answer and repeat handlers each
' branch on TxtFlag, PPTFlag and VRFlag, and QuestReadFlag and QuestShowFlag pick speaking through
' Voice, showing in lblQuestion, or both. A separate path walks SBTextLine line by line, keeping
' question text in strRepeat and the answer and solution in strAnswer and strSolution for the
' later buttons. Both paths share Qnum, and several handlers advance or reset it.
Partial Class CutThroat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The answer sits in column 2 of txtQuestions for the current Qnum. Only the left button
    ''' speaks it or shows it with an "Answer: " prefix, and the right button only writes it to
    ''' lblAns.
    ''' </summary>
    Private Sub btnAnswer_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAnswer.MouseDown

        Dim buttonXY, strvrpath As String
        Dim buttonZ As Integer
        buttonZ = e.Button
        Dim buttonnumber As Integer
        If TxtFlag Then
            If buttonZ = MouseButtons.Left Then
                If QuestReadFlag Then
                    Voice.speak(txtQuestions(Qnum, 2), SpeechInterupt)
                End If
                If QuestShowFlag Then
                    lblQuestion.BringToFront()
                    lblQuestion.Visible = True
                    lblQuestion.Text = "Answer: " & txtQuestions(Qnum, 2)
                End If
            End If
            If buttonZ = MouseButtons.Right Then
                lblAns.Visible = True
                lblAns.Text = txtQuestions(Qnum, 2)
            End If
        End If
        If PPTFlag Then
            doneThat = False
            Screen.Hide()
            Screen.PictureBox1.Visible = False
            If currentSlide <= lastSlide Then
                ' currentSlide / 2 is floating division and Int truncates, so the test holds only
                ' for even slides. For example, 4 gives 2 = 2 and steps forward, while 5 gives 2.5
                ' against 2 and is skipped. The second block repeats the same test.
                If currentSlide / 2 = Int(currentSlide / 2) Then
                    buttonnumber = currentSlide
                    PPTViewer.NextSlide()
                End If
                If currentSlide / 2 = Int(currentSlide / 2) Then
                    buttonnumber = currentSlide
                    PPTViewer.NextSlide()
                End If
                ' The back step with the cover hidden and the forward step after it is shown
                ' cancel out in slide count, so the net move comes only from the even-slide steps
                ' above.
                PPTViewer.PreviousSlide()
                Screen.Show()
                Screen.PictureBox1.Visible = True
                PPTViewer.NextSlide()
            Else
                MsgBox("You've reached the end of the Power PPoint questions")
            End If
        End If

        ' Nothing is replayed while CurrentQuestNum is 1. Otherwise it is lowered to the last
        ' question played, the matching A file plays, and the number is restored. For example, 4
        ' plays A3.wav and returns to 4.
        If VRFlag And CurrentQuestNum <> 1 Then
            If VRFlag Then
                CurrentQuestNum = CurrentQuestNum - 1
                If CurrentQuestNum <= Qnum Then
                    ' Str puts a leading space before a positive number, so Str(3) is " 3" and
                    ' LTrim leaves "3" for the file name.
                    strvrpath = LTrim(Str(CurrentQuestNum))
                    buttonXY = VRPath & "A" & strvrpath & ".wav"
                    My.Computer.Audio.Play(buttonXY)
                    CurrentQuestNum = CurrentQuestNum + 1
                Else
                    MsgBox("End of questions")
                    ' The number is restored on this branch too, so a refused replay does not
                    ' shift later question files.
                    CurrentQuestNum = CurrentQuestNum + 1
                End If
            End If
        End If
    End Sub

    Private Sub btnAskQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAskQuestion.Click
        Dim buttonXY, strvrpath As String
        Dim buttonnumber As Integer
        ' This uses the same even-slide steps as the answer handler but without the back step, so
        ' the slide only moves forward here.
        If PPTFlag Then
            doneThat = False
            Screen.Hide()
            Screen.PictureBox1.Visible = False
            If currentSlide <= lastSlide Then
                If currentSlide / 2 = Int(currentSlide / 2) Then
                    buttonnumber = currentSlide
                    PPTViewer.NextSlide()
                End If
                If currentSlide / 2 = Int(currentSlide / 2) Then
                    buttonnumber = currentSlide
                    PPTViewer.NextSlide()
                End If
                Screen.Show()
                Screen.PictureBox1.Visible = True

                PPTViewer.NextSlide()
            Else
                MsgBox("You've reached the end of the Power PPoint questions")
            End If
        End If

        If TxtFlag Then
            ' At 45 the index resets to 0 and is then advanced, so the question after 45 is 1.
            If Qnum = 45 Then Qnum = 0
            Qnum += 1
            lblAns.Visible = False
            lblQuestion.Visible = False
            If QuestReadFlag Then
                ' Column 1 of txtQuestions holds the question text for the freshly advanced Qnum.
                Voice.speak(txtQuestions(Qnum, 1), SpeechInterupt)
            End If
            If QuestShowFlag Then
                lblQuestion.BringToFront()
                lblQuestion.Visible = True
                lblQuestion.Text = txtQuestions(Qnum, 1)
            End If
        End If
        If VRFlag Then
            ' CurrentQuestNum names the next Q file and only advances after a file plays. Once it
            ' passes Qnum, the message shows and it stays put.
            If CurrentQuestNum <= Qnum Then
                strvrpath = LTrim(Str(CurrentQuestNum))
                buttonXY = VRPath & "Q" & strvrpath & ".wav"
                My.Computer.Audio.Play(buttonXY)
                CurrentQuestNum += 1
            Else
                MsgBox("End of questions")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stops Timer2, recolours clocklabel with an OLE colour value, reloads timerlabel from the
    ''' MenuNew timer box, labels the state "Time Out" and starts ResponseTimer.
    ''' </summary>
    Sub TimeOut()
        Timer2.Enabled = False
        clocklabel.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
        ' Val yields 0 for text that doesn't start with a number, so an empty timer box shows 0.
        ndigit1 = Val(MenuNew._Texttimer_9.Text)
        timerlabel.Text = CStr(ndigit1)
        ndigit1 = Val(MenuNew._Texttimer_9.Text)
        timerlabel.Text = CStr(ndigit1)
        namelabel.Text = "Time Out"
        ResponseTimer.Enabled = True
    End Sub


    Private Sub btnRepeatSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepeatSB.Click
        ' pngFile is cleared and set by the answer button, so the image shows only if the last
        ' answer loaded one. When QuestShowFlag is set, the browser is shown anyway.
        If pngFile = "" Then
            WebBrowser1.Visible = False
        Else
            WebBrowser1.Visible = True
        End If

        If QuestReadFlag Then
            Voice.speak(strRepeat, SpeechInterupt)
        End If
        If QuestShowFlag Then
            lblQuestion.BringToFront()
            lblQuestion.Visible = True
            lblQuestion.Text = strRepeat
            WebBrowser1.Visible = True
        End If
    End Sub
    Private Sub btnQuestionSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuestionSB.Click

        Dim s As String = ""
        Dim p As String = ""
        WebBrowser1.Visible = False
        lblQuestion.Visible = False
        lblAns.Visible = False
        Refresh()
        ' This is cleared so a solution from the previous question cannot keep btnSolution enabled
        ' at the end.
        strSolution = ""

        If Qnum < 1 Then Qnum = 1

        ' This skips empty lines and header lines until it finds the first content line. An EOF
        ' line is not a header, so the loop stops on it and the check after the loop handles it.
        ' There is no other bound, so the file must hold an EOF line.
        Do
            lblAns.Visible = False
            WebBrowser1.Visible = False
            If SBTextLine(Qnum) <> "" Then
                If Strings.Left(SBTextLine(Qnum), 7) <> "TOSS-UP" Then
                    If Strings.Left(SBTextLine(Qnum), 5) <> "BONUS" Then
                        If Strings.Left(SBTextLine(Qnum), 10) <> "High Schoo" Then
                            If Strings.Left(SBTextLine(Qnum), 12) <> "Middle Schoo" Then
                                ' This compares the first 8 characters against sbTxtFile, which
                                ' skips lines that start with that value.
                                If Strings.Left(SBTextLine(Qnum), 8) <> sbTxtFile Then
                                    Exit Do
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            Qnum += 1
        Loop

        If Strings.Left(SBTextLine(Qnum), 3) = "EOF" Then
            MsgBox("End of question Set")
            Qnum = 0
            Exit Sub
        End If

        ' This collects lines until an ANSWER or EOF line. Text lines are joined with no
        ' separator. A line ending in "png" is taken as the image name instead, and if there are
        ' several, the last one is kept.
        Do While Strings.Left(SBTextLine(Qnum), 6) <> "ANSWER" And Strings.Left(SBTextLine(Qnum), 3) <> "EOF"
            If Strings.Right(SBTextLine(Qnum), 3) <> "png" Then
                s = s & SBTextLine(Qnum)
                Qnum += 1
            Else
                p = SBTextLine(Qnum)
                Qnum += 1
            End If
        Loop
        ' Qnum is left on the EOF line here. On the next press the first loop stops on it at once
        ' and the check above resets the set.
        If Strings.Left(SBTextLine(Qnum), 3) = "EOF" Then
            MsgBox("End of question Set")
            Exit Sub
        End If

        ' Kept for btnRepeatSB so a repeat does not rescan SBTextLine.
        strRepeat = s
        If QuestReadFlag Then
            Voice.speak(s, SpeechInterupt)
        End If
        If QuestShowFlag Then
            lblQuestion.BringToFront()
            lblQuestion.Visible = True
            lblQuestion.Text = s

            If p <> "" Then
                WebBrowser1.Navigate(pngDirectory & p)
                WebBrowser1.Visible = True
                Label6.Text = pngDirectory & p
            End If

        End If
        ' The whole ANSWER line is stored, and Qnum moves past it so the optional solution line
        ' and image line can be read next.
        strAnswer = SBTextLine(Qnum)
        Qnum += 1
        ' A line starting "(Solut" directly after the answer becomes the solution and is consumed.
        ' Otherwise strSolution stays empty and the button is hidden.
        If Strings.Left(SBTextLine(Qnum), 6) = "(Solut" Then
            strSolution = SBTextLine(Qnum)
            Qnum += 1
        End If
        If strSolution <> "" Then
            btnSolution.Visible = True
            btnSolution.Enabled = True
        Else
            btnSolution.Visible = False
            btnSolution.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' pngFile is cleared first, so btnRepeatSB hides the browser when this answer has no image. A
    ''' ".png" line at Qnum, just past the answer or solution, is loaded and consumed.
    ''' </summary>
    Private Sub btnAnsSB_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAnsSB.MouseDown
        Dim currentpath As String = Application.StartupPath
        pngFile = ""
        Dim buttonZ As Integer
        buttonZ = e.Button

        If Strings.Right(SBTextLine(Qnum), 4) = ".png" Then
            pngFile = SBTextLine(Qnum)
            WebBrowser1.Navigate(pngDirectory & pngFile)
            WebBrowser1.Visible = True
            Qnum += 1
        End If

        If QuestReadFlag Then
            Voice.speak(strAnswer, SpeechInterupt)
        End If
        If QuestShowFlag Then
            lblQuestion.BringToFront()
            lblQuestion.Visible = True
            lblQuestion.Text = strAnswer

        End If
    End Sub

    ''' <summary>
    ''' Speaks or shows the solution line stored by btnQuestionSB, including its "(Solut" prefix.
    ''' </summary>
    Private Sub btnSolution_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSolution.Click

        If QuestReadFlag Then
            Voice.speak(strSolution, SpeechInterupt)
        End If
        If QuestShowFlag Then
            lblQuestion.BringToFront()
            lblQuestion.Visible = True
            lblQuestion.Text = strSolution

        End If
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub btnRptQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRptQuestion.Click
        Dim buttonXY, strvrpath As String
        Dim buttonnumber As Integer
        If Qnum < 1 Then Qnum = 1
        If PPTFlag Then
            ' Each wait loop busy-waits on the UI thread, 5000 calls to SpinWait(100000), between
            ' slide moves.
            PPTViewer.PreviousSlide()
            For buttonnumber = 1 To 5000
                Threading.Thread.SpinWait(100000)
            Next
            Screen.Hide()
            Screen.PictureBox1.Visible = False

            ' doneThat is set after the buzz routine has moved on one slide. That case steps back
            ' three slides before the final forward step, and the other case steps back two in
            ' total.
            If Not doneThat Then
                PPTViewer.PreviousSlide()
                For buttonnumber = 1 To 5000
                    Threading.Thread.SpinWait(100000)
                Next
                Screen.Show()
                Screen.PictureBox1.Visible = True
                PPTViewer.NextSlide()
            End If

            If doneThat Then
                PPTViewer.PreviousSlide()
                PPTViewer.PreviousSlide()
                PPTViewer.PreviousSlide()
                Screen.Show()
                Screen.PictureBox1.Visible = True
                PPTViewer.NextSlide()
            End If
        End If
        If TxtFlag Then
            If QuestReadFlag Then
                Voice.speak(txtQuestions(Qnum, 1), SpeechInterupt)
            End If
            If QuestShowFlag Then
                lblQuestion.BringToFront()
                lblQuestion.Visible = True
                lblQuestion.Text = txtQuestions(Qnum, 1)
            End If
        End If
        ' This uses the same decrement, play and restore as the answer replay but with the Q file,
        ' so it repeats the last question asked.
        If VRFlag And CurrentQuestNum <> 1 Then
            CurrentQuestNum = CurrentQuestNum - 1
            If CurrentQuestNum <= Qnum Then
                strvrpath = LTrim(Str(CurrentQuestNum))
                buttonXY = VRPath & "Q" & strvrpath & ".wav"
                My.Computer.Audio.Play(buttonXY)
                CurrentQuestNum += 1
            Else
                MsgBox("End of questions")
                CurrentQuestNum += 1
            End If
        End If
    End Sub

    Private Sub deadCode()

        ' A non-empty namelabel means a buzz is already recorded, so later calls do nothing until
        ' it is cleared.
        If namelabel.Text <> "" Then
            Exit Sub
        End If
        If QuestReadFlag Then
            Voice.speak(Nothing, SpeechInterupt)
        End If
        If QuestShowFlag Then
            lblQuestion.SendToBack()
            lblQuestion.Visible = False
        End If

        ' doneThat limits this to one slide advance per question. The ask and answer handlers
        ' clear it.
        If PPTFlag And Not doneThat Then
            PPTViewer.NextSlide()
            doneThat = True
        End If

        Dim answering_team As String
        answering_team = Team(W, Playernumber)
        namelabel.Text = Player(W, Playernumber)
        ScoreLabel.BackColor = System.Drawing.Color.LightGreen
        ' Player row = W * 6 + Playernumber + 1, and the team row is W * 6 + 1. For example, W = 1
        ' and Playernumber = 2 give row 9 and team row 7.
        ScoreLabel.Text = strName((W * 6) + Playernumber + 1, 2)
        CutNumber = (W * 6) + Playernumber + 1
        MainForm.BuzzSnd(Sound(3))

        ResponseTimer.Enabled = False
        ' Column 4 counts buzzes and is bumped for both the player row and the team row. Str adds
        ' a leading space to the stored text.
        strName((W * 6) + Playernumber + 1, 4) = Str(Val(strName((W * 6) + Playernumber + 1, 4)) + 1)
        strName((W * 6) + 1, 4) = Str(Val(strName((W * 6) + 1, 4)) + 1)
        If timerlabel.Text <> "" Then
            ' Elapsed time is the start value in _Texttimer_7 minus what timerlabel still shows.
            ' For example, 10 - 7 adds 3 to column 5.
            strName((W * 6) + Playernumber + 1, 5) = Val(strName((W * 6) + Playernumber + 1, 5)) + Val(MenuNew._Texttimer_7.Text) - Val(timerlabel.Text)
            ' Team time goes to row (W * 6) + 1, the same row as the team buzz count.
            strName((W * 6) + 1, 5) = Val(strName((W * 6) + 1, 5)) + Val(MenuNew._Texttimer_7.Text) - Val(timerlabel.Text)
        End If
        If CompSpotterFlag Then
            Voice.speak(strName((W * 6) + Playernumber + 1, 1), SpeechInterupt)
        End If

        ' The response countdown is reloaded and restarted only when the menu option is checked
        ' and TimerContFlag is off. Otherwise ResponseTimer stays stopped from above.
        If MenuNew.ActivateResponseTimerToolStripMenuItem.Checked And Not TimerContFlag Then
            ResponseTimer.Enabled = False
            ndigit1 = Val(MenuNew.TextResponseTimer.Text)
            timerlabel.Text = CStr(ndigit1)
            Labeltimerstate.Text = "Response"
            ResponseTimer.Enabled = True
        End If
    End Sub
End Class
