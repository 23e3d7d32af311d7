' Stands in for MSComctlLib.MouseButtonConstants, the mouse button enum of the VB6 common
' controls library (MSCOMCTL.OCX), which ScoreboardNew.Clocks.vb compares a mouse button with.
Namespace MSComctlLib

    Public Enum MouseButtonConstants
        vbLeftButton = 1
        vbRightButton = 2
    End Enum

End Namespace
