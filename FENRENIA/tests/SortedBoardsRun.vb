''' <summary>
''' Drives the Leaderboard and Cut Throat boards as an operator does: from the title screen through
''' the set-up form to the chosen board, with mouse clicks and keys on the board's own controls.
''' </summary>
Friend Module SortedBoardsRun

    ''' <summary>
    ''' Starts the program, goes to the set-up form (where setUp may change options), picks the
    ''' board's menu item and goes to the play screen (GoToPlay activates the board).
    ''' </summary>
    Public Function OpenSortedBoard(Of T As Form)(pick As Func(Of FENRENIA.MenuNew, ToolStripMenuItem), Optional setUp As Action(Of FENRENIA.MenuNew) = Nothing, Optional modules As Integer = 2) As T
        OpenSetUp(modules:=modules)
        If setUp IsNot Nothing Then setUp(Forms.MenuNew)
        Return CType(GoToPlay(pick(Forms.MenuNew)), T)
    End Function

    ''' <summary>The board's one-second timers tick every 10 ms, so a test waits milliseconds.</summary>
    Public Sub QuickTimers(ParamArray timers As Timer())
        For Each t In timers
            t.Interval = 10
        Next
    End Sub
End Module
