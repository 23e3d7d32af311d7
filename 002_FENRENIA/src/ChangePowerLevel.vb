''' <summary>
''' RF transmit power level; 9 leaves the level unchanged. OK sends a new level to the receiver.
''' </summary>
Public Class ChangePowerLevel
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New System.Windows.Forms.Label
    Friend WithEvents TextBox2 As New System.Windows.Forms.TextBox
    Friend WithEvents btnOK As New System.Windows.Forms.Button

    Public Sub New()
        Label1.Text = "Power level (9 = unchanged):"
        Label1.SetBounds(12, 15, 170, 20)
        TextBox2.Text = "9"
        TextBox2.SetBounds(190, 12, 50, 20)
        btnOK.Text = "OK"
        btnOK.SetBounds(165, 45, 75, 23)
        Me.Controls.AddRange(New Control() {Label1, TextBox2, btnOK})
        Me.ClientSize = New System.Drawing.Size(255, 80)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Change Power Level"
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Val(TextBox2.Text) <> 9 Then
            ' The receiver takes the value that follows the RF code mode command.
            MainForm.ChangeRvcCode()
            Cmd1 = CInt(Val(TextBox2.Text))
            MainForm.ChangeUnitCode()
        End If
        MenuNew.WriteOptionList()
        Me.Hide()
    End Sub
End Class
