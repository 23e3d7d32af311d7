''' <summary>
''' RF transmitter code: OK puts the RF client modules in ID mode, so that each takes its code.
''' </summary>
Public Class ChangeXmitterCode
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New System.Windows.Forms.Label
    Friend WithEvents btnOK As New System.Windows.Forms.Button

    Public Sub New()
        Label1.Text = "Press OK, then each transmitter."
        Label1.SetBounds(12, 15, 230, 20)
        btnOK.Text = "OK"
        btnOK.SetBounds(165, 45, 75, 23)
        Me.Controls.AddRange(New Control() {Label1, btnOK})
        Me.ClientSize = New System.Drawing.Size(255, 80)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Change Transmitter Code"
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        MainForm.ChangeRvcCode()
        Me.Hide()
    End Sub
End Class
