' Checks clicks on the 6 to 10 tiles for the first part in the same way as the 4 and 5 tiles. Each
' handler writes its number into getal1, then runs one ElseIf chain over the counter labels and
' getal2. A tile tests only the labels whose total it can be the first part of, so the 9 tile
' checks lbTel6 and lbTel7 and the 10 tile only lbTel7 before the lbTel8 tests. Right answers show
' the goed marks, the sentence in raad0 and the Paars and Blauw blocks. Exact counter values move
' on by one, and a label over its threshold with a wrong, filled getal2 clears getal1 and shows
' fout1.
Partial Public Class splitsingen
    Inherits System.Windows.Forms.Form

#Region "subs Klik op sprankeltje"



    ''' <summary>
    ''' Tile 6 handler. The ElseIf chain runs top to bottom and only the first match fires, so the
    ''' lbTel3 cases win over lbTel4, and so on down to lbTel8. A lbTelN label holding "2" marks the
    ''' split being asked: lbTel3 for 6, up to lbTel7 for 10, with getal2 as the other part.
    ''' </summary>
    Private Sub Klik6l_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6l.Click
        ' If getal2 is still empty, only the counter cases that ignore getal2 can match, so the
        ' click usually just records 6 here.
        getal1.Text = "6"

        ' Right answer: 6 is 6 and 0. The purple blocks count the first part and the blue ones the
        ' rest, so this shows 6 purple and no blue.
        If lbTel3.Text = "2" And getal2.Text = "0" Then
            ' Branches only ever set Visible to True; nothing in this handler hides a picture or
            ' block.
            klik6.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "6    is    6  en  0"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
        ElseIf lbTel3.Text = "2" And getal2.Text <> "0" And getal2.Text <> "" Then
            ' At this step any filled getal2 other than 0 is wrong for 6. getal1 keeps its 6, and
            ' only fout2 and foutx are shown.
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            ' lbTel3 moves from 16 to 17 here, the value Klik4l then takes to 18, so tile 6 has to
            ' come before tile 4 at this point. The step must stay above the range test, since 16
            ' is also greater than 10.
            lbTel3.Text = "17"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text > 10 And getal2.Text <> "0" And getal2.Text <> "" Then
            ' VB converts the label text to a number for the comparison. With lbTel3 at 12 and
            ' getal2 at "5", the click lands here. With getal2 at "0" this branch is skipped and
            ' lbTel4 is tested next.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" And getal2.Text = "1" Then
            ' For the lbTel4 to lbTel7 blocks, the expected getal2 is the total minus 6: 7 needs
            ' 1, 8 needs 2, 9 needs 3 and 10 needs 4.
            klik6.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "7    is    6  en  1"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Blauw7.Visible = True
        ElseIf lbTel4.Text = "2" And getal2.Text <> "1" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            ' lbTel4 goes from 15 to 16 on this tile. Klik4l takes it from 13 to 14, and Klik7l
            ' from 18 to 19.
            lbTel4.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text > 11 And getal2.Text <> "1" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "2" And getal2.Text = "2" Then
            klik6.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "8    is    6  en  2"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
        ElseIf lbTel5.Text = "2" And getal2.Text <> "2" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "21" Then
            ' Klik8l takes lbTel5 from 20 to 21, and this branch carries it on to 22.
            lbTel5.Text = "22"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text > 12 And getal2.Text <> "2" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "2" And getal2.Text = "3" Then
            klik6.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "9    is    6  en  3"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
        ElseIf lbTel6.Text = "2" And getal2.Text <> "3" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            ' Here lbTel6 goes from 15 to 16, the value Klik5l takes on to 17.
            lbTel6.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text > 13 And getal2.Text <> "3" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "2" And getal2.Text = "4" Then
            klik6.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "10    is    6  en  4"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
            Blauw10.Visible = True
        ElseIf lbTel7.Text = "2" And getal2.Text <> "4" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "17" Then
            ' Klik7l brings lbTel7 from 16 to 17, this branch to 18 and Klik9l to 19.
            lbTel7.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text > 14 And getal2.Text <> "4" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "24" Then
            ' These lbTel8 steps sit below every other label's tests, so they run only when all of
            ' those fail. If lbTel7 is above 14 and getal2 holds, say, "2", the lbTel7 range
            ' branch above takes the click instead.
            lbTel8.Text = "25"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "32" Then
            ' Klik5l moves lbTel8 from 31 to 32, this branch to 33, and Klik4l on from 33.
            lbTel8.Text = "33"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "35" Then
            ' Unlike the other steps, this one jumps from 35 to 41 rather than to the next number.
            lbTel8.Text = "41"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text > 1 And getal2.Text <> "" Then
            ' With lbTel8 above 1 and getal2 filled, a click that no branch above took shows fout1
            ' and clears getal1. With getal2 empty the click only sets getal1.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Tile 7 handler. It has the same layout as tile 6 but starts one label later: lbTel4 at "2"
    ''' asks 7 is 7 and 0, through lbTel7 for 10 is 7 and 3. Its counter values differ from tile 6,
    ''' so each tile advances only the counters at its own values.
    ''' </summary>
    Private Sub Klik7l_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7l.Click
        ' The expected second part is the total minus 7: lbTel4 (total 7) needs 0, lbTel5 needs 1,
        ' lbTel6 needs 2 and lbTel7 needs 3.
        getal1.Text = "7"
        If lbTel4.Text = "2" And getal2.Text = "0" Then
            klik7.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "7    is    7  en  0"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Paars7.Visible = True
        ElseIf lbTel4.Text = "2" And getal2.Text <> "0" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            ' lbTel4 goes from 18 to 19 here, and Klik5l takes it on to 20. Since 18 is also over
            ' the threshold 11, this step must stay above the range test.
            lbTel4.Text = "19"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text > 11 And getal2.Text <> "0" And getal2.Text <> "" Then
            ' The range test for lbTel4 uses 11, and "0" is the getal2 value it lets through to
            ' the later labels.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "2" And getal2.Text = "1" Then
            klik7.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "8    is    7  en  1"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Paars7.Visible = True
            Blauw8.Visible = True
        ElseIf lbTel5.Text = "2" And getal2.Text <> "1" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            ' Klik4l moves lbTel5 from 15 to 16, and this branch from 16 to 17.
            lbTel5.Text = "17"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text > 12 And getal2.Text <> "1" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "2" And getal2.Text = "2" Then
            klik7.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "9    is    7  en  2"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Paars7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
        ElseIf lbTel6.Text = "2" And getal2.Text <> "2" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "22" Then
            ' Klik9l moves lbTel6 from 21 to 22, and this branch takes it on to 23.
            lbTel6.Text = "23"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text > 13 And getal2.Text <> "2" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "2" And getal2.Text = "3" Then
            klik7.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            ' Example: 10 is 7 and 3, which gives Paars1 to Paars7 and Blauw8 to Blauw10.
            raad0.Text = "10    is    7  en  3"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Paars7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
            Blauw10.Visible = True
        ElseIf lbTel7.Text = "2" And getal2.Text <> "3" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "16" Then
            ' lbTel7 goes from 16 to 17 here, and Klik6l takes it on from 17.
            lbTel7.Text = "17"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text > 14 And getal2.Text <> "3" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "21" Then
            ' Of the lbTel8 values tested in these handlers, 21 is the lowest. Klik5l takes the
            ' next step, from 22.
            lbTel8.Text = "22"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "30" Then
            ' This branch takes lbTel8 from 30 to 31, and Klik5l moves it on to 32.
            lbTel8.Text = "31"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text > 1 And getal2.Text <> "" Then
            ' Without a getal2 value this branch is skipped, and the click changes nothing but
            ' getal1.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Tile 8 handler. Only lbTel5 to lbTel7 are checked, asking for 8, 9 and 10. An 8 cannot be
    ''' the first part of a smaller number, so lbTel3 and lbTel4 have no case here.
    ''' </summary>
    Private Sub Klik8l_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8l.Click
        ' The expected second part is the total minus 8: 0 for lbTel5, 1 for lbTel6 and 2 for
        ' lbTel7.
        getal1.Text = "8"
        If lbTel5.Text = "2" And getal2.Text = "0" Then
            klik8.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            ' With 0 as the second part, all eight purple blocks are shown and no blue.
            raad0.Text = "8    is    8  en  0"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Paars7.Visible = True
            Paars8.Visible = True
        ElseIf lbTel5.Text = "2" And getal2.Text <> "0" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            ' lbTel5 goes from 20 to 21 here, the value Klik6l then takes to 22. At 20 it also
            ' passes the range test lbTel5 > 12, so the order of these two branches matters.
            lbTel5.Text = "21"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text > 12 And getal2.Text <> "0" And getal2.Text <> "" Then
            ' The range test for lbTel5 uses 12, and "0" is the getal2 value that skips it.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "2" And getal2.Text = "1" Then
            klik8.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "9    is    8  en  1"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Paars7.Visible = True
            Paars8.Visible = True
            Blauw9.Visible = True
        ElseIf lbTel6.Text = "2" And getal2.Text <> "1" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            ' Klik5l brings lbTel6 from 16 to 17, and this branch takes it to 18.
            lbTel6.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text > 13 And getal2.Text <> "1" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "2" And getal2.Text = "2" Then
            klik8.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            ' Example: 10 is 8 and 2, so Paars1 to Paars8 plus Blauw9 and Blauw10 are shown.
            raad0.Text = "10    is    8  en  2"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Paars7.Visible = True
            Paars8.Visible = True
            Blauw9.Visible = True
            Blauw10.Visible = True
        ElseIf lbTel7.Text = "2" And getal2.Text <> "2" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "24" Then
            ' Klik10l moves lbTel7 from 22 to 23. This tile takes it from 24 to 25.
            lbTel7.Text = "25"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text > 14 And getal2.Text <> "2" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "27" Then
            ' This is the single lbTel8 step on this tile, from 27 to 28.
            lbTel8.Text = "28"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text > 1 And getal2.Text <> "" Then
            ' Same lbTel8 catch-all as the other tiles. A filled getal2 that nothing above matched
            ' shows fout1 and foutx and clears getal1.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Tile 9 handler. It checks only lbTel6 (9 is 9 and 0) and lbTel7 (10 is 9 and 1) and has no
    ''' lbTel8 step. So once lbTel8 is past 1, a click on 9 with a filled getal2 that no earlier
    ''' case takes ends in the catch-all.
    ''' </summary>
    Private Sub Klik9l_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9l.Click
        getal1.Text = "9"
        ' The expected second part is the total minus 9, so lbTel6 needs 0 and lbTel7 needs 1.
        If lbTel6.Text = "2" And getal2.Text = "0" Then
            klik9.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "9    is    9  en  0"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Paars7.Visible = True
            Paars8.Visible = True
            Paars9.Visible = True
        ElseIf lbTel6.Text = "2" And getal2.Text <> "0" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "21" Then
            ' lbTel6 goes from 21 to 22 here, and Klik7l takes it on to 23.
            lbTel6.Text = "22"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text > 13 And getal2.Text <> "0" And getal2.Text <> "" Then
            ' The range test for lbTel6 uses 13, and "0" is the getal2 value that skips it.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "2" And getal2.Text = "1" Then
            klik9.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "10    is    9  en  1"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Paars7.Visible = True
            Paars8.Visible = True
            Paars9.Visible = True
            Blauw10.Visible = True
        ElseIf lbTel7.Text = "2" And getal2.Text <> "1" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "18" Then
            ' Klik6l brings lbTel7 from 17 to 18, and this branch takes it to 19.
            lbTel7.Text = "19"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text > 14 And getal2.Text <> "1" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text > 1 And getal2.Text <> "" Then
            ' With no lbTel8 step on this tile, this is the only lbTel8 case here. It needs lbTel8
            ' above 1 and a filled getal2.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Tile 10 handler. Only lbTel7 can ask for 10 as the first part, with 0 as the second. The
    ''' right answer shows all ten Paars blocks and no Blauw.
    ''' </summary>
    Private Sub Klik10l_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik10l.Click
        getal1.Text = "10"
        If lbTel7.Text = "2" And getal2.Text = "0" Then
            klik10.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "10    is    10  en  0"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Paars7.Visible = True
            Paars8.Visible = True
            Paars9.Visible = True
            Paars10.Visible = True
        ElseIf lbTel7.Text = "2" And getal2.Text <> "0" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "22" Then
            ' Klik4l moves lbTel7 from 21 to 22, this branch to 23, and Klik8l takes it later from
            ' 24.
            lbTel7.Text = "23"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text > 14 And getal2.Text <> "0" And getal2.Text <> "" Then
            ' The range test for lbTel7 uses 14. A getal2 of "0" skips it and falls through to the
            ' lbTel8 test.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text > 1 And getal2.Text <> "" Then
            ' Once lbTel8 is past 1, a filled getal2 that nothing above matched shows fout1 and
            ' foutx and clears getal1. Otherwise the click only leaves 10 in getal1.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

#End Region

End Class
