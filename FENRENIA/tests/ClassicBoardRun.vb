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
        OpenSetUp()
        If nineBySixteen Then Forms.MenuNew.ClassicScoreboard9X16ToolStripMenuItem.PerformClick()
        If setUp IsNot Nothing Then setUp(Forms.MenuNew)
        Return GoToPlay()
    End Function

    ''' <summary>Pumps the forms until the condition holds, for two seconds at most.</summary>
    Public Sub PumpUntil(condition As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(2)
        Do Until condition() OrElse DateTime.Now > until
            Pump(10)
        Loop
    End Sub

    ''' <summary>Arms the board as the operator does: a left click on the name label.</summary>
    Public Sub Arm(board As Object)
        MouseDown(board.namelabel)
    End Sub
End Module
