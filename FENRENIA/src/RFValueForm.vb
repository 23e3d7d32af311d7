''' <summary>
''' A value for the RF receiver (ChangeChannel, ChangePowerLevel): TextBox2 holds it, and OK sends
''' a value other than the unchanged one after the RF code mode command.
''' </summary>
Public Class RFValueForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New System.Windows.Forms.Label
    Friend WithEvents TextBox2 As New System.Windows.Forms.TextBox
    Friend WithEvents btnOK As New System.Windows.Forms.Button
    Private ReadOnly Unchanged As Integer

    Public Sub New(ByVal Prompt As String, ByVal UnchangedValue As Integer, ByVal Title As String)
        Unchanged = UnchangedValue
        Label1.Text = Prompt
        Label1.SetBounds(12, 15, 170, 20)
        TextBox2.Text = CStr(UnchangedValue)
        TextBox2.SetBounds(190, 12, 50, 20)
        btnOK.Text = "OK"
        btnOK.SetBounds(165, 45, 75, 23)
        Me.Controls.AddRange(New Control() {Label1, TextBox2, btnOK})
        Me.ClientSize = New System.Drawing.Size(255, 80)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = Title
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Val(TextBox2.Text) <> Unchanged Then
            ' The receiver takes the value that follows the RF code mode command.
            MainForm.ChangeRvcCode()
            Cmd1 = CInt(Val(TextBox2.Text))
            MainForm.ChangeUnitCode()
        End If
        MenuNew.WriteOptionList()
        Me.Hide()
    End Sub
End Class
