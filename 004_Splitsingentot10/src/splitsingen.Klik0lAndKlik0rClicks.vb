' Handles the two zero buttons of a split-the-number exercise. Klik0l writes 0 into the first
' part, getal1, and judges the second part, getal2. Klik0r writes 0 into getal2 and judges getal1.
' The number being split is read from the shared counters: lbTel1 to lbTel7 hold the splits of 4
' to 10, and lbTel8 has only a wrong branch. A right answer shows a klik picture, goed1 and goedx,
' the split sentence in raad0 and one block per unit. A wrong answer shows fout pictures, and at
' certain counter values the counter is stepped up by one.
Partial Public Class splitsingen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when zero is clicked. The ElseIf chain stops at the first match, so the counters are
    ''' tested in order lbTel1 to lbTel8. An earlier counter's state decides the result even when a
    ''' later counter also matches.
    ''' </summary>
    Private Sub Klik0l_Click(sender As System.Object, e As System.EventArgs) Handles Klik0l.Click
        ' Zero is filled in as the first part of the split before any check. The past-range wrong
        ' branches clear it again.
        getal1.Text = "0"
        ' A counter at "2" with getal2 "4" is the right split, 4 is 0 and 4. One blue block is
        ' shown per unit, here Blauw1 to Blauw4.
        If lbTel1.Text = "2" And getal2.Text = "4" Then
            ' This branch only turns controls on and never hides any, so klik0, goed1, goedx and
            ' the blue blocks stay as they are after the click.
            klik0.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "4    is    0  en  4" : Blauw1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True
        ElseIf lbTel1.Text = "2" And getal2.Text <> "4" And getal2.Text <> "" Then
            ' At counter "2" a wrong answer shows fout2 and keeps the zero. Past the range, the
            ' fout1 branches clear it instead.
            fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel1.Text = "10" Then
            ' This test must stay above the "> 8" test. "10" moves to "11" and shows the right
            ' pictures. On the next click "11" is above 8, so any answer other than "4" then shows
            ' the wrong pictures.
            lbTel1.Text = "11" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text > 8 And getal2.Text <> "4" And getal2.Text <> "" Then
            ' Clearing getal1 removes the zero set at the start, so a wrong answer leaves the
            ' first part of the split empty.
            getal1.Text = "" : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "2" And getal2.Text = "5" Then
            ' The split of 5 is reached only when no lbTel1 branch matched, for example with
            ' lbTel1 at "0". It shows Blauw1 to Blauw5.
            klik0.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "5    is    0  en  5" : Blauw1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True
        ElseIf lbTel2.Text = "2" And getal2.Text <> "5" And getal2.Text <> "" Then
            fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            ' "13" is tested before the "> 9" test, which 13 would also pass; a match moves the
            ' counter to "14" and shows the right pictures whatever getal2 holds.
            lbTel2.Text = "14" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text > 9 And getal2.Text <> "5" And getal2.Text <> "" Then
            getal1.Text = "" : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "2" And getal2.Text = "6" Then
            ' The split of 6 follows the same four steps, with the special value "15" and the
            ' bound 10.
            klik0.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "6    is    0  en  6" : Blauw1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True : Blauw6.Visible = True
        ElseIf lbTel3.Text = "2" And getal2.Text <> "6" And getal2.Text <> "" Then
            fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            ' 15 is also above 10, so this test must come before the "> 10" test or "15" would
            ' count as wrong.
            lbTel3.Text = "16" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text > 10 And getal2.Text <> "6" And getal2.Text <> "" Then
            getal1.Text = "" : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "2" And getal2.Text = "7" Then
            ' The split of 7 shows Blauw1 to Blauw7 and writes "7 is 0 en 7" in raad0.
            klik0.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "7    is    0  en  7" : Blauw1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True : Blauw6.Visible = True : Blauw7.Visible = True
        ElseIf lbTel4.Text = "2" And getal2.Text <> "7" And getal2.Text <> "" Then
            fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            ' The special value "12" lies just above the bound 11, so the counter steps to "13"
            ' only because this test comes first.
            lbTel4.Text = "13" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text > 11 And getal2.Text <> "7" And getal2.Text <> "" Then
            getal1.Text = "" : fout1.Visible = True : foutx.Visible = True

            ' tel 1

            '4

        ElseIf lbTel1.Text = "2" And getal2.Text = "4" Then
            klik0.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "4    is    0  en  4" : Blauw1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True
        ElseIf lbTel1.Text = "2" And getal2.Text <> "4" And getal2.Text <> "" Then
            fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel1.Text = "10" Then
            lbTel1.Text = "11" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text > 8 And getal2.Text <> "4" And getal2.Text <> "" Then
            getal1.Text = "" : fout1.Visible = True : foutx.Visible = True

            '5

        ElseIf lbTel2.Text = "2" And getal2.Text = "5" Then
            klik0.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "5    is    0  en  5" : Blauw1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True
        ElseIf lbTel2.Text = "2" And getal2.Text <> "5" And getal2.Text <> "" Then
            fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text > 9 And getal2.Text <> "5" And getal2.Text <> "" Then
            getal1.Text = "" : fout1.Visible = True : foutx.Visible = True

            '6

        ElseIf lbTel3.Text = "2" And getal2.Text = "6" Then
            klik0.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "6    is    0  en  6" : Blauw1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True : Blauw6.Visible = True
        ElseIf lbTel3.Text = "2" And getal2.Text <> "6" And getal2.Text <> "" Then
            fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text > 10 And getal2.Text <> "6" And getal2.Text <> "" Then
            getal1.Text = "" : fout1.Visible = True : foutx.Visible = True

            '7

        ElseIf lbTel4.Text = "2" And getal2.Text = "7" Then
            klik0.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "7    is    0  en  7" : Blauw1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True : Blauw6.Visible = True : Blauw7.Visible = True
        ElseIf lbTel4.Text = "2" And getal2.Text <> "7" And getal2.Text <> "" Then
            fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text > 11 And getal2.Text <> "7" And getal2.Text <> "" Then
            getal1.Text = "" : fout1.Visible = True : foutx.Visible = True

            '8

        ElseIf lbTel5.Text = "2" And getal2.Text = "8" Then
            ' The split of 8 fills Blauw1 to Blauw8; it is tested only after every branch for
            ' lbTel1 to lbTel4 has failed.
            klik0.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "8    is    0  en  8" : Blauw1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True : Blauw6.Visible = True : Blauw7.Visible = True : Blauw8.Visible = True
        ElseIf lbTel5.Text = "2" And getal2.Text <> "8" And getal2.Text <> "" Then
            fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            ' "17" steps to "18" with the right pictures, and it is tested ahead of the "> 12"
            ' bound that 17 also passes.
            lbTel5.Text = "18" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text > 12 And getal2.Text <> "8" And getal2.Text <> "" Then
            ' From 13 up, any non-empty second part other than "8" clears the zero and shows
            ' fout1.
            getal1.Text = "" : fout1.Visible = True : foutx.Visible = True

            '9

        ElseIf lbTel6.Text = "2" And getal2.Text = "9" Then
            ' With getal2 "9", Blauw1 to Blauw9 are shown and Blauw10 keeps its current
            ' visibility.
            klik0.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "9    is    0  en  9" : Blauw1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True : Blauw6.Visible = True : Blauw7.Visible = True : Blauw8.Visible = True : Blauw9.Visible = True
        ElseIf lbTel6.Text = "2" And getal2.Text <> "9" And getal2.Text <> "" Then
            fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "23" Then
            ' "23" steps to "24" and is above the bound 13 of the next test, so the order of the
            ' two tests decides the result.
            lbTel6.Text = "24" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text > 13 And getal2.Text <> "9" And getal2.Text <> "" Then
            getal1.Text = "" : fout1.Visible = True : foutx.Visible = True

            '10

        ElseIf lbTel7.Text = "2" And getal2.Text = "10" Then
            ' Ten is the largest number in the game, so all ten blue blocks are shown.
            klik0.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "10    is    0  en  10" : Blauw1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True : Blauw6.Visible = True : Blauw7.Visible = True : Blauw8.Visible = True : Blauw9.Visible = True : Blauw10.Visible = True
        ElseIf lbTel7.Text = "2" And getal2.Text <> "10" And getal2.Text <> "" Then
            fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "23" Then
            ' As with lbTel6, "23" steps to "24" and is tested before the "> 14" bound.
            lbTel7.Text = "24" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text > 14 And getal2.Text <> "10" And getal2.Text <> "" Then
            getal1.Text = "" : fout1.Visible = True : foutx.Visible = True

        ElseIf lbTel8.Text > 1 And getal2.Text <> "" Then
            ' lbTel8 has no right branch: once it is above 1 and getal2 holds anything, the zero
            ' is cleared and fout1 shown.
            getal1.Text = "" : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' This handler mirrors Klik0l for the second part. The counters are tested in the same order,
    ''' lbTel1 to lbTel8, and the first match decides.
    ''' </summary>
    Private Sub Klik0r_Click(sender As System.Object, e As System.EventArgs) Handles Klik0r.Click
        ' The zero is set before any check. Every wrong branch below clears it again, unlike
        ' Klik0l, which keeps its zero on a wrong answer at counter "2".
        getal2.Text = "0"
        If lbTel1.Text = "2" And getal1.Text = "4" Then
            ' The right split 4 is 4 and 0. It shows klik4, named after the number, together with
            ' the sentence in raad0 and one purple block per unit, Paars1 to Paars4.
            klik4.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "4    is    4  en  0" : Paars1.Visible = True : Paars2.Visible = True : Paars3.Visible = True : Paars4.Visible = True
        ElseIf lbTel1.Text = "2" And getal1.Text <> "4" And getal1.Text <> "" Then
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel1.Text = "7" Then
            ' "7" is tested before the "> 2" test it also passes. A match moves the counter to "8"
            ' and shows goed2 instead of goed1, whatever getal1 holds.
            lbTel1.Text = "8" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text > 2 And getal1.Text <> "4" And getal1.Text <> "" Then
            ' Past counter 2, any non-empty first part other than "4" is wrong. With lbTel1 "5"
            ' and getal1 "2", the counter is not "2" or "7", 5 > 2 and "2" is not "4", so getal2
            ' is cleared and fout2 is shown.
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "2" And getal1.Text = "5" Then
            ' This is reached only when lbTel1 is below 2 or its first part is empty. With lbTel1
            ' at "5" and getal1 "5", the lbTel1 "> 2" branch has already shown fout2.
            klik5.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "5    is    5  en  0" : Paars1.Visible = True : Paars2.Visible = True : Paars3.Visible = True : Paars4.Visible = True : Paars5.Visible = True
        ElseIf lbTel2.Text = "2" And getal1.Text <> "5" And getal1.Text <> "" Then
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            ' "6" steps to "7" with goed2, ahead of the "> 2" bound that would treat it as a wrong
            ' answer.
            lbTel2.Text = "7" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text > 2 And getal1.Text <> "5" And getal1.Text <> "" Then
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "2" And getal1.Text = "6" Then
            klik6.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "6    is    6  en  0" : Paars1.Visible = True : Paars2.Visible = True : Paars3.Visible = True : Paars4.Visible = True : Paars5.Visible = True : Paars6.Visible = True
        ElseIf lbTel3.Text = "2" And getal1.Text <> "6" And getal1.Text <> "" Then
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            ' "7" steps to "8" with goed2, as in the lbTel1 series.
            lbTel3.Text = "8" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text > 2 And getal1.Text <> "6" And getal1.Text <> "" Then
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "2" And getal1.Text = "7" Then
            klik7.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "7    is    7  en  0" : Paars1.Visible = True : Paars2.Visible = True : Paars3.Visible = True : Paars4.Visible = True : Paars5.Visible = True : Paars6.Visible = True : Paars7.Visible = True
        ElseIf lbTel4.Text = "2" And getal1.Text <> "7" And getal1.Text <> "" Then
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            ' "3" is the lowest value above the bound 2, so this step to "4" must stay above the
            ' "> 2" test.
            lbTel4.Text = "4" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text > 2 And getal1.Text <> "7" And getal1.Text <> "" Then
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "2" And getal1.Text = "8" Then
            klik8.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "8    is    8  en  0" : Paars1.Visible = True : Paars2.Visible = True : Paars3.Visible = True : Paars4.Visible = True : Paars5.Visible = True : Paars6.Visible = True : Paars7.Visible = True : Paars8.Visible = True
        ElseIf lbTel5.Text = "2" And getal1.Text <> "8" And getal1.Text <> "" Then
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text > 2 And getal1.Text <> "8" And getal1.Text <> "" Then
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "2" And getal1.Text = "9" Then
            klik9.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "9    is    9  en  0" : Paars1.Visible = True : Paars2.Visible = True : Paars3.Visible = True : Paars4.Visible = True : Paars5.Visible = True : Paars6.Visible = True : Paars7.Visible = True : Paars8.Visible = True : Paars9.Visible = True
        ElseIf lbTel6.Text = "2" And getal1.Text <> "9" And getal1.Text <> "" Then
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            ' "12" steps to "13" with goed2 before the "> 2" bound is tested.
            lbTel6.Text = "13" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text > 2 And getal1.Text <> "9" And getal1.Text <> "" Then
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "2" And getal1.Text = "10" Then
            ' Ten is the largest number, so all ten purple blocks are shown.
            klik10.Visible = True : goed1.Visible = True : goedx.Visible = True : raad0.Text = "10    is    10  en  0" : Paars1.Visible = True : Paars2.Visible = True : Paars3.Visible = True : Paars4.Visible = True : Paars5.Visible = True : Paars6.Visible = True : Paars7.Visible = True : Paars8.Visible = True : Paars9.Visible = True : Paars10.Visible = True
        ElseIf lbTel7.Text = "2" And getal1.Text <> "10" And getal1.Text <> "" Then
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "11" Then
            ' "11" steps to "12" with goed2 before the "> 2" bound is tested.
            lbTel7.Text = "12" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text > 2 And getal1.Text <> "10" And getal1.Text <> "" Then
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        ElseIf lbTel8.Text > 1 And getal1.Text <> "" Then
            getal2.Text = "" : fout2.Visible = True : foutx.Visible = True
        End If
    End Sub
End Class
