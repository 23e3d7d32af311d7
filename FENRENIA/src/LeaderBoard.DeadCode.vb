Partial Friend Class LeaderBoard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its body is empty, so a call changes nothing on the form.
    ''' </summary>
    Private Sub deadcode()
    End Sub

End Class
