' Moves a game setup between this form's controls and the shared strName array, which mirrors the
' setup file with a header in row 0 and one value per row from row 1. FillNameArray collects
' names, scores, timers, sounds, colors and menu check marks into fixed rows. ReadFile refills the
' array from a chosen file, then pushes it back through Name_SwitchAssignments.FillTextBoxes and
' FillOptionsBoxes. FillStatArray merges the setup names into the strStat table, appending rows
' rather than overwriting them. Menu handlers keep PC_Consts flags in step with their check marks
' and call WriteOptionList to rebuild the options summary; other routines load question files into
' txtQuestions.
Imports System.IO

Partial Public Class MenuNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row layout: text box _Text_k lands in row k+1, so team t (0 to 7) occupies rows 6t+1 to
    ''' 6t+6. Its name and its score (column 2) sit in row 6t+1, for example team 2 at row 13, and
    ''' its five players follow. Rows 49 and up hold options. Rows 68-79 and 83 are not written here
    ''' and keep whatever they already held.
    ''' </summary>
    Sub FillNameArray()

        'fill name array for setup write to file
        strName(0, 1) = "Inquisitor setup file"
        ' Row 1 is team 0's name, and its score goes beside it in column 2. Each later team
        ' repeats this pattern every six rows.
        strName(1, 1) = _Text_0.Text
        strName(1, 2) = txtScore0.Text
        strName(2, 1) = _Text_1.Text
        strName(3, 1) = _Text_2.Text
        strName(4, 1) = _Text_3.Text
        strName(5, 1) = _Text_4.Text
        strName(6, 1) = _Text_5.Text
        strName(7, 1) = _Text_6.Text
        strName(7, 2) = txtScore1.Text
        strName(8, 1) = _Text_7.Text
        strName(9, 1) = _Text_8.Text
        strName(10, 1) = _Text_9.Text
        strName(11, 1) = _Text_10.Text
        strName(12, 1) = _Text_11.Text
        strName(13, 2) = txtScore2.Text
        strName(13, 1) = _Text_12.Text
        strName(14, 1) = _Text_13.Text
        strName(15, 1) = _Text_14.Text
        strName(16, 1) = _Text_15.Text
        strName(17, 1) = _Text_16.Text
        strName(18, 1) = _Text_17.Text
        strName(19, 2) = txtScore3.Text
        strName(19, 1) = _Text_18.Text
        strName(20, 1) = _Text_19.Text
        strName(21, 1) = _Text_20.Text
        strName(22, 1) = _Text_21.Text
        strName(23, 1) = _Text_22.Text
        strName(24, 1) = _Text_23.Text
        strName(25, 2) = txtScore4.Text
        strName(25, 1) = _Text_24.Text
        strName(26, 1) = _Text_25.Text
        strName(27, 1) = _Text_26.Text
        strName(28, 1) = _Text_27.Text
        strName(29, 1) = _Text_28.Text
        strName(30, 1) = _Text_29.Text
        strName(31, 2) = txtScore5.Text
        strName(31, 1) = _Text_30.Text
        strName(32, 1) = _Text_31.Text
        strName(33, 1) = _Text_32.Text
        strName(34, 1) = _Text_33.Text
        strName(35, 1) = _Text_34.Text
        strName(36, 1) = _Text_35.Text
        strName(37, 2) = txtScore6.Text
        strName(37, 1) = _Text_36.Text
        strName(38, 1) = _Text_37.Text
        strName(39, 1) = _Text_38.Text
        strName(40, 1) = _Text_39.Text
        strName(41, 1) = _Text_40.Text
        strName(42, 1) = _Text_41.Text
        strName(43, 2) = txtScore7.Text
        strName(43, 1) = _Text_42.Text
        strName(44, 1) = _Text_43.Text
        strName(45, 1) = _Text_44.Text
        strName(46, 1) = _Text_45.Text
        strName(47, 1) = _Text_46.Text
        strName(48, 1) = _Text_47.Text
        ' Rows 49-53 hold the five timer text boxes. FillOptionsBoxes reads them back from these
        ' same rows, so the two lists must stay aligned.
        strName(49, 1) = _Texttimer_6.Text
        strName(50, 1) = _Texttimer_7.Text
        strName(51, 1) = _Texttimer_8.Text
        strName(52, 1) = _Texttimer_9.Text
        strName(53, 1) = _Texttimer_10.Text
        ' Copies Sound(1) through Sound(11) into rows 54-64. For example, row 54 gets Sound(54 -
        ' 53) = Sound(1).
        For i = 54 To 64
            strName(i, 1) = Sound(i - 53)
        Next i
        strName(65, 1) = TextMathBonus.Text
        strName(66, 1) = TextResponseTimer.Text
        strName(67, 1) = TextScoreIncrement.Text
        ' Colors are stored as the strings held in TextColor and BackGndColor. FillOptionsBoxes
        ' turns them back into colors with ColorTranslator.FromHtml.
        strName(80, 1) = TextColor
        strName(81, 1) = BackGndColor
        strName(82, 1) = PlayersperTeam

        ' Each check mark is stored as the literal "true" or "false". The loader tests only for
        ' "true", so any other text reads back as unchecked.
        If DisplayTimingTabsToolStripMenuItem.Checked = True Then
            strName(84, 1) = "true"
        Else
            strName(84, 1) = "false"
        End If
        If DisplayPromptsToolStripMenuItem.Checked = True Then
            strName(85, 1) = "true"
        Else
            strName(85, 1) = "false"
        End If
        If LockUp2ndResponderToolStripMenuItem1.Checked = True Then
            strName(86, 1) = "true"
        Else
            strName(86, 1) = "false"
        End If
        If ActivateResponseTimerToolStripMenuItem.Checked = True Then
            strName(87, 1) = "true"
        Else
            strName(87, 1) = "false"
        End If
        If MathTimerContinuesToolStripMenuItem.Checked = True Then
            strName(88, 1) = "true"
        Else
            strName(88, 1) = "false"
        End If
        If KeepStatsToolStripMenuItem.Checked = True Then
            strName(89, 1) = "true"
        Else
            strName(89, 1) = "false"
        End If
        ' The three checks are not exclusive in this code. If more than one is checked, the last
        ' match wins (CutThroat over Leaderboard over Classic). If none is checked, row 90 keeps
        ' its previous value.
        If tsmiClassic.Checked = True Then
            strName(90, 1) = "Classic"
        End If
        If tsmiLeaderboard.Checked = True Then
            strName(90, 1) = "Leaderboard"
        End If
        If tsmiCutThroat.Checked = True Then
            strName(90, 1) = "CutThroat"
        End If
        If ComputerVoiceSpotterToolStripMenuItem.Checked = True Then
            strName(91, 1) = "true"
        Else
            strName(91, 1) = "false"
        End If
        If ScienceBowlSetupToolStripMenuItem.Checked = True Then
            strName(92, 1) = "true"
        Else
            strName(92, 1) = "false"
        End If
    End Sub
    ''' <summary>
    ''' Reconciles strStat with the setup names. Empty stat rows first take the setup name at the
    ''' same index. Then each setup name is either matched to existing stat rows and refreshed, or
    ''' appended as a new row.
    ''' </summary>
    Sub FillStatArray()

        'see if student did not sign in
        'were same student is on two lists(read in from file and
        'added after this if that team has more players)
        Dim j As Integer
        Dim FromFileTime As Single 'time stat last loaded
        ' Reads the timer text as minutes and seconds from its first two and last two characters.
        ' For "12:30" this gives 12 + 30/60 = 12.5 minutes.
        FromFileTime = Val(Strings.Left(_Texttimer_6.Text, 2)) 'from texttimer6 on menunew
        FromFileTime = FromFileTime + Val(Strings.Right(_Texttimer_6.Text, 2)) / 60
        ' Rounds to hundredths by adding 0.5 before Int. For example, 5 + 20/60 = 5.3333 gives
        ' Int(533.83)/100 = 5.33.
        FromFileTime = Int(FromFileTime * 100 + 0.5) / 100 'gives FromFileTime to the 100th
        'gives the difference between start game and save game files.
        Dim TimeDif As Single
        ' Truncates to hundredths with no +0.5, unlike FromFileTime, so the two values can differ
        ' in the last digit.
        TimeDif = Int((PC_Consts.StartTime - PC_Consts.StopTime) * 100) / 100

        'mostly for use on MenuNew (save file load) but
        'used on every re-load
        Dim Time As Single
        Dim i, k As Integer
        ' Only rows 1 to the current StatRowMax are filled. Rows appended below are added after
        ' this pass.
        For i = 1 To StatRowMax

            'fill empty stat rows with names from setup
            If strStat(i, 1) = "" Then
                strStat(i, 1) = strName(i, 1)
            End If
        Next i
        ' Scans the Teams*6 setup rows, which covers the team-name row and five player rows for
        ' each team.
        For i = 1 To Teams * 6
            j = 0
            For k = 1 To StatRowMax
                'if match is found assign row number, names and scores
                If strStat(k, 1) = strName(i, 1) Then
                    ' Every stat row whose name matches is refreshed, not just the first. j ends
                    ' as the last matching row, and any nonzero j blocks the append below.
                    j = k
                    For m = 2 To 7
                        ' Column 6 is reset to "0" on each reload rather than copied from the
                        ' setup row. Columns 2-5 and 7 come from strName.
                        If m = 6 Then
                            strStat(k, m) = "0"
                        Else
                            strStat(k, m) = strName(i, m)
                        End If
                    Next m
                    'if total time of save file is not equal to
                    'time from texttimer6 strStat to the 100th
                    If TimeDif <> FromFileTime Then
                        ' Shifts the stored time in column 8 by TimeDif and rounds to hundredths.
                        ' Str gives non-negative numbers a leading space, which Val ignores when
                        ' the value is read back.
                        Time = Val(strStat(k, 8)) + TimeDif
                        Time = Int(Time * 100 + 0.5) / 100
                        strStat(k, 8) = Str(Time)
                    End If

                End If
            Next k
            'if match not found add row and players and scores
            'StatRow++ used so that existing stats will not be over-written
            If j = 0 Then
                ' New rows go after StatRowMax so existing statistics are never overwritten. The
                ' array must have room for the increase.
                StatRowMax = StatRowMax + 1
                strStat(StatRowMax, 1) = strName(i, 1)
                For m = 2 To 7
                    strStat(StatRowMax, m) = strName(i, m)
                Next m
            End If

        Next i
    End Sub

    ''' <summary>
    ''' Applies rows 49-92 of strName to the controls, menu checks and shared settings. The text
    ''' "nop" in a row means no value was supplied, so a default is used or the current value is
    ''' kept.
    ''' </summary>
    Sub FillOptionsBoxes()
        'fill out options in setup file
        'MenuNew options
        _Texttimer_6.Text = strName(49, 1)
        _Texttimer_7.Text = strName(50, 1)
        _Texttimer_8.Text = strName(51, 1)
        _Texttimer_9.Text = strName(52, 1)
        _Texttimer_10.Text = strName(53, 1)
        ' Sounds whose row reads "nop" keep their current Sound entry instead of being blanked.
        For i = 54 To 64
            If strName(i, 1) <> "nop" Then
                Sound(i - 53) = strName(i, 1)
            End If

        Next i
        TextMathBonus.Text = strName(65, 1)
        TextResponseTimer.Text = strName(66, 1)
        ' A missing score increment defaults to "1". The default is written back into strName as
        ' well, so a later save carries it.
        If strName(67, 1) = "nop" Then
            strName(67, 1) = "1"
        End If
        TextScoreIncrement.Text = strName(67, 1)

        'mainform options
        If strName(80, 1) = "nop" Then
            ' Defaults are the named colors Maroon and RoyalBlue, which FromHtml accepts just as
            ' it accepts "#RRGGBB" strings.
            strName(80, 1) = "Maroon"
        End If
        TextColor = strName(80, 1)
        ' MyColor is the shared input to SetForeColor and SetBackColor. It must be set immediately
        ' before each call, or the wrong color is applied.
        MyColor = System.Drawing.ColorTranslator.FromHtml(TextColor)
        SetForeColor()
        If strName(81, 1) = "nop" Then
            strName(81, 1) = "RoyalBlue"
        End If
        BackGndColor = strName(81, 1)
        MyColor = System.Drawing.ColorTranslator.FromHtml(BackGndColor)
        SetBackColor()
        ' After SetBackColor, this form's own background is set to WhiteSmoke regardless of the
        ' loaded color.
        Me.BackColor = Color.WhiteSmoke
        ' Only 4 or 5 changes the player count and shows or hides the fifth player. Any other
        ' value leaves PlayersperTeam and the layout as they were.
        If strName(82, 1) = 4 Then
            PlayersperTeam = 4
            HidePlayerFive()
        End If
        If strName(82, 1) = 5 Then
            PlayersperTeam = 5
            ShowPlayerFive()
        End If
        If strName(84, 1) = "true" Then
            DisplayTimingTabsToolStripMenuItem.Checked = True
        Else
            DisplayTimingTabsToolStripMenuItem.Checked = False
        End If
        If strName(85, 1) = "true" Then
            DisplayPromptsToolStripMenuItem.Checked = True
        Else
            DisplayPromptsToolStripMenuItem.Checked = False
        End If
        ' Only the prompts and second-responder settings are copied into PC_Consts flags here. The
        ' other check marks set only the menu state.
        PC_Consts.PromptsFlag = DisplayPromptsToolStripMenuItem.Checked

        If strName(86, 1) = "true" Then
            LockUp2ndResponderToolStripMenuItem1.Checked = True
        Else
            LockUp2ndResponderToolStripMenuItem1.Checked = False
        End If
        ' WriteOptionList reads SecondResponderFlag rather than this menu check, so the flag must
        ' be updated before the summary is rebuilt.
        PC_Consts.SecondResponderFlag = LockUp2ndResponderToolStripMenuItem1.Checked

        If strName(87, 1) = "true" Then
            ActivateResponseTimerToolStripMenuItem.Checked = True
        Else
            ActivateResponseTimerToolStripMenuItem.Checked = False
        End If

        If strName(88, 1) = "true" Then
            MathTimerContinuesToolStripMenuItem.Checked = True
        Else
            MathTimerContinuesToolStripMenuItem.Checked = False
        End If

        If strName(89, 1) = "true" Then
            KeepStatsToolStripMenuItem.Checked = True
        Else
            KeepStatsToolStripMenuItem.Checked = False
        End If
        ' When the value matches one of the three names, exactly one scoreboard ends up checked.
        ' For "Leaderboard": the first Else clears Classic, the second block sets Leaderboard, and
        ' the third Else clears CutThroat. An unrecognized value leaves all three unchecked.
        If strName(90, 1) = "Classic" Then
            tsmiClassic.Checked = True
            tsmiLeaderboard.Checked = False
            tsmiCutThroat.Checked = False
        Else
            tsmiClassic.Checked = False
        End If
        If strName(90, 1) = "Leaderboard" Then
            tsmiClassic.Checked = False
            tsmiLeaderboard.Checked = True
            tsmiCutThroat.Checked = False
        Else
            tsmiLeaderboard.Checked = False
        End If
        If strName(90, 1) = "CutThroat" Then
            tsmiClassic.Checked = False
            tsmiLeaderboard.Checked = False
            tsmiCutThroat.Checked = True
        Else
            tsmiCutThroat.Checked = False
        End If

        If strName(91, 1) = "true" Then
            ComputerVoiceSpotterToolStripMenuItem.Checked = True
        Else
            ComputerVoiceSpotterToolStripMenuItem.Checked = False
        End If
        If strName(92, 1) = "true" Then
            ScienceBowlSetupToolStripMenuItem.Checked = True
        Else
            ScienceBowlSetupToolStripMenuItem.Checked = False
        End If

        ' Runs last so the summary reflects every check mark set above.
        WriteOptionList()

    End Sub
    ''' <summary>
    ''' EndFlag is raised before any form closes. End then terminates the application outright, so
    ''' nothing after it runs.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        EndFlag = True
        MainForm.Close()
        Me.Close()
        End

    End Sub

    Private Sub SoundOptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundOptionsToolStripMenuItem.Click
        SoundForm.Show()
    End Sub

    Private Sub OpenSetupFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenSetupFileToolStripMenuItem.Click
        'will only and must open Inqsetup.txt file
        Dim initDir As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Dim LoadStatFile As New OpenFileDialog()
        With LoadStatFile
            .InitialDirectory = initDir ' Let's just look at text files in this directory
            .Title = "InqSetUp" ' First descriptive note of what we are doing.
            .Filter = ".txt files (*.txt|*.txt" ' Filter at file types originating in text.
            .FilterIndex = 1 ' use the first filter pair

            ' On Cancel nothing changes. On OK the path is stored in the shared SetUpFile, which
            ' is what ReadFile opens.
            If .ShowDialog() = DialogResult.OK Then
                SetUpFile = LoadStatFile.FileName
                ReadFile()
            End If

        End With
    End Sub

    ''' <summary>
    ''' Reads the file named by SetUpFile. The file must start with the same header string that
    ''' FillNameArray puts in row 0.
    ''' </summary>
    Private Sub ReadFile()
        Dim LineRead As String
        Dim srFileName As StreamReader
        srFileName = New StreamReader(SetUpFile)
        LineRead = srFileName.ReadLine
        ' The header must match exactly, including case. Any other first line, including an empty
        ' file, leads to the error message, and strName is left untouched.
        If LineRead = "Inquisitor setup file" Then
            ' Reads rows 1-99 in order, one line per row. Past the end of the file, ReadLine
            ' returns Nothing, so a short file leaves the remaining rows as Nothing.
            For S = 1 To 99
                strName(S, 1) = srFileName.ReadLine
            Next S

            ' The reader is closed before the controls are refilled. Text boxes are filled before
            ' options, and FillOptionsBoxes may write defaults back into strName.
            srFileName.Close()
            srFileName.Dispose()
            ' Name_SwitchAssignments.FillTextBoxes is called on the array just read.
            Name_SwitchAssignments.FillTextBoxes()
            FillOptionsBoxes()
        Else
            ' The reader is closed on this path too.
            MsgBox("InqSetUp.txt is missing or corrupt.  Please save a new InqSetUp.txt file before exiting the program")
            srFileName.Close()
            srFileName.Dispose()
        End If

    End Sub

    Private Sub VersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionToolStripMenuItem.Click
        MsgBox("Software Version: InqNet 2.31    3/5/25")
    End Sub

    Private Sub ContactUsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactUsToolStripMenuItem.Click
        peltaBex.Show()
    End Sub

    Private Sub LeaderboardScoreboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim teamCount As Int16
        ' FillNameArray captures the current entries into strName before this form hides. The loop
        ' counts the entries set in PC_Consts.bolTeams(0-7) into teamCount.
        FillNameArray()
        For i As Int16 = 0 To 7
            If PC_Consts.bolTeams(i) Then
                teamCount = teamCount + 1
            End If

        Next
        ' ScoreBoardFlag records which board is active. These handlers set 0 for the main form, 2
        ' for the leaderboard and 3 for the cut-throat board.
        PC_Consts.ScoreBoardFlag = 2
        LeaderBoard.Show()
        Me.Hide()

    End Sub

    Private Sub CutThtroatScoreboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim teamCount As Int16
        FillNameArray()
        For i As Int16 = 0 To 7
            If PC_Consts.bolTeams(i) Then
                teamCount = teamCount + 1
            End If

        Next
        PC_Consts.ScoreBoardFlag = 3
        CutThroat.Show()
        Me.Hide()

    End Sub

    Private Sub MainMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Clears ScoreBoardFlag to 0 before returning to MainForm.
        PC_Consts.ScoreBoardFlag = 0
        MainForm.Show()
        Me.Hide()
    End Sub

    Private Sub _Text_0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Text_0.GotFocus

    End Sub

    ''' <summary>
    ''' Team-name boxes are every sixth text box (_Text_0, _Text_6 through _Text_42). Each one
    ''' mirrors its text into lblTeam_0 through lblTeam_7 as it is typed.
    ''' </summary>
    Private Sub _Text_0_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Text_0.TextChanged
        lblTeam_0.Text = _Text_0.Text
    End Sub
    Private Sub _Text_6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Text_6.TextChanged
        lblTeam_1.Text = _Text_6.Text
    End Sub

    Private Sub _Text_12_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Text_12.TextChanged
        lblTeam_2.Text = _Text_12.Text
    End Sub

    Private Sub _Text_18_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Text_18.TextChanged
        lblTeam_3.Text = _Text_18.Text
    End Sub

    Private Sub _Text_24_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Text_24.TextChanged
        lblTeam_4.Text = _Text_24.Text
    End Sub

    Private Sub _Text_30_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Text_30.TextChanged
        lblTeam_5.Text = _Text_30.Text
    End Sub

    Private Sub _Text_36_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Text_36.TextChanged
        lblTeam_6.Text = _Text_36.Text
    End Sub

    Private Sub _Text_42_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Text_42.TextChanged
        lblTeam_7.Text = _Text_42.Text
    End Sub

    Private Sub DisplayTimingTabsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayTimingTabsToolStripMenuItem.Click
        WriteOptionList()
    End Sub

    ''' <summary>
    ''' The prompts check mark is copied into PC_Consts.PromptsFlag, then the summary is rebuilt.
    ''' </summary>
    Private Sub DisplayPromptsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayPromptsToolStripMenuItem.Click
        If DisplayPromptsToolStripMenuItem.Checked = True Then
            PC_Consts.PromptsFlag = True
        Else
            PC_Consts.PromptsFlag = False
        End If
        WriteOptionList()
    End Sub
    ''' <summary>
    ''' Rebuilds lblOptionList from scratch. It starts with a heading and a blank line, then adds
    ''' one line per active option in a fixed order. It reads current check marks and flags, so it
    ''' is safe to call after any of them change.
    ''' </summary>
    Sub WriteOptionList()

        Dim selectedoptions As String = ""
        ' The label is cleared first, then replaced once at the end with the full text.
        lblOptionList.Text = selectedoptions
        selectedoptions = "Options Selected" + vbCrLf
        selectedoptions = selectedoptions + vbCrLf
        If QuestionOptionsToolStripMenuItem.Checked = True Then
            selectedoptions = selectedoptions + "Questions read by computer moderator." + vbCrLf
        End If
        If DisplayPromptsToolStripMenuItem.Checked = True Then
            selectedoptions = selectedoptions + "Operator prompts are turned on" + vbCrLf
        End If
        If ScienceBowlSetupToolStripMenuItem.Checked = True Then
            selectedoptions = selectedoptions + "Scince Bowl scoring tabs turned on" + vbCrLf
        End If
        If ActivateResponseTimerToolStripMenuItem.Checked = True Then
            selectedoptions = selectedoptions + "Hesitation timer is on" + vbCrLf
        End If
        If MathTimerContinuesToolStripMenuItem.Checked = True Then
            selectedoptions = selectedoptions + "Timer continues on math toss-up" + vbCrLf
        End If
        If tsmiClassic.Checked = True Then
            selectedoptions = selectedoptions + "Classic ScoreBoard selected" + vbCrLf
        End If
        If tsmiLeaderboard.Checked = True Then
            selectedoptions = selectedoptions + "LeaderBoard ScoreBoard selected" + vbCrLf
        End If
        If tsmiCutThroat.Checked Then
            selectedoptions = selectedoptions + "Cut Throat ScoreBoard selected" + vbCrLf
        End If
        If DisplayTimingTabsToolStripMenuItem.Checked = True Then
            selectedoptions = selectedoptions + "Timing tabs display is enabled" + vbCrLf
        End If
        If KeepMatchStatsToolStripMenuItem.Checked = True Then
            selectedoptions = selectedoptions + "Statistics for this match is enabled" + vbCrLf
        End If
        If ComputerVoiceSpotterToolStripMenuItem.Checked = True Then
            selectedoptions = selectedoptions + "Computer voice spotter enabled." + vbCrLf
        End If
        If tsmiCompMod.Checked = True Then
            selectedoptions = selectedoptions + "Computer voice moderator enabled." + vbCrLf
        End If
        ' Any power level other than 9 is reported as changed. Val of an empty box is 0, so an
        ' empty box also counts as changed.
        If Val(ChangePowerLevel.TextBox2.Text) <> 9 Then
            selectedoptions = selectedoptions + "Default Power Level changed." + vbCrLf
        End If
        ' Channel 0 is the default. An empty or non-numeric box also gives Val 0 and is not
        ' reported.
        If Val(ChangeChannel.TextBox2.Text) <> 0 Then
            selectedoptions = selectedoptions + "WARNING:*DEFAULT CHANNEL CHANGED*" + vbCrLf
        End If
        ' Uses the PC_Consts flag rather than a menu check. Callers must update the flag before
        ' calling, as the second-responder handler does.
        If PC_Consts.SecondResponderFlag Then
            selectedoptions = selectedoptions + "Lock up 2nd responder." + vbCrLf
        End If
        ' Reports the "Show team stats display" line when the omitStatDisplay item is checked.
        If omitStatDisplayToolStripMenuItem2.Checked Then
            selectedoptions = selectedoptions + "Show team stats display from scoreboard." + vbCrLf
        End If
        If ClassicScoreboard9X16ToolStripMenuItem.Checked Then
            selectedoptions = selectedoptions + "Classic Soreboard 9X16 is active" + vbCrLf
        End If
        lblOptionList.Text = selectedoptions
    End Sub

    Private Sub ComputerQuestionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WriteOptionList()
    End Sub

    ''' <summary>
    ''' Copies the check into SecondResponderFlag before WriteOptionList reads it, then clears
    ''' GotOneFlag.
    ''' </summary>
    Private Sub LockUp2ndResponderToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockUp2ndResponderToolStripMenuItem1.Click
        If LockUp2ndResponderToolStripMenuItem1.Checked = True Then
            PC_Consts.SecondResponderFlag = True
        Else
            PC_Consts.SecondResponderFlag = False
        End If
        WriteOptionList()
        ' GotOneFlag is reset whenever this option is toggled.
        PC_Consts.GotOneFlag = False

    End Sub

    Private Sub KeepStatisticsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WriteOptionList()
    End Sub

    ''' <summary>
    ''' The chosen color is kept in three places. MyColor drives SetForeColor, PC_Consts.TextColor
    ''' holds its HTML string, and strName row 80 is updated directly so the setup array matches
    ''' without calling FillNameArray.
    ''' </summary>
    Private Sub TextColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextColorToolStripMenuItem.Click


        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            Me.ForeColor = ColorDialog1.Color
            MyColor = Me.ForeColor
            ' ToHtml returns a color name when one exists, such as "Maroon", or "#RRGGBB"
            ' otherwise. FromHtml in FillOptionsBoxes reads both forms back.
            PC_Consts.TextColor = System.Drawing.ColorTranslator.ToHtml(MyColor)
            PC_Consts.strName(80, 1) = PC_Consts.TextColor
            SetForeColor()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the text-color handler for the background. It updates MyColor,
    ''' PC_Consts.BackGndColor and strName row 81 before SetBackColor.
    ''' </summary>
    Private Sub BackgroundColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackgroundColorToolStripMenuItem.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            Me.BackColor = ColorDialog1.Color
            MyColor = Me.BackColor
            PC_Consts.BackGndColor = System.Drawing.ColorTranslator.ToHtml(MyColor)
            PC_Consts.strName(81, 1) = PC_Consts.BackGndColor
            SetBackColor()

        End If

    End Sub

    ''' <summary>
    ''' After OK confirmation, it restores the default colors both in the setup rows and directly on
    ''' the scoreboard, leaderboard and cut-throat forms. It also writes a fixed string value under
    ''' the current user's registry key.
    ''' </summary>
    Private Sub ResetDefaultSystemColorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetDefaultSystemColorsToolStripMenuItem.Click
        'FILE CONTAINS BOTH PC_Consts.strName(STRNAME) AS WELL AS THOSE LINES FOR 
        'DIRECT COMPUTER CALLS.

        If MessageBox.Show(("Continuing will reset all options to the Inquisitor program default settings"), "Reset Defaults", MessageBoxButtons.OKCancel) = DialogResult.OK Then
            ' The row 80/81 defaults match the ones FillOptionsBoxes substitutes for "nop", so a
            ' reload gives the same colors.
            Me.ForeColor = Color.Black
            'START WITH HTML CODES NEEDED BEFORE FILE WRITE
            PC_Consts.strName(81, 1) = "RoyalBlue"
            PC_Consts.strName(80, 1) = "Maroon"
            PC_Consts.BackGndColor = "RoyalBlue"
            PC_Consts.TextColor = "Maroon"
            ' Colors are set directly on each scoreboard form's background and labels rather than
            ' through SetBackColor or SetForeColor.
            ScoreBoard.BackColor = Color.RoyalBlue
            LeaderBoard.BackColor = Color.RoyalBlue
            LeaderBoard.Labeltimerstate.BackColor = Color.RoyalBlue
            CutThroat.BackColor = Color.RoyalBlue
            ScoreBoard.namelabel.ForeColor = Color.Maroon
            ScoreBoard.Labelteam.ForeColor = Color.Maroon
            LeaderBoard.namelabel.ForeColor = Color.Maroon
            LeaderBoard.Labelteam.ForeColor = Color.Maroon
            CutThroat.namelabel.ForeColor = Color.Maroon
            CutThroat.Labelteam.ForeColor = Color.Maroon
            ' Registry.SetValue creates the key if it is absent and overwrites the "word" value if
            ' it exists.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\PeltaBex\Inquisitor", "word", "quickrecall")

        End If

    End Sub

    ''' <summary>
    ''' Loads 45 question pairs into txtQuestions columns 1 and 2, reading two lines per question.
    ''' The first line of the file must be "QQQ". Cancel or a wrong header sets TxtFlag to False and
    ''' leaves txtQuestions unchanged.
    ''' </summary>
    Sub QQQLoadQuestions()


        'will only and must open TripleQ.txt file
        Dim LoadQFile As New OpenFileDialog()
        With LoadQFile
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments  ' Let's just look at text files in this directory
            .Filter = ".txt files (*.txt|*.txt" ' Filter at file types originating in text.
            .FilterIndex = 1 ' use the first filter pair
            .RestoreDirectory = True
            If .ShowDialog() = DialogResult.OK Then
                ' The chosen path is stored in the shared PC_Consts.QQQFile, which
                ' TXTLoadQuestions also uses.
                PC_Consts.QQQFile = LoadQFile.FileName
            Else
                MsgBox("Request canceled or question file not found")
                PC_Consts.TxtFlag = False
                Exit Sub
            End If

        End With
        Dim srQFile As StreamReader
        srQFile = New StreamReader(PC_Consts.QQQFile)
        Dim LineRead As String
        LineRead = srQFile.ReadLine

        ' The header check is exact, so a file beginning with "TXT" is rejected here.
        If LineRead <> "QQQ" Then
            MsgBox(PC_Consts.QQQFile & " is not a TripleQ Question file.")
            PC_Consts.TxtFlag = False
            srQFile.Close()
            srQFile.Dispose()
            Exit Sub
        End If
        'fill Triple Q question array
        For i = 1 To 45
            ' If the file has fewer than 90 lines after the header, ReadLine returns Nothing for
            ' the remaining entries.
            PC_Consts.txtQuestions(i, 1) = srQFile.ReadLine
            PC_Consts.txtQuestions(i, 2) = srQFile.ReadLine

        Next i
        srQFile.Close()
        srQFile.Dispose()
        MsgBox("Triple Q Questions file loaded.")
        ' Resets Qnum to 0 only after a successful load.
        PC_Consts.Qnum = 0

    End Sub
    ''' <summary>
    ''' Same as QQQLoadQuestions except for two points: the header line must read "TXT", and no
    ''' initial folder is set, so the dialog opens wherever the system places it.
    ''' </summary>
    Sub TXTLoadQuestions()
        Dim LoadQFile As New OpenFileDialog()
        With LoadQFile
            .Filter = ".txt files (*.txt|*.txt" ' Filter at file types originating in text.
            .FilterIndex = 1 ' use the first filter pair
            .RestoreDirectory = True
            If .ShowDialog() = DialogResult.OK Then
                PC_Consts.QQQFile = LoadQFile.FileName
            Else
                MsgBox("Request canceled or question file not found")
                PC_Consts.TxtFlag = False
                Exit Sub
            End If

        End With
        Dim srQFile As StreamReader
        srQFile = New StreamReader(PC_Consts.QQQFile)
        Dim LineRead As String
        LineRead = srQFile.ReadLine
        'find out if text file
        If LineRead <> "TXT" Then
            ' A wrong header sets TxtFlag to False and closes the reader before leaving, with
            ' txtQuestions unchanged.
            MsgBox(PC_Consts.QQQFile & " is not a TripleQ Question file.")
            PC_Consts.TxtFlag = False
            srQFile.Close()
            srQFile.Dispose()
            Exit Sub
        End If
        'fill Triple Q question array
        For i = 1 To 45
            PC_Consts.txtQuestions(i, 1) = srQFile.ReadLine
            PC_Consts.txtQuestions(i, 2) = srQFile.ReadLine

        Next i
        srQFile.Close()
        srQFile.Dispose()
        MsgBox("Triple Q Questions file loaded.")
        PC_Consts.Qnum = 0

    End Sub
    ''' <summary>
    ''' Showing and then hiding PPTViewer runs its Load before GetPPTFileName, while leaving the
    ''' viewer off screen.
    ''' </summary>
    Sub PPTLoadQuestions()
        PPTViewer.Show()
        PPTViewer.Hide()
        PPTViewer.GetPPTFileName()
        ' Forces cb1 on and cb2 off on CompModerator, then disables both so the user cannot change
        ' them. The moderator form is then hidden.
        CompModerator.cb1.Checked = True
        CompModerator.cb2.Checked = False
        CompModerator.cb1.Enabled = False
        CompModerator.cb2.Enabled = False
        CompModerator.Hide()
    End Sub

End Class
