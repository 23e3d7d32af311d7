Imports FENRENIA.PC_Consts

''' <summary>
''' How MainForm.ParseModel turns a press read from a module into team W (from 0) and
''' Playernumber. No board is chosen, so the hit goes nowhere and W and Playernumber stay as
''' decoded. Each press is read after MainForm.ClearArm, as when the operator clears a board.
''' </summary>
Public Class ParseModelTests
    Private Shared Sub ArmAndPress(moduleNumber As Integer, data1 As Integer)
        Forms.MainForm.ClearArm()
        Press(moduleNumber, data1)
    End Sub

    ''' <summary>
    ''' Model 4097: the top three bits of Data1 give the team (&amp;HE0 team 0, &amp;HC0 team 1),
    ''' the low five bits, active low, the player: bit 1 to 4 players 1 to 4, bit 0 player 5.
    ''' </summary>
    <Theory>
    <InlineData(1, &HFD, 0, 1)>
    <InlineData(1, &HEF, 0, 4)>
    <InlineData(1, &HFE, 0, 5)>
    <InlineData(2, &HDB, 1, 2)>
    Public Sub Model4097TeamFromTopBitsPlayerFromLowBits(moduleNumber As Integer, data1 As Integer, team As Integer, player As Integer)
        Start(4097, 2)
        ArmAndPress(moduleNumber, data1)
        Assert.Equal(team, W)
        Assert.Equal(player, Playernumber)
    End Sub

    ''' <summary>
    ''' Two buttons of one module down in the same report: one of the two is taken. Model 4097:
    ''' bit 0 and bit 1 down, players 5 and 1 of team 0. Model 272: bit 1 and bit 4 down, players
    ''' 1 and 4.
    ''' </summary>
    <Theory>
    <InlineData(4097, &HFC, 1, 5)>
    <InlineData(272, &HED, 1, 4)>
    Public Sub TwoButtonsAtOnceGiveOneOfThem(model As Integer, data1 As Integer, player As Integer, otherPlayer As Integer)
        Start(model, 2)
        Dim seen As New HashSet(Of Integer)
        For i = 1 To 8
            ArmAndPress(1, data1)
            Assert.Equal(0, W)
            seen.Add(Playernumber)
        Next
        Assert.Subset(New HashSet(Of Integer) From {player, otherPlayer}, seen)
    End Sub

    ''' <summary>
    ''' Model 712: Data1 is the transmitter number 1 to 30, five to a team: W = (n - 1) \ 5 and the
    ''' player is n - 5W.
    ''' </summary>
    <Theory>
    <InlineData(1, 0, 1)>
    <InlineData(7, 1, 2)>
    <InlineData(30, 5, 5)>
    Public Sub Model712TransmitterNumberGivesTeamAndPlayer(transmitter As Integer, team As Integer, player As Integer)
        Start(712, 1)
        ArmAndPress(1, transmitter)
        Assert.Equal(team, W)
        Assert.Equal(player, Playernumber)
    End Sub
End Class
