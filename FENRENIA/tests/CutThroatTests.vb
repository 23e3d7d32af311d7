Imports System.Drawing
Imports FENRENIA.PC_Consts
Imports HIDagentXStub

''' <summary>
''' The Cut Throat board (ScoreBoardFlag 3) and its Show/Edit All Scores window, with the shipped
''' set-up: the players of team n are strName rows 6n-4 to 6n; team 1 has One to Four (module 1),
''' team 2 Six to Nine (module 2), team 3 Eleven to Fourteen (module 3). For model 4097, &amp;HFD is
''' team 1 player 1, &amp;HDB team 2 player 2 and &amp;HBD team 3 player 1.
''' </summary>
Public Class CutThroatTests

    ''' <summary>
    ''' The board is chosen by tsmiCutThroat. The modules argument is how many modules are present
    ''' at the start; it is 2 unless a test needs team 3.
    ''' </summary>
    Private Shared Function OpenCutThroat(Optional setUp As Action(Of FENRENIA.MenuNew) = Nothing, Optional modules As Integer = 2) As FENRENIA.CutThroat
        Return OpenSortedBoard(Of FENRENIA.CutThroat)(Function(m) m.tsmiCutThroat, setUp, modules)
    End Function

    <Fact>
    Public Sub APressShowsThePlayerUntilTheBoardIsCleared()
        Dim ct = OpenCutThroat()
        ' ScoreBoardFlag 3 marks the Cut Throat board as the one in play.
        Assert.Equal(3, ScoreBoardFlag)
        MouseDown(ct.namelabel)
        Press(2, &HDB)
        Assert.Equal("Seven", ct.namelabel.Text)
        ' The responder's score label turns LightGreen.
        Assert.Equal(Color.LightGreen, ct.ScoreLabel.BackColor)
        ' A second press while Seven holds the board leaves Seven shown.
        Press(1, &HFD)
        Assert.Equal("Seven", ct.namelabel.Text)
        KeyDown(ct, Keys.Space)
        Assert.Equal("", ct.namelabel.Text)
        ' After Space, module 1's &HFD takes the board as One.
        Press(1, &HFD)
        Assert.Equal("One", ct.namelabel.Text)
    End Sub

    <Fact>
    Public Sub ScoreLabelScoresTheResponderIntoTheTopTen()
        ' A third module lets team 3 answer. &HBD is team 3's player 1, Eleven, at row 6*3-4 = 14.
        Dim ct = OpenCutThroat(modules:=3)
        MouseDown(ct.namelabel)
        Press(3, &HBD)
        Assert.Equal("Eleven", ct.namelabel.Text)
        ' Two clicks give Eleven 2. The score is written padded, as " 2", to the label and to
        ' column 2 of row 14.
        MouseDown(ct.ScoreLabel)
        MouseDown(ct.ScoreLabel)
        Assert.Equal(" 2", ct.ScoreLabel.Text)
        Assert.Equal(" 2", strName(14, 2))
        ' Clicking the name label again clears the board and refills the top-ten list, with Eleven
        ' first at 2.
        MouseDown(ct.namelabel)
        Assert.Equal({"Eleven", " 2", "Nine"}, {ct.lblT1.Text, ct.lblS1.Text, ct.lblT10.Text})
    End Sub

    <Fact>
    Public Sub ScoreLabelScoresTheShownResponderWhenASecondPressCameInTheSamePoll()
        Dim ct = OpenCutThroat()
        MouseDown(ct.namelabel)
        ' Both presses are queued before a single Pump, so they are read in one poll. Module 1 is
        ' read first, so One is shown although module 2 pressed first.
        HIDagentXDevice.Press(2, &HDB)
        HIDagentXDevice.Press(1, &HFD)
        Pump(200)
        Assert.Equal("One", ct.namelabel.Text)
        Assert.Equal(1, W)
        ' The score goes to the shown responder, One at row 2, in both columns 2 and 3. Seven's
        ' row 9 is never written.
        MouseDown(ct.ScoreLabel)
        Assert.Equal(" 1", strName(2, 2))
        Assert.Equal(" 1", strName(2, 3))
        Assert.Null(strName(9, 2))
    End Sub

    <Fact>
    Public Sub ShowAllListsTheFortyPlayersAndTakesEdits()
        Dim ct = OpenCutThroat()
        ' The list has one label per player, forty in all, with a text box array of 41 entries.
        ct.CommandShowAll.PerformClick()
        Pump()
        Dim all = Forms.ShowAll
        Assert.True(all.Visible)
        Assert.Equal(41, all.tb_.Length)
        Assert.Equal(40, all.Controls.OfType(Of Label)().Count())
        Assert.Contains("Forty", all.Controls.OfType(Of Label)().Select(Function(l) l.Text))
        ' With all scores zero, box 10 is Ten's. Its edit is applied when the window closes, and
        ' Space re-sorts Ten to the top with 9.
        all.tb_(10).Text = "9"
        all.Close()
        Pump()
        KeyDown(ct, Keys.Space)
        Assert.Equal({"Ten", "9"}, {ct.lblT1.Text, ct.lblS1.Text})
    End Sub

    <Fact>
    Public Sub ShowAllOpenedAgainAfterPlayListsTheScoresOfThatMoment()
        Dim ct = OpenCutThroat()
        ct.CommandShowAll.PerformClick()
        Pump()
        ' Space while the list is open hides it.
        KeyDown(ct, Keys.Space)
        Assert.False(Forms.ShowAll.Visible)
        Press(2, &HDB)
        MouseDown(ct.ScoreLabel)
        MouseDown(ct.namelabel)
        ct.CommandShowAll.PerformClick()
        Pump()
        ' Reopened after Seven scored, the list is rebuilt from current scores, and box 1 holds
        ' that single point.
        Assert.Equal(" 1", Forms.ShowAll.tb_(1).Text)
        Forms.ShowAll.Close()
        Pump()
        KeyDown(ct, Keys.Space)
        Assert.Equal({"Seven", " 1"}, {ct.lblT1.Text, ct.lblS1.Text})
    End Sub

    <Fact>
    Public Sub EraseScoresBlanksThePlayersScoresAndNoTeamRow()
        Dim ct = OpenCutThroat()
        MouseDown(ct.namelabel)
        ' Seven, at row 9, gets 1 before the erase.
        Press(2, &HDB)
        MouseDown(ct.ScoreLabel)
        Assert.Equal(" 1", strName(9, 2))
        Dim teamRows = {strName(1, 2), strName(7, 2)}
        ct.CommandShowAll.PerformClick()
        Pump()
        ' Erase closes the window and blanks the players' score fields and the board labels. Team
        ' rows are 6n-5, that is rows 1 and 7 here, and they keep their values.
        Forms.ShowAll.btnEraseScores.PerformClick()
        Pump()
        Assert.False(Forms.ShowAll.Visible)
        Assert.Equal({"  ", "   "}, {ct.lblS1.Text, ct.ScoreLabel.Text})
        Assert.Equal(" ", strName(9, 2))
        Assert.Equal(teamRows, {strName(1, 2), strName(7, 2)})
    End Sub

    <Fact>
    Public Sub MatchClockCountsDownToExpiry()
        ' The two-second match clock is shown padded as " 0:02".
        Dim ct = OpenCutThroat(Sub(m) m._Texttimer_6.Text = "0:02")
        Assert.Equal(" 0:02", ct.clocklabel.Text)
        ' With Timer2 passed to QuickTimers, 300 ms of pumping is enough for the clock to reach
        ' zero.
        QuickTimers(ct.Timer2)
        Click(ct.clocklabel)
        Pump(300)
        Assert.Equal(" 0:00", ct.clocklabel.Text)
        Assert.Equal("Clock Expired", ct.namelabel.Text)
        Assert.False(ct.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub StoppingTheMatchClockStartsTheTimeOut()
        Dim ct = OpenCutThroat()
        Click(ct.clocklabel)
        Assert.True(ct.Timer2.Enabled)
        ' Stopping the running clock starts a 60-second time-out on ResponseTimer.
        Click(ct.clocklabel)
        Assert.False(ct.Timer2.Enabled)
        Assert.Equal("Time Out", ct.namelabel.Text)
        Assert.Equal("60", ct.timerlabel.Text)
        Assert.True(ct.ResponseTimer.Enabled)
    End Sub

    <Fact>
    Public Sub TossUpTimerRunsOutAndStopsTheBuzzers()
        Dim ct = OpenCutThroat()
        MouseDown(ct.namelabel)
        ' A left click on the timer starts the 5-second toss-up.
        MouseDown(ct.timerlabel)
        Assert.Equal({"Toss Up", "5"}, {ct.Labeltimerstate.Text, ct.timerlabel.Text})
        QuickTimers(ct.ResponseTimer)
        Pump(200)
        Assert.Equal("Time Expired", ct.namelabel.Text)
        ' On expiry MainForm.Timer1 is off, and a later press changes nothing on the board.
        Assert.False(Forms.MainForm.Timer1.Enabled)
        Press(1, &HFD)
        Assert.Equal("Time Expired", ct.namelabel.Text)
    End Sub

    <Fact>
    Public Sub BonusTabRunsTheBonusTimerAndHoldsOffBuzzes()
        ' The option is set through Checked rather than a click. The board still reads it when it
        ' opens.
        Dim ct = OpenCutThroat(Sub(m) m.DisplayTimingTabsToolStripMenuItem.Checked = True)
        MouseDown(ct.namelabel)
        ct.CommandB.PerformClick()
        Assert.Equal({"Bonus", "Bonus", "10"}, {ct.namelabel.Text, ct.Labeltimerstate.Text, ct.timerlabel.Text})
        ' During the bonus a press does not take the board.
        Press(1, &HFD)
        Assert.Equal("Bonus", ct.namelabel.Text)
    End Sub

    <Fact>
    Public Sub HesitationTimerFollowsABuzz()
        Dim ct = OpenCutThroat(Sub(m) m.ActivateResponseTimerToolStripMenuItem.Checked = True)
        MouseDown(ct.namelabel)
        Press(2, &HDB)
        ' After the buzz the timer state reads "Response" while the 3-second hesitation countdown
        ' runs.
        Assert.Equal({"Hesitation Timer", "Response", "3"}, {ct.Label2.Text, ct.Labeltimerstate.Text, ct.timerlabel.Text})
        QuickTimers(ct.ResponseTimer)
        Pump(200)
        Assert.Equal("Hesitation", ct.namelabel.Text)
    End Sub

    <Fact>
    Public Sub SetUpMenuButtonCarriesTheStatisticsBack()
        Dim ct = OpenCutThroat()
        MouseDown(ct.namelabel)
        Press(2, &HDB)
        MouseDown(ct.ScoreLabel)
        ' The set-up button copies the statistics into strStat. Row 9 is Seven's: name, score "
        ' 1", and column 4 also at 1.
        ct.Commandsetupmenu.PerformClick()
        Pump()
        Assert.True(Forms.MenuNew.Visible)
        Assert.False(ct.Visible)
        Assert.Equal({"Seven", " 1", " 1"}, {strStat(9, 1), strStat(9, 2), strStat(9, 4)})
    End Sub

    <Fact>
    Public Sub ClosingTheBoardCarriesTheStatisticsBack()
        Dim ct = OpenCutThroat()
        MouseDown(ct.namelabel)
        Press(2, &HDB)
        MouseDown(ct.ScoreLabel)
        ' Closing the board copies the same row back and shows the set-up form.
        ct.Close()
        Pump()
        Assert.True(Forms.MenuNew.Visible)
        Assert.Equal({"Seven", " 1"}, {strStat(9, 1), strStat(9, 2)})
    End Sub

    <Fact>
    Public Sub PromptsFollowTheMouse()
        Dim ct = OpenCutThroat(Sub(m) m.DisplayPromptsToolStripMenuItem.Checked = True)
        MouseMove(ct.Commandsetupmenu)
        Assert.Equal("Click here to set 'time-out' timer and return to Set-Up Menu.", ct.TextLabel.Text)
        ' Moving over the form itself clears the prompt.
        MouseMove(ct)
        Assert.Equal("", ct.TextLabel.Text)
    End Sub
End Class
