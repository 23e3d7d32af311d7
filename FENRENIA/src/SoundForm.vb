''' <summary>
''' Lets the user pick a .wav file and bind it to one of ten game events, keeps sound-related flags
''' in step with two check boxes, and shows Label3 according to PromptsFlag. Button1 must run first:
''' it sets the shared strSoundFile, which ListBox1's handler requires. Each assignment writes both
''' Sound(n) and strName(row, 1) and shows a message that Timer1 hides on its next tick. Done and
''' Cancel both just hide the form, so assignments already made stay in effect.
''' </summary>
Public Class SoundForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The dialog opens in the folder that holds the running executable.
        Dim strPath As String = System.IO.Path.GetDirectoryName( _
                System.Reflection.Assembly.GetExecutingAssembly().Location)
        Dim OpenFileDialog1 As New OpenFileDialog
        With OpenFileDialog1
            .InitialDirectory = strPath
            .Filter = ".wav files (*.wav|*.wav"
            .FilterIndex = 1
            .RestoreDirectory = True
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' strSoundFile outlives this method so the list handler can assign it later, and
                ' the player control is given the same file.
                strSoundFile = OpenFileDialog1.FileName
                AxWindowsMediaPlayer1.URL = strSoundFile
            End If
        End With
    End Sub


    ''' <summary>
    ''' One-shot timer: it hides the confirmation after one interval and then stops itself.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label7.Visible = False
        Timer1.Enabled = False
    End Sub

    Private Sub SoundForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' This runs on every activation, so Label3 follows the current PromptsFlag each time the
        ' form is shown again.
        If PromptsFlag = True Then
            Label3.Visible = True
        Else
            Label3.Visible = False
        End If
    End Sub


    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim indx As Integer

        indx = ListBox1.SelectedIndex
        ' With no file chosen, nothing is assigned and no message appears.
        If strSoundFile = "" Then
            MsgBox("Select sound file first and then assign the sound to an item in this list.")
            Exit Sub
        End If
        ' List index i writes Sound(i + 1) and strName(54 + i, 1). For example, index 4 (Team 3
        ' Buzz-in) writes Sound(5) and strName(58, 1). Indexes outside 0 to 9 match no case.
        Select Case indx
            Case 0
                Sound(1) = strSoundFile
                strName(54, 1) = strSoundFile
                Label7.Text = "Time Expired sound assigned" & Sound(1)
            Case 1
                Sound(2) = strSoundFile
                strName(55, 1) = strSoundFile
                Label7.Text = "Match Over sound assigned" & Sound(2)
            Case 2
                strName(56, 1) = strSoundFile
                Sound(3) = strSoundFile
                Label7.Text = "Team 1 Buzz-in sound assigned" & Sound(3)
            Case 3
                Sound(4) = strSoundFile
                strName(57, 1) = strSoundFile
                Label7.Text = "Team 2 Buzz-in sound assigned" & Sound(4)
            Case 4
                Sound(5) = strSoundFile
                strName(58, 1) = strSoundFile
                Label7.Text = "Team 3 Buzz-in sound assigned" & Sound(5)
            Case 5
                Sound(6) = strSoundFile
                strName(59, 1) = strSoundFile
                Label7.Text = "Team 4 Buzz-in sound assigned" & Sound(6)
            Case 6
                Sound(7) = strSoundFile
                strName(60, 1) = strSoundFile
                Label7.Text = "Team 5 Buzz-in sound assigned" & Sound(7)
            Case 7
                Sound(8) = strSoundFile
                strName(61, 1) = strSoundFile
                Label7.Text = "Team 6 Buzz-in sound assigned" & Sound(8)
            Case 8
                Sound(9) = strSoundFile
                strName(62, 1) = strSoundFile
                Label7.Text = "Team 7 Buzz-in sound assigned" & Sound(9)
            Case 9
                Sound(10) = strSoundFile
                strName(63, 1) = strSoundFile
                Label7.Text = "Team 8 Buzz-in sound assigned" & Sound(10)
        End Select
        ' SelectedIndex is -1 when the selection is cleared, so the message and timer are skipped
        ' then.
        If indx >= 0 Then
            Label7.Visible = True
            Timer1.Enabled = True
        End If

    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel only hides the form; it does not undo earlier assignments or flag changes.
        Me.Hide()

    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Hide()

    End Sub

    Private Sub cbSndCard_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSndCard.CheckedChanged
        ' The flag changes as soon as the box is toggled, not when Done is clicked.
        If cbSndCard.Checked = True Then
            SndEffectsFlag = True
        Else
            SndEffectsFlag = False
        End If

    End Sub

    Private Sub cbInqSpeaker_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInqSpeaker.CheckedChanged
        ' The flag tracks the box on every toggle, the same way as SndEffectsFlag.
        If cbInqSpeaker.Checked = True Then
            SndInqFlag = True
        Else
            SndInqFlag = False
        End If

    End Sub

End Class
