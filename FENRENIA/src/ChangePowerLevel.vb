''' <summary>
''' RF transmit power level; 9 leaves the level unchanged.
''' </summary>
Public Class ChangePowerLevel
    Inherits RFValueForm

    Public Sub New()
        MyBase.New("Power level (9 = unchanged):", 9, "Change Power Level")
    End Sub
End Class
