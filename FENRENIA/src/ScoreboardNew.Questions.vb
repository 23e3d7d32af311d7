Partial Public Class ScoreboardNew
    Inherits System.Windows.Forms.Form


    Private Sub btnAskQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAskQuestion.Click
        ' This handles everything when the ask button is clicked on the scoreboard screen.
        ' One of the options here can be turned on and the others off. The Text version is
        ' the default choice.



        'This initializes the local variables
        Dim Msg As String
        Dim slidenum As Integer


        ' if the PowerPoint mode
        If PC_Consts.PPTFlag = True Then


            PC_Consts.doneThat = False
            Screen.Hide()
            Screen.PictureBox1.Visible = False


            ' the current slide show be one of the last the slides
            If PC_Consts.currentSlide <= PC_Consts.lastSlide Then


                ' if the slide's value is divisible by 2 there's no remainder---
                ' this is also true of even numbers.
                If PC_Consts.currentSlide / 2 = Int(PC_Consts.currentSlide / 2) Then


                    slidenum = PC_Consts.currentSlide
                End If


                ' this moves the order of the slides from the spreadsheet to Power Point's by...?

                If PC_Consts.currentSlide / 2 = Int(PC_Consts.currentSlide / 2) Then
                    slidenum = PC_Consts.currentSlide
                End If

                ' dispalay the slide
                Screen.Show()
                Screen.PictureBox1.Visible = True
                ' once at the last slide a message is displayed
            Else
                MsgBox("You've reached the end of the Power PPoint questions")
            End If

            ' this is if the slides contain text in stead of voice it's displayed
        End If


        If PC_Consts.TxtFlag = True Then


            ' At 45, Qnum is reset to 0 before the increment below, so the next question asked is
            ' row 1.
            If PC_Consts.Qnum = 45 Then
                PC_Consts.Qnum = 0
            End If


            PC_Consts.Qnum = PC_Consts.Qnum + 1
            lblAns.Visible = False
            lblQuestion.Visible = False


            If PC_Consts.QuestReadFlag = True Then
                PC_Consts.Voice.speak(PC_Consts.txtQuestions(PC_Consts.Qnum, 1), PC_Consts.SpeechInterupt)
            End If


            If PC_Consts.QuestShowFlag = True Then
                lblQuestion.BringToFront()
                lblQuestion.Visible = True
                lblQuestion.Text = PC_Consts.txtQuestions(PC_Consts.Qnum, 1)
            End If
        End If


        ' if using the voice records (.wav) current version doesn't seem to work very well
        ' everything has to be very specific in its order for it to be syncronized---in
        ' in this version the question has to be shown every time for it to play.
        If PC_Consts.VRFlag = True Then


            ' In recorded mode, Qnum is the upper limit on file numbers. With Qnum = 20, Q20.wav
            ' is the last file played.
            If PC_Consts.CurrentQuestNum <= PC_Consts.Qnum Then


                Dim strNumber As String
                ' left trim are very helpful with this kind of stuff.  It cut the white
                ' space (or number positions) off.  You know like the word "integer"
                ' takes up 7 letters but only one number...the rest of spaces are taken
                ' up in memory.
                strNumber = LTrim(Str(PC_Consts.CurrentQuestNum))
                Msg = PC_Consts.VRPath & "Q" & strNumber & ".wav"
                My.Computer.Audio.Play(Msg)
                ' CurrentQuestNum always points to the next recording. The repeat and answer
                ' handlers step it back one, play, and then restore it.
                PC_Consts.CurrentQuestNum = PC_Consts.CurrentQuestNum + 1
            Else
                MsgBox("End of questions")
            End If
        End If
    End Sub


    '------------------------------------------------------------------------------------------

    Private Sub btnRptQuestion_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRptQuestion.Click
        'This routine is for when the repeat question button is clicked.
        Dim Msg As String
        Dim tempnum As String


        ' this makes sure that the question number is at least 1
        If PC_Consts.Qnum < 1 Then
            PC_Consts.Qnum = 1
        End If


        ' this should give the computer/PC and the program time to
        ' get its act together before moving to the next instraction when
        ' working with power point.  It doesn't seem to be able to move as
        ' fast as visual basic .MOV is a reason but is power point.

        If PC_Consts.PPTFlag = True Then


            Dim Count As Integer
            ' This is a busy-wait on the UI thread. The form neither repaints nor responds to
            ' clicks until both loops finish.
            For Count = 1 To 5000
                Threading.Thread.SpinWait(100000)
            Next Count

            Screen.Hide()
            Screen.PictureBox1.Visible = False


            ' doneThat is set False by the ask and answer handlers, so a repeat after either of
            ' them takes this wait-and-show path.
            If Not PC_Consts.doneThat Then
                ' gives extra wait time for the computer to move to the next slide.
                'Visual basic is faster than PowerPoint
                For Count = 1 To 5000
                    Threading.Thread.SpinWait(100000)
                Next Count


                Screen.Show()
                Screen.PictureBox1.Visible = True
            End If
            If PC_Consts.doneThat Then
                Screen.Show()
            End If
        End If

        ' this should be a text display of the question 
        If PC_Consts.TxtFlag = True Then


            If PC_Consts.QuestReadFlag = True Then
                PC_Consts.Voice.speak(PC_Consts.txtQuestions(PC_Consts.Qnum, 1), PC_Consts.SpeechInterupt)
            End If


            If PC_Consts.QuestShowFlag = True Then
                lblQuestion.BringToFront()
                lblQuestion.Visible = True
                lblQuestion.Text = PC_Consts.txtQuestions(PC_Consts.Qnum, 1)
            End If
        End If


        ' of course the voice record display
        If PC_Consts.VRFlag = True And PC_Consts.CurrentQuestNum <> 1 Then
            PC_Consts.CurrentQuestNum = PC_Consts.CurrentQuestNum - 1
            If PC_Consts.CurrentQuestNum <= PC_Consts.Qnum Then
                tempnum = LTrim(Str(PC_Consts.CurrentQuestNum))
                Msg = PC_Consts.VRPath & "Q" & tempnum & ".wav"
                My.Computer.Audio.Play(Msg)
                PC_Consts.CurrentQuestNum = PC_Consts.CurrentQuestNum + 1
            Else
                MsgBox("End of questions")
                PC_Consts.CurrentQuestNum = PC_Consts.CurrentQuestNum + 1
            End If
        End If
    End Sub


    '----------------------------------------------------------------------------------------

    Sub FillStatArray()


        'This routine checks the strNames to see if the name is already there.
        'If it is, then the strStat is updated with the strName info.
        'The NextAvail should be next available position but keeps getting bigger.

        Dim i As Integer
        ' Static keeps NextAvail for the life of the program, so strStat accumulates across calls
        ' and its used length only grows.
        Static NextAvail As Integer


        ' Gets the next available position in the array
        Dim SW As Integer    'SW set to position with same name
        ' Only rows 1 to 12 of strName are scanned.
        For i = 1 To 12
            SW = 0


            ' If a name appears more than once in strStat, the last matching row is the one
            ' updated.
            For j = 1 To NextAvail


                If PC_Consts.strName(i, 1) = PC_Consts.strStat(j, 1) Then
                    SW = j
                End If
            Next j
            If SW <> 0 Then
                For k = 2 To 5
                    ' Values are summed with Val and stored back with Str, so non-numeric text
                    ' counts as 0.
                    PC_Consts.strStat(SW, k) = Str(Val(PC_Consts.strStat(SW, k)) + Val(PC_Consts.strName(i, k)))
                Next k
            Else
                NextAvail = NextAvail + 1
                PC_Consts.strStat(NextAvail, 1) = PC_Consts.strName(i, 1)
                For k = 2 To 5
                    PC_Consts.strStat(NextAvail, k) = PC_Consts.strName(i, k)
                Next k
            End If
        Next


    End Sub

    '--------------------------------------------------------------------------------------------------------------------------

    Private Sub btnAnswer_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAnswer.MouseDown
        'This routine is for when "Display Answer" is clicked.
        Dim Msg As String
        Dim MouseState As Integer = e.Button
        Dim sNumber As String
        Dim slidenum As Integer


        If PC_Consts.TxtFlag = True Then
            ' 1048576 is MouseButtons.Left and 2097152 is MouseButtons.Right. A left click reads
            ' or shows the answer, and a right click only fills lblAns.
            If MouseState = 1048576 Then
                If PC_Consts.QuestReadFlag = True Then
                    PC_Consts.Voice.speak(PC_Consts.txtQuestions(PC_Consts.Qnum, 2), PC_Consts.SpeechInterupt)
                End If

                If PC_Consts.QuestShowFlag = True Then
                    lblQuestion.BringToFront()
                    lblQuestion.Visible = True


                    'display
                    lblQuestion.Text = "Answer: " & PC_Consts.txtQuestions(PC_Consts.Qnum, 2)
                End If
            End If


            ' this is the same as above instead of reading them the answer this will give them a solution
            ' to what the answer is.  This is in the text form.
            If MouseState = 2097152 Then
                lblAns.Visible = True
                lblAns.Text = PC_Consts.txtQuestions(PC_Consts.Qnum, 2)
            End If
        End If


        ' dispalays the next slide
        If PC_Consts.PPTFlag = True Then


            PC_Consts.doneThat = False

            Screen.Hide()
            Screen.PictureBox1.Visible = False


            If PC_Consts.currentSlide <= PC_Consts.lastSlide Then

                ' The viewer advances only when currentSlide is even (6 / 2 = 3 = Int(3)). On an
                ' odd slide, the screen is redisplayed unchanged. currentSlide itself is not
                ' changed here.
                If PC_Consts.currentSlide / 2 = Int(PC_Consts.currentSlide / 2) Then


                    slidenum = PC_Consts.currentSlide
                End If

                If PC_Consts.currentSlide / 2 = Int(PC_Consts.currentSlide / 2) Then
                    slidenum = PC_Consts.currentSlide
                    PPTViewer.NextSlide()
                End If
                Screen.Show()
                Screen.PictureBox1.Visible = True
            Else
                MsgBox("You've reached the end of the Power PPoint questions")
            End If
        End If

        If PC_Consts.VRFlag = True And PC_Consts.CurrentQuestNum <> 1 Then
            If PC_Consts.VRFlag = True Then
                PC_Consts.CurrentQuestNum = PC_Consts.CurrentQuestNum - 1
                If PC_Consts.CurrentQuestNum <= PC_Consts.Qnum Then
                    sNumber = LTrim(Str(PC_Consts.CurrentQuestNum))
                    ' This uses the same numbering as the question files but with an "A" prefix,
                    ' so A5.wav answers Q5.wav.
                    Msg = PC_Consts.VRPath & "A" & sNumber & ".wav"
                    My.Computer.Audio.Play(Msg)
                    PC_Consts.CurrentQuestNum = PC_Consts.CurrentQuestNum + 1
                Else
                    MsgBox("End of questions")
                    PC_Consts.CurrentQuestNum = PC_Consts.CurrentQuestNum + 1
                End If
            End If
        End If
    End Sub


    '--------------------------------------------------------------------------------------------------------------------------






    Public Sub TimeOut()


        Timer2.Enabled = False
        ClockLabel.ForeColor = _
            System.Drawing.ColorTranslator.FromOle(-2147483631)


        ' Val reads leading digits, so "30s" gives 30 and "" gives 0. Assigning to Short rounds
        ' the value and throws above 32767.
        ndigit1 = Val(MenuNew._Texttimer_9.Text)
        timerlabel.Text = CStr(ndigit1)
        ndigit1 = Val(MenuNew._Texttimer_9.Text)
        timerlabel.Text = CStr(ndigit1)
        namelabel.Text = "Time Out"
        ' The response timer is restarted after the clock is stopped and the timer label reset.
        ResponseTimer.Enabled = True
    End Sub
    Private Sub soundtimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles soundtimer.Tick


        ' Disabling the timer first makes it fire only once per enable.
        soundtimer.Enabled = False


        MainForm.EndSnd()


    End Sub


    '------------------------------------------------------------------------------------------------
    Public Sub PPTAsk()
        ' used in thisfor extra info for PowerPoint.  I thin their needs to be something done
        ' with some kind of clues into what the answer might be.  Perhaps with chooses from
        ' multiple choice.
        PC_Consts.CurrentQuestNum = PC_Consts.CurrentQuestNum + 2
    End Sub


    '------------------------------------------------------------------------------------------------------

    Private Sub btnRepeatSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepeatSB.Click

        '** Within the Question Set, repeat the Question
        If pngFile = "" Then
            WebBrowser1.Visible = False
        Else
            WebBrowser1.Visible = True
        End If


        ' this shows the current question in the text version
        If PC_Consts.QuestReadFlag = True Then
            PC_Consts.Voice.speak(PC_Consts.strRepeat, PC_Consts.SpeechInterupt)
        End If
        If PC_Consts.QuestShowFlag = True Then
            lblQuestion.BringToFront()
            lblQuestion.Visible = True
            lblQuestion.Text = PC_Consts.strRepeat
        End If
    End Sub


    '------------------------------------------------------------------------------------------------------------------

    Private Sub btnQuestionSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuestionSB.Click
        ' Within the QuestionSet, gives the next question
        Dim strMsg As String = ""


        'Here pngFile is made null and the webbrowser is invisible, so the current
        'picture does not flash before the slide is updated
        pngFile = ""
        WebBrowser1.Visible = False
        ' hides the text in the text question
        lblQuestion.Visible = False
        lblAns.Visible = False

        ' This repaints now, before the lookup and speech, so the hidden label and browser are
        ' already cleared from the screen.
        Me.Refresh()
        PC_Consts.strSolution = ""


        If PC_Consts.Qnum < 1 Then
            PC_Consts.Qnum = 1
        End If


        ' looks for the next question
        Do
            lblAns.Visible = False
            WebBrowser1.Visible = False
            ' This skips blank lines, section headings and lines whose first eight characters
            ' match sbTxtFile, leaving Qnum on the first line of the next question.
            If (PC_Consts.SBTextLine(PC_Consts.Qnum) = "") Or _
            (Microsoft.VisualBasic.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 7) = "TOSS-UP") Or _
            (Microsoft.VisualBasic.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 5) = "BONUS") Or _
            (Microsoft.VisualBasic.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 10) = "High Schoo") Or _
            (Microsoft.VisualBasic.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 12) = "Middle Schoo") Or _
            (Microsoft.VisualBasic.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 8) = PC_Consts.sbTxtFile) Then

                PC_Consts.Qnum = PC_Consts.Qnum + 1
                GoTo Continue1
            Else
                Exit Do
            End If
Continue1:
        Loop

        ' to display when finished
        If Microsoft.VisualBasic.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 3) = "EOF" Then
            MsgBox("End of question Set")
        Else


            ' gets all the information in the cell until it finds the answer...may be more than one cell
            Do While Microsoft.VisualBasic.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 6) <> "ANSWER" And Microsoft.VisualBasic.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 3) <> "EOF"
                If Microsoft.VisualBasic.Right(PC_Consts.SBTextLine(PC_Consts.Qnum), 3) <> "png" Then
                    strMsg = strMsg & PC_Consts.SBTextLine(PC_Consts.Qnum)
                    PC_Consts.Qnum = PC_Consts.Qnum + 1
                Else
                    pngFile = PC_Consts.SBTextLine(PC_Consts.Qnum)
                    PC_Consts.Qnum = PC_Consts.Qnum + 1
                End If
            Loop
            If Microsoft.VisualBasic.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 3) = "EOF" Then
                MsgBox("End of question Set")
                Exit Sub
            End If
            ' The question text is saved here so btnRepeatSB can replay it without parsing the
            ' lines again.
            PC_Consts.strRepeat = strMsg
            If PC_Consts.QuestReadFlag = True Then
                PC_Consts.Voice.speak(strMsg, PC_Consts.SpeechInterupt)
            End If


            If PC_Consts.QuestShowFlag = True Then
                lblQuestion.BringToFront()
                lblQuestion.Visible = True
                lblQuestion.Text = strMsg
                If pngFile <> "" Then
                    WebBrowser1.Navigate(PC_Consts.pngDirectory & pngFile)
                    WebBrowser1.Visible = True
                End If
            End If


            ' Qnum now sits on the ANSWER line. After this step it points just past the answer and
            ' the optional solution line, which is where btnAnsSB looks for a .png line.
            PC_Consts.strAnswer = PC_Consts.SBTextLine(PC_Consts.Qnum)
            PC_Consts.Qnum = PC_Consts.Qnum + 1
            If Microsoft.VisualBasic.Left(PC_Consts.SBTextLine(PC_Consts.Qnum), 6) = "(Solut" Then
                PC_Consts.strSolution = PC_Consts.SBTextLine(PC_Consts.Qnum)
                PC_Consts.Qnum = PC_Consts.Qnum + 1
            End If


            ' The solution button is shown only when a "(Solut" line followed the answer. Its
            ' handler speaks or shows strSolution as stored here.
            If PC_Consts.strSolution <> "" Then
                btnSolution.Visible = True
                btnSolution.Enabled = True
            Else
                btnSolution.Visible = False
                btnSolution.Enabled = False
            End If
        End If
    End Sub
    Private Sub btnAnsSB_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAnsSB.MouseDown
        ' Within the Question Set, either gives the answer or a .BMP
        Dim sfile As String = Application.StartupPath
        Dim mouseState As Integer = e.Button


        pngFile = ""
        ' The answer picture must be the line directly after the answer, or after the solution
        ' when there is one. Clearing pngFile first means a later repeat hides the browser when
        ' there is no answer picture.
        If Microsoft.VisualBasic.Right(PC_Consts.SBTextLine(PC_Consts.Qnum), 4) = ".png" Then
            pngFile = PC_Consts.SBTextLine(PC_Consts.Qnum)
            WebBrowser1.Navigate(PC_Consts.pngDirectory & pngFile)
            WebBrowser1.Visible = True
            PC_Consts.Qnum = PC_Consts.Qnum + 1
        End If


        If PC_Consts.QuestReadFlag = True Then
            PC_Consts.Voice.speak(PC_Consts.strAnswer, PC_Consts.SpeechInterupt)
        End If
        If PC_Consts.QuestShowFlag = True Then
            lblQuestion.BringToFront()
            lblQuestion.Visible = True
            lblQuestion.Text = PC_Consts.strAnswer
        End If
    End Sub

    Private Sub btnSolution_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSolution.Click
        'Within the QuestionSet, display the solution
        If PC_Consts.QuestReadFlag = True Then
            PC_Consts.Voice.speak(PC_Consts.strSolution, PC_Consts.SpeechInterupt)
        End If
        If PC_Consts.QuestShowFlag = True Then
            lblQuestion.BringToFront()
            lblQuestion.Visible = True
            lblQuestion.Text = PC_Consts.strSolution
        End If
    End Sub
    Private Sub btnA10_MouseDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnA10.MouseDown


        Dim MouseState As Integer = e.Button


        Increment = 10
        If MouseState = 1048576 Then
            ' The score is re-read from the label on every click, so the label text carries the
            ' running total between clicks, not PC_Consts.Score.
            PC_Consts.Score = Val(ascorelabel.Text)
            PC_Consts.Score = PC_Consts.Score + Increment


            ' THIS sets the individual player's score if a team game is being played
            If PC_Consts.Playernumber <> 255 Then
                ' Rows of strName come in blocks of six per W. The player's row is W*6 +
                ' Playernumber + 1, and row W*6 + 1 is updated alongside it. For example, W = 1
                ' and Playernumber = 2 update rows 9 and 7. Column 3 takes the points and column 2
                ' counts one more correct answer.
                PC_Consts.strName((PC_Consts.W * 6 + PC_Consts.Playernumber + 1), 3) = _
                Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3)) + Increment)
                PC_Consts.strName((PC_Consts.W * 6 + PC_Consts.Playernumber + 1), 2) = _
                Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2)) + 1)


                PC_Consts.strName(PC_Consts.W * 6 + 1, 3) = _
                Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 3)) + Increment)
                PC_Consts.strName(PC_Consts.W * 6 + 1, 2) = _
                Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 2)) + 1)
            End If
            ' Str puts a leading space on positive numbers, and Right keeps only the last three
            ' characters, so 120 shows as "120" and 1010 shows as "010".
            ascorelabel.Text = Microsoft.VisualBasic.Right(Str(PC_Consts.Score), 3)
            ScoreIncreasedFlag = True
        End If
        ' Subtracting does not set ScoreIncreasedFlag.
        If MouseState = 2097152 Then
            PC_Consts.Score = Val(ascorelabel.Text)
            PC_Consts.Score = PC_Consts.Score - Increment
            If PC_Consts.Playernumber <> 255 Then
                PC_Consts.strName((PC_Consts.W * 6 + PC_Consts.Playernumber + 1), 3) = _
                Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 3)) - Increment)
                PC_Consts.strName((PC_Consts.W * 6 + PC_Consts.Playernumber + 1), 2) = _
                Str(Val(PC_Consts.strName(PC_Consts.W * 6 + PC_Consts.Playernumber + 1, 2)) - 1)


                PC_Consts.strName(PC_Consts.W * 6 + 1, 3) = _
                Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 3)) - Increment)
                PC_Consts.strName(PC_Consts.W * 6 + 1, 2) = _
                Str(Val(PC_Consts.strName(PC_Consts.W * 6 + 1, 2)) - 1)
            End If
            ascorelabel.Text = Microsoft.VisualBasic.Right(Str(PC_Consts.Score), 3)
        End If
    End Sub


End Class
