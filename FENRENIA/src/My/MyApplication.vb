Namespace My
    ''' <summary>
    ''' Starts the program with the title screen, MainForm's default instance.
    ''' </summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.FENRENIA.MainForm
        End Sub
    End Class
End Namespace
