''' <summary>
''' Opens the set-up form on model 712 with one module and enters channel 5 in ChangeChannel. It
''' checks that the option list warns of the change and that RFChannel reads 5 after MainForm.IDMods
''' runs. ChangeXmitterCode's OK closes that form.
''' </summary>
Public Class RFOptionsTests
    <Fact>
    Public Sub EnteredChannelIsSentToTheReceiver()
        Dim menu = OpenSetUp(712, 1)
        menu.ChangeChannelToolStripMenuItem.PerformClick()
        Pump()
        Assert.True(Forms.ChangeChannel.Visible)
        Forms.ChangeChannel.TextBox2.Text = "5"
        Forms.ChangeChannel.btnOK.PerformClick()
        Assert.Contains("WARNING:*DEFAULT CHANNEL CHANGED*", menu.lblOptionList.Text)
        Forms.MainForm.IDMods()
        Assert.Equal(5, FENRENIA.PC_Consts.RFChannel)
        menu.ChangeTranmitterCodeToolStripMenuItem.PerformClick()
        Pump()
        Assert.True(Forms.ChangeXmitterCode.Visible)
        Forms.ChangeXmitterCode.btnOK.PerformClick()
        Assert.False(Forms.ChangeXmitterCode.Visible)
    End Sub
End Class
