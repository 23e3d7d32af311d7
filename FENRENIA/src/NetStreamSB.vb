''' <summary>
''' Downloads a question file over HTTP and loads its lines into the shared SBTextLine array, after
''' checking a password that the user typed into the form. The Done handler splits the typed code
''' into a round number and a password, picks a URL from the checked radio button, then calls
''' WebLoadQuestions. That method reads the response into SBTextLine, appends "EOF" markers, and
''' sets the shared source flags so only SBFlag is True.
''' </summary>
Public Class NetStreamSB
    Public FileLink As String
    Private PassWord As String
    Public fileNum As String

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Hide()
 
    End Sub

    ''' <summary>
    ''' The first character becomes the round number and the rest becomes the password, so "3ab"
    ''' gives fileNum "3" and PassWord "ab".
    ''' </summary>
    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Dim Length As Integer
        Length = Len(TextBox1.Text)
        fileNum = Strings.Left(TextBox1.Text, 1)
        PassWord = Mid(TextBox1.Text, 2, Length)
        If rbMS.Checked = True Then
            ' If neither radio button is checked, FileLink and pngDirectory keep whatever values
            ' they held before.
            FileLink = "http://www.questionfiles.example/downloadfiles/MS_S1_R1_PKG/MS_S1_R" + fileNum + ".txt"
            pngDirectory = "http://www.questionfiles.example/downloadfiles/MS_S1_R1_PKG/"
        End If
        If rbHS.Checked = True Then
            FileLink = "http://www.questionfiles.example/downloadfiles/SB_HS/HS_S1_R1_PKG/HS_S1_R" + fileNum + ".txt"
            pngDirectory = "http://www.questionfiles.example/downloadfiles/SB_HS/HS_S1_R1_PKG/"
        End If

        MsgBox(FileLink)

        WebLoadQuestions()

        Me.Hide()

    End Sub

    Private Sub rbJV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMS.CheckedChanged
        

    End Sub
    Public Sub WebLoadQuestions()

        Dim SBQuestionRequest As System.Net.WebRequest
        Dim SBQuestionResponse As System.Net.WebResponse
        Dim SBQuestionsText As IO.StreamReader

        Dim sTextLine As String

        sbquestionrequest = System.Net.WebRequest.Create(FileLink)
        Try
            SBQuestionResponse = sbquestionrequest.GetResponse
        Catch SbException As Exception
            MsgBox(SbException.Message)
            ' On a failed request, the flags and SBTextLine are left unchanged.
            Exit Sub
        End Try

        SBQuestionsText = New System.IO.StreamReader(sbquestionresponse.GetResponseStream)
        Dim ItemIndex As Integer
        sTextLine = SBQuestionsText.ReadLine
        ' Only the first two characters of the file's first line are compared. On a mismatch,
        ' SBFlag is cleared so the web source is not treated as loaded.
        If Strings.Left(sTextLine, 2) <> PassWord Then
            MsgBox("Wrong password for this weeks questions.  Please visit the webpage for current password.")
            SBFlag = False
            SBQuestionsText.Close()
            SBQuestionResponse.Close()
            Exit Sub
        End If
        Do
            sTextLine = SBQuestionsText.ReadLine
            ' ReadLine returns Nothing at end of stream, which equals "" in VB, so both a blank
            ' line and the end of the file end the load.
            If sTextLine = "" Then
                Exit Do
            End If
            ' Stopping here keeps room for the "EOF" markers written at ItemIndex to ItemIndex+3
            ' inside SBTextLine.
            If ItemIndex + 4 > UBound(SBTextLine) Then
                Exit Do
            End If
            SBTextLine(ItemIndex) = sTextLine
            ItemIndex = ItemIndex + 1
        Loop
        SBTextLine(ItemIndex) = "EOF"
        SBTextLine(ItemIndex + 1) = "EOF"
        SBTextLine(ItemIndex + 2) = "EOF"
        SBTextLine(ItemIndex + 3) = "EOF"
        ' Clearing PPTFlag and TxtFlag leaves the web file as the only active question source.
        PPTFlag = False
        TxtFlag = False
        SBFlag = True
      
        SBQuestionsText.Close()
        SBQuestionsText.Dispose()
        MsgBox("Science Bowl Web Question file loaded.")
    End Sub
    Private Sub rbVarsity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHS.CheckedChanged

    End Sub

    Private Sub NetStreamSB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim png As String
        png = "http://www.questionimages.example/downloadfiles/SB_HS/HS_S1_R1_PKG/HS_S1_R1_B4.png"

    End Sub
End Class
