' Handles a click on the 3 button in a number-splitting exercise by putting 3 in getal2 and
' judging it against the first number already in getal1. The lbTel1 to lbTel8 labels are read as
' shared state, and this handler also rewrites some of them. Each of lbTel1 to lbTel7 pairs with
' one first number from 1 to 7. A label text of "2" plus that number shows the right-answer marks,
' the sum in raad0 and a row of counters, while a label above 2 with a different non-empty first
' number clears getal2 and shows the wrong-answer marks. Some single label values are instead
' stepped to a fixed next value with the goed2 mark, and lbTel8 has only such steps plus a
' wrong-answer branch.
Partial Public Class splitsingen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles picking 3 as the second number. The lbTel labels are tested in order 1 to 8, and the
    ''' first matching branch wins, so an earlier label that matches keeps every later group from
    ''' being checked.
    ''' </summary>
    Private Sub Klik3r_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3r.Click
        ' Set before any check. The wrong-answer branches clear it again, and if no branch
        ' matches, the 3 stays shown.
        getal2.Text = "3"

        ' Correct when the first number is 1, giving the split 4 = 1 + 3. Paars1 is the one purple
        ' counter and Blauw2 to Blauw4 continue the row, so the blue numbering starts right after
        ' the last purple counter.
        If lbTel1.Text = "2" And getal1.Text = "1" Then
            ' This handler only makes marks and counters visible. Nothing here hides them again.
            klik1.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            ' The sum shown is the first number plus 3, so getal1 "1" gives 4. Each correct branch
            ' below follows this pattern, up to 10 for getal1 "7".
            raad0.Text = "4    is    1  en  3"
            Paars1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True

        ElseIf lbTel1.Text = "2" And getal1.Text <> "1" And getal1.Text <> "" Then
            ' Reached when lbTel1 is "2" and getal1 holds another first number, such as "2".
            ' Clearing getal2 undoes the 3 set at the top. An empty getal1 skips this branch, so
            ' the checks move on to the lbTel2 group.
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel1.Text = "5" Then
            ' This comes before the general wrong-answer branch, so a label value of "5" is
            ' stepped to "6" whatever getal1 holds, even when it is empty. A later click then
            ' finds "6", which the next branch marks wrong unless getal1 is "1" or empty.
            lbTel1.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text > 2 And getal1.Text <> "1" And getal1.Text <> "" Then
            ' The > 2 test converts the label text to a number, so "10" counts as above 2 while
            ' "1" and "2" do not. Those values fall through to the lbTel2 checks.
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        ElseIf lbTel2.Text = "2" And getal1.Text = "2" Then
            ' With getal1 "2" this is reached only when no lbTel1 branch matched, for example
            ' lbTel1 "1". Two purple counters match the first number, and Blauw3 to Blauw5
            ' continue the row as the three added counters.
            klik2.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "5    is    2  en  3"
            Paars1.Visible = True
            Paars2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True

        ElseIf lbTel2.Text = "2" And getal1.Text <> "2" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "8" Then
            ' As in the lbTel1 group, stepping "8" to "9" comes before the general wrong-answer
            ' test, so it happens regardless of getal1.
            lbTel2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text > 2 And getal1.Text <> "2" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        ElseIf lbTel3.Text = "2" And getal1.Text = "3" Then
            ' The purple count always equals getal1, here 3, and the blue numbering picks up at
            ' the next counter for three more, Blauw4 to Blauw6.
            klik3.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "6    is    3  en  3"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True

        ElseIf lbTel3.Text = "2" And getal1.Text <> "3" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "3" Then
            ' If this branch did not come first, a value of "3" would be caught by the > 2
            ' wrong-answer test below.
            lbTel3.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text > 2 And getal1.Text <> "3" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++'+++++++++++++++++++++++++++++++++++++++++++++++++
        ElseIf lbTel4.Text = "2" And getal1.Text = "4" Then
            ' For getal1 "4", four purple counters and Blauw5 to Blauw7 make the seven counters of
            ' the shown sum.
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


        ElseIf lbTel4.Text = "2" And getal1.Text <> "4" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" Then
            ' Stepping "5" to "6" happens here no matter which first number was picked.
            lbTel4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text > 2 And getal1.Text <> "4" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++'+++++++++++++++++++++++++++++++++++++++++++++++++
        ElseIf lbTel5.Text = "2" And getal1.Text = "5" Then
            ' For getal1 "5", five purple counters and Blauw6 to Blauw8 make the eight counters of
            ' the sum.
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

        ElseIf lbTel5.Text = "2" And getal1.Text <> "5" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "8" Then
            ' Stepping "8" to "9" happens here no matter which first number was picked.
            lbTel5.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text > 2 And getal1.Text <> "5" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        ElseIf lbTel6.Text = "2" And getal1.Text = "6" Then
            ' For getal1 "6", six purple counters and Blauw7 to Blauw9 make the nine counters of
            ' the sum.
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


        ElseIf lbTel6.Text = "2" And getal1.Text <> "6" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "9" Then
            ' The new text "10" has two digits, and the > 2 test on a later click still compares
            ' it as a number.
            lbTel6.Text = "10"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text > 2 And getal1.Text <> "6" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        ElseIf lbTel7.Text = "2" And getal1.Text = "7" Then
            ' This is the largest split this handler accepts. Seven purple counters and Blauw8 to
            ' Blauw10 fill the row up to ten.
            klik7.Visible = True
            goed1.Visible = True
            goedx.Visible = True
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

        ElseIf lbTel7.Text = "2" And getal1.Text <> "7" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "3" Then
            ' As in the lbTel3 group, this step has to come before the > 2 test or "3" would be
            ' marked wrong.
            lbTel7.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text > 2 And getal1.Text <> "7" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "2" Then
            ' lbTel8 has no correct-answer branch. The values "2", "4", "12" and "14" step up by
            ' one, while "16" jumps to "21". None of these steps looks at getal1.
            lbTel8.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "4" Then
            lbTel8.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "12" Then
            lbTel8.Text = "13"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "14" Then
            lbTel8.Text = "15"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "16" Then
            lbTel8.Text = "21"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text > 1 And getal1.Text <> "" Then
            ' This last test uses > 1 and ignores which first number was picked, so any non-empty
            ' getal1 is marked wrong here. If nothing matches, the 3 stays in getal2 and no mark
            ' is shown.
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        End If


    End Sub


End Class
