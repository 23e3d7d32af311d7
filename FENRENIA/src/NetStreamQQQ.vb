' A form that downloads a question set from the web. When Done is clicked, the typed entry is
' split into a one-character set number and a password. A URL is chosen from the checked radio
' button, and WebLoadQuestions fetches that file. The file's first line must match the password,
' and the next 90 lines fill txtQuestions. Cancel and the link hide the form.
Imports System.Net
Imports System.IO

Public Class NetStreamQQQ
    Dim FileLink As String
    Dim PassWord As String
    Public fileNum As String


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Hide()
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click


        Dim pwlength As Integer = Len(TextBox1.Text)
        ' Example: the entry "3abc" gives fileNum "3" and PassWord "abc". Set numbers can
        ' therefore be only one character long.
        fileNum = Microsoft.VisualBasic.Left(TextBox1.Text, 1)
        PassWord = Mid(TextBox1.Text, 2, pwlength)


        ' If no radio button is checked, FileLink keeps the value from the previous load.
        If rbElem.Checked = True Then FileLink = "http://www.questionfiles.example/downloadfiles/QQQ_E/INQE" & fileNum & ".txt"
        If rbJV.Checked = True Then FileLink = "http://www.questionfiles.example/downloadfiles/QQQ_JV/inqjvset" & fileNum & ".txt"
        If rbVarsity.Checked = True Then FileLink = "http://www.questionfiles.example/downloadfiles/QQQ_V/inqvset" & fileNum & ".txt"

        WebLoadQuestions()

        Me.Hide()

    End Sub

    Private Sub rbJV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbJV.CheckedChanged

    End Sub
    Sub WebLoadQuestions()

        Dim requestReader As StreamReader
        Dim response As WebResponse
        Dim WebPassword As String


        Dim request As WebRequest = WebRequest.Create(FileLink)


        ' On a failed request the error is shown and txtQuestions is left untouched.
        Try
            response = request.GetResponse()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        requestReader = New StreamReader(response.GetResponseStream())

        WebPassword = requestReader.ReadLine

        ' A mismatch stops the load before any question is written.
        If WebPassword <> PassWord Then
            requestReader.Close()
            response.Close()
            MsgBox("Wrong password for this weeks questions.  Please visit the webpage for current password.") : Exit Sub
        End If


        ' Each of the 45 rows takes two consecutive lines, into columns 1 and 2. If the file runs
        ' short, ReadLine returns Nothing for the remaining cells.
        For i = 1 To 45
            txtQuestions(i, 1) = requestReader.ReadLine
            txtQuestions(i, 2) = requestReader.ReadLine
        Next i
        requestReader.Close()
        requestReader.Dispose()
        MsgBox("Triple Q Web Question file loaded.")

        Me.Hide()

    End Sub

    Private Sub rbElem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbElem.CheckedChanged

    End Sub

    Private Sub rbVarsity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbVarsity.CheckedChanged

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the site in the default browser, hides this form and CompModerator, and brings
        ' MenuNew forward.
        System.Diagnostics.Process.Start("http://www.questionsite.example")
        Me.Hide()
        CompModerator.Hide()
        MenuNew.Activate()
    End Sub
End Class
