' Handles the setup menu's events for a match played with players' switches. It covers choosing
' one scoreboard layout, toggling options, loading setup and question files, and filtering keys
' typed into score and timer boxes. Most option handlers end by calling WriteOptionList, which
' rebuilds the option summary after each change. The layout CheckedChanged handlers clear the
' other layout items, and the layout Click handlers re-check an item if no layout would otherwise
' be checked. btnHideMenu's handler starts play: it stops Timer1, saves names and options, opens
' the chosen scoreboard form and hides this form.
Imports System.IO.Ports
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Timers
Imports System.Speech


Partial Public Class MenuNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts play from the setup menu. It saves this match's setup, opens the form for the checked
    ''' layout, hides the menu and shows any operator prompts. Cancelling at the Classic team
    ''' warning returns after the save but before any board opens, so this form stays visible.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHideMenu.Click


        ' Collects prompt text from up to two option checks. It is shown only when prompts are
        ' enabled.
        Dim strMessage1 As String = ""

        ' Timer1 is stopped first, so Timer1_Tick cannot call RegisterSwitch while play is
        ' starting.
        Timer1.Enabled = False

        frmStats.Close()

        ' FillNameArray runs first, so the names on the form are gathered before the rescue file
        ' and the player stats are built.
        FillNameArray()
        ' The names and options of this match are loaded again at the next start.
        SaveRescueFile()
        FillPlayerStats()

        'open scoreboard form

        If tsmiClassic.Checked Then

            ' More than 3 teams brings up the warning. Choosing OK carries on with the Classic
            ' board, and rfTeams is not changed here.
            If PC_Consts.rfTeams > 3 Then

                If MessageBox.Show("Classic scoreboard only supports up to 3 teams. Select OK to continue with 3 teams or Cancel to select a different scoreboard.", "Maximum team number exceeded", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.Cancel Then

                    Exit Sub

                End If


            End If


            ' ScoreBoardFlag records the layout opened below: 1 is Classic, 4 is the 9x16 Classic,
            ' 2 is Leaderboard and 3 is Cut Throat.
            PC_Consts.ScoreBoardFlag = 1

            ' When AspectRatioFlag is True, the Classic form is not shown here, even though
            ' ScoreBoardFlag has already been set to 1.
            If PC_Consts.AspectRatioFlag = False Then

                ScoreBoard.Show()
                ScoreBoard.BringToFront()
            End If

        End If

        ' The layout checks are separate Ifs, not ElseIf. If more than one layout item were
        ' checked, each of those forms would open, and the flag from the last matching branch
        ' would remain.
        If ClassicScoreboard9X16ToolStripMenuItem.Checked = True Then

            PC_Consts.ScoreBoardFlag = 4     'MonitorScreen variable manages placement
            ScoreboardNew.Show()
            ScoreboardNew.BringToFront()

        End If


        If tsmiLeaderboard.Checked Then


            PC_Consts.ScoreBoardFlag = 2
            LeaderBoard.Show()
            LeaderBoard.BringToFront()

        End If

        If tsmiCutThroat.Checked Then

            PC_Consts.ScoreBoardFlag = 3

            CutThroat.Show()
            CutThroat.BringToFront()

        End If

        ' The menu is hidden only after the scoreboard forms are shown. Any prompt below therefore
        ' appears while this form is hidden.
        Me.Hide()

        If tsmiCompMod.Checked Then


            ' The Chr(13) & Chr(10) pair ends the computer-question note with a line break, so the
            ' arming text added below starts on its own line.
            strMessage1 = "Computer generated question are enabled.  Click Ask  Question in Question Console to begin questions.  Left Click Answer to show answer for everyone.  Right Click Answer to display only for computer operator." & Chr(13) & Chr(10)

        End If

        ' The combined message is shown only here. When prompts are off, the computer-question
        ' text built above is never displayed.
        If DisplayPromptsToolStripMenuItem.Checked Then

            strMessage1 = strMessage1 + "Click the Inquisitor Name window at bottom of the page to arm the system.  "
            ' SBLoadQuestions clears PPTFlag, so this sentence is left out after a text question
            ' file has been loaded.
            If PPTFlag Then

                strMessage1 = strMessage1 + "PowerPoint multimedia question will be asked when the Response Timer is started (clicked)."
            End If

            MsgBox(strMessage1)

        End If

        ' The stats array is filled last, after the scoreboard is up, and only when Keep Stats has
        ' set StatsFlag.
        If StatsFlag Then

            FillStatArray()

        End If
    End Sub

    ''' <summary>
    ''' This method has no Handles clause. Unlike tsmiClassic_CheckedChanged1, it leaves the 9x16
    ''' Classic item unchanged when Classic is checked.
    ''' </summary>
    Private Sub tsmiClassic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If tsmiClassic.Checked Then
            tsmiLeaderboard.Checked = False
            tsmiCutThroat.Checked = False

        End If
        WriteOptionList()
    End Sub

    ''' <summary>
    ''' Clears the other two layouts when Cut Throat is checked. It does not touch the 9x16 Classic
    ''' item.
    ''' </summary>
    Private Sub tsmiCutThroat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If tsmiCutThroat.Checked Then
            tsmiLeaderboard.Checked = False
            tsmiClassic.Checked = False
        End If
        WriteOptionList()
    End Sub

    ''' <summary>
    ''' Restores the Classic layout and the default colours on this form and on all three scoreboard
    ''' forms. Setting tsmiClassic.Checked raises its CheckedChanged handler if the item was
    ''' unchecked, and that handler clears the other layouts and writes the option list. Cancel
    ''' leaves everything as it was. The registry call stores a fixed string value under the current
    ''' user's key.
    ''' </summary>
    Private Sub ResetProgramDefaultsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetProgramDefaultsToolStripMenuItem.Click

        If MessageBox.Show("Continuing will reset all options to the Inquisitor program default settings", "Reset Defaults", MessageBoxButtons.OKCancel) = DialogResult.OK Then
            tsmiClassic.Checked = True
            tsmiLeaderboard.Checked = False
            tsmiCutThroat.Checked = False
            Me.BackColor = Color.WhiteSmoke
            Me.ForeColor = Color.Black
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
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\PeltaBex\Inquisitor", "word", "quickrecall")
            Exit Sub
        End If
    End Sub

    Private Sub ContactSelviVioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactTripleQToolStripMenuItem.Click

        SelviVio.Show()
    End Sub
    ''' <summary>
    ''' Has no Handles clause. The handler bound to tsmiLeaderboard.CheckedChanged is
    ''' tmsiLeaderboard_CheckedChanged.
    ''' </summary>
    Private Sub tsmiLeaderboard_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If tsmiLeaderboard.Checked Then
            tsmiClassic.Checked = False
            tsmiCutThroat.Checked = False

        End If
        WriteOptionList()
    End Sub

    ''' <summary>
    ''' Timer-box key filter. funcDigiCheck decides whether the key is allowed. Accepted keys pass
    ''' through unchanged. The same pattern repeats for the other timer boxes and the score boxes
    ''' below.
    ''' </summary>
    Private Sub _Texttimer_9_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _Texttimer_9.KeyDown

        Dim key1 As Short
        Dim boolReturn As Boolean

        ' KeyCode carries no modifier flags, so its value fits in a Short. For example, Shift+5
        ' arrives as 53, the same code as a plain 5.
        key1 = e.KeyCode
        boolReturn = funcDigiCheck(key1)
        If boolReturn = False Then
            ' A rejected key replaces the whole box contents, not just the last character typed,
            ' and is not typed itself.
            Me._Texttimer_9.Text = Chr(00)
            e.SuppressKeyPress = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Checks a KeyCode, not a typed character. Top-row digit keys are 48 to 57 and are accepted,
    ''' and so are Shift (16) and the arrow keys (37 to 40), which type nothing. Numpad digits have
    ''' codes 96 to 105, so they fall to Case Else and are rejected. Empty Case arms mean the key
    ''' is accepted.
    ''' </summary>
    Private Function funcDigiCheck(ByVal keycaught As Short) As Boolean
        ' if keycaught is a digit or delete return true.   False otherwise

        Dim boolANS As Boolean
        ' Starts as accepted. Only the Case Else arm sets it to False, so every listed code
        ' returns True without showing a message.
        boolANS = True
        Select Case keycaught

            ' Among these codes, 8 is Backspace, 13 is Enter and 46 is Delete.
            Case 8, 13, 11, 16, 37 To 40, 46
            Case 48 To 58

            Case Else
                ' This message appears for each rejected key, before the calling handler changes
                ' the box. For example, pressing A (65) shows the message and returns False.
                MsgBox("Enter a digit 1-9")

                boolANS = False

        End Select
        funcDigiCheck = boolANS
    End Function

    ''' <summary>
    ''' Same filter as _Texttimer_9, applied to the _Texttimer_8 box.
    ''' </summary>
    Private Sub _Texttimer_8_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _Texttimer_8.KeyDown

        Dim key1 As Short
        Dim boolReturn As Boolean

        key1 = e.KeyCode
        boolReturn = funcDigiCheck(key1)
        If boolReturn = False Then
            Me._Texttimer_8.Text = Chr(00)
            e.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

    Private Sub _Texttimer_7_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _Texttimer_7.KeyDown

        Dim key1 As Short
        Dim boolReturn As Boolean

        key1 = e.KeyCode
        boolReturn = funcDigiCheck(key1)
        If boolReturn = False Then
            Me._Texttimer_7.Text = Chr(00)
            e.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

    Private Sub _Texttimer_10_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _Texttimer_10.KeyDown

        Dim key1 As Short
        Dim boolReturn As Boolean

        key1 = e.KeyCode
        boolReturn = funcDigiCheck(key1)
        If boolReturn = False Then
            Me._Texttimer_10.Text = Chr(00)
            e.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The score boxes use the same digit filter as the timer boxes. Each handler touches only its
    ''' own box.
    ''' </summary>
    Private Sub txtScore0_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtScore0.KeyDown
        Dim key1 As Short
        Dim boolReturn As Boolean

        key1 = e.KeyCode
        boolReturn = funcDigiCheck(key1)
        If boolReturn = False Then
            Me.txtScore0.Text = Chr(00)
            e.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

    Private Sub txtScore1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtScore1.KeyDown
        Dim key1 As Short
        Dim boolReturn As Boolean

        key1 = e.KeyCode
        boolReturn = funcDigiCheck(key1)
        If boolReturn = False Then
            Me.txtScore1.Text = Chr(00)
            e.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

    Private Sub txtScore2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtScore2.KeyDown
        Dim key1 As Short
        Dim boolReturn As Boolean

        key1 = e.KeyCode
        boolReturn = funcDigiCheck(key1)
        If boolReturn = False Then
            Me.txtScore2.Text = Chr(00)
            e.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

    Private Sub txtScore3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtScore3.KeyDown
        Dim key1 As Short
        Dim boolReturn As Boolean

        key1 = e.KeyCode
        boolReturn = funcDigiCheck(key1)
        If boolReturn = False Then
            Me.txtScore3.Text = Chr(00)
            e.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

    Private Sub txtScore4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtScore4.KeyDown
        Dim key1 As Short
        Dim boolReturn As Boolean

        key1 = e.KeyCode
        boolReturn = funcDigiCheck(key1)
        If boolReturn = False Then
            Me.txtScore4.Text = Chr(00)
            e.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

    Private Sub txtScore5_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtScore5.KeyDown
        Dim key1 As Short
        Dim boolReturn As Boolean

        key1 = e.KeyCode
        boolReturn = funcDigiCheck(key1)
        If boolReturn = False Then
            Me.txtScore5.Text = Chr(00)
            e.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' On a rejected key, only txtScore6 is replaced. The other score boxes are not affected.
    ''' </summary>
    Private Sub txtScore6_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtScore6.KeyDown
        Dim key1 As Short
        Dim boolReturn As Boolean

        key1 = e.KeyCode
        boolReturn = funcDigiCheck(key1)
        If boolReturn = False Then
            Me.txtScore6.Text = Chr(00)
            e.SuppressKeyPress = True
            Exit Sub
        End If
    End Sub

    Private Sub txtScore7_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtScore7.KeyDown
        Dim key1 As Short
        Dim boolReturn As Boolean

        key1 = e.KeyCode
        boolReturn = funcDigiCheck(key1)
        If boolReturn = False Then
            Me.txtScore7.Text = Chr(00)
            e.SuppressKeyPress = True
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' This is the handler bound to tsmiClassic.CheckedChanged. Checking Classic clears
    ''' Leaderboard, Cut Throat and the 9x16 Classic item. Each of those items that goes from
    ''' checked to unchecked raises its own CheckedChanged handler, which only acts when its item
    ''' becomes checked. WriteOptionList runs at the end whether Classic was turned on or off.
    ''' </summary>
    Private Sub tsmiClassic_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiClassic.CheckedChanged
        If tsmiClassic.Checked = True Then
            tsmiLeaderboard.Checked = False
            tsmiCutThroat.Checked = False
            ClassicScoreboard9X16ToolStripMenuItem.Checked = False
        Else
            WriteOptionList()
        End If

        'no need to disallow any teams.  11/16/21

        WriteOptionList()
    End Sub

    ''' <summary>
    ''' Bound to tsmiLeaderboard.CheckedChanged. Checking Leaderboard clears the other three layout
    ''' items, including the 9x16 Classic item.
    ''' </summary>
    Private Sub tmsiLeaderboard_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiLeaderboard.CheckedChanged

        If tsmiLeaderboard.Checked Then
            tsmiClassic.Checked = False
            tsmiCutThroat.Checked = False
            ClassicScoreboard9X16ToolStripMenuItem.Checked = False
        End If
        WriteOptionList()
    End Sub

    ''' <summary>
    ''' Bound to tsmiCutThroat.CheckedChanged. It clears the other three layout items in the same
    ''' way as the Classic and Leaderboard handlers.
    ''' </summary>
    Private Sub tsmiCutThroat_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiCutThroat.CheckedChanged
        If tsmiCutThroat.Checked Then
            tsmiClassic.Checked = False
            tsmiLeaderboard.Checked = False
            ClassicScoreboard9X16ToolStripMenuItem.Checked = False
        End If
        WriteOptionList()
    End Sub

    ''' <summary>
    ''' tsmiNone and tsmiCompMod are kept opposite. Checking None unchecks CompMod. The CompMod
    ''' handler then disables the question options and sets None to checked, which it already is, so
    ''' no further event fires.
    ''' </summary>
    Private Sub tsmiNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiNone.CheckedChanged

        If tsmiNone.Checked Then
            tsmiCompMod.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Checking opens CompModerator and enables the question options menu. Unchecking clears
    ''' QuestShowFlag and disables that menu. Setting tsmiNone here raises tsmiNone_CheckedChanged,
    ''' which acts only when None becomes checked. That handler's own update changes nothing, so the
    ''' exchange stops after one round.
    ''' </summary>
    Private Sub tsmiCompMod_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiCompMod.CheckedChanged
        'enables computer generated questions by checking tsmiCompMod
        If tsmiCompMod.Checked = True Then
            QuestionOptionsToolStripMenuItem.Enabled = True
            tsmiNone.Checked = False

            CompModerator.Show()
        Else

            PC_Consts.QuestShowFlag = False
            QuestionOptionsToolStripMenuItem.Enabled = False
            tsmiNone.Checked = True
        End If
        WriteOptionList()
    End Sub

    Private Sub tsmiView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiStats.Click

    End Sub
    Private Sub ChangePowerLevelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePowerLevelToolStripMenuItem.Click
        ChangePowerLevel.Show()
    End Sub

    Private Sub ChangeChannelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeChannelToolStripMenuItem.Click
        ChangeChannel.Show()
    End Sub

    Private Sub ChangeXmitterNUmberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeTranmitterCodeToolStripMenuItem.Click
        ChangeXmitterCode.Show()
    End Sub

    ''' <summary>
    ''' Picks SetUpFile and reads it with ReadFile. A saved InqSetUp.txt in the user's Documents
    ''' folder takes priority. Otherwise a default file beside the executable is used, chosen by
    ''' nModel: models 512, 712 and 1012 use Inq5SetUp.txt, and any other model uses Inq4SetUp.txt.
    ''' NoSetUpFlag records which path was taken.
    ''' </summary>
    Private Sub LoadSetupFile()

        Dim fi1 As System.IO.FileInfo
        fi1 = New System.IO.FileInfo(Application.ExecutablePath)

        ' fstart holds the directory as a String inside an Object, so the + below joins two
        ' strings. For an executable in C:\App on model 712, the result is C:\App\Inq5SetUp.txt.
        Dim fstart As Object = fi1.DirectoryName

        Dim strMyDocuments As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments

        If My.Computer.FileSystem.FileExists(strMyDocuments & "\InqSetUp.txt") Then


            SetUpFile = strMyDocuments & "\InqSetUp.txt"
            PC_Consts.NoSetUpFlag = False

            ReadFile()
        Else

            ' This message appears before the default file is read, on every start where the
            ' Documents file is absent.
            MsgBox("Set-up options for this software have not yet been established. Names and options from the previous match will automatically be loaded the next time the software is started.  You can save additional set-up files from the Files tab in the Main Menu.")
            PC_Consts.NoSetUpFlag = True

            If PC_Consts.nModel = 512 Or PC_Consts.nModel = 712 Or PC_Consts.nModel = 1012 Then

                SetUpFile = fstart + "\Inq5SetUp.txt"
            Else
                SetUpFile = fstart + "\Inq4SetUp.txt"
            End If


            ReadFile()

        End If

    End Sub

    ''' <summary>
    ''' Has no Handles clause. PlayersperTeam is already 4 by the time RemoveTeamGreyOut runs.
    ''' </summary>
    Private Sub ChoosePlayersPerTeamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        PlayersperTeam = 4

        RemoveTeamGreyOut()

    End Sub
    ''' <summary>
    ''' Uses MyColor as the background of this form and of all three scoreboard forms. MyColor must
    ''' be set before this is called.
    ''' </summary>
    Private Sub SetBackColor()

        Me.BackColor = MyColor
        ScoreBoard.BackColor = MyColor
        LeaderBoard.BackColor = MyColor
        CutThroat.BackColor = MyColor

    End Sub
    ''' <summary>
    ''' Only the name and team labels on the scoreboards take MyColor. This form's own text is set
    ''' to black.
    ''' </summary>
    Private Sub SetForeColor()

        Me.ForeColor = Color.Black
        ScoreBoard.namelabel.ForeColor = MyColor
        ScoreBoard.Labelteam.ForeColor = MyColor
        LeaderBoard.namelabel.ForeColor = MyColor
        LeaderBoard.Labelteam.ForeColor = MyColor
        CutThroat.namelabel.ForeColor = MyColor
        CutThroat.Labelteam.ForeColor = MyColor

    End Sub
    ''' <summary>
    ''' Rebuilds the option list and, when PromptsFlag is set, tells the operator that questions
    ''' will appear on the playing screen. The body is the same as tsmiSelviVio_CheckedChanged.
    ''' </summary>
    Sub ParkingLot()

        WriteOptionList()

        If PromptsFlag Then

            MsgBox("SelviVio Questions will be displayed on the playing screen.")

        End If

    End Sub

    ''' <summary>
    ''' CompSpotterFlag follows the item's check state. The sound-effects warning is shown on every
    ''' change, whether the item was turned on or off.
    ''' </summary>
    Private Sub tsmiComputerSpotter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiComputerSpotter.CheckedChanged
        If tsmiComputerSpotter.Checked Then
            CompSpotterFlag = True
        Else
            CompSpotterFlag = False
        End If
        MsgBox("Computer spotter voice and buzz-in sound effects are incompatible.  Sound effects will be disabled while using computer spotter." & "  Please turn on the Inquisitor speaker located under Sound Effects Options.")
        WriteOptionList()
    End Sub
    Private Sub tsmiNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiNone.Click
        WriteOptionList()
    End Sub

    ''' <summary>
    ''' Writes the setup as a text file of exactly 100 lines, one for each strName(i, 1) with i from
    ''' 0 to 99, to a file the operator picks. FillNameArray and FillOptionsBoxes run before the
    ''' dialog so strName holds the current values. Choosing Cancel writes nothing, but those two
    ''' routines have still run.
    ''' </summary>
    Sub SaveSetUpFile()

        Dim strMyDocuments As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Dim FileName As String
        Dim MySaveFileDialog As New SaveFileDialog
        MySaveFileDialog.InitialDirectory = strMyDocuments
        MySaveFileDialog.Title = "InqSetUp"
        MySaveFileDialog.Filter = "Text Files (*.txt|*.txt"
        MySaveFileDialog.FilterIndex = 1

        Dim MyStreamWriter As StreamWriter
        Dim intCounter As Integer

        FillNameArray()
        FillOptionsBoxes()

        If MySaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

            FileName = MySaveFileDialog.FileName
            MyStreamWriter = New StreamWriter(FileName)

            If MyStreamWriter IsNot Nothing Then

                For intCounter = 0 To 99

                    If strName(intCounter, 1) = "" Then
                        strName(intCounter, 1) = "nop"
                    End If

                    MyStreamWriter.WriteLine(strName(intCounter, 1))

                Next

                ' Close writes any buffered lines to the file and releases it.
                MyStreamWriter.Close()
                MyStreamWriter.Dispose()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Enables or disables the response timer label and text box together, to match the item's
    ''' Checked state.
    ''' </summary>
    Private Sub ActivateResponseTimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateResponseTimerToolStripMenuItem.Click

        If ActivateResponseTimerToolStripMenuItem.Checked Then

            _LabelResposeTimer.Enabled = True
            TextResponseTimer.Enabled = True
        Else

            _LabelResposeTimer.Enabled = False
            TextResponseTimer.Enabled = False
        End If

        WriteOptionList()

    End Sub

    ''' <summary>
    ''' Only refreshes the option list.
    ''' </summary>
    Private Sub MathTimerContinuesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MathTimerContinuesToolStripMenuItem.Click

        WriteOptionList()

    End Sub

    ''' <summary>
    ''' Re-checks Leaderboard when no other layout is checked, so clicking the selected item never
    ''' leaves zero layouts chosen. Leaderboard disables Swap Sides. Model 712 also gets a prompt to
    ''' choose the team count.
    ''' </summary>
    Private Sub tsmiLeaderboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiLeaderboard.Click

        If tsmiClassic.Checked = False And tsmiCutThroat.Checked = False And ClassicScoreboard9X16ToolStripMenuItem.Checked = False Then


            tsmiLeaderboard.Checked = True

        End If

        If tsmiLeaderboard.Checked = True Then
            If nModel = 712 Then
                MsgBox("Select the number of teams for the Model 712 in the box below.")
            End If

            SwapSidesToolStripMenuItem.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Same re-check rule as Leaderboard: Classic is checked again if no other layout is checked.
    ''' </summary>
    Private Sub tsmiClassic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiClassic.Click

        If tsmiLeaderboard.Checked = False And tsmiCutThroat.Checked = False And ClassicScoreboard9X16ToolStripMenuItem.Checked = False Then
            tsmiClassic.Checked = True
        End If

        ' Classic is a side-based layout, so it keeps Swap Sides.
        If tsmiClassic.Checked = True Then
            SwapSidesToolStripMenuItem.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same re-check rule as the other layouts. Cut Throat, like Leaderboard, disables Swap Sides.
    ''' </summary>
    Private Sub tsmiCutThroat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiCutThroat.Click

        If tsmiLeaderboard.Checked = False And tsmiClassic.Checked = False And ClassicScoreboard9X16ToolStripMenuItem.Checked = False Then


            tsmiCutThroat.Checked = True
        End If

        If tsmiCutThroat.Checked = True Then
            SwapSidesToolStripMenuItem.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Has no Handles clause. It rebuilds the option list and shows the message only when
    ''' PromptsFlag is set.
    ''' </summary>
    Private Sub tsmiSelviVio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        WriteOptionList()
        If PromptsFlag Then
            MsgBox("SelviVio Questions will be displayed on the playing screen.")
        End If

    End Sub

    ''' <summary>
    ''' Swaps _Text_0 through _Text_5 with _Text_6 through _Text_11, position by position, then
    ''' swaps the first two score boxes. For example, the names in _Text_2 and _Text_8 trade places.
    ''' Only the Text values move, not the colours or the tab order.
    ''' </summary>
    Private Sub SwapSidesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwapSidesToolStripMenuItem.Click

        Dim tempText As String

        tempText = _Text_0.Text
        _Text_0.Text = _Text_6.Text
        _Text_6.Text = tempText

        tempText = _Text_1.Text
        _Text_1.Text = _Text_7.Text
        _Text_7.Text = tempText

        tempText = _Text_2.Text
        _Text_2.Text = _Text_8.Text
        _Text_8.Text = tempText

        tempText = _Text_3.Text
        _Text_3.Text = _Text_9.Text
        _Text_9.Text = tempText

        tempText = _Text_4.Text
        _Text_4.Text = _Text_10.Text
        _Text_10.Text = tempText

        tempText = _Text_5.Text
        _Text_5.Text = _Text_11.Text
        _Text_11.Text = tempText

        tempText = txtScore0.Text
        txtScore0.Text = txtScore1.Text
        txtScore1.Text = tempText

    End Sub
    ''' <summary>
    ''' StatsFlag and the visibility of the Stats menu follow the Keep Stats check. Button1_Click
    ''' reads StatsFlag to decide whether to call FillStatArray.
    ''' </summary>
    Private Sub KeepStatsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeepStatsToolStripMenuItem.Click
        If KeepStatsToolStripMenuItem.Checked = True Then
            StatsFlag = True
            tsmiStats.Visible = True
        End If
        If KeepStatsToolStripMenuItem.Checked = False Then
            StatsFlag = False
            tsmiStats.Visible = False
        End If


        WriteOptionList()
    End Sub

    ''' <summary>
    ''' Loads a question file chosen by the operator. The path is split where the file name
    ''' starts. For "C:\Qs\SBround1.txt", pngDirectory becomes "C:\Qs\" and sbTxtFile becomes
    ''' "SBround1", the first eight characters of the name.
    ''' </summary>
    Sub SBLoadQuestions()


        Dim MyOpenFileDialog As New OpenFileDialog
        Dim intPeriod As Integer
        Dim QQstreamreader As StreamReader
        Dim strContents As String
        ' i starts at 1, so lines are stored from SBTextLine(1) onward and SBTextLine(0) is not
        ' written here.
        Dim i As Integer = 1


        With MyOpenFileDialog
            .Filter = ".txt files (*.txt|*.txt"
            .FilterIndex = 1
            .RestoreDirectory = False
        End With

        If MyOpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then


            QQQFile = MyOpenFileDialog.FileName
            intPeriod = QQQFile.Length
            intPeriod = intPeriod - Len(Path.GetFileName(QQQFile))
            pngDirectory = Microsoft.VisualBasic.Left(QQQFile, intPeriod)
            sbTxtFile = Mid(QQQFile, intPeriod + 1, 8)
            ' Choosing this file makes the text-line question source active and clears the other
            ' two question-source flags.
            PPTFlag = False
            TxtFlag = False
            SBFlag = True


        Else
            ' Cancel clears SBFlag, so no question set counts as loaded after this.
            MsgBox("Request canceled or question file not found")
            SBFlag = False
            Exit Sub
        End If

        'load text file from question folder
        QQstreamreader = New System.IO.StreamReader(QQQFile)

        'read first string from file

        strContents = QQstreamreader.ReadLine()


        ' The first line is a header and must begin with "SB". Otherwise that line is shown, then
        ' the rejection message, and SBFlag is cleared.
        If Microsoft.VisualBasic.Left(strContents, 2) <> "SB" Then
            MsgBox(strContents)

            MsgBox(QQQFile + " is not a Science Bowl question file.")

            SBFlag = False
            Exit Sub
        End If

        'SBQuestion format assumes question lines and answer lines with last question terminated by blank line
        Do
            ' Reading stops at the first blank line. At end of file ReadLine returns Nothing,
            ' which VB treats as equal to "", so a file with no blank line also stops. For
            ' example, a header, six lines and a blank line fill SBTextLine(1) through (6) and
            ' leave i at 7.
            strContents = QQstreamreader.ReadLine()
            If strContents = "" Then Exit Do
            SBTextLine(i) = strContents
            i = i + 1

        Loop

        ' i is already one past the last stored line, so the EOF markers land at i to i+3.
        SBTextLine(i) = "EOF"
        SBTextLine(i + 1) = "EOF"

        SBTextLine(i + 2) = "EOF"
        SBTextLine(i + 3) = "EOF"

        QQstreamreader.Close()
        QQstreamreader.Dispose()

        lblOptionList.Text = lblOptionList.Text & QQQFile & " loaded."
        ' Qnum is reset so the new set is asked from its first question.
        Qnum = 0
    End Sub
    ''' <summary>
    ''' Each tick checks Playernumber. While it stays 255 nothing happens. The first tick that sees
    ''' another value stops the timer and calls RegisterSwitch, so registration runs once for each
    ''' time the timer is started.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        'initially wait until switch is pressed
        If Playernumber <> 255 Then
            Timer1.Enabled = False
            Name_SwitchAssignments.RegisterSwitch()
        End If

    End Sub

    ''' <summary>
    ''' On focus, each name box turns its background WhiteSmoke and stores its TabIndex in TabNum
    ''' before calling GetSwitchPress, so TabNum already names this box when that call runs.
    ''' </summary>
    Private Sub _Text_1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_1.GotFocus
        _Text_1.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_1.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_2.GotFocus
        _Text_2.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_2.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_3.GotFocus
        _Text_3.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_3.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_3.TextChanged

    End Sub

    Private Sub _Text_4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_4.GotFocus
        _Text_4.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_4.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_4.TextChanged

    End Sub

    Private Sub _Text_5_gotfocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_5.GotFocus
        _Text_5.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_5.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_7_gotfocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_7.GotFocus
        _Text_7.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_7.TabIndex
        GetSwitchPress()
    End Sub


    Private Sub _Text_8_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_8.GotFocus
        _Text_8.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_8.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_9_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_9.GotFocus
        _Text_9.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_9.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_10_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_10.GotFocus
        _Text_10.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_10.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_11_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_11.GotFocus
        _Text_11.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_11.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_13_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_13.GotFocus
        _Text_13.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_13.TabIndex
        GetSwitchPress()
    End Sub

    ''' <summary>
    ''' From _Text_14 onward the same steps are bound to TextChanged instead of GotFocus. They
    ''' therefore repeat on every edit to these boxes, including changes made in code.
    ''' </summary>
    Private Sub _Text_14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_14.TextChanged
        _Text_14.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_14.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_15.TextChanged
        _Text_15.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_15.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_16.TextChanged
        _Text_16.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_16.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_17.TextChanged
        _Text_17.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_17.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_19.TextChanged
        _Text_19.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_19.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_20.TextChanged
        _Text_20.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_20.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_21.TextChanged
        _Text_21.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_21.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_22.TextChanged
        _Text_22.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_22.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_23.TextChanged
        _Text_23.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_23.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_25.TextChanged
        _Text_25.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_25.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_26.TextChanged
        _Text_26.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_26.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_27.TextChanged
        _Text_27.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_27.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_28.TextChanged
        _Text_28.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_28.TabIndex
        GetSwitchPress()
    End Sub

    Private Sub _Text_29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Text_29.TextChanged
        _Text_29.BackColor = System.Drawing.Color.WhiteSmoke
        TabNum = _Text_29.TabIndex
        GetSwitchPress()
    End Sub
    ''' <summary>
    ''' Maps each switch to the row with the same number: SwitchToRowIndex(i, 1) = i for i from 0 to
    ''' 50, so switch 7 starts on row 7. WhiteOut runs only after the whole map is set.
    ''' </summary>
    Private Sub InitializeSwitchToRowIndex()

        Dim i As Integer
        For i = 0 To 50
            PC_Consts.SwitchToRowIndex(i, 1) = i
        Next

        WhiteOut()
    End Sub

End Class
