' Shows the 40 sorted names in two columns of label and text box pairs built at load time. Edited
' values are written back to column 2 of strSortName when the form closes. The erase button blanks
' those values in strSortName, strName and the boxes together, then calls CutThroat.spacekey and
' blanks CutThroat's score label.
Imports T7.PC_Consts
Partial Public Class ShowAll

    ''' <summary>
    ''' Indexed 1 to 40 once Load has run; slot 0 stays unused.
    ''' </summary>
    Private lb_() As Label
    Public tb_() As TextBox

    Private Sub ShowAll_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    ' Needs Load to have filled tb_. Each box's text goes back to column 2 of its strSortName row.
    For i As Integer = 1 To 40
        PC_Consts.strSortName(i, 2) = tb_(i).Text
    Next
    Me.Hide()

End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nmaxreptiles As Integer = 40
        ReDim lb_(nmaxreptiles)
        ReDim tb_(nmaxreptiles)
        Dim nheight As Integer = 60

        ' Rows 1-20 form the left column, with boxes at x 100 and labels at the default x of 0.
        ' Top is 20 per row, so row 3 sits at 60.
        For ideer As Integer = 1 To 20
            lb_(ideer) = New Label
            tb_(ideer) = New TextBox
            lb_(ideer).Height = 20
            tb_(ideer).Height = 20
            tb_(ideer).Location = New Point(100, 0)
            tb_(ideer).Text = strSortName(ideer, 2)
            lb_(ideer).Text = strSortName(ideer, 1)
            lb_(ideer).Top = 20 * ideer
            tb_(ideer).Top = 20 * ideer
            Me.Controls.Add(lb_(ideer))
            Me.Controls.Add(tb_(ideer))
            ' Only boxes 1-20 are wired to Text_Changed.
            AddHandler tb_(ideer).TextChanged, AddressOf Text_Changed
        Next

        ' Rows 21-40 form the right column, with labels at x 250 and boxes at x 350. Top starts
        ' over, so row 23 sits at 20 * 3 = 60, beside row 3.
        For ideer As Integer = 21 To nmaxreptiles
            lb_(ideer) = New Label
            tb_(ideer) = New TextBox

            lb_(ideer).Height = 20
            tb_(ideer).Height = 20
            tb_(ideer).Location = New Point(350, 0)

            lb_(ideer).Location = New Point(250, 0)
            tb_(ideer).Text = strSortName(ideer, 2)
            lb_(ideer).Text = strSortName(ideer, 1)
            lb_(ideer).Top = 20 * (ideer - 20)
            tb_(ideer).Top = 20 * (ideer - 20)
            Me.Controls.Add(lb_(ideer))
            Me.Controls.Add(tb_(ideer))
        Next

    End Sub
    Private Sub Text_Changed(ByVal EventSender As Object, ByVal e As System.EventArgs)
        Dim cntrl_Text As String
        ' EventSender is typed Object, so .text is resolved through late binding.
        cntrl_Text = EventSender.text

    End Sub

    Private Sub btnEraseScores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEraseScores.Click

        ' Blanks are written rather than zeros, and Val reads a blank as 0. Column 3 of strName is
        ' not touched. The 40 players are the strName rows CutThroat's Load reads: 2-6, 8-12, ...
        ' 44-48, skipping each team's own row.
        For ideer As Integer = 1 To 40
            PC_Consts.strSortName(ideer, 2) = "  "
            ' Row = ideer + (ideer - 1) \ 5 + 1, so ideer 5 gives 6, ideer 6 gives 8 and ideer 40
            ' gives 48.
            PC_Consts.strName(ideer + (ideer - 1) \ 5 + 1, 2) = " "
            tb_(ideer).Text = " "
        Next
        CutThroat.spacekey()
        CutThroat.ScoreLabel.Text = "   "

    End Sub

End Class
