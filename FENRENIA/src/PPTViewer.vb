' Lets the user pick a PowerPoint file and passes it, with display options, to other forms of the
' program. The check boxes gate one another: "inside app" disables the topmost option, and fast
' mode disables the slide number boxes. GetPPTFileName stores the chosen path in PPTFile and sets
' PPTFlag. OpenPPTfile and OpenNewPPTfile show, hide and close the PleaseWait, CompModerator,
' Screen and ScoreBoard forms around that choice, and OpenNewPPTfile copies the current question
' number from ScoreBoard into PPTQuestNum before showing Screen.
Option Explicit On

Public Class PPTViewer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click

        OpenFileDialog1.Filter = "PowerPoint Files (*.ppt;*.pptx*.pps)|*.ppt;*.pptx;*.pps||"
        If chktopmost.Checked Then
        End If

        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            If chkinsideapp.Checked Then
            End If
            If chkfastmode.Checked Then
            End If
            If chkinsideapp.Checked Then
            End If
        End If
        MessageBox.Show("Your computer have not installed MS Power Point Viewer, try installing it first")


    End Sub
    Public Sub button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button3.Click

    End Sub
    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click

    End Sub

    Private Sub button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button4.Click

    End Sub


    ''' <summary>
    ''' Click fires after a user toggle has already updated Checked, so Checked holds the new state
    ''' here; setting Checked from code raises no Click and leaves chktopmost unchanged.
    ''' </summary>
    Private Sub chkinsideapp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkinsideapp.Click
        If chkinsideapp.Checked Then
            chktopmost.Enabled = False
        Else : chktopmost.Enabled = True
        End If

    End Sub

    Private Sub chkinsideapp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkinsideapp.CheckedChanged

    End Sub

    Private Sub button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button5.Click

    End Sub

    Private Sub chkfastmode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkfastmode.Click

        ' Fast mode turns off both slide number boxes together and turning it off turns both back
        ' on, so the pair always share one enabled state.
        If chkfastmode.Checked Then
            txttotalslide.Enabled = False
            txtcurrentslide.Enabled = False

        Else : txttotalslide.Enabled = True : txtcurrentslide.Enabled = True
        End If

    End Sub

    Public Sub OpenPPTfile()

        OpenFileDialog1.Filter = "PowerPoint Files (*.ppt;*.pptx*.pps)|*.ppt;*.pptx;*.pps||"

        ' CompModerator is hidden and the wait form raised before the dialog opens; both forms are
        ' closed once the messages are dismissed.
        PleaseWait.Show()
        CompModerator.Hide()
        PleaseWait.Show()
        PleaseWait.BringToFront()
        If chktopmost.Checked Then
        End If


        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            If chkinsideapp.Checked Then
            End If
            If chkfastmode.Checked Then
            End If
            If chkinsideapp.Checked Then
                ' Raising Screen's picture box puts it above the other controls on Screen.
                Screen.PictureBox1.BringToFront()
            End If
        End If
        MessageBox.Show("Microsoft Power Point Viewer is not installed. Power Point question sets only work without this software.  Please download and install MS Power Point Viewer.")
        ' After Close, a later reference to these default form instances creates a new form.
        PleaseWait.Close()
        CompModerator.Close()

    End Sub

    Public Sub NextSlide()


    End Sub

    Public Sub PreviousSlide()


    End Sub

    Public Sub GetPPTFileName()

        OpenFileDialog1.Filter = "PowerPoint Files (*.ppt;*.pptx*.pps)|*.ppt;*.pptx;*.pps||"
        CompModerator.Hide()

        ' A cancelled dialog clears PPTFlag, which the caller set before, so no PowerPoint source
        ' stands without a file.
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            PPTFile = OpenFileDialog1.FileName
        Else
            PPTFlag = False
            Exit Sub
        End If
        ' The flag becomes True only after PPTFile has been set in this call.
        PPTFlag = True

        MsgBox("Power Point file will load when playing screen opens")
        MessageBox.Show("Microsoft Power Point Viewer is not installed. Power Point question sets only work without this software.  Please download and install MS Power Point Viewer.")


    End Sub

    Public Sub OpenNewPPTfile()


        ' Showing the form once raises its Load event before its picture box is changed.
        Me.Show()
        Me.Hide()
        PleaseWait.Focus()
        PictureBox1.Visible = False

        PictureBox1.SendToBack()
        PleaseWait.Hide()

        Me.Show()

        ' Val reads only a leading number, so "12" gives 12 and "Q12" gives 0.
        PPTQuestNum = Val(ScoreBoard.Label8.Text)
        Me.Hide()

        Screen.Show()

    End Sub
    Public Sub NextPrevious()

    End Sub

End Class
