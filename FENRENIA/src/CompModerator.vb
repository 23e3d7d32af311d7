''' <summary>
''' Lets the user choose where questions come from and whether the computer displays them, reads
''' them aloud, or both. Picking a list entry sets one of four shared source flags (PPTFlag,
''' TxtFlag, SBFlag, VRFlag) and has MenuNew load that question set. Done copies the checkbox
''' choices into the shared flags QuestShowFlag, QuestReadFlag and SpeechInterupt, then checks that
''' a display mode and a source were chosen before hiding. Cancel clears the choices and unchecks
''' the MenuNew menu item. The form is hidden rather than closed, so its control states carry over
''' to the next time it is shown.
''' </summary>
Public Class CompModerator

    ''' <summary>
    ''' Hiding instead of closing keeps this form instance, so the reset checkbox states are what
    ''' the user sees when it reopens.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        MenuNew.QuestionOptionsToolStripMenuItem.Checked = False
        PPTFlag = False
        TxtFlag = False
        SBFlag = False
        cb1.Checked = False
        cb2.Checked = False
        cb2.Enabled = True
        cb1.Enabled = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Indices 0–3 and 5 each raise exactly one source flag and clear the other three, so later
    ''' flag checks see a single active source; index 4 only shows a message and leaves the flags as
    ''' they were.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        If ListBox1.SelectedIndex = 0 Then
            PPTFlag = False
            TxtFlag = True
            SBFlag = False
            VRFlag = False
            MenuNew.QQQLoadQuestions()
        End If

        If ListBox1.SelectedIndex = 1 Then
            PPTFlag = False
            TxtFlag = False
            SBFlag = True
            VRFlag = False
            MenuNew.SBLoadQuestions()
        End If
        'Text Questions
        If ListBox1.SelectedIndex = 2 Then
            PPTFlag = False
            SBFlag = False
            TxtFlag = True
            VRFlag = False
            MenuNew.TXTLoadQuestions()
        End If
        'Power Point questions
        If ListBox1.SelectedIndex = 3 Then
            PPTFlag = True
            SBFlag = False
            TxtFlag = False
            VRFlag = False
            MenuNew.PPTLoadQuestions()
            ' Only the PowerPoint entry (3) and the voice recorder entry (5) store the index in
            ' TabNum.
            TabNum = ListBox1.SelectedIndex
            MsgBox("PowerPointViewer file will load when the Main Menu closes.")
        End If
        'Web stream questions
        If ListBox1.SelectedIndex = 4 Then
            MsgBox("Sorry, web streaming of questions is currently unavailable.")
        End If
        'VoiceRecorder Questions
        If Me.ListBox1.SelectedIndex = 5 Then
            MsgBox("Change directory path to the folder holding the voice recorder question set you want to use and then select the Info.txt file in the folder.")
            PPTFlag = False
            SBFlag = False
            TxtFlag = False
            VRFlag = True
            MenuNew.VRQuestions()
            TabNum = ListBox1.SelectedIndex
        End If
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Dim aflag As Boolean = True
        If cb1.Checked = True Then
            QuestShowFlag = True
        Else : QuestShowFlag = False
        End If
        If cb2.Checked = True Then
            QuestReadFlag = True
        Else : QuestReadFlag = False
        End If
        If cbInterupt.Checked = True Then
            SpeechInterupt = 3    'will request the spoken question be interrupted in mid-reading
        Else : SpeechInterupt = 2       'will speak the entire question even if responder buzzes in
        End If
        ' Both checks write to aflag instead of returning early, so the user sees every failing
        ' message in one click.
        If cb1.Checked = False And cb2.Checked = False Then
            MsgBox("You must select either Display Questions or Read Questions to use the computer as moderator.")
            aflag = False
        End If

        If PPTFlag = False And TxtFlag = False And SBFlag = False And VRFlag = False Then
            MsgBox("You must select a question file to continue or click Cancel to exit this option.")
            aflag = False
        End If
        ' The form hides only when both checks pass, but WriteOptionList runs either way.
        If aflag = True Then Me.Hide()
        MenuNew.WriteOptionList()
    End Sub


    ''' <summary>
    ''' Interrupting only matters when questions are spoken, so the interrupt option is enabled only
    ''' while Read Questions is checked.
    ''' </summary>
    Private Sub cb2_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb2.CheckStateChanged

        If cb2.Checked = True Then
            cbInterupt.Enabled = True
        Else
            cbInterupt.Enabled = False
        End If
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        MsgBox("The computer can act as the moderator reading and/or displaying questions on the play screen. When the Read Question check box is checked the Interupt Speech check box is enabled.  Checking the Interupt Speech checkbox will allow computer speech to be interupted in mid-question.  If the Interupt Speech checkbox is not checked, the questions will be read in its entirity.  Players can buzz-in while the question is being read but the fisrt responder will not be acknowledged until the reading finishes.")
    End Sub

    Private Sub CompModerator_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
