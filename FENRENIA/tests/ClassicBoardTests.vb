Imports FENRENIA.PC_Consts
Imports HIDagentXStub

''' <summary>
''' The jobs of the two classic boards, each run on "Classic" (False) and "Classic 9X16" (True),
''' with presses through the device stand-in (model 4097: module 1 &amp;HFD is team 1 player 1,
''' module 2 &amp;HDB team 2 player 2).
''' </summary>
Public Class ClassicBoardTests
    ''' <summary>
    ''' The orange that a left click on a team label paints. Colours are compared through ToArgb
    ''' because Color equality also compares whether a colour is named, so a named and an unnamed
    ''' colour with the same channels are not Equal.
    ''' </summary>
    Private Shared ReadOnly Ineligible As Integer = Drawing.Color.FromArgb(255, 128, 0).ToArgb()

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub PressShowsTheFirstResponderUntilCleared(nineBySixteen As Boolean)
        ' The lambda runs on the set-up form before the board opens. _Text_0 becomes team 1's
        ' label, and _Text_1 becomes the name shown for team 1's player 1 (code &HFD on module 1).
        Dim board = OpenBoard(nineBySixteen, Sub(menu)
                                                 menu._Text_0.Text = "Eagles"
                                                 menu._Text_1.Text = "Ann"
                                             End Sub)
        Assert.Equal("Eagles", board.Labelalpha.Text)
        ' Only team 1 was renamed, so team 2 keeps its shipped name.
        Assert.Equal("Team 2", board.LabelBeta.Text)
        Arm(board)
        ' Both teams press at once; module 1 is read first.
        HIDagentXDevice.Press(1, &HFD)
        ' Module 1's press is already queued when this press arrives. The board keeps the first
        ' press it reads, module 1's, and module 2's press leaves no trace on the name label.
        Press(2, &HDB)
        Assert.Equal("Eagles", board.Labelteam.Text)
        Assert.Equal("Ann", board.namelabel.Text)
        ' BuzzSnd sounds the module speaker, which SndTimer stops again.
        Assert.True(Forms.MainForm.SndTimer.Enabled)
        ' Space clears the responder. Pump lets any follow-up form work finish before the checks.
        KeyDown(board, Keys.Space)
        Pump()
        Assert.Equal("", board.namelabel.Text)
        ' The cleared board leaves team 1's score label at the system Control colour.
        Assert.Equal(Drawing.SystemColors.Control, board.ascorelabel.BackColor)
        ' On the cleared board, module 2's same code now takes the board. Team 2 is Six to Nine,
        ' so its player 2 is Seven.
        Press(2, &HDB)
        Assert.Equal("Team 2", board.Labelteam.Text)
        Assert.Equal("Seven", board.namelabel.Text)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub RightClickOnTheNameLocksOutThatTeam(nineBySixteen As Boolean)
        Dim board = OpenBoard(nineBySixteen)
        Arm(board)
        Press(1, &HFD)
        ' A right click on the name, while team 1 holds the board, clears it and locks team 1 out.
        ' Labelalpha shows Color.Orange, which is not the Ineligible orange of a left click on a
        ' team label.
        MouseDown(board.namelabel, MouseButtons.Right)
        Assert.Equal("", board.namelabel.Text)
        Assert.Equal(Drawing.Color.Orange, board.Labelalpha.BackColor)
        ' Team 1 is locked out, so its press shows nothing.
        Press(1, &HFD)
        Assert.Equal("", board.namelabel.Text)
        ' The lockout covers only team 1, so team 2 can still take the board.
        Press(2, &HDB)
        Assert.Equal("Seven", board.namelabel.Text)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub LockUpSecondResponderMarksTheSecondTeam(nineBySixteen As Boolean)
        ' This ticks the lock-up-2nd-responder option on the set-up form before the board opens.
        Dim board = OpenBoard(nineBySixteen, Sub(menu) menu.LockUp2ndResponderToolStripMenuItem1.PerformClick())
        Arm(board)
        Press(1, &HFD)
        Press(2, &HDB)
        ' The first press keeps the board. The second team is not named; instead its label turns
        ' yellow.
        Assert.Equal("One", board.namelabel.Text)
        Assert.Equal(Drawing.Color.Yellow, board.LabelBeta.BackColor)
        ' The point goes to the player on the board, team 1's player 1 (row 2).
        MouseDown(board.ascorelabel, MouseButtons.Left)
        ' Column 3 of strName holds points. Team 2 is rows 8 to 12, so row 9 is Seven, who buzzed
        ' second and gets nothing.
        Assert.Equal(1, Val(strName(2, 3)))
        Assert.Equal(0, Val(strName(9, 3)))
        ' Space clears and arms as a left click on the name does.
        KeyDown(board, Keys.Space)
        ' The board was re-armed by Space alone, so Seven's press takes the board without another
        ' Arm.
        Press(2, &HDB)
        Assert.Equal("Seven", board.namelabel.Text)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub ScoreClicksStepTheTeamScores(nineBySixteen As Boolean)
        ' A score increment of "10" on the set-up form arrives on the board as the Option10 step.
        Dim board = OpenBoard(nineBySixteen, Sub(menu) menu.TextScoreIncrement.Text = "10")
        Assert.True(board.Option10.Checked)
        Arm(board)
        Press(1, &HFD)
        ' A left click adds the chosen step to team 1: 0 + 10 = 10.
        MouseDown(board.ascorelabel, MouseButtons.Left)
        Assert.Equal("10", board.ascorelabel.Text.Trim())
        ' Option5 switches the step, so the next click gives 10 + 5 = 15. Player One's row gets
        ' the same 15.
        board.Option5.PerformClick()
        MouseDown(board.ascorelabel, MouseButtons.Left)
        Assert.Equal("15", board.ascorelabel.Text.Trim())
        Assert.Equal(15, Val(strName(2, 3)))
        ' A right click subtracts the step from team 2: 0 - 5 = -5. Texts are trimmed because
        ' score labels can carry leading spaces.
        MouseDown(board.bscorelabel, MouseButtons.Right)
        Assert.Equal("-5", board.bscorelabel.Text.Trim())
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub ScienceBowlButtonsGiveFourAndTen(nineBySixteen As Boolean)
        ' The Science Bowl set-up shows the fixed 4 and 10 buttons and hides the score-increment
        ' group. Controls are fetched by name through Part.
        Dim board = OpenBoard(nineBySixteen, Sub(menu) menu.ScienceBowlSetupToolStripMenuItem.PerformClick())
        Assert.True(Part(board, "btnA4").Visible)
        Assert.False(Part(board, "gbScoreIncrement").Visible)
        Arm(board)
        Press(1, &HFD)
        ' Team scores: A gets +4, giving 4. B gets +10 +10, then a right click on btnB4 subtracts
        ' 4, giving 16.
        MouseDown(Part(board, "btnA4"), MouseButtons.Left)
        MouseDown(Part(board, "btnB10"), MouseButtons.Left)
        MouseDown(Part(board, "btnB10"), MouseButtons.Left)
        MouseDown(Part(board, "btnB4"), MouseButtons.Right)
        Assert.Equal("4", board.ascorelabel.Text.Trim())
        Assert.Equal("16", board.bscorelabel.Text.Trim())
        ' The points of each click go to the player on the board (row 2) and to that team (row 1).
        Assert.Equal({20, 20}, {Val(strName(2, 3)), Val(strName(1, 3))})
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub MatchClockStopsIntoTimeOutAndExpires(nineBySixteen As Boolean)
        ' _Texttimer_6 sets the match clock to two seconds.
        Dim board = OpenBoard(nineBySixteen, Sub(menu) menu._Texttimer_6.Text = "0:02")
        Click(board.ClockLabel)
        Assert.True(board.Timer2.Enabled)
        ' The second click stops the match clock and starts a 60-second time-out on ResponseTimer.
        Click(board.ClockLabel)
        Assert.False(board.Timer2.Enabled)
        Assert.Equal("Time Out", board.namelabel.Text)
        Assert.Equal("60", board.timerlabel.Text)
        Assert.True(board.ResponseTimer.Enabled)
        ' With 20 ms ticks the two-second clock runs out well inside PumpUntil's two-second limit.
        board.Timer2.Interval = 20
        ' The third click restarts the match clock.
        Click(board.ClockLabel)
        PumpUntil(Function() board.namelabel.Text = "Clock Expired")
        Assert.Equal("Clock Expired", board.namelabel.Text)
        Assert.False(board.Timer2.Enabled)
        ' At expiry the shared Minutes and Seconds counters are both zero, and SndTimer runs for
        ' the expiry sound.
        Assert.Equal(0, Minutes)
        Assert.Equal(0, Seconds)
        Assert.True(Forms.MainForm.SndTimer.Enabled)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub TimerLabelRunsTossUpAndBonus(nineBySixteen As Boolean)
        Dim board = OpenBoard(nineBySixteen)
        Arm(board)
        ' Fast ticks let the toss-up countdown expire during PumpUntil.
        board.ResponseTimer.Interval = 20
        MouseDown(board.timerlabel, MouseButtons.Left)
        Assert.Equal("Toss Up", board.Labeltimerstate.Text)
        ' The armed board's name label starts empty. "Time Expired" is the first text written to
        ' it.
        PumpUntil(Function() board.namelabel.Text <> "")
        Assert.Equal("Time Expired", board.namelabel.Text)
        Assert.Equal("0", board.timerlabel.Text)
        Assert.False(board.ResponseTimer.Enabled)
        ' The interval goes back to one second so the bonus countdown cannot move before its
        ' checks.
        board.ResponseTimer.Interval = 1000
        ' A right click on the timer starts the Bonus countdown from 10.
        MouseDown(board.timerlabel, MouseButtons.Right)
        Assert.Equal("Bonus", board.Labeltimerstate.Text)
        Assert.Equal("Bonus", board.namelabel.Text)
        Assert.Equal("10", board.timerlabel.Text)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub TimingTabsLoadTheirTimers(nineBySixteen As Boolean)
        Dim board = OpenBoard(nineBySixteen, Sub(menu) menu.DisplayTimingTabsToolStripMenuItem.PerformClick())
        Assert.True(board.CommandT.Visible)
        ' Each tab loads its own timer. CommandA gives Math Toss-up 30, Command20 gives Math Bonus
        ' 30, CommandB gives Bonus 10 and CommandT gives Toss Up 5. Only CommandT is checked to
        ' leave ResponseTimer running.
        board.CommandA.PerformClick()
        Assert.Equal("Math Toss-up", board.Labeltimerstate.Text)
        Assert.Equal("30", board.timerlabel.Text)
        board.Command20.PerformClick()
        Assert.Equal("Math Bonus", board.namelabel.Text)
        Assert.Equal("30", board.timerlabel.Text)
        board.CommandB.PerformClick()
        Assert.Equal("Bonus", board.namelabel.Text)
        Assert.Equal("10", board.timerlabel.Text)
        board.CommandT.PerformClick()
        Assert.Equal("Toss Up", board.Labeltimerstate.Text)
        Assert.Equal("5", board.timerlabel.Text)
        Assert.True(board.ResponseTimer.Enabled)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub HesitationTimerRunsAfterABuzz(nineBySixteen As Boolean)
        ' With the response timer active, a buzz starts a 3-second hesitation countdown.
        Dim board = OpenBoard(nineBySixteen, Sub(menu) menu.ActivateResponseTimerToolStripMenuItem.PerformClick())
        Arm(board)
        Press(1, &HFD)
        Assert.Equal("Hesitation Timer", board.Label2.Text)
        Assert.Equal("3", board.timerlabel.Text)
        ' Shortened ticks let the countdown expire, and expiry writes "Hesitation" to the name
        ' label.
        board.ResponseTimer.Interval = 20
        PumpUntil(Function() board.namelabel.Text = "Hesitation")
        Assert.Equal("Hesitation", board.namelabel.Text)
    End Sub

    ''' <summary>
    ''' TU% after a correct toss-up, ET of a buzz one second into the toss-up, Int for a buzz with
    ''' no timer running and B% after a bonus; the labels differ between the two boards.
    ''' </summary>
    <Theory>
    <InlineData(False, "Label22", "Label27", "Label24", "Label18")>
    <InlineData(True, "Label13", "Label27", "Label37", "Label18")>
    Public Sub TeamStatisticsFollowBuzzesAndScores(nineBySixteen As Boolean, tossUp1 As String, elapsed1 As String, interrupts2 As String, bonus2 As String)
        ' The statistics item is clicked before the board opens. The statistics labels are then
        ' read by name with Part.
        Dim board = OpenBoard(nineBySixteen, Sub(menu) menu.omitStatDisplayToolStripMenuItem2.PerformClick())
        Arm(board)
        ' Ticks are 100 ms apart. Waiting until the toss-up shows 4 means one tick has passed, so
        ' the elapsed time at the buzz is 5 - 4 = 1.
        board.ResponseTimer.Interval = 100
        MouseDown(board.timerlabel, MouseButtons.Left)
        PumpUntil(Function() board.timerlabel.Text = "4")
        Press(1, &HFD)
        Assert.Equal("1", Part(board, elapsed1).Text)
        ' One correct toss-up out of one attempt gives team 1 a TU% of 100.
        MouseDown(board.ascorelabel, MouseButtons.Left)
        Assert.Equal("100", Part(board, tossUp1).Text)
        ' The player's attempt and elapsed time, for View match stats.
        Assert.Equal(1, Val(strName(2, 4)))
        Assert.Equal(1, Val(strName(2, 5)))
        ' This time no timer is started before team 2 buzzes.
        Arm(board)
        Press(2, &HDB)
        Assert.Equal("1", Part(board, interrupts2).Text)
        ' The right click starts a bonus, and the left click on team 2's score then makes the
        ' bonus good, so B% reads 100.
        MouseDown(board.timerlabel, MouseButtons.Right)
        MouseDown(board.bscorelabel, MouseButtons.Left)
        Assert.Equal("100", Part(board, bonus2).Text)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub GoingBackToTheMenuCarriesScoresAndStatistics(nineBySixteen As Boolean)
        ' Match statistics are kept, so View Stats has rows to list after play.
        Dim board = OpenBoard(nineBySixteen, Sub(menu) menu.KeepMatchStatsToolStripMenuItem.PerformClick())
        Arm(board)
        Press(1, &HFD)
        ' Two clicks give team 1 two points through player One.
        MouseDown(board.ascorelabel, MouseButtons.Left)
        MouseDown(board.ascorelabel, MouseButtons.Left)
        ' The set-up button hides the board, shows the set-up form and copies team 1's 2 into
        ' txtScore0.
        board.Commandsetupmenu.PerformClick()
        Pump()
        Assert.True(Forms.MenuNew.Visible)
        Assert.False(board.Visible)
        Assert.Equal("2", Forms.MenuNew.txtScore0.Text.Trim())
        Forms.MenuNew.ViewStatsToolStripMenuItem.PerformClick()
        Pump()
        ' The first row listed is team 1's player 1 (row 2): name and points.
        Assert.StartsWith("One" & vbCrLf, Forms.frmStats.Label1.Text)
        ' The points column pads the number with a leading space.
        Assert.StartsWith(" 2" & vbCrLf, Forms.frmStats.Label2.Text)
        Forms.MenuNew.btnHideMenu.PerformClick()
        Pump()
        ' Hide Menu brings back the board that was left. Classic is ScoreBoard and 9X16 is
        ' ScoreboardNew, and the score of 2 is still on it.
        board = If(nineBySixteen, CObj(Forms.ScoreboardNew), Forms.ScoreBoard)
        Assert.Equal("2", board.ascorelabel.Text.Trim())
        ' Closing the board takes its scores back as well.
        MouseDown(board.bscorelabel, MouseButtons.Left)
        ' Closing returns to the set-up form with team 2's single point in txtScore1.
        board.Close()
        Pump()
        Assert.True(Forms.MenuNew.Visible)
        Assert.Equal("1", Forms.MenuNew.txtScore1.Text.Trim())
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub TeamLabelsMarkAndPromptsShow(nineBySixteen As Boolean)
        ' Prompts are turned on so that hovering fills TextLabel.
        Dim board = OpenBoard(nineBySixteen, Sub(menu) menu.DisplayPromptsToolStripMenuItem.PerformClick())
        MouseDown(board.Labelalpha, MouseButtons.Left)
        Assert.Equal(Ineligible, board.Labelalpha.BackColor.ToArgb())
        ' A left click marks a team ineligible in the Ineligible orange.
        MouseDown(board.LabelBeta, MouseButtons.Left)
        Assert.Equal(Ineligible, board.LabelBeta.BackColor.ToArgb())
        ' A right click on an ineligible team restores the Control colour. It also turns the
        ' team's score label pure green, comparing by ARGB, ready for editing as the prompt says.
        MouseDown(board.LabelBeta, MouseButtons.Right)
        Assert.Equal(Drawing.SystemColors.Control, board.LabelBeta.BackColor)
        Assert.Equal(Drawing.Color.FromArgb(0, 255, 0).ToArgb(), board.bscorelabel.BackColor.ToArgb())
        ' LabelGamma gives a prompt even with two teams. Moving over the form itself empties
        ' TextLabel.
        MouseMove(board.LabelGamma)
        Assert.Equal("Left click makes this team ineligible.  Right click to edit this team's score", board.TextLabel.Text)
        MouseMove(board.Commandsetupmenu)
        Assert.Equal("Click here to set 'time-out' timer and return to Set-Up Menu.", board.TextLabel.Text)
        MouseMove(board)
        Assert.Equal("", board.TextLabel.Text)
    End Sub
End Class
