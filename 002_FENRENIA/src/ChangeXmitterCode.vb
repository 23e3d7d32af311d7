''' <summary>
''' RF transmitter code.
''' </summary>
Public Class ChangeXmitterCode
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New System.Windows.Forms.Label
    Friend WithEvents TextBox2 As New System.Windows.Forms.TextBox
    Friend WithEvents btnOK As New System.Windows.Forms.Button

    Public Sub New()
        Label1.Text = "Transmitter code:"
        Label1.SetBounds(12, 15, 170, 20)
        TextBox2.Text = ""
        TextBox2.SetBounds(190, 12, 50, 20)
        btnOK.Text = "OK"
        btnOK.SetBounds(165, 45, 75, 23)
        Me.Controls.AddRange(New Control() {Label1, TextBox2, btnOK})
        Me.ClientSize = New System.Drawing.Size(255, 80)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Change Transmitter Code"
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Hide()
    End Sub
End Class
