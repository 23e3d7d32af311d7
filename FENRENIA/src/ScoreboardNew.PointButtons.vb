' Handles the scoreboard's point buttons. A left press adds the button's value (4 or 10) to one
' team's displayed score, and a right press takes it off. Each handler reads the score back from
' its label with Val, adjusts it and writes it back, so here the label text is the only store of
' the team score. When a player is selected, the same press is also recorded in the strName
' ledger, moving both the player's row and the team's row by the points and by one press. A left
' press also raises ScoreIncreasedFlag. deadCode holds one countdown step that shuts the round
' down when the count runs out.
Imports T7.PC_Consts
Partial Public Class ScoreboardNew
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Adjusts the B score label by 4. The other point handlers below follow the same steps with
    ''' their own label and value.
    ''' </summary>
    Private Sub btnB4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnB4.MouseDown

        Dim index As Integer

        ' e.Button is widened to its enum value so it can be compared with MouseButtons.Left and
        ' MouseButtons.Right. A middle or other button matches neither, so that press only sets
        ' Increment.
        index = e.Button

        ' Increment is a shared field, so it is set on every press before either branch uses it.
        Increment = 4


        If index = MouseButtons.Left Then 'MousePlus  4
            ' Val reads the leading number of the label text and gives 0 for a blank label, so an
            ' empty score starts from zero.
            Score = Val(bscorelabel.Text)

            Score = Score + Increment
            ' 255 marks that no player is selected. In that case only the label changes and the
            ' ledger is left alone.
            If Playernumber <> 255 Then
                ' Row W * 6 + Playernumber + 1 is the player's row and W * 6 + 1 is the team's
                ' row: with W = 1 and Playernumber = 2, the player is row 9 and the team is row 7.
                ' Column 3 accumulates points and column 2 counts presses. Both are held as text,
                ' so each update goes through Val and back through Str.
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) + Increment)
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) + 1)
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) + Increment)
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) + 1)
            End If


            If namelabel.Text = "Bonus" Or namelabel.Text = "Timer Expired" Then

            End If
            ' Str puts a leading space before a non-negative number and Right keeps the last three
            ' characters: 7 + 4 shows " 11" and 96 + 4 shows "100".
            bscorelabel.Text = Microsoft.VisualBasic.Right(Str(Score), 3)

            ' Only the left, adding branch raises this flag.
            ScoreIncreasedFlag = True
        End If
        ' Mirrors the adding branch, taking the points and one press off both ledger rows. A score
        ' of 2 minus 4 shows "-2".
        If index = MouseButtons.Right Then 'MouseMin
            Score = Val(bscorelabel.Text)

            Score = Score - Increment
            If Playernumber <> 255 Then
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) - Increment)
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) - 1)
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) - Increment)
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) - 1)
            End If
            bscorelabel.Text = Microsoft.VisualBasic.Right(Str(Score), 3)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as btnB4_MouseDown on the B score label, with 10 points per press.
    ''' </summary>
    Private Sub btnB10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnB10.MouseDown

        Dim index As Integer

        index = e.Button

        Increment = 10


        If index = MouseButtons.Left Then 'MousePlus
            Score = Val(bscorelabel.Text)

            Score = Score + Increment
            If Playernumber <> 255 Then
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) + Increment)
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) + 1)
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) + Increment)
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) + 1)
            End If

            If namelabel.Text = "Bonus" Or namelabel.Text = "Timer Expired" Then

            End If
            bscorelabel.Text = Microsoft.VisualBasic.Right(Str(Score), 3)

            ScoreIncreasedFlag = True
        End If
        If index = MouseButtons.Right Then 'MouseMin
            Score = Val(bscorelabel.Text)

            Score = Score - Increment
            If Playernumber <> 255 Then
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) - Increment)
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) - 1)
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) - Increment)
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) - 1)
            End If
            bscorelabel.Text = Microsoft.VisualBasic.Right(Str(Score), 3)
        End If
    End Sub

    ''' <summary>
    ''' Same steps on the G score label with 10 points per press. The ledger rows touched depend
    ''' only on W and Playernumber, not on which team label the button belongs to.
    ''' </summary>
    Private Sub BtnG10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnG10.MouseDown


        Dim index As Integer

        index = e.Button

        Increment = 10


        If index = MouseButtons.Left Then 'MousePlus
            Score = Val(gscorelabel.Text)

            Score = Score + Increment
            If Playernumber <> 255 Then
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) + Increment)
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) + 1)
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) + Increment)
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) + 1)
            End If


            If namelabel.Text = "Bonus" Or namelabel.Text = "Timer Expired" Then

            End If
            gscorelabel.Text = Microsoft.VisualBasic.Right(Str(Score), 3)

            ScoreIncreasedFlag = True
        End If
        If index = MouseButtons.Right Then 'MouseMin
            Score = Val(gscorelabel.Text)

            Score = Score - Increment

            If Playernumber <> 255 Then
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) - Increment)
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) - 1)
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) - Increment)
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) - 1)
            End If

            gscorelabel.Text = Microsoft.VisualBasic.Right(Str(Score), 3)
        End If
    End Sub

    ''' <summary>
    ''' Same steps on the G score label with 4 points per press.
    ''' </summary>
    Private Sub btnG4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnG4.MouseDown

        Dim index As Integer

        index = e.Button

        Increment = 4


        If index = MouseButtons.Left Then 'MousePlus
            Score = Val(gscorelabel.Text)

            Score = Score + Increment
            If Playernumber <> 255 Then
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) + Increment)
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) + 1)
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) + Increment)
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) + 1)
            End If

            If namelabel.Text = "Bonus" Or namelabel.Text = "Timer Expired" Then

            End If
            gscorelabel.Text = Microsoft.VisualBasic.Right(Str(Score), 3)

            ScoreIncreasedFlag = True
        End If
        If index = MouseButtons.Right Then 'MouseMin
            Score = Val(gscorelabel.Text)

            Score = Score - Increment
            If Playernumber <> 255 Then
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) - Increment)
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) - 1)
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) - Increment)
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) - 1)
            End If
            gscorelabel.Text = Microsoft.VisualBasic.Right(Str(Score), 3)
        End If
    End Sub

    ''' <summary>
    ''' Same steps on the A score label with 4 points per press.
    ''' </summary>
    Private Sub btnA4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnA4.MouseDown

        Dim index As Integer

        index = e.Button

        Increment = 4

        If index = MouseButtons.Left Then 'MousePlus
            Score = Val(ascorelabel.Text)
            Score = Score + Increment
            If Playernumber <> 255 Then
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) + Increment)
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) + 1)
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) + Increment)
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) + 1)
            End If
            If namelabel.Text = "Bonus" Or namelabel.Text = "Timer Expired" Then

            End If
            ascorelabel.Text = Microsoft.VisualBasic.Right(Str(Score), 3)

            ScoreIncreasedFlag = True
        End If
        If index = MouseButtons.Right Then 'MouseMin
            Score = Val(ascorelabel.Text)
            Score = Score - Increment
            If Playernumber <> 255 Then
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) - Increment)
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) - 1)
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) - Increment)
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) - 1)
            End If
            ascorelabel.Text = Microsoft.VisualBasic.Right(Str(Score), 3)
        End If
    End Sub


    ''' <summary>
    ''' One countdown step: it lowers ndigit1 and shows it, and once the count reaches zero or below
    ''' it ends the timed round.
    ''' </summary>
    Private Sub deadCode()



        ndigit1 = ndigit1 - 1
        timerlabel.Text = CStr(ndigit1)

        ' Testing <= rather than = also catches a count that has already gone past zero.
        If ndigit1 <= 0 Then

            ' The timers are switched off first so that none of them ticks again while the round
            ' is being shut down.
            MainForm.Timer1.Enabled = False
            MainForm.Clear()


            porttimer.Enabled = False
            ResponseTimer.Enabled = False


            ' This is the same text the point buttons compare namelabel against.
            namelabel.Text = "Timer Expired"
            ' doneThat is raised only while PPTFlag is on, and this method never resets it.
            If PPTFlag = True And doneThat = False Then doneThat = True
            If VRFlag = True Then
                My.Computer.Audio.Stop()
            End If
            If QuestShowFlag = True Then

                lblQuestion.SendToBack()
                lblQuestion.Visible = False
            End If
            If CompSpotterFlag = True Then Voice.speak("Time expired", SpeechInterupt)

            ' Modes are reset before the buzzer sound plays and the timer state label is blanked.
            MainForm.ResetMods()
            MainForm.BuzzSnd(Sound(1))

            Labeltimerstate.Text = ""

        End If
    End Sub


    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click

    End Sub
End Class
