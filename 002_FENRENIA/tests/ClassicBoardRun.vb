Imports System.Reflection

''' <summary>
''' Drives the two classic boards as the operator does: Done on the title screen, the board chosen
''' on the set-up form ("Classic" or "Classic 9X16"), "Hide Menu / Go To Play Screen", then the
''' mouse and keys on the board. The shipped set-up has teams "Team 1" (players One to Four) and
''' "Team 2" (players Six to Nine).
''' </summary>
Module ClassicBoardRun
    ''' <summary>
    ''' Opens the Classic board, or the Classic 9X16 board, from a fresh start. setUp runs on the
    ''' set-up form before the board opens. The board is returned late-bound, as both have the same
    ''' control names.
    ''' </summary>
    Public Function OpenBoard(nineBySixteen As Boolean, Optional setUp As Action(Of FENRENIA.MenuNew) = Nothing) As Object
        Dim main = Start()
        main.DoneBtn.PerformClick()
        Pump()
        If nineBySixteen Then Forms.MenuNew.ClassicScoreboard9X16ToolStripMenuItem.PerformClick()
        If setUp IsNot Nothing Then setUp(Forms.MenuNew)
        Forms.MenuNew.btnHideMenu.PerformClick()
        Pump()
        Return If(nineBySixteen, CObj(Forms.ScoreboardNew), Forms.ScoreBoard)
    End Function

    ''' <summary>A mouse button pressed on a control of the board.</summary>
    Public Sub Mouse(target As Control, button As MouseButtons)
        Raise(target, "OnMouseDown", New MouseEventArgs(button, 1, 5, 5, 0))
    End Sub

    ''' <summary>A click on a control of the board.</summary>
    Public Sub Click(target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>The mouse moved over a control (or the board itself).</summary>
    Public Sub Hover(target As Control)
        Raise(target, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
    End Sub

    ''' <summary>A key pressed while the board has the focus.</summary>
    Public Sub Key(board As Form, keyCode As Keys)
        Raise(board, "OnKeyDown", New KeyEventArgs(keyCode))
    End Sub

    ''' <summary>Pumps the forms until the condition holds, for two seconds at most.</summary>
    Public Sub PumpUntil(condition As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(2)
        Do Until condition() OrElse DateTime.Now > until
            Pump(10)
        Loop
    End Sub

    ''' <summary>A control of the board by name, for the controls the forms keep Friend.</summary>
    Public Function Part(board As Form, name As String) As Control
        Return board.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Arms the board as the operator does: a left click on the name label.</summary>
    Public Sub Arm(board As Object)
        Mouse(board.namelabel, MouseButtons.Left)
    End Sub

    Private Sub Raise(target As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
        Pump(20)
    End Sub
End Module
