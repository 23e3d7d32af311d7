Imports System.Reflection
Imports FENRENIA.PC_Consts
Imports SpeechLib

''' <summary>
''' The computer moderator, the computer voice and the text-to-speech editor, through the
''' program's own forms. The board tests leave the shared state as the loader leaves it after
''' reading the test's question file; the loaders' own tests answer their file dialog.
''' </summary>
Public Class ModeratorTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own uniquely named temp
    ''' folder.
    ''' </summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "fenrenia-moderator-" & Guid.NewGuid().ToString("N"))).FullName

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The folder is deleted recursively, together with any question or wave files a test
        ' wrote.
        Directory.Delete(Folder, True)
    End Sub

    ' The set-up form with Question Tools > Computer Moderator open.
    Private Function OpenModerator() As FENRENIA.CompModerator
        OpenSetUp()
        ' The menu item opens the moderator form. Pump lets it finish loading before the test uses
        ' it.
        Forms.MenuNew.ComputerModeratorToolStripMenuItem.PerformClick()
        Pump()
        Return Forms.CompModerator
    End Function

    ' Read Questions and Interrupt Speech ticked as a user clicks them, then Done.
    Private Sub ReadAndDisplay(moderator As FENRENIA.CompModerator)
        ' Click raises the same events as a user's click, which setting Checked would not.
        Click(moderator.cb2)
        Click(moderator.cbInterupt)
        moderator.btnDone.PerformClick()
        Pump()
    End Sub

    ' Picks the board on the Scoreboards menu and goes to the play screen.
    Private Function OpenBoard(board As String) As Form
        ' "ScoreBoard" falls to Case Else, which opens the classic board with no menu item chosen.
        Dim menu = Forms.MenuNew
        Select Case board
            Case "ScoreboardNew" : Return GoToPlay(menu.ClassicScoreboard9X16ToolStripMenuItem)
            Case "LeaderBoard" : Return GoToPlay(menu.tsmiLeaderboard)
            Case "CutThroat" : Return GoToPlay(menu.tsmiCutThroat)
            Case Else : Return GoToPlay()
        End Select
    End Function

    ' The file the program last handed to My.Computer.Audio (Mono keeps its player).
    Private Shared Function Played() As String
        ' Reflection reads the private m_Player field of VB's Audio object. The result is Nothing
        ' until something has been played.
        Dim player = CType(GetType(Microsoft.VisualBasic.Devices.Audio).GetField("m_Player", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(FENRENIA.My.MyProject.Computer.Audio), Media.SoundPlayer)
        Return If(player Is Nothing, Nothing, Path.GetFileName(player.SoundLocation))
    End Function

    ' A silent wave file.
    Private Sub Wave(name As String)
        ' Writes a RIFF WAVE file with a few data bytes, enough for the program to hand it to the
        ' player. The content is never checked.
        Using w As New BinaryWriter(File.Create(Path.Combine(Folder, name)))
            w.Write(Text.Encoding.ASCII.GetBytes("RIFF")) : w.Write(44) : w.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(8000) : w.Write(CShort(1)) : w.Write(CShort(8))
            w.Write(Text.Encoding.ASCII.GetBytes("data")) : w.Write(8) : w.Write(New Byte(7) {})
        End Using
    End Sub

    <Fact>
    Public Sub DoneNeedsADisplayOptionAndAQuestionSource()
        Dim moderator = OpenModerator()
        ' With only cb1 ticked and no question file, Done leaves the form open. It raises two
        ' messages, in this order.
        Click(moderator.cb1)
        moderator.btnDone.PerformClick()
        Pump()
        Assert.True(moderator.Visible)
        Assert.Equal({"You must select either Display Questions or Read Questions to use the computer as moderator.",
                      "You must select a question file to continue or click Cancel to exit this option."}, Messages)

        ' Index 4 is the web-streaming source, which only reports that it is unavailable.
        moderator.ListBox1.SelectedIndex = 4
        Pump()
        Assert.Contains("Sorry, web streaming of questions is currently unavailable.", Messages)

        TxtFlag = True
        ' After this click cbInterupt is disabled. ReadAndDisplay then ticks cb2 before
        ' cbInterupt.
        Click(moderator.cb1)
        Assert.False(moderator.cbInterupt.Enabled)
        ReadAndDisplay(moderator)
        Assert.False(moderator.Visible)
        Assert.True(QuestShowFlag)
        Assert.True(QuestReadFlag)
        Assert.Equal(3, SpeechInterupt)
    End Sub

    <Fact>
    Public Sub CancelDropsTheQuestionSource()
        Dim moderator = OpenModerator()
        ' These flags are set as a loader would leave them, so Cancel's clearing can be seen.
        TxtFlag = True
        SBFlag = True
        moderator.btnCancel.PerformClick()
        Pump()
        Assert.False(moderator.Visible)
        Assert.False(TxtFlag)
        Assert.False(SBFlag)
        Assert.False(moderator.cb1.Checked)
        Assert.False(Forms.MenuNew.QuestionOptionsToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Public Sub ScienceBowlFileLoadsWithTheFolderOfItsPictures()
        Dim moderator = OpenModerator()
        ' FileToChoose answers the file dialog that index 1, the Science Bowl source, opens.
        FileToChoose = Path.Combine(Folder, "round2.txt")
        File.WriteAllLines(FileToChoose, {"SB round 2", "TOSS-UP", "1) EARTH What is the largest ocean?", "ANSWER: PACIFIC"})
        moderator.ListBox1.SelectedIndex = 1
        Pump()
        ' pngDirectory is the chosen file's folder with a trailing separator.
        Assert.Equal(Folder & Path.DirectorySeparatorChar, pngDirectory)
        ' After the file's own lines the loader adds an EOF marker.
        Assert.Equal({"TOSS-UP", "1) EARTH What is the largest ocean?", "ANSWER: PACIFIC", "EOF"}, SBTextLine.Skip(1).Take(4))
    End Sub

    ''' <summary>Triple Q, Science Bowl, text, PowerPoint and voice recorder sources.</summary>
    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(5)>
    Public Sub SourceIsDroppedWhenNoFileIsChosen(source As Integer)
        Dim moderator = OpenModerator()
        ' Nothing as the answer acts like a cancelled dialog. No source flag may stay set.
        FileToChoose = Nothing
        moderator.ListBox1.SelectedIndex = source
        Pump()
        Assert.False(TxtFlag Or SBFlag Or PPTFlag Or VRFlag)
    End Sub

    <Theory>
    <InlineData("ScoreBoard")>
    <InlineData("ScoreboardNew")>
    <InlineData("LeaderBoard")>
    <InlineData("CutThroat")>
    Public Sub TextQuestionsAreShownAndSpoken(board As String)
        Dim moderator = OpenModerator()
        ' As TXTLoadQuestions leaves a file of question and answer lines.
        TxtFlag = True
        ' Column 1 holds the question and column 2 the answer. With Qnum at 0, the first ask shows
        ' question 1.
        txtQuestions(1, 1) = "What is the capital of France?" : txtQuestions(1, 2) = "Paris"
        txtQuestions(2, 1) = "How many legs has a spider?" : txtQuestions(2, 2) = "Eight"
        Qnum = 0
        ReadAndDisplay(moderator)
        Dim shown = OpenBoard(board)
        Dim question = Part(shown, "lblQuestion"), answer = Part(shown, "lblAns")

        CType(Part(shown, "btnAskQuestion"), Button).PerformClick()
        Assert.Equal("What is the capital of France?", question.Text)
        Assert.True(question.Visible)
        Assert.Equal("What is the capital of France?", SpVoice.LastSpoken)

        Dim spoken = SpVoice.SpeakCount
        ' Repeat speaks the same question again without moving on.
        CType(Part(shown, "btnRptQuestion"), Button).PerformClick()
        Assert.Equal(spoken + 1, SpVoice.SpeakCount)
        Assert.Equal("What is the capital of France?", SpVoice.LastSpoken)

        ' The left button shows "Answer: " plus the answer but speaks the bare answer.
        MouseDown(Part(shown, "btnAnswer"), MouseButtons.Left)
        Assert.Equal("Answer: Paris", question.Text)
        Assert.Equal("Paris", SpVoice.LastSpoken)

        ' The right button shows the answer to the operator only: nothing is spoken.
        spoken = SpVoice.SpeakCount
        MouseDown(Part(shown, "btnAnswer"), MouseButtons.Right)
        Assert.True(answer.Visible)
        Assert.Equal("Paris", answer.Text)
        Assert.Equal(spoken, SpVoice.SpeakCount)

        ' The next ask moves to question 2 and hides the operator's answer label.
        CType(Part(shown, "btnAskQuestion"), Button).PerformClick()
        Assert.Equal("How many legs has a spider?", question.Text)
        Assert.False(answer.Visible)

        ' After the 45th question the set starts again at question 1.
        Qnum = 45
        CType(Part(shown, "btnAskQuestion"), Button).PerformClick()
        Assert.Equal("What is the capital of France?", question.Text)
    End Sub

    <Theory>
    <InlineData("ScoreBoard")>
    <InlineData("ScoreboardNew")>
    <InlineData("LeaderBoard")>
    <InlineData("CutThroat")>
    Public Sub VoiceRecordedQuestionsPlayTheirClips(board As String)
        ' Clips are named Q<n> and A<n>, one pair for each of the two questions.
        For Each clip In {"Q1.wav", "A1.wav", "Q2.wav", "A2.wav"}
            Wave(clip)
        Next
        OpenModerator()
        ' As VRQuestions leaves an Info.txt of two questions in this folder.
        VRFlag = True
        VRPath = Folder & Path.DirectorySeparatorChar
        Qnum = 2
        CurrentQuestNum = 1
        ' The moderator form is closed without Done. The flags set above choose the voice-recorder
        ' source.
        Forms.CompModerator.Close()
        Dim shown = OpenBoard(board)
        Assert.True(Part(shown, "gbQuestTools").Visible)

        CType(Part(shown, "btnAskQuestion"), Button).PerformClick()
        Assert.Equal("Q1.wav", Played())
        MouseDown(Part(shown, "btnAnswer"), MouseButtons.Left)
        Assert.Equal("A1.wav", Played())
        CType(Part(shown, "btnAskQuestion"), Button).PerformClick()
        Assert.Equal("Q2.wav", Played())
        MouseDown(Part(shown, "btnAnswer"), MouseButtons.Left)
        ' Repeat replays the current question's clip even after its answer clip has played.
        CType(Part(shown, "btnRptQuestion"), Button).PerformClick()
        Assert.Equal("Q2.wav", Played())

        ' A third ask, past the two questions, reports the end of the set.
        CType(Part(shown, "btnAskQuestion"), Button).PerformClick()
        Pump()
        Assert.Contains("End of questions", Messages)
    End Sub

    <Theory>
    <InlineData("ScoreBoard")>
    <InlineData("ScoreboardNew")>
    <InlineData("LeaderBoard")>
    <InlineData("CutThroat")>
    Public Sub ScienceBowlConsoleAsksRepeatsAnswersAndSolves(board As String)
        Dim moderator = OpenModerator()
        ' As SBLoadQuestions leaves SBround1.txt of this folder: its lines, then the end markers.
        Dim lines = {"SBround1 Science Bowl", "TOSS-UP", "1) PHYSICS What is the unit of force?", "ANSWER: NEWTON", "BONUS",
                     "2) BIOLOGY What organelle makes ATP?", "cell.png", "ANSWER: MITOCHONDRION", "(Solution: the cell's power plant)", "mito.png",
                     Nothing, "EOF", "EOF", "EOF"}
        ' The lines go in from index 1. The Nothing line is followed by the EOF markers that end
        ' the set.
        For i = 0 To lines.Length - 1
            SBTextLine(i + 1) = lines(i)
        Next
        SBFlag = True
        pngDirectory = Folder & Path.DirectorySeparatorChar
        sbTxtFile = "SBround1"
        Qnum = 0
        ReadAndDisplay(moderator)
        Dim shown = OpenBoard(board)
        Assert.True(Part(shown, "gbScienceBowl").Visible)
        Dim question = Part(shown, "lblQuestion"), picture = Part(shown, "WebBrowser1"), solution = CType(Part(shown, "btnSolution"), Button)
        Dim nextQuestion = CType(Part(shown, "btnQuestionSB"), Button)

        ' The first question is a toss-up with no picture line, so the picture and the Solution
        ' button stay hidden.
        nextQuestion.PerformClick()
        Assert.EndsWith("1) PHYSICS What is the unit of force?", question.Text)
        Assert.EndsWith("1) PHYSICS What is the unit of force?", SpVoice.LastSpoken)
        Assert.False(picture.Visible)
        Assert.False(solution.Visible)

        Dim spoken = SpVoice.SpeakCount
        CType(Part(shown, "btnRepeatSB"), Button).PerformClick()
        Assert.Equal(spoken + 1, SpVoice.SpeakCount)
        Assert.EndsWith("1) PHYSICS What is the unit of force?", SpVoice.LastSpoken)

        MouseDown(Part(shown, "btnAnsSB"), MouseButtons.Left)
        Assert.Equal("ANSWER: NEWTON", question.Text)
        Assert.Equal("ANSWER: NEWTON", SpVoice.LastSpoken)

        ' The bonus has a picture line and a solution line, so both the picture and the Solution
        ' button appear.
        nextQuestion.PerformClick()
        Assert.EndsWith("2) BIOLOGY What organelle makes ATP?", question.Text)
        Assert.True(picture.Visible)
        Assert.True(solution.Visible)
        ' Solution shows and speaks the bracketed solution line. The answer button then still
        ' gives the ANSWER line.
        solution.PerformClick()
        Assert.Equal("(Solution: the cell's power plant)", question.Text)
        Assert.Equal("(Solution: the cell's power plant)", SpVoice.LastSpoken)
        MouseDown(Part(shown, "btnAnsSB"), MouseButtons.Left)
        Assert.Equal("ANSWER: MITOCHONDRION", question.Text)

        nextQuestion.PerformClick()
        Pump()
        Assert.Contains("End of question Set", Messages)

        ' A last question with no ANSWER line ends at the end markers.
        Messages.Clear()
        SBTextLine(11) = "3) CHEMISTRY What is the symbol for gold?"
        Qnum = 11
        nextQuestion.PerformClick()
        Pump()
        Assert.Contains("End of question Set", Messages)
    End Sub

    <Theory>
    <InlineData("ScoreBoard")>
    <InlineData("ScoreboardNew")>
    <InlineData("LeaderBoard")>
    <InlineData("CutThroat")>
    Public Sub SpotterSpeaksTheTeamAndPlayerOfABuzz(board As String)
        OpenSetUp()
        ' With the voice spotter on, each buzz speaks the team and the player.
        Forms.MenuNew.ComputerVoiceSpotterToolStripMenuItem.PerformClick()
        Dim shown = OpenBoard(board)
        MouseDown(Part(shown, "namelabel"), MouseButtons.Left)
        Press(2, &HDB)
        Assert.Equal("Seven", Part(shown, "namelabel").Text)
        ' The team name and player name are spoken with six spaces between them.
        Assert.Equal("Team 2      Seven", SpVoice.LastSpoken)
    End Sub

    <Fact>
    Public Sub TextToSpeechEditorSpeaksTheTypedText()
        OpenSetUp()
        Forms.MenuNew.TextToSpeechEditorToolStripMenuItem.PerformClick()
        Pump()
        ' Speak reads aloud the text typed in the editor's box.
        Forms.Text2Speech.TextBox1.Text = "Welcome to the final round"
        Forms.Text2Speech.btnSpeak.PerformClick()
        Assert.Equal("Welcome to the final round", SpVoice.LastSpoken)
    End Sub
End Class
