' Drives the match scoreboard window for up to three teams, taking its setup from MenuNew and
' shared globals and handing scores and the clock back to MenuNew. Load picks the enabled teams in
' bolTeams, fills the alpha, beta and gamma name and score labels, parses the match time and sets
' the score increment. Activated then refreshes the per-team statistic labels from globals each
' time the window comes to the front. Mouse handlers on the score labels add or subtract Increment
' and copy the result into MenuNew's score boxes, while the name handlers toggle highlight
' colours. Clicking the clock starts Timer2 or calls TimeOut, and Commandsetupmenu stops it and
' stores the remaining time in MenuNew._Texttimer_6, which the next Load reads back.
Option Strict Off
Option Explicit On
Imports System.Speech.Synthesis
Partial Friend Class ScoreBoard
	Inherits System.Windows.Forms.Form

    Private Sub ScoreBoard_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Runs on every activation, which on first show comes after Load, so these globals
        ' overwrite the zeros Load puts into Label19, 20, 21 and 23. The values come in four
        ' groups of three (i1-i3, ET1-ET3, B_1p-B_3p, TU_1p-TU_3p), and the third of each group
        ' lands in exactly the labels Load shows or hides for a third team.
        Label25.Text = i1
        Label24.Text = i2
        Label23.Text = i3
        Label27.Text = ET1
        Label28.Text = ET2
        Label21.Text = ET3
        Label14.Text = B_1p
        Label18.Text = B_2p
        Label20.Text = B_3p

        Label22.Text = TU_1p
        Label26.Text = TU_2p
        Label19.Text = TU_3p

    End Sub
    Private Sub ScoreBoard_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The menu is shown before this window hides. Closing is not cancelled here, so the
        ' scores go back to the menu's score boxes, which the next Load reads.
        MenuNew.txtScore0.Text = ascorelabel.Text
        MenuNew.txtScore1.Text = bscorelabel.Text
        MenuNew.txtScore2.Text = gscorelabel.Text
        MenuNew.Show()
        Me.Hide()
    End Sub

    Private Sub ScoreBoard_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        If MenuNew.omitStatDisplayToolStripMenuItem2.Checked = True And (Teams = 3 Or rfTeams = 3) Then

            Label12.Visible = True
            Label19.Visible = True
            Label20.Visible = True
            Label21.Visible = True
            Label23.Visible = True


        End If

        ' Net effect of the two tests: the third-team labels end up visible, captioned from
        ' MenuNew._Text_12 with their counts zeroed, only when the option is unchecked and Teams
        ' or rfTeams is 3; in every other case this Else hides them.
        If MenuNew.omitStatDisplayToolStripMenuItem2.Checked = False And (Teams = 3 Or rfTeams = 3) Then

            Label12.Text = MenuNew._Text_12.Text

            Label19.Text = "0"
            Label20.Text = "0"
            Label21.Text = "0"
            Label23.Text = "0"
            Label12.Visible = True
            Label19.Visible = True
            Label20.Visible = True
            Label21.Visible = True
            Label23.Visible = True

        Else
            Label12.Visible = False
            Label19.Visible = False
            Label20.Visible = False
            Label21.Visible = False
            Label23.Visible = False

        End If

        ' PleaseWait is shown from PPTFlag as it stands on entry, before the text/VR test below
        ' can clear it.
        If PPTFlag Then
            PleaseWait.Show()
            gbQuestTools.Visible = True
        End If

        If CompModerator.cb1.Checked = True Then QuestShowFlag = True
        If QuestReadFlag Then btnRptQuestion.Visible = True

        If TxtFlag Or VRFlag Then
            PPTFlag = False
            gbQuestTools.Visible = True
        End If

        ' Val gives 0 for non-numeric or empty text, so bad input and anything outside 1 to 10
        ' fall back to 1; for example "12" becomes 1 while "7" stays 7.
        Increment = Val(MenuNew.TextScoreIncrement.Text)
        If Increment < 1 Or Increment > 10 Then Increment = 1

        ' 1, 5 and 10 map to radio buttons; a value such as 7 checks none of them and stays in
        ' Increment, so clicks then move scores by 7. Checking a button here also fires its
        ' CheckedChanged handler, which stores the same value again.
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



        If (TxtFlag Or VRFlag) Then
            gbQuestTools.Visible = True
            gbScienceBowl.Visible = False
        End If

        ' Tested after the text/VR block, so when SBFlag is set as well the Science Bowl group
        ' wins and gbQuestTools ends hidden.
        If SBFlag Then
            gbScienceBowl.Visible = True
            gbQuestTools.Visible = False
        End If

        Dim i As Short
        Dim j As Short
        Dim teamCount As Short
        teamCount = 0
        i = 0
        MainForm.ResetMods()
        MainForm.NopRead()

        ' For model 712 the team flags follow M712Scoreboard's team count: below 3 turns on the
        ' first two slots, otherwise the first three. Flags already set in other slots are not
        ' cleared here.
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
FindTeams:
        For j = 0 To 7
            If bolTeams(j) = True Then teamCount = teamCount + 1
        Next j

        Select Case TempModel
            Case 4097, 272, 901, 712, 2012, 512, 312
                ' Flags are walked in slot order and the i-th enabled one fills the alpha, beta or
                ' gamma column; slot j's name sits in row j*6+1 of strName, so slot 2 reads row
                ' 13. Finding a second team hides the gamma column and finding a third shows it
                ' again, so two teams leave it hidden. A fourth or later enabled team still
                ' advances i but fills no column, and other TempModel values fill no names.
                For j = 0 To 7
                    If bolTeams(j) = True Then
                        If i = 0 Then
                            Labelalpha.Text = strName(((j * 6) + 1), 1)
                            ascorelabel.Text = MenuNew.txtScore0.Text
                        End If
                        If i = 1 Then
                            LabelBeta.Text = strName(((j * 6) + 1), 1)
                            bscorelabel.Text = MenuNew.txtScore1.Text
                            LabelGamma.Visible = False
                            gscorelabel.Visible = False
                            GroupBox4.Visible = False
                        End If
                        If i = 2 Then
                            LabelGamma.Text = strName(((j * 6) + 1), 1)
                            gscorelabel.Text = MenuNew.txtScore2.Text
                            LabelGamma.Visible = True
                            GroupBox4.Visible = True
                            gscorelabel.Visible = True
                        End If
                        i = i + 1
                    End If
                Next j
        End Select

        ' _Texttimer_6 holds minutes, a colon and two second digits. Val stops at the first
        ' non-digit, so "5:07" gives Left "5:0" and 5 minutes, "12:30" gives "12:" and 12, and
        ' Right yields "07", read as 7 seconds.
        Minutes = Val(Microsoft.VisualBasic.Left(MenuNew._Texttimer_6.Text, 3))
        Seconds = Val(Microsoft.VisualBasic.Right(MenuNew._Texttimer_6.Text, 2))
        SecString = LTrim(Str(Seconds))
        ' With 7 seconds Str gives "7", so the last digit is re-read and padded to "07"; zero
        ' seconds become "00".
        If Seconds < 10 Then SecString = "0" & LTrim(Str(Val(Microsoft.VisualBasic.Right(MenuNew._Texttimer_6.Text, 1))))
        If Seconds = 0 Then SecString = "00"

        ' Str puts a leading space before non-negative numbers, so 5 minutes and "07" make "
        ' 5:07", which the right six characters keep whole; " 100:30" is cut to "100:30". At zero
        ' this yields " 0:00", the text Commandsetupmenu_Click tests for.
        ClockLabel.Text = Microsoft.VisualBasic.Right(Str(Minutes) & ":" & SecString, 6)
        ' Same colour value Commandsetupmenu_Click sets when it stops the clock; clocklabel_Click
        ' sets a different value while Timer2 runs.
        ClockLabel.ForeColor = System.Drawing.ColorTranslator.FromOle(-2147483631)

        ' A blank name label defaults to "Inquisitor"; Commandsetupmenu_Click later overwrites it
        ' with "Time Out".
        If namelabel.Text = "" Then namelabel.Text = "Inquisitor"
        If MenuNew.DisplayPromptsToolStripMenuItem.Checked = True Then
            TextLabel.Visible = True
        Else
            TextLabel.Visible = False
        End If


        ' Match length in minutes, rounded to two decimals by adding 0.5 before Int: 5:07 gives 5
        ' + 7/60 = 5.1167, then Int(511.67 + 0.5) / 100 = 5.12.
        StartTime = Minutes + (Seconds / 60)
        StartTime = Int((StartTime * 100) + 0.5) / 100


        ' Only the beta and gamma scores get a "0" default; the alpha score label keeps whatever
        ' text Load gave it.
        If bscorelabel.Text = "" Then bscorelabel.Text = "0"
        If gscorelabel.Text = "" Then gscorelabel.Text = "0"

        ' these buttons are used if team flags are enabled in the game
        ' buttons are in the left column labeled A, B, and G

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
    Private Sub ascorelabel_MouseDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)


        ' MouseButtons values divided by &H100000 give 1 for Left, 2 for Right and 4 for Middle;
        ' ModifierKeys divided by &H10000 give 1 for Shift, 2 for Control and 4 for Alt, summed
        ' for combinations. The other handlers decode the same way.
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim score As Short

        score = 0
        If Button = 1 Then
            ' Val reads the label text, so a blank score counts as 0 before Increment is applied.
            score = Val(ascorelabel.Text)
            score = score + Increment
            ' Str adds a leading space to non-negative numbers and the right three characters are
            ' kept, so scores from -99 to 999 display intact: 15 becomes " 15" and 150 becomes
            ' "150".
            ascorelabel.Text = Microsoft.VisualBasic.Right(Str(score), 3)
            ScoreIncreasedFlag = True
        End If
        ' A right click lowers the score but does not set ScoreIncreasedFlag.
        If Button = 2 Then
            score = Val(ascorelabel.Text)
            score = score - Increment
            ascorelabel.Text = Microsoft.VisualBasic.Right(Str(score), 3)
        End If
        MenuNew.txtScore0.Text = Microsoft.VisualBasic.Right(Str(score), 3)


    End Sub
    ''' <summary>
    ''' Hint handlers like this one write only TextLabel; whether TextLabel is visible at all is set
    ''' in Load from DisplayPromptsToolStripMenuItem.
    ''' </summary>
    Private Sub ascorelabel_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000


        TextLabel.Text = "Left click increments score if highlighted.  Right click decrements score if highlighted"
    End Sub
    ''' <summary>
    ''' Despite its name, this handler reads and writes gscorelabel and stores the result in
    ''' MenuNew.txtScore2, the gamma score box; the steps match ascorelabel_MouseDown.
    ''' </summary>
    Private Sub bscorelabel_MouseDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)


        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim score As Short


        score = 0
        If Button = 1 Then
            score = Val(gscorelabel.Text)
            score = score + Increment
            gscorelabel.Text = Microsoft.VisualBasic.Right(Str(score), 3)
            ScoreIncreasedFlag = True
        End If
        If Button = 2 Then
            score = Val(gscorelabel.Text)
            score = score - Increment
            gscorelabel.Text = Microsoft.VisualBasic.Right(Str(score), 3)
        End If
        MenuNew.txtScore2.Text = Microsoft.VisualBasic.Right(Str(score), 3)

    End Sub
    Private Sub bscorelabel_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000


        TextLabel.Text = "Left click increments score if highlighted.  Right click decrements score if highlighted"
    End Sub
    Private Sub clocklabel_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000


        TextLabel.Text = "Left click starts 'match' clock.  Right click stops 'match' clock."


    End Sub
    Private Sub CommandQuestion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Stops the match clock Timer2 and restores its stopped colour, loads the response countdown
    ''' from MenuNew._Texttimer_9 into timerlabel with ResponseTimer running, then shows the setup
    ''' menu without hiding this window.
    ''' </summary>
    Private Sub Commandsetupmenu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        ScoreIncreasedFlag = True
        SpaceKey()
        ResponseTimer.Enabled = True
        MainForm.ResetMods()
        Timer2.Enabled = False
        ClockLabel.ForeColor = System.Drawing.ColorTranslator.FromOle(-2147483631)
        ndigit1 = Val(MenuNew._Texttimer_9.Text)
        timerlabel.Text = ndigit1
        namelabel.Text = "Time Out"

        ResponseTimer.Enabled = True

        ' Storing the clock text lets the next ScoreBoard_Load parse the remaining time back out
        ' of _Texttimer_6; once the clock reads " 0:00" the value stored is MatchTime instead, so
        ' the next Load starts from that.
        MenuNew._Texttimer_6.Text = ClockLabel.Text
        If ClockLabel.Text = " 0:00" Then MenuNew._Texttimer_6.Text = MatchTime

        MenuNew.Show()


    End Sub
    Private Sub Commandsetupmenu_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Commandsetupmenu.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000

        TextLabel.Text = "Click here to set 'time-out' timer and return to Set-Up Menu."
    End Sub
    ''' <summary>
    ''' Moving over the form background clears the hint the control MouseMove handlers put into
    ''' TextLabel.
    ''' </summary>
    Private Sub ScoreBoard_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000


        TextLabel.Text = ""
    End Sub
    ''' <summary>
    ''' Despite its name, this handler reads and writes bscorelabel and stores the result in
    ''' MenuNew.txtScore1, the beta score box; the steps match ascorelabel_MouseDown.
    ''' </summary>
    Private Sub gscorelabel_MouseDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)


        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim score As Short


        score = 0
        If Button = 1 Then
            score = Val(bscorelabel.Text)
            score = score + Increment
            bscorelabel.Text = Microsoft.VisualBasic.Right(Str(score), 3)
            ScoreIncreasedFlag = True
        End If
        If Button = 2 Then
            score = Val(bscorelabel.Text)
            score = score - Increment
            bscorelabel.Text = Microsoft.VisualBasic.Right(Str(score), 3)
        End If
        MenuNew.txtScore1.Text = Microsoft.VisualBasic.Right(Str(score), 3)

    End Sub
    Private Sub gscorelabel_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000

        TextLabel.Text = "Left click increments score if highlighted.  Right click decrements score if highlighted"
    End Sub
    Private Sub Labelalpha_MouseDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Labelalpha.MouseDown


        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        ' The system Control colour is the unhighlighted state. A left click on an unhighlighted
        ' name marks it. Any other click, including a right click, restores the default, so a
        ' right click also clears the ineligible mark.
        If Button = 1 And Labelalpha.BackColor = System.Drawing.SystemColors.Control Then
            Labelalpha.BackColor = System.Drawing.ColorTranslator.FromOle(33023)
        Else
            Labelalpha.BackColor = System.Drawing.SystemColors.Control
        End If

        ' The score label uses its own colour value and the opposite button. Tracing both tests,
        ' after any click at most one of name and score is highlighted: a right click on a
        ' highlighted name clears it and highlights a plain score, and a left click does the
        ' reverse.
        If Button = 2 And ascorelabel.BackColor = System.Drawing.SystemColors.Control Then
            ascorelabel.BackColor = System.Drawing.ColorTranslator.FromOle(65280)
        Else
            ascorelabel.BackColor = System.Drawing.SystemColors.Control
        End If

    End Sub
    Private Sub Labelalpha_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Labelalpha.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000


        TextLabel.Text = "Left click makes this team ineligible.  Right click to edit this team's score"
    End Sub
    ' Despite its name, this handler serves LabelGamma: it marks LabelGamma and gscorelabel.
    Private Sub LabelBeta_MouseDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles LabelGamma.MouseDown


        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        ' Same rules as Labelalpha_MouseDown, applied to LabelGamma and gscorelabel.
        If Button = 1 And LabelGamma.BackColor = System.Drawing.SystemColors.Control Then
            LabelGamma.BackColor = System.Drawing.ColorTranslator.FromOle(33023)
        Else
            LabelGamma.BackColor = System.Drawing.SystemColors.Control
        End If

        If Button = 2 And gscorelabel.BackColor = System.Drawing.SystemColors.Control Then
            gscorelabel.BackColor = System.Drawing.ColorTranslator.FromOle(65280)
        Else
            gscorelabel.BackColor = System.Drawing.SystemColors.Control
        End If

    End Sub
    Private Sub LabelBeta_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles LabelBeta.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000

        TextLabel.Text = "Left click makes this team ineligible.  Right click to edit this team's score"
    End Sub
    ' Despite its name, this handler serves LabelBeta: it marks LabelBeta and bscorelabel.
    Private Sub LabelGamma_MouseDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles LabelBeta.MouseDown

        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        ' Same rules as Labelalpha_MouseDown, applied to LabelBeta and bscorelabel.
        If Button = 1 And LabelBeta.BackColor = System.Drawing.SystemColors.Control Then
            LabelBeta.BackColor = System.Drawing.ColorTranslator.FromOle(33023)
        Else
            LabelBeta.BackColor = System.Drawing.SystemColors.Control
        End If

        If Button = 2 And bscorelabel.BackColor = System.Drawing.SystemColors.Control Then
            bscorelabel.BackColor = System.Drawing.ColorTranslator.FromOle(65280)
        Else
            bscorelabel.BackColor = System.Drawing.SystemColors.Control
        End If

    End Sub
    Private Sub LabelGamma_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles LabelGamma.MouseMove

        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000

        TextLabel.Text = "Left click makes this team ineligible.  Right click to edit this team's score"
    End Sub
    Private Sub NameLabel_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles namelabel.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000

        TextLabel.Text = "Left click clears and arms the system. Right click arms unhighlighted teams only"

    End Sub
    ''' <summary>
    ''' CheckedChanged fires for the button losing its check as well as the one gaining it, so
    ''' Increment is written only when the sender is checked and the losing button cannot overwrite
    ''' the new value. eventSender.Checked is a late-bound call, allowed because Option Strict is
    ''' Off.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged

        'Read the new value
        If eventSender.Checked Then
            Increment = 1
        End If

    End Sub
    Private Sub Option1_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Option1.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000


        TextLabel.Text = "Sets score to change in increments of 1."

    End Sub
    ''' <summary>
    ''' Same pattern as Option1_CheckedChanged, storing 10.
    ''' </summary>
    Private Sub Option10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option10.CheckedChanged

        'Read the new value
        If eventSender.Checked Then
            Increment = 10
        End If

    End Sub
    Private Sub Option10_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Option10.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000


        TextLabel.Text = "Sets score to change in increments of 10."
    End Sub
    ''' <summary>
    ''' Same pattern as Option1_CheckedChanged, storing 5.
    ''' </summary>
    Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged

        'Read the new value
        If eventSender.Checked Then
            Increment = 5
        End If

    End Sub
    Private Sub Option5_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Option5.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000


        TextLabel.Text = "Sets score to change in increments of 5."
    End Sub
    Private Sub porttimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles porttimer.Tick

    End Sub
    ''' <summary>
    ''' When Timer2 is off, a click starts the match clock, disables ResponseTimer, blanks its
    ''' countdown and switches the clock to its running colour; when Timer2 is running, the click
    ''' goes to TimeOut instead.
    ''' </summary>
    Private Sub clocklabel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClockLabel.Click

        If Timer2.Enabled = False Then
            Timer2.Enabled = True
            ResponseTimer.Enabled = False
            timerlabel.Text = ""
            ClockLabel.ForeColor = System.Drawing.ColorTranslator.FromOle(-2147483630)
        Else
            TimeOut()
        End If


    End Sub

#Region "Upgrade Support "
    ''' <summary>
    ''' Returns the shared ScoreBoard, creating a fresh form when none is stored or the stored one
    ''' has been disposed; m_InitializingDefInstance is True just while that constructor runs.
    ''' Setting it replaces the stored form, and setting Nothing makes the next Get build a new one.
    ''' </summary>
    Public Shared Property DefInstance() As ScoreBoard
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New ScoreBoard
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As ScoreBoard)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region
End Class
