''' <summary>
''' Returns increasing integers from a shared counter; the first call returns 1.
''' </summary>
Module modClassIDGenerator

    Dim m_nClassID As Integer

    Function GetNextClassDebugID() As Integer

        m_nClassID = m_nClassID + 1
        GetNextClassDebugID = m_nClassID

    End Function

End Module
