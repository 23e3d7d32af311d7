' Handles the 4-point score button: a left click adds 4 to the displayed score and a right click
' takes 4 away. Each click also updates the shared strName table for the current player and for
' the group row of W. A countdown step decrements ndigit1. When it reaches zero, it stops the
' timers, clears MainForm's state, and announces the expiry.
Partial Class ScoreBoard

    Inherits System.Windows.Forms.Form

    Private Sub btnA4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnA4.MouseDown
        Dim flag9 As Integer = e.Button
        Increment = 4

        If flag9 = MouseButtons.Left Then 'score increased
            Score = Val(ascorelabel.Text)
            Score = Score + Increment
            ' Row W*6+Playernumber+1 is the player, and row W*6+1 collects the same totals for
            ' every player in group W. For example, W=1 and Playernumber=2 update rows 9 and 7.
            ' Column 3 gains Increment and column 2 gains 1 per click. When Playernumber is 255,
            ' only the label changes.
            If Playernumber <> 255 Then
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) + Increment)
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) + 1)
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) + Increment)
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) + 1)
            End If
            If namelabel.Text = "Bonus" = True Or namelabel.Text = "Timer Expired" = True Then
            End If
            ' Str adds a leading space for positive values, so a score of 12 becomes " 12". Right
            ' keeps the last three characters.
            ascorelabel.Text = Strings.Right(Str(Score), 3)
            ScoreIncreasedFlag = True
        End If

        ' This mirrors the left-click branch with subtraction, but it does not set
        ' ScoreIncreasedFlag.
        If flag9 = MouseButtons.Right Then 'Score Reduced
            Score = Val(ascorelabel.Text)
            Score = Score - Increment
            If Playernumber <> 255 Then
                strName(W * 6 + Playernumber + 1, 3) = Str(Val(strName(W * 6 + Playernumber + 1, 3)) - Increment)
                strName(W * 6 + Playernumber + 1, 2) = Str(Val(strName(W * 6 + Playernumber + 1, 2)) - 1)
                strName(W * 6 + 1, 3) = Str(Val(strName(W * 6 + 1, 3)) - Increment)
                strName(W * 6 + 1, 2) = Str(Val(strName(W * 6 + 1, 2)) - 1)
            End If
            ascorelabel.Text = Strings.Right(Str(Score), 3)
        End If
    End Sub

    Private Sub deadCode()

        ndigit1 = ndigit1 - 1
        timerlabel.Text = ndigit1

        If ndigit1 <= 0 Then
            MainForm.Timer1.Enabled = False
            MainForm.Clear()
            porttimer.Enabled = False
            ResponseTimer.Enabled = False
            namelabel.Text = "Timer Expired"
            If (PPTFlag = True) And (doneThat = False) Then
                doneThat = True
            End If
            If VRFlag = True Then
                My.Computer.Audio.Stop()
            End If
            If QuestShowFlag = True Then
                lblQuestion.SendToBack()
                lblQuestion.Visible = False
            End If
            If CompSpotterFlag = True Then
                ' Speaks using the SpeechInterupt mode chosen in CompModerator.
                Voice.speak("Time expired", SpeechInterupt)
            End If
            MainForm.ResetMods()
            MainForm.BuzzSnd(Sound(1))
            Labeltimerstate.Text = ""
        End If

    End Sub

End Class
