
''' <summary>
''' The Voice Recorder (Question Tools > Voice Recorder) records a question set through winmm's
''' stand-in, and the Computer Moderator loads the set it writes.
''' </summary>
Public Class VoiceRecorderTests
    ''' <summary>
    ''' Each set's folder is VRQ followed by the name typed in txtFolder, made here in Documents, so
    ''' the tests look it up with that prefix.
    ''' </summary>
    Private Shared ReadOnly Documents As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments

    ''' <summary>The set-up form's Question Tools > Voice Recorder, with the set's folder made.</summary>
    Private Shared Function OpenRecorder(folder As String) As FENRENIA.VoiceRecorder
        OpenSetUp()
        Forms.MenuNew.VoiceRecorderToolStripMenuItem.PerformClick()
        Pump()
        Dim recorder = Forms.VoiceRecorder
        recorder.txtFolder.Text = folder
        recorder.btnCreateDirectory.PerformClick()
        Return recorder
    End Function

    ''' <summary>RECORD, a moment of speech, STOP.</summary>
    Private Shared Sub RecordClip(recorder As FENRENIA.VoiceRecorder)
        ' btnRecord toggles: the first click starts recording and the second stops it. The 250 ms
        ' Pump between them gives the clip some length.
        recorder.btnRecord.PerformClick()
        Pump(250)
        recorder.btnRecord.PerformClick()
    End Sub

    <Fact>
    Public Sub CreateMakesTheSetFolder()
        Dim recorder = OpenRecorder("Create")
        ' The folder box turns Lime once the folder exists.
        Assert.True(Directory.Exists(Path.Combine(Documents, "VRQCreate")))
        Assert.Equal(Drawing.Color.Lime, recorder.txtFolder.BackColor)
    End Sub

    <Fact>
    Public Sub RecordThenStopSavesTheClipUnderTheNameShown()
        Dim recorder = OpenRecorder("Record")
        recorder.btnRecord.PerformClick()
        Assert.Equal("Stop", recorder.btnRecord.Text)
        Pump(250)
        recorder.btnRecord.PerformClick()
        Assert.Equal("Record", recorder.btnRecord.Text)
        Assert.True(recorder.btnPlay.Enabled)
        ' The clip is saved under the name txtFileName shows, Q1.wav for the first question.
        Assert.True(File.Exists(Path.Combine(Documents, "VRQRecord", "Q1.wav")))
    End Sub

    <Fact>
    Public Sub PlayPlaysTheClipShown()
        Dim recorder = OpenRecorder("Play")
        RecordClip(recorder)
        recorder.btnPlay.PerformClick()
        Pump()
        ' Play shows the clip's full path in a message box, so the last kept message names the
        ' file.
        Assert.EndsWith("\VRQPlay\Q1.wav", Messages.Last())
        Assert.True(File.Exists(Messages.Last()))
        ' Stops playback so the clip does not run on into the next test.
        My.Computer.Audio.Stop()
    End Sub

    <Fact>
    Public Sub NextStepsFromEachQuestionToItsAnswerAndOn()
        Dim recorder = OpenRecorder("Next")
        Dim names As New List(Of String) From {recorder.txtFileName.Text}
        ' Four Next clicks give five names, alternating question and answer and counting up after
        ' each answer.
        For i = 1 To 4
            recorder.btnNext.PerformClick()
            names.Add(recorder.txtFileName.Text)
        Next
        Assert.Equal({"Q1.wav", "A1.wav", "Q2.wav", "A2.wav", "Q3.wav"}, names)
    End Sub

    <Fact>
    Public Sub FinishOnAnAnswerCountsItsQuestion()
        Dim recorder = OpenRecorder("Answered")
        RecordClip(recorder)
        recorder.btnNext.PerformClick()
        RecordClip(recorder)
        recorder.btnFinish.PerformClick()
        ' Info.txt's second line holds the question count with a leading space: one question with
        ' its answer gives " 1".
        Assert.Equal(" 1", File.ReadAllLines(Path.Combine(Documents, "VRQAnswered", "Info.txt"))(1))
    End Sub

    <Fact>
    Public Sub AFolderThatCannotBeMadeIsReportedAndPlayAndFinishWaitForOne()
        ' A plain file already at the folder's path makes creating the folder fail.
        File.WriteAllText(Path.Combine(Documents, "VRQTaken"), "")
        Dim recorder = OpenRecorder("Taken")
        Assert.Equal({"Failed to create new question folder.Check folder name and try again."}, Messages)
        ' Recording and Play still use the shown path, but Finish refuses without a folder and
        ' leaves the recorder open.
        RecordClip(recorder)
        recorder.btnPlay.PerformClick()
        Pump()
        Assert.EndsWith("\VRQTaken\Q1.wav", Messages.Last())
        recorder.btnFinish.PerformClick()
        Pump()
        Assert.Equal("Create the question folder before clicking Finish.", Messages.Last())
        Assert.True(recorder.Visible)
    End Sub

    <Fact>
    Public Sub FinishedSetLoadsInTheComputerModerator()
        Dim recorder = OpenRecorder("Load")
        recorder.TextBox2.Text = "Two recorded questions"
        ' Four record-and-Next rounds give Q1, A1, Q2 and A2, which is two questions.
        For i = 1 To 4
            RecordClip(recorder)
            recorder.btnNext.PerformClick()
        Next
        recorder.btnFinish.PerformClick()
        Pump()
        Assert.False(recorder.Visible)

        Forms.MenuNew.ComputerModeratorToolStripMenuItem.PerformClick()
        Pump()
        ' FileToChoose is set before index 5 is selected, so the file dialog that selection leads
        ' to gets the set's Info.txt.
        FileToChoose = Path.Combine(Documents, "VRQLoad", "Info.txt")
        Forms.CompModerator.ListBox1.SelectedIndex = 5
        Pump()

        ' Loading sets VRFlag, gives Qnum the two questions and starts at question 1. It shows
        ' TextBox2's description as a message and points VRPath at the folder holding every clip.
        Assert.True(FENRENIA.PC_Consts.VRFlag)
        Assert.Equal(2, FENRENIA.PC_Consts.Qnum)
        Assert.Equal(1, FENRENIA.PC_Consts.CurrentQuestNum)
        Assert.Equal("Two recorded questions", Messages.Last())
        For Each clip In {"Q1", "A1", "Q2", "A2"}
            Assert.True(File.Exists(FENRENIA.PC_Consts.VRPath & clip & ".wav"), clip)
        Next
    End Sub
End Class
