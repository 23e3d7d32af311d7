' Runs a match scoreboard window for up to three teams. Load reads the setup menu (MenuNew) for
' the score increment, display options, team names, starting scores and match clock, then lays out
' the team panels to match. Mouse handlers on the name and score labels toggle highlights and
' change scores by Increment. Each new score is written back into MenuNew's txtScore boxes, which
' Load reads and FormClosing refreshes, so scores carry across switches between the two forms.
' Clicking the clock starts the match timer or calls TimeOut, while the setup-menu button stops
' it, starts the response countdown and stores the remaining clock in the menu. Hovering over
' controls fills TextLabel with help text, and Activated refreshes the statistic labels from
' shared values.
Partial Public Class ScoreboardNew
    Inherits System.Windows.Forms.Form
    Public WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' Runs on every activation, not only the first display, so changes other forms make to these
    ''' shared values while this window is in the background appear when it regains focus.
    ''' </summary>
    Private Sub ScoreboardNew_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Label36.Text = i1
        Label37.Text = i2
        Label24.Text = i3
        Label27.Text = ET1
        Label28.Text = ET2
        Label23.Text = ET3
        Label14.Text = B_1p
        Label18.Text = B_2p
        Label22.Text = B_3p
        Label13.Text = TU_1p
        Label17.Text = TU_2p
        Label21.Text = TU_3p
        Label12.Text = TU_1a
        Label16.Text = TU_2a
        Label20.Text = TU_3a
    End Sub
    ''' <summary>
    ''' Brings the setup menu back whenever this window is closed, with the scores in the menu's
    ''' score boxes, which the next Load reads.
    ''' </summary>
    Private Sub ScoreBoard_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MenuNew.txtScore0.Text = ascorelabel.Text
        MenuNew.txtScore1.Text = bscorelabel.Text
        MenuNew.txtScore2.Text = gscorelabel.Text
        MenuNew.Show()
        Me.Hide()
    End Sub
    Private Sub ScoreBoard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Labels 20 to 24 show the values with a 3 in their names. This block only ever makes them
        ' and Label19 visible and never hides them, and it needs both the menu option checked and
        ' Teams or rfTeams equal to 3.
        If MenuNew.omitStatDisplayToolStripMenuItem2.Checked And (Teams = 3 Or rfTeams = 3) Then
            Label19.Visible = True
            Label20.Visible = True
            Label21.Visible = True
            Label22.Visible = True
            Label23.Visible = True
            Label24.Visible = True
        End If

        ' With KeyPreview on, the form's own key events fire before those of the focused control,
        ' so keystrokes reach form-level handling wherever focus is.
        Me.KeyPreview = True
        ' PleaseWait is shown before the TxtFlag/VRFlag check below clears PPTFlag, so it appears
        ' whenever PPTFlag was set on entry, even if one of those flags is also set.
        If PPTFlag = True Then
            PleaseWait.Show()
            gbQuestTools.Visible = True
        End If

        ' QuestShowFlag is only ever set here, never cleared, so a True value from an earlier Load
        ' stays in place even if cb1 is later unchecked.
        If CompModerator.cb1.Checked = True Then
            QuestShowFlag = True
        End If
        If QuestReadFlag = True Then
            btnRptQuestion.Visible = True
        End If

        If TxtFlag = True Or VRFlag = True Then
            PPTFlag = False
            gbQuestTools.Visible = True
        End If

        ' Val reads the leading number of the menu text and gives 0 for non-numeric text, so an
        ' empty or bad entry falls into the range check and becomes 1. For example, "25" becomes 1
        ' and "7" stays 7.
        Increment = Val(MenuNew.TextScoreIncrement.Text)
        If Increment < 1 Or Increment > 10 Then
            Increment = 1
        End If

        ' Only 1, 5 and 10 have an option button. A value such as 3 stays in Increment with no
        ' option checked. Checking an option also fires its CheckedChanged handler, which sets the
        ' same value again.
        Select Case Increment
            Case 1
                Option1.Checked = True
            Case 5
                Option5.Checked = True
            Case 10
                Option10.Checked = True
        End Select


        If MenuNew.DisplayTimingTabsToolStripMenuItem.Checked = True Then
            CommandT.Visible = True
            CommandB.Visible = True
            CommandA.Visible = True
            Command20.Visible = True
        Else
            CommandT.Visible = False
            CommandB.Visible = False
            CommandA.Visible = False
            Command20.Visible = False
        End If

        ' These checks run after the earlier flag blocks and decide which tool group shows. SBFlag
        ' is tested last, so when it is set together with TxtFlag or VRFlag, the Science Bowl
        ' group wins.
        If TxtFlag = True Or VRFlag = True Then
            gbQuestTools.Visible = True
            gbScienceBowl.Visible = False
        End If
        If SBFlag = True Then
            gbScienceBowl.Visible = True
            gbQuestTools.Visible = False
        End If

        Dim i, iTeamCount, iTeam As Short

        iTeamCount = 0
        i = 0
        MainForm.ResetMods()
        MainForm.NopRead()

        ' For model 712, the team slots come from the M712Scoreboard team count: below 3 turns on
        ' slots 0 and 1, and anything else turns on 0, 1 and 2. Slots are only switched on here,
        ' never off, so slots set elsewhere still count.
        If TempModel = 712 Then

            If Val(M712Scoreboard.tbTeams.Text) < 3 Then
                bolTeams(0) = True
                bolTeams(1) = True
            Else
                bolTeams(0) = True
                bolTeams(1) = True
                bolTeams(2) = True
            End If
        End If

        ' Counts the set slots among the eight entries of bolTeams.
        For iTeam = 0 To 7
            If bolTeams(iTeam) = True Then iTeamCount = iTeamCount + 1
        Next

        ' Set slots fill the alpha, beta and gamma panels in slot order, and each panel takes its
        ' name from row iTeam * 6 + 1 of strName. For example, with slots 1 and 4 set, alpha gets
        ' strName(7, 1) and beta gets strName(25, 1). Models not listed leave the panels as they
        ' are.
        Select Case TempModel
            Case 4097, 272, 901, 712, 2012, 512, 312
                For iTeam = 0 To 7
                    If bolTeams(iTeam) = True Then
                        If i = 0 Then
                            Labelalpha.Text = strName(iTeam * 6 + 1, 1)
                            ascorelabel.Text = MenuNew.txtScore0.Text
                        End If
                        ' Placing the second team hides the gamma panel, and only a third team
                        ' turns it back on, so a two-team match always ends with gamma hidden.
                        If i = 1 Then
                            LabelBeta.Text = strName(iTeam * 6 + 1, 1)
                            bscorelabel.Text = MenuNew.txtScore1.Text
                            LabelGamma.Visible = False
                            gscorelabel.Visible = False
                            GroupBox4.Visible = False
                        End If
                        If i = 2 Then
                            LabelGamma.Text = strName(iTeam * 6 + 1, 1)
                            gscorelabel.Text = MenuNew.txtScore2.Text
                            LabelGamma.Visible = True
                            GroupBox4.Visible = True
                            gscorelabel.Visible = True
                        End If
                        i = i + 1
                    End If
                Next
        End Select
        ' Reads minutes from the first three characters and seconds from the last two. For
        ' "10:05", Left gives "10:", and Val stops at the colon to give 10, while Right gives
        ' "05", which becomes 5.
        Minutes = Val(Strings.Left(CStr(MenuNew._Texttimer_6.Text), 3))
        Seconds = Val(Strings.Right(CStr(MenuNew._Texttimer_6.Text), 2))
        ' Str puts a leading space before non-negative numbers, and Mid from position 2 drops it,
        ' so 5 becomes "5". The padding below then makes it "05".
        SecString = Mid(Str(Seconds), 2)
        If Seconds < 10 Then
            SecString = "0" & SecString
        End If
        If Seconds = 0 Then
            SecString = "00"
        End If
        ' The result has the form " 10:05". Str adds a leading space, and Right keeps at most six
        ' characters, so a single-digit minute gives " 5:30". Commandsetupmenu_Click compares
        ' against " 0:00" in this same format.
        ClockLabel.Text = Strings.Right(Str(Minutes) & ":" & SecString, 6)
        ' A stopped clock uses this system color, which Commandsetupmenu_Click sets again.
        ' clocklabel_Click switches to a different system color when the clock starts.
        ClockLabel.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
        If namelabel.Text = "" Then namelabel.Text = "Inquisitor"
        If MenuNew.DisplayPromptsToolStripMenuItem.Checked = True Then
            TextLabel.Visible = True
        Else
            TextLabel.Visible = False
        End If

        ' Stores the start as decimal minutes rounded to two places. For example, 10:05 gives
        ' 10.0833, then Int(1008.33 + 0.5) / 100 gives 10.08.
        StartTime = Minutes + Seconds / 60
        StartTime = Int(StartTime * 100 + 0.5) / 100


        ' Only the beta and gamma score labels get this default. The number 0 is converted to the
        ' text "0".
        If bscorelabel.Text = "" Then bscorelabel.Text = 0
        If gscorelabel.Text = "" Then gscorelabel.Text = 0

        ' In Science Bowl setup, the fixed-value buttons replace the increment choice, so the
        ' increment group is hidden.
        If MenuNew.ScienceBowlSetupToolStripMenuItem.Checked = True Then
            btnA10.Visible = True
            btnA4.Visible = True
            btnB10.Visible = True
            btnB4.Visible = True
            BtnG10.Visible = True
            btnG4.Visible = True
            gbScoreIncrement.Visible = False
        Else
            btnA10.Visible = False
            btnA4.Visible = False
            btnB10.Visible = False
            btnB4.Visible = False
            BtnG10.Visible = False
            btnG4.Visible = False
            gbScoreIncrement.Visible = True
        End If

    End Sub
    Private Sub ascorelabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        ' MouseButtons.Left is &H100000 and Right is &H200000, so integer division gives 1 for
        ' left, 2 for right and 4 for middle. Shift likewise gives 1, 2 or 4 for the Shift,
        ' Control and Alt key bits. Every handler below decodes its arguments this way.
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        ' CurrentScore is a Short, so Val's Double result is narrowed on assignment, and a value
        ' beyond -32768 to 32767 raises an overflow exception. Non-numeric label text reads as 0,
        ' so the score restarts from 0.
        Dim CurrentScore As Short = 0

        If Button = 1 Then
            CurrentScore = Val(ascorelabel.Text)
            CurrentScore = CurrentScore + Increment
            ascorelabel.Text = CStr(CurrentScore)
            ScoreIncreasedFlag = True
        End If

        If Button = 2 Then
            CurrentScore = Val(ascorelabel.Text)
            CurrentScore = CurrentScore - Increment
            ascorelabel.Text = Mid(Str(CurrentScore), 3)
        End If
        ' Mirrors the new score into txtScore0, the box that Load reads and FormClosing refreshes.
        ' A middle click changes neither the label nor the box.
        If Button = 1 Or Button = 2 Then MenuNew.txtScore0.Text = CStr(CurrentScore)
    End Sub

    Private Sub ascorelabel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        TextLabel.Text = "Left click increments score if highlighted.  Right click decrements score if highlighted"
    End Sub

    ''' <summary>
    ''' This handler changes gscorelabel and txtScore2, and only a left click sets
    ''' ScoreIncreasedFlag. The handler that changes bscorelabel is gscorelabel_MouseDown below.
    ''' </summary>
    Private Sub bscorelabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim CurrentScore As Short = 0

        If Button = 1 Then
            CurrentScore = Val(gscorelabel.Text)
            CurrentScore = CurrentScore + Increment
            gscorelabel.Text = CStr(CurrentScore)
            ScoreIncreasedFlag = True
        End If

        If Button = 2 Then
            CurrentScore = Val(gscorelabel.Text)
            CurrentScore = CurrentScore - Increment
            gscorelabel.Text = CStr(CurrentScore)
        End If
        If Button = 1 Or Button = 2 Then MenuNew.txtScore2.Text = CStr(CurrentScore)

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

    ''' <summary>
    ''' Stops the match clock and starts the time-out response countdown. It also saves the
    ''' remaining clock into the menu's timer box, so the next Load resumes from it.
    ''' </summary>
    Private Sub Commandsetupmenu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ScoreIncreasedFlag = True
        SpaceKey()
        ResponseTimer.Enabled = True
        MainForm.ResetMods()
        ' Timer2 is the match clock that clocklabel_Click starts and stops.
        Timer2.Enabled = False
        ClockLabel.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000011)
        ' The countdown length comes from the menu's _Texttimer_9 box and is shown in timerlabel.
        ndigit1 = Val(MenuNew._Texttimer_9.Text)
        timerlabel.Text = ndigit1
        namelabel.Text = "Time Out"
        ResponseTimer.Enabled = True

        MenuNew._Texttimer_6.Text = ClockLabel.Text
        ' The clock reads " 0:00" only when time has run out, and in that case the menu gets
        ' MatchTime instead, so the next Load starts a fresh match clock.
        If ClockLabel.Text = " 0:00" Then
            MenuNew._Texttimer_6.Text = MatchTime
        End If
        ' The menu is shown while this window stays open, unlike FormClosing, which hides this
        ' window.
        MenuNew.Show()
    End Sub
    Private Sub Commandsetupmenu_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Commandsetupmenu.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        TextLabel.Text = "Click here to set 'time-out' timer and return to Set-Up Menu."
    End Sub
    ''' <summary>
    ''' Hovering over bare form area clears the help text that the control MouseMove handlers set.
    ''' </summary>
    Private Sub ScoreBoard_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        TextLabel.Text = ""
    End Sub
    ''' <summary>
    ''' This handler changes bscorelabel and writes txtScore1, so the beta score is what reaches the
    ''' menu's second score box.
    ''' </summary>
    Private Sub gscorelabel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim CurrentScore As Short = 0

        If Button = 1 Then
            CurrentScore = Val(bscorelabel.Text)
            CurrentScore = CurrentScore + Increment
            bscorelabel.Text = CStr(CurrentScore)
            ScoreIncreasedFlag = True
        End If

        If Button = 2 Then
            CurrentScore = Val(bscorelabel.Text)
            CurrentScore = CurrentScore - Increment
            bscorelabel.Text = CStr(CurrentScore)
        End If
        If Button = 1 Or Button = 2 Then MenuNew.txtScore1.Text = CStr(CurrentScore)
    End Sub
    Private Sub gscorelabel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        TextLabel.Text = "Left click increments score if highlighted.  Right click decrements score if highlighted"
    End Sub
    ''' <summary>
    ''' Each click toggles one of two highlights. A left click highlights the name label if it is in
    ''' the plain Control color, and a right click highlights the score label the same way.
    ''' </summary>
    Private Sub Labelalpha_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Labelalpha.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000

        ' Any button other than left resets the name label, so a right click also clears a name
        ' highlight. The score-label test below works the same way, so a left click clears a score
        ' highlight.
        If Button = 1 And Labelalpha.BackColor = System.Drawing.SystemColors.Control Then
            Labelalpha.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF&)
        Else
            Labelalpha.BackColor = System.Drawing.SystemColors.Control
        End If
        If Button = 2 And ascorelabel.BackColor = System.Drawing.SystemColors.Control Then
            ascorelabel.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00&)
        Else
            ascorelabel.BackColor = System.Drawing.SystemColors.Control
        End If
    End Sub
    Private Sub Labelalpha_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Labelalpha.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        TextLabel.Text = "Left click makes this team ineligible.  Right click to edit this team's score"
    End Sub
    ' Despite its name, this handler serves LabelGamma: it marks LabelGamma and gscorelabel.
    Private Sub LabelBeta_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles LabelGamma.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000

        If Button = 1 And LabelGamma.BackColor = System.Drawing.SystemColors.Control Then
            LabelGamma.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF&)
        Else
            LabelGamma.BackColor = System.Drawing.SystemColors.Control
        End If
        If Button = 2 And gscorelabel.BackColor = System.Drawing.SystemColors.Control Then
            gscorelabel.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00&)
        Else
            gscorelabel.BackColor = System.Drawing.SystemColors.Control
        End If
    End Sub
    Private Sub LabelBeta_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles LabelBeta.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        TextLabel.Text = "Left click makes this team ineligible.  Right click to edit this team's score"
    End Sub
    ' Despite its name, this handler serves LabelBeta: it marks LabelBeta and bscorelabel.
    Private Sub LabelGamma_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles LabelBeta.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000

        If Button = 1 And LabelBeta.BackColor = System.Drawing.SystemColors.Control Then
            LabelBeta.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF&)
        Else
            LabelBeta.BackColor = System.Drawing.SystemColors.Control
        End If
        If Button = 2 And bscorelabel.BackColor = System.Drawing.SystemColors.Control Then
            bscorelabel.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF00&)
        Else
            bscorelabel.BackColor = System.Drawing.SystemColors.Control
        End If
    End Sub
    Private Sub LabelGamma_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles LabelGamma.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        TextLabel.Text = "Left click makes this team ineligible.  Right click to edit this team's score"
    End Sub
    Private Sub NameLabel_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles namelabel.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        TextLabel.Text = "Left click clears and arms the system. Right click arms unhighlighted teams only"
    End Sub
    ''' <summary>
    ''' CheckedChanged fires for the option that loses its check as well as the one that gains it,
    ''' so the Checked test keeps only the newly selected value. Reading .Checked through an Object
    ''' relies on late binding, which needs Option Strict Off.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        Dim eventSender_Renamed As System.Object = eventSender
        If eventSender_Renamed.Checked Then
            Increment = 1
        End If
    End Sub
    Private Sub Option1_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Option1.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        TextLabel.Text = "Sets score to change in increments of 1."
    End Sub
    Private Sub Option10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option10.CheckedChanged
        Dim eventSender_Renamed As System.Object = eventSender
        If eventSender_Renamed.Checked Then
            Increment = 10
        End If
    End Sub
    Private Sub Option10_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Option10.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        TextLabel.Text = "Sets score to change in increments of 10."
    End Sub
    Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
        Dim eventSender_Renamed As System.Object = eventSender
        If eventSender_Renamed.Checked Then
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
    ''' <summary>
    ''' Toggles the match clock. When stopped, it starts Timer2, disables the response countdown and
    ''' clears its display. When running, it hands off to TimeOut.
    ''' </summary>
    Private Sub clocklabel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClockLabel.Click
        If Timer2.Enabled = False Then
            Timer2.Enabled = True
            ResponseTimer.Enabled = False
            timerlabel.Text = ""
            ClockLabel.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
        Else
            TimeOut()
        End If
    End Sub


End Class
