' M712 Scoreboard form
Public Class M712Scoreboard

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Stores the team flags and players-per-team setting, then hides the form rather than closing
    ''' it, so the form object and its entered values remain available.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click

        ' Empty or out-of-range input falls back to 2 teams; Val ignores the trailing space in "2
        ' ".
        If Val(tbTeams.Text) < 2 Or Val(tbTeams.Text) > 8 Then
            tbTeams.Text = "2 "
        End If

        ' Marks the first N team slots as in use, e.g. 3 teams sets bolTeams(0) through
        ' bolTeams(2).
        For i As Integer = 0 To CInt(Val(tbTeams.Text) - 1)
            bolTeams(i) = True
        Next

        ' Any other value leaves PlayersperTeam unchanged.
        If Val(tbPlayersPerTeam.Text) = 4 Then
            PC_Consts.PlayersperTeam = 4
        End If

        If Val(tbPlayersPerTeam.Text) = 5 Then
            PC_Consts.PlayersperTeam = 5
        End If

        Me.Hide()

    End Sub

    Private Sub tbNumberXmitters_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNumberXmitters.TextChanged
        If Val(tbNumberXmitters.Text) < 1 Or Val(tbNumberXmitters.Text) > 50 Then
            tbNumberXmitters.Text = "   "
        End If

    End Sub

    Private Sub tbPlayersPerTeam_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPlayersPerTeam.TextChanged
        If Val(tbPlayersPerTeam.Text) < 4 Or Val(tbPlayersPerTeam.Text) > 5 Then
            tbPlayersPerTeam.Text = "   "
        End If

    End Sub

    Private Sub tbTeams_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTeams.TextChanged

        If Val(tbTeams.Text) < 1 Or Val(tbTeams.Text) > 8 Then
            tbTeams.Text = "  "
        End If
        ' A blanked box gives Val 0, so Teams becomes 0 until a valid count is typed.
        Teams = CInt(Val(tbTeams.Text))

    End Sub

End Class
