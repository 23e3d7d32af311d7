''' <summary>
''' Checks the title screen MainForm right after Start: the model and vendor labels, and one
''' ResultsMemo line for each connected team module and no more. It also checks that Done opens
''' MenuNew with only the first two team name boxes enabled, and that model 712 reports its RF
''' module with receiver channel 1.
''' </summary>
Public Class TitleScreenTests
    <Fact>
    Public Sub StartIdentifiesTheTeamModules()
        Dim main = Start()
        Assert.Equal("Model #: 4097", main.PidLabel.Text)
        Assert.Contains("6561", main.VidLabel.Text)
        Assert.Contains("Team Module 1 is connected and working.", main.ResultsMemo.Text)
        Assert.Contains("Team Module 2 is connected and working.", main.ResultsMemo.Text)
        Assert.DoesNotContain("Team Module 3", main.ResultsMemo.Text)
        Assert.NotNull(main.BackgroundImage)
    End Sub

    <Fact>
    Public Sub DoneOpensTheSetUpForm()
        Dim main = Start()
        main.DoneBtn.PerformClick()
        Pump()
        Assert.True(Forms.MenuNew.Visible)
        Assert.True(Forms.MenuNew._Text_0.Enabled)
        Assert.True(Forms.MenuNew._Text_6.Enabled)
        Assert.False(Forms.MenuNew._Text_12.Enabled)
    End Sub

    <Fact>
    Public Sub Model512MarksTheTeamsOfEachTwoTeamModule()
        ' Model 512 gives each module two teams, module k teams 2k−1 and 2k. So module 3 is
        ' reported as 5-6 and sets bolTeams(4) and bolTeams(5), counted from 0.
        Dim main = Start(512, 3)
        Assert.Contains("Team Modules 5-6 are connected and working.", main.ResultsMemo.Text)
        Assert.True(FENRENIA.PC_Consts.bolTeams(4))
        Assert.True(FENRENIA.PC_Consts.bolTeams(5))
    End Sub

    <Fact>
    Public Sub Model712ShowsTheReceiverChannel()
        Dim main = Start(712, 1)
        Assert.Contains("712", main.PidLabel.Text)
        Assert.Contains("Inquisitor RF Module is connected and working. Reciever Channel: 1", main.ResultsMemo.Text)
    End Sub
End Class
