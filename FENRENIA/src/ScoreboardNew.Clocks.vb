' Runs the scoreboard's timing and the clearing of a buzz-in: a response countdown, a
' minutes-and-seconds game clock, and the mouse and keyboard actions that reset the display. A
' click on the timer label loads ndigit1 from the menu form and starts ResponseTimer, whose Tick
' counts it down and announces expiry. A click on the name label or the space key blanks the name,
' team and timer labels, stops ResponseTimer and re-enables MainForm.Timer1, which expiry turns
' off. Shared state lives in PC_Consts: its flags choose whether audio, speech, slides and the
' question display are touched, and doneThat keeps NextSlide from running once it is set. After a
' reset the TU and B percentages are recomputed from correct and attempted counts.
Partial Public Class ScoreboardNew
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region
    Public Sub namelabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles namelabel.MouseDown
        ' MouseButtons.Left is &H100000 and Right is &H200000, so integer division maps them to 1
        ' and 2, the values of vbLeftButton and vbRightButton; a middle click (&H400000) gives 4
        ' and matches neither branch.
        Dim Button As Short = eventArgs.Button \ &H100000
        ' Keys.Shift, Control and Alt are &H10000, &H20000 and &H40000, so this yields 1, 2 or 4,
        ' summed for combinations (Shift plus Control gives 3).
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        'UPGRADE_WARNING: MSComctlLib.MouseButtonConstants has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"
        If Button = MSComctlLib.MouseButtonConstants.vbLeftButton Then
            ' A left click clears the buzz-in without passing it to a second responder, and also
            ' returns the three team name labels to the default colour.
            namelabel.Text = "" 'clear all
            Labelteam.Text = ""
            ' The system button-face colour (Control) returns these labels to the standard
            ' control background.
            ascorelabel.BackColor = System.Drawing.SystemColors.Control
            gscorelabel.BackColor = System.Drawing.SystemColors.Control
            bscorelabel.BackColor = System.Drawing.SystemColors.Control
            Labelalpha.BackColor = System.Drawing.SystemColors.Control
            LabelGamma.BackColor = System.Drawing.SystemColors.Control
            LabelBeta.BackColor = System.Drawing.SystemColors.Control
            timerlabel.Text = ""
            Labeltimerstate.Text = ""
            ResponseTimer.Enabled = False
        End If
        'UPGRADE_WARNING: MSComctlLib.MouseButtonConstants has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"
        If Button = MSComctlLib.MouseButtonConstants.vbRightButton Then
            ' Without second-responder mode a right click marks the buzzing team in orange by
            ' matching Labelteam's text against the three team labels; with it, the buzz passes to
            ' the player in row 1 of TeamPlayerList, but only when row 1's column-2 value differs
            ' from row 0's.
            If PC_Consts.SecondResponderFlag = False Then
                If Labelteam.Text = Labelalpha.Text Then
                    Labelalpha.BackColor = System.Drawing.Color.Orange
                End If 'repaint orange
                If Labelteam.Text = LabelGamma.Text Then
                    LabelGamma.BackColor = System.Drawing.Color.Orange
                End If 'repaint orange
                If Labelteam.Text = LabelBeta.Text Then
                    LabelBeta.BackColor = System.Drawing.Color.Orange
                End If 'repaint orange
            Else
                If PC_Consts.TeamPlayerList(0, 2) <> PC_Consts.TeamPlayerList(1, 2) Then
                    PC_Consts.Playernumber = PC_Consts.TeamPlayerList(1, 1)
                    PC_Consts.W = PC_Consts.TeamPlayerList(1, 2)
                    USBwired(PC_Consts.W, PC_Consts.Playernumber)
                End If
            End If
            ' Unlike the left-click path, the three team name labels keep their colour here, so an
            ' orange mark stays visible.
            namelabel.Text = "" 'clear all
            Labelteam.Text = ""
            ascorelabel.BackColor = System.Drawing.SystemColors.Control
            gscorelabel.BackColor = System.Drawing.SystemColors.Control
            bscorelabel.BackColor = System.Drawing.SystemColors.Control
            timerlabel.Text = ""
            Labeltimerstate.Text = ""
            ResponseTimer.Enabled = False
        End If
        If PC_Consts.VRFlag = True Then My.Computer.Audio.Stop()
        If PC_Consts.QuestReadFlag = True Then
            'UPGRADE_WARNING: Use of Null/IsNull() detected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"
            PC_Consts.Voice.speak(Nothing, PC_Consts.SpeechInterupt)
        End If
        If PC_Consts.CompSpotterFlag = True Then
            'UPGRADE_WARNING: Use of Null/IsNull() detected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"
            PC_Consts.Voice.speak(Nothing, PC_Consts.SpeechInterupt)
        End If
        ' Setting doneThat without advancing stops ResponseTimer_Tick from calling NextSlide later
        ' while the flag stays True.
        If PC_Consts.PPTFlag = True And PC_Consts.doneThat = False Then
            PC_Consts.doneThat = True
        End If
        If PC_Consts.QuestShowFlag = True Then
            lblQuestion.Visible = False
            lblAns.Visible = False
            WebBrowser1.Visible = False
        End If
        ' A recorded second buzz (HitCounter above 1) also hands control to the row-1 player when
        ' the two column-2 values differ.
        If PC_Consts.SecondResponderFlag = True And PC_Consts.HitCounter > 1 Then
            If PC_Consts.TeamPlayerList(0, 2) <> PC_Consts.TeamPlayerList(1, 2) Then
                PC_Consts.Playernumber = PC_Consts.TeamPlayerList(1, 1)
                PC_Consts.W = PC_Consts.TeamPlayerList(1, 2)
                USBwired(PC_Consts.W, PC_Consts.Playernumber)
            End If
        End If
        ' Both rows of TeamPlayerList go back to 0 in column 1 and 8 in column 2, so the next
        ' buzz-in starts from the same row values.
        PC_Consts.HitCounter = 0
        PC_Consts.TeamPlayerList(0, 1) = 0
        PC_Consts.TeamPlayerList(0, 2) = 8
        PC_Consts.TeamPlayerList(1, 1) = 0
        PC_Consts.TeamPlayerList(1, 2) = 8
        MainForm.ClearArm() 'clear all
        ' ResponseTimer_Tick disables MainForm.Timer1 on expiry; this turns it back on.
        MainForm.Timer1.Enabled = True
        PC_Consts.W = 0
        PC_Consts.Playernumber = 0
        Label2.Text = "Response Timer"
        'show summary stats
        If PC_Consts.TU_1a <> 0 Then PC_Consts.TU_1p = CInt((PC_Consts.TU_1c / PC_Consts.TU_1a) * 100) : Label13.Text = CStr(PC_Consts.TU_1p)
        If PC_Consts.B_1a <> 0 Then PC_Consts.B_1p = CInt((PC_Consts.B_1c / PC_Consts.B_1a) * 100) : Label14.Text = CStr(PC_Consts.B_1p)
        If PC_Consts.TU_2a <> 0 Then PC_Consts.TU_2p = CInt((PC_Consts.TU_2c / PC_Consts.TU_2a) * 100) : Label17.Text = CStr(PC_Consts.TU_2p)
        If PC_Consts.B_2a <> 0 Then PC_Consts.B_2p = CInt((PC_Consts.B_2c / PC_Consts.B_2a) * 100) : Label18.Text = CStr(PC_Consts.B_2p)
        If PC_Consts.TU_3a <> 0 Then PC_Consts.TU_3p = CInt((PC_Consts.TU_3c / PC_Consts.TU_3a) * 100) : Label21.Text = CStr(PC_Consts.TU_3p)
        If PC_Consts.B_3a <> 0 Then PC_Consts.B_3p = CInt((PC_Consts.B_3c / PC_Consts.B_3a) * 100) : Label22.Text = CStr(PC_Consts.B_3p)
    End Sub
    ''' <summary>
    ''' Counts ndigit1 down by one per tick and shows it; at zero or below it stops MainForm.Timer1,
    ''' porttimer and itself, then announces the result. Label2 tells which countdown ran:
    ''' "Hesitation Timer" yields the Hesitation message, any other text yields Time Expired.
    ''' </summary>
    Private Sub ResponseTimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ResponseTimer.Tick
        ndigit1 = ndigit1 - 1

        timerlabel.Text = CStr(ndigit1)
        If ndigit1 <= 0 Then
            MainForm.Timer1.Enabled = 0
            MainForm.Clear()
            porttimer.Enabled = 0
            ResponseTimer.Enabled = False
            ' In a single-line If, every statement after Else joined by the colon belongs to the
            ' Else branch, so the buzz sound plays only for Time Expired.
            If Label2.Text = "Hesitation Timer" Then namelabel.Text = "Hesitation" Else namelabel.Text = "Time Expired" : MainForm.BuzzSnd(PC_Consts.Sound(1))
            ' Refresh repaints at once, so the message is on screen before the slide and speech
            ' calls below run.
            Me.Refresh()
            If PC_Consts.PPTFlag = True And PC_Consts.doneThat = False Then
                PPTViewer.NextSlide()
                PC_Consts.doneThat = True
            End If
            If PC_Consts.QuestShowFlag = True Then
                lblQuestion.SendToBack()
                lblQuestion.Visible = False
            End If
            If PC_Consts.CompSpotterFlag = True And Label2.Text = "Response Timer" Then
                'UPGRADE_WARNING: Use of Null/IsNull() detected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"
                PC_Consts.Voice.speak("Time Expired", PC_Consts.SpeechInterupt)
            End If

            MainForm.ResetMods()
            soundtimer.Enabled = True : PC_Consts.ClearSoundFlag = False 'for sound mod
            Labeltimerstate.Text = ""
            If PC_Consts.TU_1a <> 0 Then
                PC_Consts.TU_1p = CInt((PC_Consts.TU_1c / PC_Consts.TU_1a) * 100)
                Label13.Text = CStr(PC_Consts.TU_1p)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Game clock: each tick takes one second off Minutes and Seconds and shows the result on
    ''' ClockLabel and on the menu form's timer box.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
        'UPGRADE_WARNING: Use of Null/IsNull() detected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"
        If PC_Consts.Minutes = Nothing And PC_Consts.Seconds = Nothing Then

            If PC_Consts.VRFlag = True Then My.Computer.Audio.Stop()
            Timer2.Enabled = False
            namelabel.Text = "Clock Expired"
            MainForm.BuzzSnd(PC_Consts.Sound(2))
            Me.Refresh()
            If PC_Consts.CompSpotterFlag = True Then
                'UPGRADE_WARNING: Use of Null/IsNull() detected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"
                PC_Consts.Voice.speak("clock expired", PC_Consts.SpeechInterupt)
            End If

        End If
        If PC_Consts.PPTFlag = True And PC_Consts.doneThat = False Then
            PC_Consts.doneThat = True
        End If
        ' Borrowing a minute: at 2:00 Minutes becomes 1 and Seconds 60, and the decrement below
        ' makes 1:59. The Timer2.Enabled test keeps a clock just stopped at 0:00 from going to -1
        ' minutes.
        If PC_Consts.Seconds = 0 And Timer2.Enabled = True Then PC_Consts.Minutes = PC_Consts.Minutes - 1 : PC_Consts.Seconds = 60 : PC_Consts.SecString = "00"

        PC_Consts.Seconds = PC_Consts.Seconds - 1
        ' At 0:00 the decrement gives -1; this clamps it back to 0.
        If PC_Consts.Seconds < 0 Then PC_Consts.Seconds = 0
        ' Str puts a leading space before non-negative numbers, so Mid from position 2 drops it:
        ' Str(45) is " 45" and gives "45".
        PC_Consts.SecString = Mid(Str(PC_Consts.Seconds), 2, 2)
        ' Single digits get a zero pad: 7 gives "07".
        If PC_Consts.Seconds < 10 Then PC_Consts.SecString = "0" & Mid(Str(PC_Consts.Seconds), 2)
        ' Str(Minutes) keeps its leading space, so 1 minute 7 seconds shows as " 1:07".
        ClockLabel.Text = Str(PC_Consts.Minutes) & ":" & PC_Consts.SecString
        MenuNew._Texttimer_6.Text = Str(PC_Consts.Minutes) & ":" & PC_Consts.SecString

    End Sub
    Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Space Then Me.SpaceKey()
    End Sub
    ''' <summary>
    ''' Clears the current buzz-in much like a left click on the name, but also hides the answer,
    ''' steps Qnum back by one and, when FlagIt is set, hands control back to the player stored in
    ''' TeamWaiting and PlayerWaiting through USBwired.
    ''' </summary>
    Public Sub SpaceKey()
        namelabel.Text = "" 'clear all
        Labelteam.Text = ""
        ascorelabel.BackColor = System.Drawing.SystemColors.Control
        gscorelabel.BackColor = System.Drawing.SystemColors.Control
        bscorelabel.BackColor = System.Drawing.SystemColors.Control
        Labelalpha.BackColor = System.Drawing.SystemColors.Control
        LabelGamma.BackColor = System.Drawing.SystemColors.Control
        LabelBeta.BackColor = System.Drawing.SystemColors.Control
        timerlabel.Text = ""
        Labeltimerstate.Text = ""
        ResponseTimer.Enabled = False
        lblAns.Visible = False
        If PC_Consts.QuestReadFlag = True Then
            'UPGRADE_WARNING: Use of Null/IsNull() detected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"
            PC_Consts.Voice.speak(Nothing, PC_Consts.SpeechInterupt)
        End If
        If PC_Consts.CompSpotterFlag = True Then
            'UPGRADE_WARNING: Use of Null/IsNull() detected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"
            PC_Consts.Voice.speak(Nothing, PC_Consts.SpeechInterupt)
        End If
        If PC_Consts.PPTFlag = True And PC_Consts.doneThat = False Then
            PC_Consts.doneThat = True
        End If
        If PC_Consts.VRFlag = True Then My.Computer.Audio.Stop()
        If PC_Consts.QuestShowFlag = True Then
            lblQuestion.SendToBack()
            lblQuestion.Visible = False
            WebBrowser1.Visible = False
        End If
        ' As on a left click on the name, the second-responder list starts again.
        PC_Consts.HitCounter = 0
        ' Only row 1 column 2 is reset here; row 0 and the column-1 values keep what they held.
        PC_Consts.TeamPlayerList(1, 2) = 8
        MainForm.ClearArm() 'clear all

        If PC_Consts.FlagIt = True Then 'if the player had an arm flag and got the question wrong, need to reset the game from where they were
            PC_Consts.FlagIt = False
            ' GotOneFlag is raised and OldRawData zeroed before USBwired is called for the waiting
            ' player.
            PC_Consts.GotOneFlag = True
            PC_Consts.OldRawData = 0
            USBwired(PC_Consts.TeamWaiting, PC_Consts.PlayerWaiting)
            MainForm.Timer1.Enabled = True
        Else
            MainForm.Timer1.Enabled = True
        End If

        MainForm.ClearArm() 'clear all
        PC_Consts.Qnum = PC_Consts.Qnum - 1
        Label2.Text = "Response Timer"

        ' The same zero-attempt guards as in the name-label handler keep CInt from failing on a
        ' division by zero.
        If PC_Consts.TU_1a <> 0 Then
            PC_Consts.TU_1p = CInt((PC_Consts.TU_1c / PC_Consts.TU_1a) * 100)
            Label13.Text = CStr(PC_Consts.TU_1p)
        End If
        If PC_Consts.B_1a <> 0 Then
            PC_Consts.B_1p = CInt((PC_Consts.B_1c / PC_Consts.B_1a) * 100)
            Label14.Text = CStr(PC_Consts.B_1p)
        End If
        If PC_Consts.TU_2a <> 0 Then
            PC_Consts.TU_2p = CInt((PC_Consts.TU_2c / PC_Consts.TU_2a) * 100)
            Label17.Text = CStr(PC_Consts.TU_2p)
        End If
        If PC_Consts.B_2a <> 0 Then
            PC_Consts.B_2p = CInt((PC_Consts.B_2c / PC_Consts.B_2a) * 100)
            Label18.Text = CStr(PC_Consts.B_2p)
        End If
        If PC_Consts.TU_3a <> 0 Then
            PC_Consts.TU_3p = CInt((PC_Consts.TU_3c / PC_Consts.TU_3a) * 100)
            Label21.Text = CStr(PC_Consts.TU_3p)
        End If
        If PC_Consts.B_3a <> 0 Then
            PC_Consts.B_3p = CInt((PC_Consts.B_3c / PC_Consts.B_3a) * 100)
            Label22.Text = CStr(PC_Consts.B_3p)
        End If
    End Sub
    Private Sub TimerBlink_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TimerBlink.Tick
    End Sub
    ''' <summary>
    ''' A left click starts the toss-up countdown, but only while namelabel is empty, that is, with
    ''' no buzz shown; a right click starts the bonus countdown and counts a bonus attempt for the
    ''' buzzing team.
    ''' </summary>
    Private Sub timerlabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles timerlabel.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        'UPGRADE_WARNING: MSComctlLib.MouseButtonConstants has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"
        If Button = MSComctlLib.MouseButtonConstants.vbLeftButton And namelabel.Text = "" Then
            PC_Consts.TimerContFlag = False
            ResponseTimer.Enabled = False
            ' Val reads the leading number of the menu text and gives 0 for text without one, in
            ' which case the first tick takes ndigit1 to -1 and the countdown expires at once.
            ndigit1 = Val(MenuNew._Texttimer_7.Text) '"Toss up timer on" ( length of toss up timer)
            timerlabel.Text = CStr(ndigit1)
            Labeltimerstate.Text = "Toss Up"
            ResponseTimer.Enabled = True
        End If
        'UPGRADE_WARNING: MSComctlLib.MouseButtonConstants has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"
        If Button = MSComctlLib.MouseButtonConstants.vbRightButton Then
            MainForm.ResetMods()
            ResponseTimer.Enabled = False
            porttimer.Enabled = False
            ndigit1 = Val(MenuNew._Texttimer_8.Text)
            timerlabel.Text = CStr(ndigit1)
            Labeltimerstate.Text = "Bonus"
            namelabel.Text = "Bonus"
            Label2.Text = "Response Timer"
            ResponseTimer.Enabled = True
            ' Labelteam is matched against the three team-name boxes on MenuNew; a match raises
            ' that team's B attempt count, which the percentages divide by. If no box matches, no
            ' attempt is counted.
            If Labelteam.Text = MenuNew._Text_0.Text Then PC_Consts.B_1a = PC_Consts.B_1a + 1
            If Labelteam.Text = MenuNew._Text_6.Text Then PC_Consts.B_2a = PC_Consts.B_2a + 1
            If Labelteam.Text = MenuNew._Text_12.Text Then PC_Consts.B_3a = PC_Consts.B_3a + 1
        End If
    End Sub
End Class
