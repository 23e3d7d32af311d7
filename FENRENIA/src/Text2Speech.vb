''' <summary>
''' Text To Speech Editor: the typed text is read aloud by the computer voice.
''' </summary>
Public Class Text2Speech
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As New System.Windows.Forms.TextBox
    Friend WithEvents btnSpeak As New System.Windows.Forms.Button

    ''' <summary>
    ''' The layout is built in code, so the text box and button are placed and added here.
    ''' </summary>
    Public Sub New()
        TextBox1.Multiline = True
        TextBox1.ScrollBars = ScrollBars.Vertical
        TextBox1.SetBounds(12, 12, 360, 180)
        btnSpeak.Text = "Speak"
        btnSpeak.SetBounds(297, 200, 75, 23)
        Me.Controls.Add(TextBox1)
        Me.Controls.Add(btnSpeak)
        Me.ClientSize = New System.Drawing.Size(384, 235)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Text To Speech Editor"
    End Sub

    Private Sub btnSpeak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpeak.Click
        ' The box text is passed whole, with the same second argument 3 that the scoreboard uses
        ' for its spotter announcement.
        Voice.speak(TextBox1.Text, 3)
    End Sub
End Class
