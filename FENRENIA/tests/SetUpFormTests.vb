''' <summary>
''' Checks the set-up form MenuNew by clicking its menu items and setting its boxes, each test from
''' a fresh OpenSetUp. It then reads the form's controls, the shared fields of PC_Consts and the
''' message texts ProgramRun keeps. Dialogs are answered through Answer and FileToChoose. Start puts
''' Answer back to OK and clears Messages, but leaves FileToChoose as an earlier test set it. Saving
''' and opening use the file FileToChoose names, and going to play is checked against SetUpFile.
''' </summary>
Public Class SetUpFormTests
    <Fact>
    Public Sub SavedSetUpFileOpensAgain()
        Dim menu = OpenSetUp()
        ' A unique name in the temp folder, so the save never meets a file left by another run.
        Dim saved = Path.Combine(Path.GetTempPath(), "SetUp" & Guid.NewGuid().ToString("N") & ".txt")
        menu._Text_0.Text = "Eagles"
        menu._Texttimer_6.Text = "12:00"
        menu.PlayersPerTeam5ToolStripMenuItem.PerformClick()
        menu.LockUp2ndResponderToolStripMenuItem1.Checked = True
        ' FileToChoose answers the Save dialog here and is still set when Open shows its dialog
        ' below, so both use the same file.
        FileToChoose = saved
        menu.SaveSetupFileToolStripMenuItem.PerformClick()
        Pump()
        Dim lines = File.ReadAllLines(saved)
        ' The first line is the fixed header, and the second is the first team's name as typed
        ' into _Text_0.
        Assert.Equal({"Inquisitor setup file", "Eagles"}, lines.Take(2))
        ' Index 82, the 83rd line, holds the players per team that PlayersPerTeam5 chose.
        Assert.Equal("5", lines(82))

        ' Each saved setting is changed before the file is opened, so each assert below passes
        ' only if Open restored it.
        menu._Text_0.Text = "Other"
        menu._Texttimer_6.Text = "1:00"
        menu.PlayersPerTeam4ToolStripMenuItem.PerformClick()
        menu.LockUp2ndResponderToolStripMenuItem1.Checked = False
        menu.OpenSetupFileToolStripMenuItem.PerformClick()
        Pump()
        Assert.Equal("Eagles", menu._Text_0.Text)
        ' lblTeam_0 follows _Text_0, so a loaded name reaches the label as well.
        Assert.Equal("Eagles", menu.lblTeam_0.Text)
        Assert.Equal("12:00", menu._Texttimer_6.Text)
        Assert.Equal(5, FENRENIA.PC_Consts.PlayersperTeam)
        Assert.True(menu.LockUp2ndResponderToolStripMenuItem1.Checked)
        File.Delete(saved)
    End Sub

    <Fact>
    Public Sub ClosingWithoutASavedSetUpAsksToSaveAndOpeningAgainCountsTheTeamsOnce()
        Dim menu = OpenSetUp()
        ' NoSetUpFlag is set by hand to mark the set-up as unsaved, so closing asks to save, and
        ' Answer No declines the save.
        FENRENIA.PC_Consts.NoSetUpFlag = True
        Answer = DialogResult.No
        menu.Close()
        Pump()
        Assert.Contains(Messages, Function(m) m.Contains("has not been saved"))
        ' Done reopens the set-up form. With the default two modules, Teams must read 2, not a
        ' count added on top of the first opening.
        Forms.MainForm.DoneBtn.PerformClick()
        Pump()
        Assert.Equal(2, FENRENIA.PC_Consts.Teams)
    End Sub

    <Fact>
    Public Sub FifthPlayerStaysOnTheSetUpFormOfAFiveButtonModel()
        ' Model 272 with two modules. Activate raises OnActivated as a desktop would, and the
        ' fifth player box _Text_5 must still be visible after it.
        Dim menu = OpenSetUp(272)
        Activate(menu)
        Assert.True(menu._Text_5.Visible)
    End Sub

    <Fact>
    Public Sub TimerAndScoreBoxesTakeDigitsOnly()
        Dim menu = OpenSetUp()
        ' KeyDown calls OnKeyDown directly, so any change to the text comes from the form's own
        ' handlers. A digit, an arrow and Shift must give no message and leave the box reading 60.
        KeyDown(menu._Texttimer_9, Keys.D6)
        KeyDown(menu._Texttimer_9, Keys.Left)
        KeyDown(menu._Texttimer_9, Keys.ShiftKey)
        Assert.Equal("60", menu._Texttimer_9.Text)
        Assert.Empty(Messages)
        ' Setting Text directly runs no key handler, so the 7 gets in without a check.
        menu.txtScore1.Text = "7"
        ' A letter is stopped: the handler sets SuppressKeyPress and shows one message, and after
        ' Pump the 7 is gone from the box.
        Assert.True(KeyDown(menu.txtScore1, Keys.A).SuppressKeyPress)
        Pump()
        Assert.DoesNotContain("7", menu.txtScore1.Text)
        Assert.Equal({"Enter a digit 1-9"}, Messages)
    End Sub

    <Fact>
    Public Sub OneScoreboardStaysChecked()
        Dim menu = OpenSetUp()
        ' Leaderboard unchecks Classic and disables SwapSides, which is enabled only with Classic.
        ' Clicking the checked board again does not uncheck it.
        menu.tsmiLeaderboard.PerformClick()
        Assert.False(menu.tsmiClassic.Checked)
        Assert.False(menu.SwapSidesToolStripMenuItem.Enabled)
        menu.tsmiLeaderboard.PerformClick()
        Assert.True(menu.tsmiLeaderboard.Checked)
        menu.tsmiClassic.PerformClick()
        Assert.True(menu.tsmiClassic.Checked)
        Assert.False(menu.tsmiLeaderboard.Checked)
        Assert.True(menu.SwapSidesToolStripMenuItem.Enabled)
        menu.tsmiClassic.PerformClick()
        Assert.True(menu.tsmiClassic.Checked)
    End Sub

    <Fact>
    Public Sub TeamsAndPlayers()
        ' With the default model 4097, four player boxes per team show until PlayersPerTeam5 adds
        ' _Text_5.
        Dim menu = OpenSetUp()
        Assert.False(menu._Text_5.Visible)
        menu.PlayersPerTeam5ToolStripMenuItem.PerformClick()
        Assert.True(menu._Text_5.Visible)
        ' Six boxes per team, a name and five players: _Text_0 is team 1's name and _Text_6 team
        ' 2's, with lblTeam_1 following _Text_6.
        menu._Text_6.Text = "Hawks"
        Assert.Equal("Hawks", menu.lblTeam_1.Text)
        menu.tsmiClassic.PerformClick()
        ' Swapping sides trades the two team names: Hawks moves to _Text_0, and _Text_6 takes team
        ' 1's default text.
        menu.SwapSidesToolStripMenuItem.PerformClick()
        Assert.Equal("Hawks", menu._Text_0.Text)
        Assert.Equal("Team 1", menu._Text_6.Text)
        ' RadioButton2 sets nModel to 3123 and enables _Text_12, the third team's name box (6 ×
        ' 2). RadioButton1 disables it again.
        menu.RadioButton2.Checked = True
        Assert.Equal(3123, FENRENIA.PC_Consts.nModel)
        Assert.True(menu._Text_12.Enabled)
        menu.RadioButton1.Checked = True
        Assert.False(menu._Text_12.Enabled)
    End Sub

    <Fact>
    Public Sub Model712SetsTeamsAndPlayersInItsBoxes()
        ' Model 712 shows GroupBox5 with tbTeams and tbPlayersPerTeam. Three teams enable name box
        ' 12 but not 18, the fourth team's, and four players per team hide the fifth player box.
        Dim menu = OpenSetUp(712)
        Assert.True(menu.GroupBox5.Visible)
        Assert.True(menu.RFWirelessOptionsToolStripMenuItem.Enabled)
        menu.tbTeams.Text = "3"
        Assert.Equal(3, FENRENIA.PC_Consts.rfTeams)
        Assert.True(menu._Text_12.Enabled)
        Assert.False(menu._Text_18.Enabled)
        menu.tbPlayersPerTeam.Text = "4"
        Assert.False(menu._Text_5.Visible)
    End Sub

    <Fact>
    Public Sub OptionListShowsTheChoices()
        Dim menu = OpenSetUp()
        ' Each option item sets its PC_Consts flag and adds its own line to lblOptionList.
        menu.DisplayPromptsToolStripMenuItem.PerformClick()
        menu.LockUp2ndResponderToolStripMenuItem1.PerformClick()
        Assert.True(FENRENIA.PC_Consts.PromptsFlag)
        Assert.True(FENRENIA.PC_Consts.SecondResponderFlag)
        Assert.Contains("Operator prompts are turned on", menu.lblOptionList.Text)
        Assert.Contains("Lock up 2nd responder.", menu.lblOptionList.Text)
    End Sub

    <Fact>
    Public Sub ColoursGoToTheBoardsAndTheSetUp()
        Dim menu = OpenSetUp()
        ' Whatever colour the dialog returns must be applied to ScoreBoard and stored in
        ' strName(81, 1) as HTML colour text.
        menu.BackgroundColorToolStripMenuItem.PerformClick()
        Pump()
        Assert.Equal(menu.ColorDialog1.Color, Forms.ScoreBoard.BackColor)
        Assert.Equal(Drawing.ColorTranslator.ToHtml(menu.ColorDialog1.Color), FENRENIA.PC_Consts.strName(81, 1))
        ' Reset restores the default colours, checked here on two boards: ScoreBoard back to
        ' RoyalBlue and CutThroat's namelabel to Maroon.
        menu.ResetProgramDefaultsToolStripMenuItem.PerformClick()
        Pump()
        Assert.Equal(Drawing.Color.RoyalBlue, Forms.ScoreBoard.BackColor)
        Assert.Equal(Drawing.Color.Maroon, Forms.CutThroat.namelabel.ForeColor)
    End Sub

    <Fact>
    Public Sub SoundIsChosenAndAssignedToAnEvent()
        Dim menu = OpenSetUp()
        ' An empty file is enough, since only the path passed on is checked, not the sound.
        Dim wav = Path.Combine(Path.GetTempPath(), "buzz.wav")
        File.WriteAllBytes(wav, New Byte() {})
        menu.SoundOptionsToolStripMenuItem.PerformClick()
        ' FileToChoose is set before Button1 opens the file dialog, because the dialog is answered
        ' from ProgramRun's timer.
        FileToChoose = wav
        Forms.SoundForm.Button1.PerformClick()
        Pump()
        Assert.Equal(wav, Forms.SoundForm.AxWindowsMediaPlayer1.URL)
        ' Selecting list index 3 assigns the chosen file to Sound(4): the list counts from 0 and
        ' the array entry is one higher.
        Forms.SoundForm.ListBox1.SelectedIndex = 3
        Assert.Equal(wav, FENRENIA.PC_Consts.Sound(4))
        ' Toggling cbInqSpeaker either way must copy its state into SndInqFlag.
        Forms.SoundForm.cbInqSpeaker.Checked = Not Forms.SoundForm.cbInqSpeaker.Checked
        Assert.Equal(Forms.SoundForm.cbInqSpeaker.Checked, FENRENIA.PC_Consts.SndInqFlag)
    End Sub

    <Fact>
    Public Sub MatchStatisticsAreKeptAndShown()
        Dim menu = OpenSetUp()
        menu.KeepMatchStatsToolStripMenuItem.PerformClick()
        Assert.True(FENRENIA.PC_Consts.StatsFlag)
        Assert.Contains("Statistics for this match is enabled", menu.lblOptionList.Text)
        ' View opens frmStats. The omit-display item then adds its own scoreboard line to the
        ' option list.
        menu.ViewStatsToolStripMenuItem.PerformClick()
        Pump()
        Assert.True(Forms.frmStats.Visible)
        menu.omitStatDisplayToolStripMenuItem2.PerformClick()
        Assert.Contains("Show team stats display from scoreboard.", menu.lblOptionList.Text)
    End Sub

    <Fact>
    Public Sub InfoMenu()
        Dim menu = OpenSetUp()
        ' The Version message box is closed by the timer, and its text is kept in Messages.
        menu.VersionToolStripMenuItem.PerformClick()
        Pump()
        Assert.Contains(Messages, Function(m) m.StartsWith("Software Version"))
        ' Each contact item opens its own form, and LinkLabel1's first link carries the label's
        ' own text as its data.
        menu.ContactUsToolStripMenuItem.PerformClick()
        menu.ContactTripleQToolStripMenuItem.PerformClick()
        Pump()
        Assert.True(Forms.peltaBex.Visible)
        Assert.True(Forms.SelviVio.Visible)
        Assert.Equal(Forms.SelviVio.LinkLabel1.Text, Forms.SelviVio.LinkLabel1.Links(0).LinkData)
    End Sub

    <Fact>
    Public Sub GoToPlayOpensTheChosenBoardAndKeepsTheNames()
        Dim menu = OpenSetUp()
        ' Cut Throat is ScoreBoardFlag 3. btnHideMenu is clicked directly rather than through
        ' GoToPlay, so the board is not activated.
        menu.tsmiCutThroat.PerformClick()
        menu._Text_0.Text = "Owls"
        menu.btnHideMenu.PerformClick()
        Pump()
        ' Going to play writes the current names into SetUpFile, so the renamed team shows on its
        ' second line.
        Assert.Equal("Owls", File.ReadAllLines(SetUpFile)(1))
        Assert.Equal(3, FENRENIA.PC_Consts.ScoreBoardFlag)
        Assert.True(Forms.CutThroat.Visible)
        Assert.False(menu.Visible)
    End Sub
End Class
