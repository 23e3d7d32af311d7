''' <summary>
''' Fills a table of per-team statistics when the form loads, building each column as one multi-line
''' label from the rows of PC_Consts.strStat. Some columns are copied as they are, and others are
''' ratios against column 4, which is guarded against zero. Column 6 can be replaced from
''' PC_Consts.strName. The public routine deadcode rewrites strStat itself, padding every cell to a
''' fixed width, and assembles the rows into a local StringBuilder.
''' </summary>
Public Class frmStats
    Private Sub frmStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim TU As Integer
        Dim R As Single = 0
        Dim sb As New System.Text.StringBuilder("")

        If MenuNew.KeepMatchStatsToolStripMenuItem.Checked = False Then
            MsgBox("Statistics collection is currently turned off. Go to Statistics Tab to activate this feature.")
            Me.Close()
        End If
    For iStatRow = 1 To FENRENIA.PC_Consts.StatRowMax
    ' Rows 1, 7 and 13 are left out, and every label gets exactly one text line for each remaining
    ' row, so the labels stay aligned line for line.
    If iStatRow <> 1 And iStatRow <> 7 And iStatRow <> 13 Then
        Label1.Text = Label1.Text + FENRENIA.PC_Consts.strStat(iStatRow, 1) + vbCrLf ' Team name
        Label2.Text = Label2.Text + FENRENIA.PC_Consts.strStat(iStatRow, 3) + vbCrLf
        Label3.Text = Label3.Text + FENRENIA.PC_Consts.strStat(iStatRow, 4) + vbCrLf
        If Val(FENRENIA.PC_Consts.strStat(iStatRow, 4)) <> 0 Then  'TU %
            ' Column 2 as a percentage of column 4: 3 over 4 gives 75, which Str shows as " 75"
            ' with a leading space, and CInt rounds, so 2 over 3 gives 67.
            TU = CInt((Val(FENRENIA.PC_Consts.strStat(iStatRow, 2)) / Val(FENRENIA.PC_Consts.strStat(iStatRow, 4))) * 100)
            Label4.Text = Label4.Text + Str(TU) + vbCrLf
        Else
            ' A zero or non-numeric column 4 skips the division and adds a blank line, so the rows
            ' below keep their alignment.
            Label4.Text = Label4.Text + "  " + vbCrLf
        End If
        If Val(FENRENIA.PC_Consts.strStat(iStatRow, 4)) <> 0 Then
            R = Val(FENRENIA.PC_Consts.strStat(iStatRow, 5)) / Val(FENRENIA.PC_Consts.strStat(iStatRow, 4))
            ' Rounds to one decimal: 17 over 4 is 4.25, times 10 is 42.5, plus 0.5 is 43, so R
            ' becomes 4.3.
            R = Int(((R * 10) + 0.5)) / 10  ' fix decimal places
            Label5.Text = Label5.Text + Str(R) + vbCrLf
        Else
            Label5.Text = Label5.Text + "N/A " + vbCrLf
        End If
        Label7.Text = Label7.Text + PC_Consts.strStat(iStatRow, 8) + vbCrLf
        ' A nonzero number in column 6 of strName takes precedence, and since Val gives 0 for text
        ' that does not start with a number, such text falls back to column 6 of strStat.
        If Val(FENRENIA.PC_Consts.strName(iStatRow, 6)) <> 0 Then
            Label8.Text = Label8.Text + Str(Val(FENRENIA.PC_Consts.strName(iStatRow, 6))) + vbCrLf
        Else
            Label8.Text = Label8.Text + FENRENIA.PC_Consts.strStat(iStatRow, 6) + vbCrLf
        End If
    End If
    Next


End Sub


    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub
Public Sub deadcode()
        Dim TU As Integer
        Dim R As Single
        Dim sb As New System.Text.StringBuilder("")
        For iStatRow = 1 To FENRENIA.PC_Consts.StatRowMax
            FENRENIA.PC_Consts.strStat(iStatRow, 1) = FENRENIA.PC_Consts.strStat(iStatRow, 1) + "                       " ' fix spacing
            ' Pads the name and then cuts it to 25 characters, so "Hawks" becomes Hawks followed
            ' by 20 spaces, and longer names are truncated.
            FENRENIA.PC_Consts.strStat(iStatRow, 1) = Mid(FENRENIA.PC_Consts.strStat(iStatRow, 1), 1, 25)
        Next
        For iStatRow = 1 To FENRENIA.PC_Consts.StatRowMax
            For c = 2 To 8
                FENRENIA.PC_Consts.strStat(iStatRow, c) = FENRENIA.PC_Consts.strStat(iStatRow, c) + "      "
                ' Gives columns 2 to 8 the same fixed width of five characters, so "12" becomes
                ' "12" followed by three spaces.
                FENRENIA.PC_Consts.strStat(iStatRow, c) = Mid(FENRENIA.PC_Consts.strStat(iStatRow, c), 1, 5)
            Next
        Next
        ' After the padding loop this cell is always five characters long, so the message shows 5.
        MsgBox(Len(FENRENIA.PC_Consts.strStat(2, 2)))
        For iStatRow = 1 To FENRENIA.PC_Consts.StatRowMax
            sb.Append(FENRENIA.PC_Consts.strStat(iStatRow, 1))
            sb.Append(LTrim(FENRENIA.PC_Consts.strStat(iStatRow, 2)))
            sb.Append(FENRENIA.PC_Consts.strStat(iStatRow, 4))
            sb.Append(FENRENIA.PC_Consts.strStat(iStatRow, 4))
            If Val(FENRENIA.PC_Consts.strStat(iStatRow, 4)) <> 0 Then
                TU = CInt((Val(FENRENIA.PC_Consts.strStat(iStatRow, 3)) / Val(FENRENIA.PC_Consts.strStat(iStatRow, 4))) * 100)
            Else
                TU = 0
            End If
            sb.Append(Str(TU))
            If Val(FENRENIA.PC_Consts.strStat(iStatRow, 5)) <> 0 Then
                R = Val(FENRENIA.PC_Consts.strStat(iStatRow, 5)) / Val(FENRENIA.PC_Consts.strStat(iStatRow, 4))
                R = Int(((R * 10) + 0.5)) / 10 ' fix decimal places
            Else
                sb.Append("N/A  ")
            End If
            ' Column 8 is already five characters wide from the padding loop, so PadRight leaves
            ' it unchanged.
            sb.Append((FENRENIA.PC_Consts.strStat(iStatRow, 8)).PadRight(5))
            sb.Append(vbCrLf)
        Next
    End Sub
End Class
