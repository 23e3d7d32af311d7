''' <summary>
''' Shown while a board or the PowerPoint questions are being prepared.
''' </summary>
Public Class PleaseWait
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New System.Windows.Forms.Label

    ''' <summary>
    ''' Builds the whole form in code, with no designer; the label docks to fill the client area, so
    ''' the text stays centred at any size.
    ''' </summary>
    Public Sub New()
        Label1.Text = "Please wait..."
        Label1.Dock = DockStyle.Fill
        Label1.TextAlign = ContentAlignment.MiddleCenter
        Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Label1)
        Me.ClientSize = New System.Drawing.Size(285, 90)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        ' The title bar shows no close button, and TopMost keeps the form above other windows.
        Me.ControlBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.Text = "Please Wait"
    End Sub
End Class
