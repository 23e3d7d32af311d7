Imports System.Reflection

''' <summary>
''' Drives the Leaderboard and Cut Throat boards as an operator does: from the title screen through
''' the set-up form to the chosen board, with mouse clicks and keys on the board's own controls.
''' </summary>
Friend Module SortedBoardsRun

    ''' <summary>
    ''' Starts the program, goes to the set-up form (where setUp may change options), picks the
    ''' board's menu item and goes to the play screen. Xvfb has no window manager, so nothing
    ''' activates a form there; the board is activated here as a desktop does when it opens.
    ''' </summary>
    Public Function OpenSortedBoard(Of T As Form)(pick As Func(Of FENRENIA.MenuNew, ToolStripMenuItem), Optional setUp As Action(Of FENRENIA.MenuNew) = Nothing, Optional modules As Integer = 2) As T
        Start(modules:=modules).DoneBtn.PerformClick()
        Pump()
        If setUp IsNot Nothing Then setUp(Forms.MenuNew)
        pick(Forms.MenuNew).PerformClick()
        Forms.MenuNew.btnHideMenu.PerformClick()
        Pump()
        Dim board = Application.OpenForms.OfType(Of T)().Single()
        BoardActivate(board)
        Return board
    End Function

    Public Sub BoardActivate(form As Form)
        RaiseOn(form, "OnActivated", EventArgs.Empty)
    End Sub

    Public Sub BoardMouseDown(control As Control, Optional button As MouseButtons = MouseButtons.Left)
        RaiseOn(control, "OnMouseDown", New MouseEventArgs(button, 1, 5, 5, 0))
    End Sub

    Public Sub BoardClick(control As Control)
        RaiseOn(control, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub BoardMouseMove(control As Control)
        RaiseOn(control, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
    End Sub

    Public Sub BoardSpace(board As Form)
        RaiseOn(board, "OnKeyDown", New KeyEventArgs(Keys.Space))
    End Sub

    ''' <summary>The board's one-second timers tick every 10 ms, so a test waits milliseconds.</summary>
    Public Sub QuickTimers(ParamArray timers As Timer())
        For Each t In timers
            t.Interval = 10
        Next
    End Sub

    Private Sub RaiseOn(target As Control, method As String, e As EventArgs)
        Dim t As Type = target.GetType()
        Do Until t.GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly) IsNot Nothing
            t = t.BaseType
        Loop
        t.GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly).Invoke(target, {e})
        Pump(30)
    End Sub
End Module
