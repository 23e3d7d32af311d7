''' <summary>
''' RF receiver channel; 0 leaves the channel unchanged.
''' </summary>
Public Class ChangeChannel
    Inherits RFValueForm

    Public Sub New()
        MyBase.New("Channel (0 = unchanged):", 0, "Change Channel")
    End Sub
End Class
