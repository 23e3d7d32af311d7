' Event handlers and helpers for the set-up form. Load reads the set-up file, counts the active
' teams from bolTeams, sets the stat row limit, and then enables and shows the name fields that
' suit the model number in PC_Consts.nModel. Activated runs each time the form regains focus: it
' re-applies the fifth-player visibility, clears the moderator selection and menu checks, and
' calls WriteOptionList again. All shared state lives in PC_Consts, so the team count, model and
' players-per-team values set in Load are the ones RemoveTeamGreyOut and the later checks read.
' Closing offers a save when NoSetUpFlag is set.
Imports System.IO
Partial Public Class MenuNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every activation, including returns from other forms, so anything changed while the
    ''' form was hidden is put back here.
    ''' </summary>
    Private Sub MenuNew_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Swap Sides is only ever enabled here when Classic is checked; it is never disabled here.
        If tsmiClassic.Checked = True Then SwapSidesToolStripMenuItem.Enabled = True
        ' An index of -1 leaves the moderator list with no selected entry, so no earlier choice
        ' carries over to this activation.
        CompModerator.ListBox1.SelectedIndex = -1
        tsmiCompMod.Checked = False
        tsmiNone.Checked = False
        WriteOptionList()
        ' On each activation models 272, 901 and 512, which Load showed them for, and model 712
        ' with five players keep the fifth-player fields. Every other model has them hidden again.
        If PC_Consts.nModel = 272 Or PC_Consts.nModel = 901 Or PC_Consts.nModel = 512 Or PC_Consts.nModel = 712 And PC_Consts.PlayersperTeam = 5 Then
            Me.ShowPlayerFive()
        Else
            Me.HidePlayerFive()
        End If
        ' Calls the first name box's GotFocus handler directly, passing this event's sender and
        ' args, so its focus-entry logic runs without a real focus change.
        _Text_0_GotFocus(sender, e)
    End Sub

    ''' <summary>
    ''' Restores the main window before asking anything, so the prompt is not raised over a
    ''' minimised main form. Closing goes ahead whatever the user answers.
    ''' </summary>
    Private Sub MenuNew_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MainForm.WindowState = FormWindowState.Normal
        If PC_Consts.NoSetUpFlag = True Then
            If MsgBox(" An InqSetUp.txt file has not been saved.  Save current set-up?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                SaveSetUpFile()
            End If
        End If
    End Sub

    Private Sub MenuNew_Load(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles Me.Load

        Dim strPath As String
        ' strPath is assigned the My Documents folder but is not read again in this method.
        strPath = My.Computer.FileSystem.SpecialDirectories.MyDocuments

        _Text_3.BackColor = Color.WhiteSmoke
        tsmiNone.Checked = True
        ' Runs before the team count below, so the count reflects whatever bolTeams holds once the
        ' set-up file has been loaded.
        LoadSetupFile()

        Me.BackColor = Color.WhiteSmoke
        Me.ForeColor = Color.Black

        CompModerator.ListBox1.SelectedIndex = -1

        ' Model 712 is forced to five players per team here. Because of this, the Activated test
        ' and the RemoveTeamGreyOut tests on 712 with five players always match after Load.
        If PC_Consts.nModel = 712 Then
            RFWirelessOptionsToolStripMenuItem.Enabled = True
            PC_Consts.PlayersperTeam = 5
            LabelFreqChange.Text = "Receiver Channel: " & Str(PC_Consts.RFChannel)
            LabelFreqChange.Visible = True
        Else
            RFWirelessOptionsToolStripMenuItem.Enabled = False
        End If

        ' Teams is counted afresh, so a set-up form opened again does not add to the earlier count.
        Dim u As Integer
        PC_Consts.Teams = 0
        For u = 0 To 7
            If PC_Consts.bolTeams(u) = True Then
                PC_Consts.Teams = PC_Consts.Teams + 1
            End If
        Next

        ' Visits the first row of each six-row team block: with Teams = 3, u takes 1, 7 and 13 and
        ' stops before 19. A block whose name in column 2 of that row is empty gets stat "0". With
        ' Teams = 0 the loop does not run.
        For u = 1 To 6 * PC_Consts.Teams Step 6
            If PC_Consts.strName(u, 2) = "" Then PC_Consts.strStat(u, 2) = "0"
        Next

        ' Six rows per team, so three teams give StatRowMax 18.
        PC_Consts.StatRowMax = PC_Consts.Teams * 6
        PC_Consts.SndInqFlag = True
        ' Must run before the model 312 block below. That block disables _Text_12 to _Text_16,
        ' which RemoveTeamGreyOut enables for 312. In the opposite order the fields would end up
        ' enabled.
        RemoveTeamGreyOut()
        If PC_Consts.nModel = 272 Or PC_Consts.nModel = 901 Or PC_Consts.nModel = 512 Or PC_Consts.nModel = 712 Then
            ShowPlayerFive()
        Else
            HidePlayerFive()
        End If
        WriteOptionList()
        InitializeSwitchToRowIndex()
        If PC_Consts.nModel = 312 Then
            GroupBox4.Visible = True
            RadioButton1.Checked = True
            _Text_12.Enabled = False
            _Text_13.Enabled = False
            _Text_14.Enabled = False
            _Text_15.Enabled = False
            _Text_16.Enabled = False
        Else
            GroupBox4.Visible = False
        End If
        If PC_Consts.nModel = 712 Then
            GroupBox5.Visible = True
        Else
            GroupBox5.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Enables name fields and shows team labels and score boxes for each interface, using its
    ''' WhoseWho value and the model. It only sets Enabled and Visible to True, so it never greys a
    ''' field out again. Controls that match no case keep whatever state they already had.
    ''' </summary>
    Public Sub RemoveTeamGreyOut()

        Dim x As Byte
        ' x is a Byte counting from 1. When InterfaceCount is 0 the loop body does not run, and
        ' nothing is enabled, not even for model 312.
        For x = 1 To PC_Consts.InterfaceCount
            ' And binds tighter than Or, so this reads 2012 or 512 or (712 with five players).
            ' Model 712 with five players also passes the test further down, so both Select blocks
            ' run for the same x.
            If PC_Consts.nModel = 2012 Or PC_Consts.nModel = 512 Or PC_Consts.nModel = 712 And PC_Consts.PlayersperTeam = 5 Then
                Select Case PC_Consts.WhoseWho(x)
                    Case 224 'team one players
                        _Text_0.Enabled = True
                        lblTeam_0.Visible = True : txtScore0.Visible = True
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

                    Case 160 'team two players
                        _Text_12.Enabled = True : lblTeam_2.Visible = True : txtScore2.Visible = True
                        lblTeam_2.Visible = True
                        _Text_13.Enabled = True
                        _Text_14.Enabled = True
                        _Text_15.Enabled = True
                        _Text_16.Enabled = True
                        _Text_17.Enabled = True
                        _Text_18.Enabled = True
                        lblTeam_3.Visible = True : txtScore3.Visible = True
                        lblTeam_3.Visible = True
                        _Text_19.Enabled = True
                        _Text_20.Enabled = True
                        _Text_21.Enabled = True
                        _Text_22.Enabled = True
                        _Text_23.Enabled = True


                    Case 128 'team three players
                        _Text_18.Enabled = True : lblTeam_3.Visible = True : txtScore3.Visible = True
                        _Text_19.Enabled = True
                        _Text_20.Enabled = True
                        _Text_21.Enabled = True
                        _Text_22.Enabled = True
                        _Text_23.Enabled = True
                        _Text_24.Enabled = True : lblTeam_4.Visible = True : txtScore4.Visible = True
                        _Text_25.Enabled = True
                        _Text_26.Enabled = True
                        _Text_27.Enabled = True
                        _Text_28.Enabled = True
                        _Text_29.Enabled = True

                End Select
            End If


            ' Same precedence as above: 4097, 272, 901, or 712 with five players. Each case here
            ' enables one six-field block, while the block above enables two blocks per case.
            If PC_Consts.nModel = 4097 Or PC_Consts.nModel = 272 Or PC_Consts.nModel = 901 Or PC_Consts.nModel = 712 And PC_Consts.PlayersperTeam = 5 Then
                Select Case PC_Consts.WhoseWho(x)
                    Case 224 'team one players
                        _Text_0.Enabled = True
                        lblTeam_0.Visible = True : txtScore0.Visible = True
                        _Text_1.Enabled = True
                        _Text_2.Enabled = True
                        _Text_3.Enabled = True
                        _Text_4.Enabled = True
                        _Text_5.Enabled = True

                    Case 192 'team two players
                        _Text_6.Enabled = True : lblTeam_1.Visible = True : txtScore1.Visible = True
                        _Text_7.Enabled = True
                        _Text_8.Enabled = True
                        _Text_9.Enabled = True
                        _Text_10.Enabled = True
                        _Text_11.Enabled = True

                    Case 160 'team three players
                        _Text_12.Enabled = True : lblTeam_2.Visible = True : txtScore2.Visible = True
                        _Text_13.Enabled = True
                        _Text_14.Enabled = True
                        _Text_15.Enabled = True
                        _Text_16.Enabled = True
                        _Text_17.Enabled = True

                    Case 128 'team four players
                        _Text_18.Enabled = True : lblTeam_3.Visible = True : txtScore3.Visible = True
                        _Text_19.Enabled = True
                        _Text_20.Enabled = True
                        _Text_21.Enabled = True
                        _Text_22.Enabled = True
                        _Text_23.Enabled = True

                    Case 96 'team five players
                        _Text_24.Enabled = True : lblTeam_4.Visible = True : txtScore4.Visible = True
                        _Text_25.Enabled = True
                        _Text_26.Enabled = True
                        _Text_27.Enabled = True
                        _Text_28.Enabled = True
                        _Text_29.Enabled = True

                    Case 64 'team six players
                        _Text_30.Enabled = True : lblTeam_5.Visible = True : txtScore5.Visible = True
                        _Text_31.Enabled = True
                        _Text_32.Enabled = True
                        _Text_33.Enabled = True
                        _Text_34.Enabled = True
                        _Text_35.Enabled = True


                    Case 32 'team seven players
                        _Text_36.Enabled = True : lblTeam_6.Visible = True : txtScore6.Visible = True
                        _Text_37.Enabled = True
                        _Text_38.Enabled = True
                        _Text_39.Enabled = True
                        _Text_40.Enabled = True
                        _Text_41.Enabled = True

                End Select
            End If
            ' For model 312 the first three teams' fields are enabled whatever WhoseWho holds. The
            ' block repeats the same work on every pass of the loop.
            If PC_Consts.nModel = 312 Then
                _Text_0.Enabled = True
                lblTeam_0.Visible = True : txtScore0.Visible = True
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
                _Text_12.Enabled = True : lblTeam_2.Visible = True : txtScore2.Visible = True
                lblTeam_2.Visible = True
                _Text_13.Enabled = True
                _Text_14.Enabled = True
                _Text_15.Enabled = True
                _Text_16.Enabled = True
                _Text_17.Enabled = True
            End If
        Next

    End Sub

    ''' <summary>
    ''' Shows seven text boxes and eight labels. HidePlayerFive hides exactly the same controls, so
    ''' a control added to one list must be added to the other.
    ''' </summary>
    Public Sub ShowPlayerFive()
        'team one fifth player
        _Text_5.Visible = True
        _Text_11.Visible = True
        _Text_17.Visible = True
        _Text_23.Visible = True
        _Text_29.Visible = True
        _Text_35.Visible = True
        _Text_47.Visible = True

        _LabelAlpha0_5.Visible = True
        _LabelBeta0_11.Visible = True
        _LabelGamma0_17.Visible = True
        Label1.Visible = True
        _LabelBeta0_0.Visible = True
        _LabelGamma0_0.Visible = True
        _LabelAlpha0_23.Visible = True
        _LabelBeta0_14.Visible = True
    End Sub

    Public Sub HidePlayerFive()
        'team one fifth player
        _Text_5.Visible = False
        _Text_11.Visible = False
        _Text_17.Visible = False
        _Text_23.Visible = False
        _Text_29.Visible = False
        _Text_35.Visible = False
        _Text_47.Visible = False

        _LabelAlpha0_5.Visible = False
        _LabelBeta0_11.Visible = False
        _LabelGamma0_17.Visible = False
        Label1.Visible = False
        _LabelBeta0_0.Visible = False
        _LabelGamma0_0.Visible = False
        _LabelAlpha0_23.Visible = False
        _LabelBeta0_14.Visible = False
    End Sub

    Private Sub SaveSetupFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSetupFileToolStripMenuItem.Click

        ' The hint is shown only when prompts are enabled in the menu. The save itself does not
        ' depend on this setting.
        If DisplayPromptsToolStripMenuItem.Checked = True Then
            MsgBox("Name your file InqSetUp and it will automatically be loaded the next time the program starts.  You may save as many setup files as you like but only the InqSetUp file is automatically loaded.")
        End If

        Dim sw As StreamWriter

        Dim saveDlgText As New SaveFileDialog
        saveDlgText.Title = "InqSetUp"
        saveDlgText.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
        saveDlgText.FilterIndex = 1
        ' Called before the dialog so that strName is filled from the form when the lines below
        ' are written.
        FillNameArray()
        Dim resulttext As DialogResult = saveDlgText.ShowDialog()
        Dim i As Integer
        ' On Cancel nothing is written and strName is left as FillNameArray left it.
        If resulttext = Windows.Forms.DialogResult.OK Then
            sw = New StreamWriter(saveDlgText.FileName)
            If Not sw Is Nothing Then
                ' The file holds one header line and then 99 name lines, for i from 1 to 99, so
                ' 100 lines in all.
                sw.WriteLine("Inquisitor setup file")
                For i = 1 To 99
                    ' Empty names are replaced with "nop" in the shared strName array as well as
                    ' in the file. The array change stays in place after the save.
                    If PC_Consts.strName(i, 1) = "" Then PC_Consts.strName(i, 1) = "nop"
                    sw.WriteLine(PC_Consts.strName(i, 1))
                Next
                sw.Close()
                sw.Dispose()
            End If
        End If
    End Sub
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' Hands printing to the main form's print handler, with this menu item as the sender.
        MainForm.PrintBtn_Click(PrintToolStripMenuItem, New EventArgs)
    End Sub

    Private Sub ClassicScoreboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Names are collected from the form before the scoreboard opens.
        FillNameArray()
        Dim u As Int16
        ' Same counting as Load: Teams is counted afresh.
        PC_Consts.Teams = 0
        For u = 0 To 7
            If PC_Consts.bolTeams(u) = True Then
                PC_Consts.Teams = PC_Consts.Teams + 1
            End If
        Next
        ' ScoreBoardFlag is set to 1 before ScoreBoard.Show, so the flag is already in place when
        ' the scoreboard form opens.
        PC_Consts.ScoreBoardFlag = 1
        ScoreBoard.Show()
        ' The set-up form is hidden rather than closed, so FormClosing does not run here.
        ' Activated runs again when the form comes back.
        Me.Hide()
        ' The message appears only when QuestReadFlag is set, and only after the scoreboard is
        ' already showing.
        If PC_Consts.QuestReadFlag = True Then
            MsgBox("Computer voicefor the moderator is enabled. Click Ask Quesion button to begin a new question.  Set the Toss-up or Bonus when the computer moderator has finished reading the question.")
        End If

    End Sub
End Class
