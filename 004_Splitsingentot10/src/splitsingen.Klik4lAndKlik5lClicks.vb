' Checks a click on the 4 or 5 tile, the first part of a split, against the question the counter
' labels currently ask. Each handler writes its number into getal1, then runs one ElseIf chain
' over lbTel1 to lbTel8 and the second part in getal2. A label at "2" marks the open question. The
' matching branch then shows either the goed marks, the sentence in raad0 and the Paars and Blauw
' blocks, or a fout mark. Other exact label values are steps that move one counter on by one.
' These values link up with the other tile handlers, so a counter only advances when the tiles are
' clicked in the order the values form.
Partial Public Class splitsingen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for the 4 tile. It only ever sets Visible to True and sets text; it hides nothing,
    ''' so marks and blocks already shown stay up after this click.
    ''' </summary>
    Private Sub Klik4l_Click_1(sender As Object, e As EventArgs) Handles Klik4l.Click

        ' getal1 keeps this value on the right, fout2, step and no-match paths. Only the range
        ' branches and the lbTel8 catch-all clear it again.
        getal1.Text = "4"

        ' ElseIf order decides which task a click answers. lbTel1 is tested first and lbTel8 last,
        ' and only the first matching branch runs, so one click changes at most one counter. Here
        ' lbTel1 = "2" asks 4 + 0 = 4; the later blocks ask 4 + 1 = 5 up to 4 + 6 = 10.
        If lbTel1.Text = "2" And getal2.Text = "0" Then
            ' With lbTel1 at "2" and getal2 still empty, neither this branch nor the next matches.
            ' The click then falls through to the later tests, where only the step branches ignore
            ' getal2.
            klik4.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            ' The blocks follow the sentence: one Paars label per unit of the first part, then
            ' Blauw labels numbered on up to the total. For example, 7 is 4 en 3 shows Paars1 to
            ' Paars4 and Blauw5 to Blauw7.
            raad0.Text = "4    is    4  en  0"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
        ElseIf lbTel1.Text = "2" And getal2.Text <> "0" And getal2.Text <> "" Then
            ' For the total 4 the only right second part is 0, so a getal2 of, say, "3" lands here
            ' and getal1 keeps its 4.
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel1.Text = "11" Then
            ' This step ignores getal2 and moves lbTel1 from 11 to 12, so a second click on this
            ' tile no longer matches it. It must stay above the range test, because "11" also
            ' passes lbTel1 > 8 and would be marked wrong.
            lbTel1.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text > 8 And getal2.Text <> "0" And getal2.Text <> "" Then
            ' In the range branches the chosen tile is cleared again, unlike in the fout2
            ' branches, so the pupil has to pick again.
            getal1.Text = ""
            ' The condition compares label text with a number, so VB converts the text to a number
            ' first: "12" > 8 holds although "12" sorts before "8" as text. If getal2 holds 0, the
            ' right part for 4, this branch is skipped and the later labels are tested.
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "2" And getal2.Text = "1" Then
            ' Each later block repeats the same four cases for the next label. The label number
            ' plus 3 gives the total, and the expected getal2 is that total minus 4: lbTel2 asks 5
            ' = 4 + 1, and lbTel7 asks 10 = 4 + 6.
            klik4.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "5    is    4  en  1"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Blauw5.Visible = True
        ElseIf lbTel2.Text = "2" And getal2.Text <> "1" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            ' This tile moves lbTel2 from 12 to 13, while Klik5l moves it from 14 to 15. A click
            ' matches only a value its own handler lists.
            lbTel2.Text = "13"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text > 9 And getal2.Text <> "1" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "2" And getal2.Text = "2" Then
            klik4.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "6    is    4  en  2"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
        ElseIf lbTel3.Text = "2" And getal2.Text <> "2" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            ' Klik6l moves lbTel3 from 16 to 17, and this branch then takes 17 to 18. So tile 6
            ' has to be clicked before tile 4 for this counter to go on.
            lbTel3.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text > 10 And getal2.Text <> "2" And getal2.Text <> "" Then
            ' The range threshold rises by one per label, from 8 for lbTel1 to 14 for lbTel7. The
            ' getal2 value it skips is the right second part for that label. A label over its
            ' threshold with getal2 empty never reaches this branch.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" And getal2.Text = "3" Then
            klik4.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "7    is    4  en  3"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
        ElseIf lbTel4.Text = "2" And getal2.Text <> "3" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text > 11 And getal2.Text <> "3" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "2" And getal2.Text = "4" Then
            klik4.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "8    is    4  en  4"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
        ElseIf lbTel5.Text = "2" And getal2.Text <> "4" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            ' Klik5l moves lbTel5 from 14 to 15, the value this branch takes on to 16.
            lbTel5.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text > 12 And getal2.Text <> "4" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "2" And getal2.Text = "5" Then
            klik4.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "9    is    4  en  5"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
        ElseIf lbTel6.Text = "2" And getal2.Text <> "5" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text > 13 And getal2.Text <> "5" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "2" And getal2.Text = "6" Then
            klik4.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "10    is    4  en  6"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
            Blauw10.Visible = True
        ElseIf lbTel7.Text = "2" And getal2.Text <> "6" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "21" Then
            ' Here lbTel7 goes from 21 to 22. Klik5l brings it from 20 to 21, and Klik10l takes it
            ' on from 22 to 23.
            lbTel7.Text = "22"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text > 14 And getal2.Text <> "6" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "28" Then
            ' The lbTel8 steps are tested last, so they run only when every earlier branch failed.
            ' For example, with lbTel7 at 25 and getal2 at "3", the lbTel7 range branch above
            ' takes the click, because 25 > 14 and "3" is not "6".
            lbTel8.Text = "29"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "33" Then
            ' This tile takes both 33 and 34, so two clicks on 4 in a row carry lbTel8 from 33 to
            ' 35. A single click moves it once, since only the first matching branch runs.
            lbTel8.Text = "34"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "34" Then
            lbTel8.Text = "35"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text > 1 And getal2.Text <> "" Then
            ' Once lbTel8 is above 1, any click with a filled getal2 that nothing above took is
            ' marked wrong and getal1 is cleared. While lbTel8 is still 0, as btSluit_Click_1
            ' leaves it, such a click changes nothing here.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Handler for the 5 tile. lbTel1 is never tested here, so the chain starts at lbTel2, where 5
    ''' + 0 = 5 is asked; the later blocks go up to 5 + 5 = 10.
    ''' </summary>
    Private Sub Klik5l_Click_1(sender As Object, e As EventArgs) Handles Klik5l.Click

        ' The layout matches Klik4l, but the expected second part is the total minus 5. So lbTel3
        ' (total 6) needs 1 and lbTel7 (total 10) needs 5.
        getal1.Text = "5"

        If lbTel2.Text = "2" And getal2.Text = "0" Then
            ' For 5 and 0, all five Paars blocks show and no Blauw. Each larger total adds the
            ' Blauw blocks numbered from 6 up to that total.
            klik5.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "5    is    5  en  0"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
        ElseIf lbTel2.Text = "2" And getal2.Text <> "0" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            ' The value 14 also passes the range test lbTel2 > 9 below, so this step has to stay
            ' above it or the click would be marked wrong.
            lbTel2.Text = "15"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text > 9 And getal2.Text <> "0" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "2" And getal2.Text = "1" Then
            klik5.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "6    is    5  en  1"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Blauw6.Visible = True
        ElseIf lbTel3.Text = "2" And getal2.Text <> "1" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            ' lbTel3 moves from 13 to 14 on this tile. Klik6l takes it at 16 and Klik4l at 17.
            lbTel3.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text > 10 And getal2.Text <> "1" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" And getal2.Text = "2" Then
            klik5.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "7    is    5  en  2"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
        ElseIf lbTel4.Text = "2" And getal2.Text <> "2" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text > 11 And getal2.Text <> "2" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "2" And getal2.Text = "3" Then
            klik5.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "8    is    5  en  3"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
        ElseIf lbTel5.Text = "2" And getal2.Text <> "3" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            ' This branch takes lbTel5 from 14 to 15, the value Klik4l then moves on to 16.
            lbTel5.Text = "15"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text > 12 And getal2.Text <> "3" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "2" And getal2.Text = "4" Then
            klik5.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "9    is    5  en  4"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
        ElseIf lbTel6.Text = "2" And getal2.Text <> "4" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            ' lbTel6 goes from 16 to 17 here, and Klik8l takes it from 17 to 18.
            lbTel6.Text = "17"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text > 13 And getal2.Text <> "4" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "2" And getal2.Text = "5" Then
            klik5.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "10    is    5  en  5"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
            Blauw10.Visible = True
        ElseIf lbTel7.Text = "2" And getal2.Text <> "5" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "20" Then
            ' lbTel7 goes from 20 to 21 here, and Klik4l takes it on from 21 to 22.
            lbTel7.Text = "21"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text > 14 And getal2.Text <> "5" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "22" Then
            ' Klik7l moves lbTel8 from 21 to 22, and this branch from 22 to 23.
            lbTel8.Text = "23"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "25" Then
            ' This tile takes both 25 and 26, so two clicks on 5 in a row carry lbTel8 from 25 to
            ' 27, where Klik8l takes over.
            lbTel8.Text = "26"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "26" Then
            lbTel8.Text = "27"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "31" Then
            ' Klik7l brings lbTel8 from 30 to 31, this branch to 32, and Klik6l to 33.
            lbTel8.Text = "32"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text > 1 And getal2.Text <> "" Then
            ' As in Klik4l, once lbTel8 is past 1, a filled getal2 that no branch above matched is
            ' marked wrong and getal1 is emptied.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If

    End Sub
End Class
