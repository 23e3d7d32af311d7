' Handles the setup form's controls for team count, players per team, question source and
' scoreboard options. Most handlers change what is visible or enabled on this form or on the
' ScoreBoard and ScoreboardNew forms, set shared flags such as CompSpotterFlag, StatsFlag, VRFlag
' and QuestShowFlag, and then call WriteOptionList. Team count typed into tbTeams fills bolTeams,
' and rfGreyout then enables one block of name boxes per active team. Player count changes go
' through HidePlayerFive and ShowPlayerFive. VRQuestions reads the header of a voice-recorded
' question file and sets VRPath, Qnum and CurrentQuestNum for that set.
Partial Public Class MenuNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the background of the 36 name boxes, _Text_0 through _Text_35, to WhiteSmoke.
    ''' </summary>
    Private Sub WhiteOut()
        _Text_0.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_1.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_2.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_3.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_4.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_5.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_6.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_7.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_8.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_9.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_10.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_11.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_12.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_13.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_14.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_15.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_16.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_17.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_18.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_19.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_20.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_21.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_22.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_23.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_24.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_25.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_26.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_27.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_28.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_29.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_30.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_31.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_32.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_33.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_34.BackColor = System.Drawing.Color.WhiteSmoke
        _Text_35.BackColor = System.Drawing.Color.WhiteSmoke
    End Sub
    ''' <summary>
    ''' Decides by the Science Bowl setup item's own Checked state, not by the sender. When it is
    ''' checked, the score increment group is hidden and the fixed 4- and 10-point buttons for A, B
    ''' and G are shown; when it is unchecked, the reverse happens.
    ''' </summary>
    Private Sub ScienceBowlFormatToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ScienceBowlSetupToolStripMenuItem.Checked = True Then
            ScoreBoard.gbScoreIncrement.Visible = False
            ScoreBoard.btnA4.Visible = True
            ScoreBoard.btnA10.Visible = True
            ScoreBoard.btnB4.Visible = True
            ScoreBoard.btnB10.Visible = True
            ScoreBoard.btnG4.Visible = True
            ScoreBoard.BtnG10.Visible = True
        Else
            ScoreBoard.gbScoreIncrement.Visible = True
            ScoreBoard.btnA4.Visible = False
            ScoreBoard.btnA10.Visible = False
            ScoreBoard.btnB4.Visible = False
            ScoreBoard.btnB10.Visible = False
            ScoreBoard.btnG4.Visible = False
            ScoreBoard.BtnG10.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Does nothing unless dynamic scoring is checked. Otherwise it sets Playernumber to 255, calls
    ''' MainForm.ClearArm and then enables Timer1, in that order.
    ''' </summary>
    Private Sub GetSwitchPress()
        If DynamicToolStripMenuItem.Checked = True Then
            Playernumber = 255
            MainForm.ClearArm()
            Timer1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Writes the option list only when the item becomes checked; unchecking it writes nothing.
    ''' </summary>
    Private Sub ScienceBowlSetupToolStripMenuItem_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScienceBowlSetupToolStripMenuItem.CheckStateChanged
        If ScienceBowlSetupToolStripMenuItem.Checked Then
            WriteOptionList()
        End If
    End Sub
    ''' <summary>
    ''' Shows the moderator options form whenever this item turns checked, including when code sets
    ''' Checked, as ComputerModeratorToolStripMenuItem_CheckedChanged does.
    ''' </summary>
    Private Sub QuestionOptionsToolStripMenuItem_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionOptionsToolStripMenuItem.CheckStateChanged
        If QuestionOptionsToolStripMenuItem.Checked = True Then
            CompModerator.Show()
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the item's state into CompSpotterFlag and writes the option list on every change,
    ''' checked or not.
    ''' </summary>
    Private Sub ComputerVoiceSpotterToolStripMenuItem_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComputerVoiceSpotterToolStripMenuItem.CheckStateChanged
        If ComputerVoiceSpotterToolStripMenuItem.Checked = True Then
            CompSpotterFlag = True
        Else
            CompSpotterFlag = False
        End If
        WriteOptionList()
    End Sub
    ''' <summary>
    ''' Asks for a .ppt file. On cancel, PPTFlag is cleared and PPTFile stays empty. On success, cb1
    ''' is checked, cb2 is unchecked, and both are disabled so the moderator form's choice is fixed.
    ''' PPTFlag is not set to True anywhere in this method.
    ''' </summary>
    Private Sub Deadcode()
        PPTFile = ""
        Dim pptdlg As New System.Windows.Forms.OpenFileDialog
        With pptdlg
            .Filter = ".ppt files (*.ppt|*.ppt"
            .FilterIndex = 1
            .RestoreDirectory = True
        End With
        If pptdlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            PPTFile = pptdlg.FileName
        Else
            MsgBox("Request canceled or question file not found")
            PPTFlag = False
            Exit Sub
        End If
        ' The dialog returned OK, so an empty name here is the only remaining failure case, and it
        ' leaves the CompModerator boxes untouched.
        If PPTFile = "" Then
            MsgBox("PowerPoint file error.  File not selected.")
        Else
            CompModerator.cb1.Checked = True
            CompModerator.cb2.Checked = False
            CompModerator.cb1.Enabled = False
            CompModerator.cb2.Enabled = False
        End If
    End Sub
    Private Sub QuestionOptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionOptionsToolStripMenuItem.Click
        CompModerator.Show()
    End Sub
    Private Sub ChangeNumberOfTeamsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeNumberOfTeamsToolStripMenuItem.Click
        M712Scoreboard.Show()
    End Sub
    ''' <summary>
    ''' Sets the shared PlayersperTeam count before HidePlayerFive runs.
    ''' </summary>
    Private Sub PlayersPerTeam4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayersPerTeam4ToolStripMenuItem.Click
        PlayersperTeam = 4
        HidePlayerFive()
    End Sub
    ''' <summary>
    ''' Sets the shared PlayersperTeam count before ShowPlayerFive runs.
    ''' </summary>
    Private Sub PlayersPerTeam5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayersPerTeam5ToolStripMenuItem.Click
        PlayersperTeam = 5
        ShowPlayerFive()
    End Sub
    Private Sub DynamicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DynamicToolStripMenuItem.Click
        'this only pops up the password form for dyn scoreing
        If DynamicToolStripMenuItem.Checked = True Then
            frmPassWord.Show()
        Else
            Me.InitializeSwitchToRowIndex()
        End If
    End Sub
    Private Sub SaveRescueFile()
        Dim folder As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Dim file As String = folder & "/InqSetUp.txt"
        FillNameArray()
        Dim outFile As New System.IO.StreamWriter(file)
        For i As Integer = 0 To 99
            If strName(i, 1) = "" Then strName(i, 1) = "nop"
            outFile.WriteLine(strName(i, 1))
        Next
        outFile.Close()
        outFile.Dispose()

    End Sub

    ''' <summary>
    ''' When the item is checked, it enables Question Options, unchecks tsmiNone and shows
    ''' CompModerator. When it is unchecked, it clears QuestShowFlag and disables Question Options
    ''' but sets that item's Checked to True. If Question Options was unchecked, that raises its
    ''' CheckStateChanged handler, which shows CompModerator. The option list is written in both
    ''' cases.
    ''' </summary>
    Private Sub ComputerModeratorToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputerModeratorToolStripMenuItem.CheckedChanged
        If ComputerModeratorToolStripMenuItem.Checked = True Then
            QuestionOptionsToolStripMenuItem.Enabled = True
            tsmiNone.Checked = False
            CompModerator.Show()
        Else
            QuestShowFlag = False
            QuestionOptionsToolStripMenuItem.Enabled = False
            QuestionOptionsToolStripMenuItem.Checked = True
        End If
        WriteOptionList()
    End Sub
    Private Sub ComputerModeratorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputerModeratorToolStripMenuItem.Click
        CompModerator.Show()
    End Sub
    Private Sub TextToSpeechEditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextToSpeechEditorToolStripMenuItem.Click
        Text2Speech.Show()
    End Sub
    Private Sub VoiceRecorderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoiceRecorderToolStripMenuItem.Click
        VoiceRecorder.Show()
    End Sub
    ''' <summary>
    ''' Setting RadioButton2.Checked to False raises its CheckedChanged, but that handler acts only
    ''' when its button is checked, so the two handlers do not loop.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            RadioButton2.Checked = False
            ' Model 312 marks only team index 1 as active and disables _Text_12 through _Text_16;
            ' _Text_17 keeps whatever state it had.
            nModel = 312
            bolTeams(1) = True
            bolTeams(2) = False
            _Text_12.Enabled = False
            _Text_13.Enabled = False
            _Text_14.Enabled = False
            _Text_15.Enabled = False
            _Text_16.Enabled = False
        End If
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            RadioButton1.Checked = False
            ' Model 3123 marks team indexes 1 and 2 as active and enables _Text_12 through
            ' _Text_16.
            nModel = 3123
            bolTeams(1) = True
            bolTeams(2) = True
            _Text_12.Enabled = True
            _Text_13.Enabled = True
            _Text_14.Enabled = True
            _Text_15.Enabled = True
            _Text_16.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' All six bolTeams entries are cleared before the new count is applied, so lowering the count
    ''' also switches off the teams above it.
    ''' </summary>
    Private Sub tbTeams_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTeams.TextChanged
        Dim i As Integer
        ' The box is the model 712's; other models keep the teams that IDMods found.
        If PC_Consts.nModel <> 712 Then Exit Sub
        For i = 0 To 5
            bolTeams(i) = False
        Next
        ' Anything outside 2 to 6 is replaced by blanks. Val of the blanks is 0, so the range test
        ' below fails, bolTeams stays all False, and rfGreyout is not called; the name boxes keep
        ' their previous state. For example, "7" is blanked.
        If Val(tbTeams.Text) < 2 Or Val(tbTeams.Text) > 6 Then tbTeams.Text = "  "
        ' Val reads leading digits, so "4" or "4x" gives rfTeams = 4. That sets bolTeams(0) to
        ' bolTeams(3) and lets rfGreyout enable the first four team blocks.
        If Val(tbTeams.Text) > 1 And Val(tbTeams.Text) < 7 Then
            rfTeams = CInt(Val(tbTeams.Text))
            For i = 0 To rfTeams - 1
                bolTeams(i) = True
            Next
            rfGreyout()
        End If
    End Sub
    ''' <summary>
    ''' Only 4 and 5 are kept; other values are blanked. A value such as "4.5" passes the range test
    ''' but matches neither case, so the fifth player is neither hidden nor shown.
    ''' </summary>
    Private Sub tbPlayersPerTeam_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPlayersPerTeam.TextChanged
        If Val(tbPlayersPerTeam.Text) < 4 Or Val(tbPlayersPerTeam.Text) > 5 Then tbPlayersPerTeam.Text = "   "
        If Val(tbPlayersPerTeam.Text) = 4 Then HidePlayerFive()
        If Val(tbPlayersPerTeam.Text) = 5 Then ShowPlayerFive()
    End Sub

    ''' <summary>
    ''' Lets the user pick a .txt file from My Documents and sets VRFlag as soon as a file is
    ''' chosen, before the header is checked. On cancel, VRFlag is cleared and nothing else changes.
    ''' </summary>
    Sub VRQuestions()
        Dim QuestionFile As String = ""
        Dim VRDetails As New System.Windows.Forms.OpenFileDialog
        With VRDetails
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .Filter = ".txt files (*.txt|*.txt"
            .FilterIndex = 1
        End With
        If VRDetails.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            QuestionFile = VRDetails.FileName
            VRFlag = True
        Else
            MsgBox("Request canceled or question file not found")
            VRFlag = False
            Exit Sub
        End If
        Dim filestream As New System.IO.StreamReader(QuestionFile)
        Dim sString As String = filestream.ReadLine
        ' The first line must be exactly "VRQuestions". Otherwise the reader is closed and the
        ' method returns, leaving VRPath and Qnum as they were.
        If sString <> "VRQuestions" Then
            filestream.Close()
            filestream.Dispose()
            MsgBox(QuestionFile & " is not a voice recored question file.")
            Exit Sub
        End If
        ' VRPath is the chosen path with its last 8 characters removed. For example,
        ' "D:\set1\list.txt" has 16 characters, so VRPath becomes "D:\set1\". This gives a folder
        ' path only when the file name, with its extension, is 8 characters long.
        Dim sLength As Integer = Len(QuestionFile)
        Dim sShorten As String = Mid(QuestionFile, 1, sLength - 8)
        VRPath = sShorten
        ' The second line is the question count. Val turns a non-numeric line into 0.
        sString = filestream.ReadLine
        Qnum = CInt(Val(sString))
        ' A newly loaded set is played from Q1.wav on.
        CurrentQuestNum = 1
        ' The third line is shown to the operator as it stands.
        sString = filestream.ReadLine
        MsgBox(sString)
        QuestionFile = CStr(True)
        ' Clears the PowerPoint and text question flags and closes CompModerator before the reader
        ' is released.
        PPTFlag = False
        TxtFlag = False
        CompModerator.Close()
        filestream.Close()
        filestream.Dispose()
    End Sub
    ''' <summary>
    ''' When the item is checked, StatsFlag is set and the operator sees the warning. When it is
    ''' unchecked, a message is shown and Checked is forced to False. The second test then clears
    ''' StatsFlag, so the flag always ends up matching the item before the option list is written.
    ''' </summary>
    Private Sub KeepMatchStatsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeepMatchStatsToolStripMenuItem.Click
        If KeepMatchStatsToolStripMenuItem.Checked = True Then
            StatsFlag = True
            MsgBox("Important note for compute operator: For accurate match stats please do not CLEAR the " +
                   "team and player name until player's response is acknoewledged by the moderator as " +
                   "correct, points awarded, AND score updated as required.")
        Else
            MsgBox("Clasiic Scoreboard must be selected to use Statistics")
            KeepMatchStatsToolStripMenuItem.Checked = False
        End If
        If KeepMatchStatsToolStripMenuItem.Checked = False Then
            StatsFlag = False
        End If
        WriteOptionList()
    End Sub
    Private Sub ViewStatsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewStatsToolStripMenuItem.Click
        frmStats.Show()
    End Sub

    ''' <summary>
    ''' Disables every team block from team 2 up and hides its label and score box, then enables
    ''' blocks again from the top down according to rfTeams. Each comparison opens one block of six
    ''' boxes: above 5 opens _Text_30 to 35, above 4 opens 24 to 29, above 3 opens 18 to 23, and
    ''' above 2 opens 12 to 17. For example, rfTeams = 4 enables _Text_0 through _Text_23 and leaves
    ''' 24 through 35 disabled.
    ''' </summary>
    Sub rfGreyout()
        _Text_30.Enabled = False : lblTeam_5.Visible = False : txtScore5.Visible = False
        _Text_31.Enabled = False
        _Text_32.Enabled = False
        _Text_33.Enabled = False
        _Text_34.Enabled = False
        _Text_35.Enabled = False

        _Text_24.Enabled = False : lblTeam_4.Visible = False : txtScore4.Visible = False
        _Text_25.Enabled = False
        _Text_26.Enabled = False
        _Text_27.Enabled = False
        _Text_28.Enabled = False
        _Text_29.Enabled = False

        _Text_18.Enabled = False : lblTeam_3.Visible = False : txtScore3.Visible = False
        _Text_19.Enabled = False
        _Text_20.Enabled = False
        _Text_21.Enabled = False
        _Text_22.Enabled = False
        _Text_23.Enabled = False

        _Text_12.Enabled = False : lblTeam_2.Visible = False : txtScore2.Visible = False
        _Text_13.Enabled = False
        _Text_14.Enabled = False
        _Text_15.Enabled = False
        _Text_16.Enabled = False
        _Text_17.Enabled = False
        If rfTeams > 5 Then
            _Text_30.Enabled = True : lblTeam_5.Visible = True : txtScore5.Visible = True
            _Text_31.Enabled = True
            _Text_32.Enabled = True
            _Text_33.Enabled = True
            _Text_34.Enabled = True
            _Text_35.Enabled = True
        End If
        If rfTeams > 4 Then
            _Text_24.Enabled = True : lblTeam_4.Visible = True : txtScore4.Visible = True
            _Text_25.Enabled = True
            _Text_26.Enabled = True
            _Text_27.Enabled = True
            _Text_28.Enabled = True
            _Text_29.Enabled = True
        End If
        If rfTeams > 3 Then
            _Text_18.Enabled = True : lblTeam_3.Visible = True : txtScore3.Visible = True
            _Text_19.Enabled = True
            _Text_20.Enabled = True
            _Text_21.Enabled = True
            _Text_22.Enabled = True
            _Text_23.Enabled = True
        End If

        If rfTeams > 2 Then
            _Text_12.Enabled = True : lblTeam_2.Visible = True : txtScore2.Visible = True
            _Text_13.Enabled = True
            _Text_14.Enabled = True
            _Text_15.Enabled = True
            _Text_16.Enabled = True
            _Text_17.Enabled = True
        End If
        ' The first two teams, boxes _Text_0 to _Text_11 with their labels and scores, are enabled
        ' for every team count.
        _Text_0.Enabled = True : lblTeam_0.Visible = True : txtScore0.Visible = True
        _Text_1.Enabled = True
        _Text_2.Enabled = True
        _Text_3.Enabled = True
        _Text_4.Enabled = True
        _Text_5.Enabled = True
        _Text_6.Enabled = True

        lblTeam_1.Visible = True : txtScore1.Visible = True
        _Text_7.Enabled = True
        _Text_8.Enabled = True
        _Text_9.Enabled = True
        _Text_10.Enabled = True
        _Text_11.Enabled = True
    End Sub
    Private Sub FillPlayerStats()
    End Sub

    ''' <summary>
    ''' When the item is unchecked, the listed stat labels are hidden on both ScoreboardNew and
    ''' ScoreBoard; when it is checked, they are shown. The show branch does not set ScoreBoard
    ''' Label19, 20, 21 or 23, so those keep whatever state they had.
    ''' </summary>
    Private Sub omitStatDisplayToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles omitStatDisplayToolStripMenuItem2.Click
        If Me.omitStatDisplayToolStripMenuItem2.Checked = False Then
            ScoreboardNew.Label11.Visible = False
            ScoreboardNew.Label12.Visible = False
            ScoreboardNew.Label13.Visible = False
            ScoreboardNew.Label14.Visible = False
            ScoreboardNew.Label15.Visible = False
            ScoreboardNew.Label16.Visible = False
            ScoreboardNew.Label17.Visible = False
            ScoreboardNew.Label18.Visible = False
            ScoreboardNew.Label19.Visible = False
            ScoreboardNew.Label27.Visible = False
            ScoreboardNew.Label28.Visible = False
            ScoreboardNew.Label36.Visible = False
            ScoreboardNew.Label37.Visible = False
            ScoreboardNew.Label31.Visible = False
            ScoreboardNew.Label32.Visible = False
            ScoreboardNew.Label33.Visible = False
            ScoreboardNew.Label34.Visible = False
            ScoreboardNew.Label35.Visible = False
            ScoreBoard.Label11.Visible = False
            ScoreBoard.Label12.Visible = False
            ScoreBoard.Label14.Visible = False
            ScoreBoard.Label15.Visible = False
            ScoreBoard.Label18.Visible = False
            ScoreBoard.Label19.Visible = False
            ScoreBoard.Label20.Visible = False
            ScoreBoard.Label21.Visible = False
            ScoreBoard.Label22.Visible = False
            ScoreBoard.Label23.Visible = False
            ScoreBoard.Label24.Visible = False
            ScoreBoard.Label25.Visible = False
            ScoreBoard.Label26.Visible = False
            ScoreBoard.Label27.Visible = False
            ScoreBoard.Label28.Visible = False
            ScoreBoard.Label30.Visible = False
            ScoreBoard.Label31.Visible = False
            ScoreBoard.Label32.Visible = False
            ScoreBoard.Label33.Visible = False

        Else
            ScoreboardNew.Label11.Visible = True
            ScoreboardNew.Label12.Visible = True
            ScoreboardNew.Label13.Visible = True
            ScoreboardNew.Label14.Visible = True
            ScoreboardNew.Label15.Visible = True
            ScoreboardNew.Label16.Visible = True
            ScoreboardNew.Label17.Visible = True
            ScoreboardNew.Label18.Visible = True
            ScoreboardNew.Label19.Visible = True
            ScoreboardNew.Label27.Visible = True
            ScoreboardNew.Label28.Visible = True
            ScoreboardNew.Label36.Visible = True
            ScoreboardNew.Label37.Visible = True
            ScoreboardNew.Label31.Visible = True
            ScoreboardNew.Label32.Visible = True
            ScoreboardNew.Label33.Visible = True
            ScoreboardNew.Label34.Visible = True
            ScoreboardNew.Label35.Visible = True
            ScoreBoard.Label11.Visible = True
            ScoreBoard.Label12.Visible = True
            ScoreBoard.Label14.Visible = True
            ScoreBoard.Label15.Visible = True
            ScoreBoard.Label18.Visible = True
            ScoreBoard.Label22.Visible = True
            ScoreBoard.Label24.Visible = True
            ScoreBoard.Label25.Visible = True
            ScoreBoard.Label26.Visible = True
            ScoreBoard.Label27.Visible = True
            ScoreBoard.Label28.Visible = True
            ScoreBoard.Label30.Visible = True
            ScoreBoard.Label31.Visible = True
            ScoreBoard.Label32.Visible = True
            ScoreBoard.Label33.Visible = True
            ' With two teams, Label12, 19, 20, 21 and 23 are hidden again on both boards.
            ' ScoreboardNew.Label12 is the one exception: it is shown again when the 9x16 classic
            ' scoreboard is selected.
            If Teams = 2 Then
                ScoreBoard.Label12.Visible = False
                ScoreBoard.Label19.Visible = False
                ScoreBoard.Label20.Visible = False
                ScoreBoard.Label21.Visible = False
                ScoreBoard.Label23.Visible = False
                ScoreboardNew.Label12.Visible = False
                ScoreboardNew.Label19.Visible = False
                ScoreboardNew.Label20.Visible = False
                ScoreboardNew.Label21.Visible = False
                ScoreboardNew.Label23.Visible = False
                If ClassicScoreboard9X16ToolStripMenuItem.Checked Then
                    ScoreboardNew.Label12.Visible = True
                End If
            End If
        End If
        WriteOptionList()
    End Sub

    ''' <summary>
    ''' Checking the 9x16 item unchecks the other three scoreboard choices, so at most one of the
    ''' four stays checked through this path. The option list is written on every state change.
    ''' </summary>
    Private Sub ClassicScoreboard9X16ToolStripMenuItem_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassicScoreboard9X16ToolStripMenuItem.CheckStateChanged
        If ClassicScoreboard9X16ToolStripMenuItem.Checked Then
            tsmiClassic.Checked = False
            tsmiLeaderboard.Checked = False
            tsmiCutThroat.Checked = False
        End If
        WriteOptionList()
    End Sub

    Private Sub ClassicScoreboard9X16ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassicScoreboard9X16ToolStripMenuItem.Click
        ' VB's And evaluates all three checks; the 9x16 item is re-checked only when Cut Throat is
        ' the sole checked one of the three.
        If Not tsmiClassic.Checked And tsmiCutThroat.Checked And Not tsmiLeaderboard.Checked Then ClassicScoreboard9X16ToolStripMenuItem.Checked = True
        ' Swap Sides is disabled while Leaderboard is checked; nothing here enables it again.
        If tsmiLeaderboard.Checked Then SwapSidesToolStripMenuItem.Enabled = False
    End Sub
End Class
