' Records a run of spoken question and answer clips with the Windows MCI wave-audio device and
' saves each one as a .wav file in a "VRQ"-prefixed folder under My Documents. The user first
' creates the folder. Then they alternate Record, which toggles between start and stop, with Next,
' which steps the file name through Q1, A1, Q2, A2 and on. Every button builds its path from the
' shared txtFolder and txtFileName text. Finish writes Info.txt from counter and TextBox2, then
' closes the form.
Imports System.IO
Imports System.Runtime.InteropServices

Public Class VoiceRecorder
    Public Q(50), A(50) As String
    ''' <summary>
    ''' True between the MCI open/record pair and the save/close pair, so btnRecord knows which half
    ''' of its toggle to run.
    ''' </summary>
    Dim recording As Boolean = False
    Public question As String
    ''' <summary>
    ''' The number of the current question pair. It starts at 1 to match the initial Q1 name, and
    ''' only btnNext raises it.
    ''' </summary>
    Public counter As Integer = 1
    Public dummyCounter = 2
    Public Filez As String
    ''' <summary>
    ''' The base of every path built here; each click appends "\VRQ" and the folder text to it.
    ''' </summary>
    Public SetUpFilePath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments

    ''' <summary>
    ''' Sends a text command to the winmm MCI interface and returns its error code, zero on success.
    ''' The calls here pass an empty buffer of size 0 and no callback window.
    ''' </summary>
    <DllImport("winmm.dll")> _
    Private Shared Function mciSendString( _
      ByVal command As String, ByVal buffer As String, _
      ByVal bufferSize As Integer, ByVal hwndCallback As IntPtr) As Integer
    End Function

    Public Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strFolder As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        txtFileName.Text = "Q1.wav"

    End Sub

    Private Sub OpenFileToolStripMenuItem_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles OpenFileToolStripMenuItem.Click


    End Sub

    Private Sub SaveALLToolStripMenuItem_Click(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) _
                                         Handles SaveALLToolStripMenuItem.Click


    End Sub

    Private Sub btnCreateDirectory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateDirectory.Click
        If Not txtFolder.Text = "" Then
            ' The label shows the intended path before the attempt, so it is set even when
            ' creation fails.
            Label5.Text = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\VRQ" & txtFolder.Text
            Dim documentDir As New DirectoryInfo(My.Computer.FileSystem.SpecialDirectories.MyDocuments)
            Try
                Dim newFolder
                ' If a folder of this name already exists, nothing new is made and it still counts
                ' as success, so the box turns green.
                newFolder = documentDir.CreateSubdirectory("VRQ" & txtFolder.Text)
                txtFolder.BackColor = Color.Lime

            Catch exc As Exception
                MsgBox("Failed to create new question folder.Check folder name and try again.")
            End Try
        End If

    End Sub

    Private Sub btnRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecord.Click


        Dim myFile As String
        ' Only the stop branch uses this path, so the folder and file name in effect when Stop is
        ' pressed decide where the clip is saved.
        myFile = SetUpFilePath & "\VRQ" & txtFolder.Text & "\" & txtFileName.Text

        Dim retVal As Integer
        If recording = False Then
            ' The recsound alias ties the later record, save and close commands to this one new
            ' in-memory device.
            retVal = mciSendString("open new Type waveaudio Alias recsound", "", 0, 0)
            retVal = mciSendString("record recsound", "", 0, 0)
            recording = True
            btnRecord.Text = "Stop"
        Else
            ' The path is quoted so that spaces in the folder or file name survive MCI's command
            ' parsing.
            retVal = mciSendString("save recsound """ & myFile & """", "", 0, 0)
            ' Closing frees the alias so the next Record can open recsound again.
            retVal = mciSendString("close recsound ", "", 0, 0)
            btnPlay.Enabled = True
            recording = False
            btnRecord.Text = "Record"
        End If

    End Sub

    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        Dim myFile As String
        myFile = SetUpFilePath & "\VRQ" & txtFolder.Text & "\" & txtFileName.Text
        MsgBox(myFile)
        ' A clip whose save failed, as into a folder not yet made, is not there to play.
        If File.Exists(myFile) Then My.Computer.Audio.Play(myFile)
    End Sub

    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        Dim Infopath As String
        Infopath = SetUpFilePath & "\VRQ" & txtFolder.Text & "\Info.txt"
        If Not Directory.Exists(SetUpFilePath & "\VRQ" & txtFolder.Text) Then
            MsgBox("Create the question folder before clicking Finish.")
            Exit Sub
        End If
        ' An existing Info.txt in the folder is overwritten.
        Dim FileWriter As StreamWriter = New StreamWriter(Infopath)
        FileWriter.WriteLine("VRQuestions")
        ' On a Q name counter is already the number of the next question, so the count written is
        ' counter - 1; on an A name that question is answered and counts. For example, after Next
        ' moves from A2 to Q3 it writes 2, and on A3 it writes 3, with Str's leading space.
        FileWriter.WriteLine(Str(If(Mid(txtFileName.Text, 1, 1) = "A", counter, counter - 1)))
        FileWriter.WriteLine(TextBox2.Text)
        FileWriter.Close()
        FileWriter.Dispose()
        Close()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim NewFilenames As String
        ' LTrim drops the leading space that Str puts before a non-negative number.
        Dim DummyText = LTrim(Str(counter))
        ' Q1 becomes A1 with counter left at 1, while A1 raises counter to 2 and gives Q2. Any
        ' other first letter takes the second branch.
        If Mid(txtFileName.Text, 1, 1) = "Q" Then
            NewFilenames = "A" & DummyText & ".wav"
            txtFileName.Text = NewFilenames
        Else
            counter = counter + 1
            DummyText = LTrim(Str(counter))
            NewFilenames = "Q" & DummyText & ".wav"
            txtFileName.Text = NewFilenames
        End If


    End Sub
End Class
