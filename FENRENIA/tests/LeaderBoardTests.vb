Imports System.Drawing
Imports FENRENIA.PC_Consts

''' <summary>
''' The Leaderboard (ScoreBoardFlag 2) with the shipped set-up: Team 1 (players One to Four) on
''' module 1, Team 2 (Six to Nine) on module 2. For model 4097, &amp;HFD is player 1 and &amp;HDB
''' player 2 of the module's team.
''' </summary>
Public Class LeaderBoardTests

    ''' <summary>
    ''' The board is chosen by tsmiLeaderboard. modules is the number of modules present at the
    ''' start.
    ''' </summary>
    Private Shared Function OpenLeaderBoard(Optional setUp As Action(Of FENRENIA.MenuNew) = Nothing, Optional modules As Integer = 2) As FENRENIA.LeaderBoard
        Return OpenSortedBoard(Of FENRENIA.LeaderBoard)(Function(m) m.tsmiLeaderboard, setUp, modules)
    End Function

    <Fact>
    Public Sub APressShowsTeamAndPlayerUntilTheBoardIsCleared()
        Dim lb = OpenLeaderBoard()
        ' ScoreBoardFlag 2 marks the Leaderboard as the one in play.
        Assert.Equal(2, ScoreBoardFlag)
        MouseDown(lb.namelabel)
        Press(2, &HDB)
        Assert.Equal("Team 2", lb.Labelteam.Text)
        Assert.Equal("Seven", lb.namelabel.Text)
        ' The responding team's score label, lblS2 for team 2, turns LightGreen.
        Assert.Equal(Color.LightGreen, lb.lblS2.BackColor)
        Press(1, &HFD)
        Assert.Equal("Seven", lb.namelabel.Text)
        KeyDown(lb, Keys.Space)
        Assert.Equal("", lb.namelabel.Text)
        ' Clearing returns that score label to WhiteSmoke.
        Assert.Equal(Color.WhiteSmoke, lb.lblS2.BackColor)
        Press(1, &HFD)
        Assert.Equal("Team 1", lb.Labelteam.Text)
        Assert.Equal("One", lb.namelabel.Text)
    End Sub

    <Fact>
    Public Sub ScoreClicksTakeTheSetUpIncrementOrTheChosenStep()
        Dim lb = OpenLeaderBoard(Sub(m) m.TextScoreIncrement.Text = "10")
        Assert.True(lb.Option10.Checked)
        ' A score click needs no buzz. The step comes from the set-up increment: 0 + 10 = 10.
        MouseDown(lb.lblS2)
        Assert.Equal(" 10", lb.lblS2.Text)
        lb.Option5.PerformClick()
        ' A right click with step 5 subtracts: 10 - 5 = 5. strSortName row 7 is team 2's row
        ' (6*2-5) and holds the same " 5".
        MouseDown(lb.lblS2, MouseButtons.Right)
        Assert.Equal(" 5", lb.lblS2.Text)
        Assert.Equal(" 5", strSortName(7, 2))
    End Sub

    <Fact>
    Public Sub ClearingTheBoardSortsTheTeamsByScore()
        Dim lb = OpenLeaderBoard()
        MouseDown(lb.namelabel)
        Press(2, &HDB)
        MouseDown(lb.lblS2)
        ' Clearing the board re-sorts the teams. Team 2, with 1, moves to the top, and team 1's
        ' untouched score still reads "0" without padding.
        MouseDown(lb.namelabel)
        Assert.Equal({"Team 2", " 1", "Team 1", "0"}, {lb.lblT1.Text, lb.lblS1.Text, lb.lblT2.Text, lb.lblS2.Text})
    End Sub

    <Fact>
    Public Sub SetUpMenuButtonCarriesEveryTeamsScoreBack()
        Dim lb = OpenLeaderBoard()
        ' Team 1 goes to -1 and team 2 to 1.
        MouseDown(lb.lblS1, MouseButtons.Right)
        MouseDown(lb.lblS2)
        ' Team 1, below zero, sorts into the last of the eight rows.
        MouseDown(lb.namelabel)
        Assert.Equal("Team 1", lb.lblT8.Text)
        ' Scores go back by team, not by sorted row. The button also starts the time-out, which is
        ' why the name label reads "Time Out".
        lb.Commandsetupmenu.PerformClick()
        Pump()
        Assert.True(Forms.MenuNew.Visible)
        Assert.False(lb.Visible)
        Assert.Equal("-1", Forms.MenuNew.txtScore0.Text)
        Assert.Equal(" 1", Forms.MenuNew.txtScore1.Text)
        Assert.Equal("Time Out", lb.namelabel.Text)
    End Sub

    <Fact>
    Public Sub ClosingTheBoardCarriesTheScoresBack()
        Dim lb = OpenLeaderBoard()
        MouseDown(lb.lblS2)
        ' Closing copies the scores back just as the set-up button does.
        lb.Close()
        Pump()
        Assert.True(Forms.MenuNew.Visible)
        Assert.Equal(" 1", Forms.MenuNew.txtScore1.Text)
    End Sub

    <Fact>
    Public Sub MatchClockCountsDownToExpiry()
        Dim lb = OpenLeaderBoard(Sub(m) m._Texttimer_6.Text = "0:02")
        Assert.Equal(" 0:02", lb.clocklabel.Text)
        ' With Timer2 passed to QuickTimers, 300 ms of pumping runs the two seconds out.
        QuickTimers(lb.Timer2)
        Click(lb.clocklabel)
        Pump(300)
        Assert.Equal(" 0:00", lb.clocklabel.Text)
        Assert.Equal("Clock Expired", lb.namelabel.Text)
        Assert.False(lb.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub StoppingTheMatchClockStartsTheTimeOut()
        Dim lb = OpenLeaderBoard()
        Click(lb.clocklabel)
        Assert.True(lb.Timer2.Enabled)
        Click(lb.clocklabel)
        Assert.False(lb.Timer2.Enabled)
        Assert.Equal("Time Out", lb.namelabel.Text)
        Assert.Equal("60", lb.timerlabel.Text)
        Assert.True(lb.ResponseTimer.Enabled)
    End Sub

    <Fact>
    Public Sub TossUpTimerRunsOutAndStopsTheBuzzers()
        Dim lb = OpenLeaderBoard()
        MouseDown(lb.namelabel)
        MouseDown(lb.timerlabel)
        Assert.Equal({"Toss Up", "5"}, {lb.Labeltimerstate.Text, lb.timerlabel.Text})
        ' After the 5-second toss-up expires, MainForm.Timer1 is off and presses are not shown.
        QuickTimers(lb.ResponseTimer)
        Pump(200)
        Assert.Equal("Time Expired", lb.namelabel.Text)
        Assert.False(Forms.MainForm.Timer1.Enabled)
        Press(1, &HFD)
        Assert.Equal("Time Expired", lb.namelabel.Text)
    End Sub

    <Fact>
    Public Sub BonusTabRunsTheBonusTimerAndHoldsOffBuzzes()
        Dim lb = OpenLeaderBoard(Sub(m) m.DisplayTimingTabsToolStripMenuItem.Checked = True)
        MouseDown(lb.namelabel)
        ' During the bonus countdown a press does not take the board.
        lb.CommandB.PerformClick()
        Assert.Equal({"Bonus", "Bonus", "10"}, {lb.namelabel.Text, lb.Labeltimerstate.Text, lb.timerlabel.Text})
        Press(1, &HFD)
        Assert.Equal("Bonus", lb.namelabel.Text)
    End Sub

    <Fact>
    Public Sub HesitationTimerFollowsABuzz()
        Dim lb = OpenLeaderBoard(Sub(m) m.ActivateResponseTimerToolStripMenuItem.Checked = True)
        MouseDown(lb.namelabel)
        ' The buzz starts the 3-second hesitation countdown, which writes "Hesitation" when it
        ' expires.
        Press(2, &HDB)
        Assert.Equal({"Hesitation Timer", "3"}, {lb.Label2.Text, lb.timerlabel.Text})
        QuickTimers(lb.ResponseTimer)
        Pump(200)
        Assert.Equal("Hesitation", lb.namelabel.Text)
    End Sub

    <Fact>
    Public Sub PromptsFollowTheMouse()
        Dim lb = OpenLeaderBoard(Sub(m) m.DisplayPromptsToolStripMenuItem.Checked = True)
        MouseMove(lb.Commandsetupmenu)
        Assert.Equal("Click here to set 'time-out' timer and return to Set-Up Menu.", lb.TextLabel.Text)
        MouseMove(lb)
        Assert.Equal("", lb.TextLabel.Text)
    End Sub

    <Fact>
    Public Sub TeamsFoundAtTheStartAreScoredAndCounted()
        ' With four modules found at the start, teams 3 and 4 can be scored and team 5 cannot.
        ' StatRowMax is 4 teams × 6 rows = 24.
        Dim lb = OpenLeaderBoard(modules:=4)
        Assert.True(lb.lblS3.Enabled)
        Assert.True(lb.lblS4.Enabled)
        Assert.False(lb.lblS5.Enabled)
        Assert.Equal(24, StatRowMax)
    End Sub
End Class
