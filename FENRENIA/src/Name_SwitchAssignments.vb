''' <summary>
''' Records which name entry a chosen menu text box points to in the switch table, and loads the
''' menu's text boxes from the strName table. Both routines use the same numbering: box _Text_N
''' shows strName(N+1, 1), and RegisterSwitch stores that same N+1 for the box picked by TabNum.
''' RegisterSwitch reads the shared values TabNum, W and Playernumber, which must be set before it
''' is called. It writes only to the row that W and Playernumber select. FillTextBoxes rewrites
''' every box from strName in blocks of six and does not touch SwitchToRowIndex.
''' </summary>
Module Name_SwitchAssignments
 'Register switch actions in column 1 of the switch table
    Public Sub RegisterSwitch()
        ' Str puts a leading space before non-negative numbers, so W=2 and Playernumber=3 show "
        ' 13". The table row used below is built with a factor of 6 instead, giving 16 for the
        ' same values.
        MenuNew.Label7.Text = Str(W * 5 + Playernumber)
        ' The cases skip 6, 12, 18, 24, 30, 36 and 42, and there is no case for 0, 48 or anything
        ' outside 1 to 47. For those values no table cell is written and no box turns green. The
        ' skipped indices are the boxes that FillTextBoxes loads from the first row of each
        ' six-row block, the rows whose column 2 feeds a score box.
        Select Case TabNum
            Case 1
                ' The row is W*6+Playernumber+1, so W=2 and Playernumber=3 write row 16. Column 1
                ' gets TabNum+1, which is the strName row shown in _Text_TabNum, so the stored
                ' number and the highlighted box refer to the same name. Calling again with
                ' another TabNum overwrites column 1, but the earlier box stays green because
                ' nothing here resets colours.
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 2
                MenuNew._Text_1.BackColor = Color.LightGreen
            Case 2
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 3
                MenuNew._Text_2.BackColor = Color.LightGreen
            Case 3
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 4
                MenuNew._Text_3.BackColor = Color.LightGreen
            Case 4
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 5
                MenuNew._Text_4.BackColor = Color.LightGreen
            Case 5
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 6
                MenuNew._Text_5.BackColor = Color.LightGreen
            Case 7
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 8
                MenuNew._Text_7.BackColor = Color.LightGreen
            Case 8
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 9
                ' Only case 8 writes column 2, storing the raw W value there. Every other case
                ' leaves column 2 as it was, so a value from an earlier case-8 call stays in
                ' place.
                SwitchToRowIndex((W * 6) + Playernumber + 1, 2) = W
                MenuNew._Text_8.BackColor = Color.LightGreen
            Case 9
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 10
                MenuNew._Text_9.BackColor = Color.LightGreen
            Case 10
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 11
                MenuNew._Text_10.BackColor = Color.LightGreen
            Case 11
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 12
                MenuNew._Text_11.BackColor = Color.LightGreen
            Case 13
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 14
                MenuNew._Text_13.BackColor = Color.LightGreen
            Case 14
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 15
                MenuNew._Text_14.BackColor = Color.LightGreen
            Case 15
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 16
                MenuNew._Text_15.BackColor = Color.LightGreen
            Case 16
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 17
                MenuNew._Text_16.BackColor = Color.LightGreen
            Case 17
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 18
                MenuNew._Text_17.BackColor = Color.LightGreen
            Case 19
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 20
                MenuNew._Text_19.BackColor = Color.LightGreen
            Case 20
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 21
                MenuNew._Text_20.BackColor = Color.LightGreen
            Case 21
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 22
                MenuNew._Text_21.BackColor = Color.LightGreen
            Case 22
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 23
                MenuNew._Text_22.BackColor = Color.LightGreen
            Case 23
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 24
                MenuNew._Text_23.BackColor = Color.LightGreen
            Case 25
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 26
                MenuNew._Text_25.BackColor = Color.LightGreen
            Case 26
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 27
                MenuNew._Text_26.BackColor = Color.LightGreen
            Case 27
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 28
                MenuNew._Text_27.BackColor = Color.LightGreen
            Case 28
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 29
                MenuNew._Text_28.BackColor = Color.LightGreen
            Case 29
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 30
                MenuNew._Text_29.BackColor = Color.LightGreen
            Case 31
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 32
                MenuNew._Text_31.BackColor = Color.LightGreen
            Case 32
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 33
                MenuNew._Text_32.BackColor = Color.LightGreen
            Case 33
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 34
                MenuNew._Text_33.BackColor = Color.LightGreen
            Case 34
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 35
                MenuNew._Text_34.BackColor = Color.LightGreen
            Case 35
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 36
                MenuNew._Text_35.BackColor = Color.LightGreen

            Case 37
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 38
                MenuNew._Text_37.BackColor = Color.LightGreen
            Case 38
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 39
                MenuNew._Text_38.BackColor = Color.LightGreen
            Case 39
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 40
                MenuNew._Text_39.BackColor = Color.LightGreen
            Case 40
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 41
                MenuNew._Text_40.BackColor = Color.LightGreen
            Case 41
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 42
                MenuNew._Text_41.BackColor = Color.LightGreen

            Case 43
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 44
                MenuNew._Text_43.BackColor = Color.LightGreen
            Case 44
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 45
                MenuNew._Text_44.BackColor = Color.LightGreen
            Case 45
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 46
                MenuNew._Text_45.BackColor = Color.LightGreen
            Case 46
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 47
                MenuNew._Text_46.BackColor = Color.LightGreen
            Case 47
                SwitchToRowIndex((W * 6) + Playernumber + 1, 1) = 48
                MenuNew._Text_47.BackColor = Color.LightGreen
        End Select
    End Sub

    ''' <summary>
    ''' Copies column 1 of strName rows 1 to 48 into _Text_0 to _Text_47, with box N taking row N+1.
    ''' Column 2 is read only for rows 7, 13, 19, 25, 31, 37 and 43, which feed txtScore1 to
    ''' txtScore7. Row 1's column 2 is not read by this routine. Each call overwrites whatever text
    ''' the boxes held, including anything typed into them.
    ''' </summary>
    Public Sub FillTextBoxes()
        MenuNew._Text_0.Text = strName(1, 1)
        MenuNew.txtScore1.Text = strName(7, 2)
        MenuNew._Text_1.Text = strName(2, 1)
        MenuNew._Text_2.Text = strName(3, 1)
        MenuNew._Text_3.Text = strName(4, 1)
        MenuNew._Text_4.Text = strName(5, 1)
        MenuNew._Text_5.Text = strName(6, 1)

        MenuNew._Text_6.Text = strName(7, 1)
        ' This repeats the assignment made at the top from the same cell, strName(7, 2). The box
        ' therefore ends with that value regardless of which assignment runs last.
        MenuNew.txtScore1.Text = strName(7, 2)
        MenuNew._Text_7.Text = strName(8, 1)
        MenuNew._Text_8.Text = strName(9, 1)
        MenuNew._Text_9.Text = strName(10, 1)
        MenuNew._Text_10.Text = strName(11, 1)
        MenuNew._Text_11.Text = strName(12, 1)

        ' The score boxes follow the pattern txtScoreK = strName(6K+1, 2). K=2 reads row 13 and
        ' K=7 reads row 43, the first row of the last block.
        MenuNew.txtScore2.Text = strName(13, 2)
        MenuNew._Text_12.Text = strName(13, 1)
        MenuNew._Text_13.Text = strName(14, 1)
        MenuNew._Text_14.Text = strName(15, 1)
        MenuNew._Text_15.Text = strName(16, 1)
        MenuNew._Text_16.Text = strName(17, 1)
        MenuNew._Text_17.Text = strName(18, 1)

        MenuNew.txtScore3.Text = strName(19, 2)
        MenuNew._Text_18.Text = strName(19, 1)
        MenuNew._Text_19.Text = strName(20, 1)
        MenuNew._Text_20.Text = strName(21, 1)
        MenuNew._Text_21.Text = strName(22, 1)
        MenuNew._Text_22.Text = strName(23, 1)
        MenuNew._Text_23.Text = strName(24, 1)

        MenuNew.txtScore4.Text = strName(25, 2)
        MenuNew._Text_24.Text = strName(25, 1)
        MenuNew._Text_25.Text = strName(26, 1)
        MenuNew._Text_26.Text = strName(27, 1)
        MenuNew._Text_27.Text = strName(28, 1)
        MenuNew._Text_28.Text = strName(29, 1)
        MenuNew._Text_29.Text = strName(30, 1)

        MenuNew.txtScore5.Text = strName(31, 2)
        MenuNew._Text_30.Text = strName(31, 1)
        MenuNew._Text_31.Text = strName(32, 1)
        MenuNew._Text_32.Text = strName(33, 1)
        MenuNew._Text_33.Text = strName(34, 1)
        MenuNew._Text_34.Text = strName(35, 1)
        MenuNew._Text_35.Text = strName(36, 1)

        MenuNew.txtScore6.Text = strName(37, 2)
        MenuNew._Text_36.Text = strName(37, 1)
        MenuNew._Text_37.Text = strName(38, 1)
        MenuNew._Text_38.Text = strName(39, 1)
        MenuNew._Text_39.Text = strName(40, 1)
        MenuNew._Text_40.Text = strName(41, 1)
        MenuNew._Text_41.Text = strName(42, 1)

        MenuNew.txtScore7.Text = strName(43, 2)
        MenuNew._Text_42.Text = strName(43, 1)
        MenuNew._Text_43.Text = strName(44, 1)
        MenuNew._Text_44.Text = strName(45, 1)
        MenuNew._Text_45.Text = strName(46, 1)
        MenuNew._Text_46.Text = strName(47, 1)
        ' Row 48 is the highest row read, so strName must provide rows 1 to 48 with at least two
        ' columns for every assignment in this routine to succeed.
        MenuNew._Text_47.Text = strName(48, 1)

    End Sub

End Module
