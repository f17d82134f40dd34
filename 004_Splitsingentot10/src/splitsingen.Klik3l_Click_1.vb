' Handles a click on Klik3l in a form for splitting numbers up to 10, where 3 is offered as the
' first part. All state lives in control texts: the counters lbTel1 to lbTel8 pick which tier of
' tests applies, getal2 holds the second part, and getal1 receives the chosen first part. Each of
' the first seven tiers pairs one counter with one second part from 1 to 7. A match reveals the
' sum sentence in raad0 and the coloured blocks, and a mismatch reveals the fout markers. Some
' counter values are instead raised by one and marked correct whatever getal2 holds.
Partial Public Class splitsingen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes 3 as the first part of the split and checks it against the second part in getal2. Only
    ''' the first matching branch runs, so the order of the tests decides the outcome. This handler
    ''' only ever makes controls visible and never hides them.
    ''' </summary>
    Private Sub Klik3l_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik3l.Click
        ' This is set before the checks, and the wrong-answer branches on the counters clear it
        ' again.
        getal1.Text = "3"
        ' A lbTelN of "2" pairs with a second part of N. Three purple blocks plus N blue blocks,
        ' starting at Blauw4, make up 3 + N. For N = 1 that is Blauw4 alone and the total 4.
        If lbTel1.Text = "2" And getal2.Text = "1" Then
            ' klik3 and the goed markers signal success, and raad0 gets the sentence that the
            ' blocks below picture.
            klik3.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "4    is    3  en  1"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Blauw4.Visible = True
        ElseIf lbTel1.Text = "2" And getal2.Text <> "1" And getal2.Text <> "" Then
            ' A wrong second part while the counter is at "2" shows fout2 and leaves getal1 at 3.
            ' An empty getal2 never counts as wrong, so with counter "2" and nothing entered, the
            ' click falls through to later tiers.
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            ' This is tested before the numeric threshold below, so a counter of 12 becomes 13 and
            ' is marked good whatever getal2 holds. Otherwise 12 > 8 would take the wrong branch
            ' whenever getal2 is not 1.
            lbTel1.Text = "13" '+1
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text > 8 And getal2.Text <> "1" And getal2.Text <> "" Then
            ' The counter text is compared as a number here, so "13" > 8 holds. Unlike the fout2
            ' path, this wrong path clears the 3 written to getal1 at the top. With getal2 equal
            ' to 1 it does not fire, and testing moves on to lbTel2.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "2" And getal2.Text = "2" Then
            ' In the second tier, lbTel2 at "2" pairs with a second part of 2, giving 3 + 2 = 5
            ' with Blauw4 and Blauw5.
            klik3.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "5    is    3  en  2"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
        ElseIf lbTel2.Text = "2" And getal2.Text <> "2" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            ' This is the same raise-by-one step as for lbTel1, here turning 15 into 16.
            lbTel2.Text = "16" '+1
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text > 9 And getal2.Text <> "2" And getal2.Text <> "" Then
            ' Each later tier's threshold is one higher than the last: 9 here, then 10 and so on
            ' up to 14 for lbTel7.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "2" And getal2.Text = "3" Then
            ' 3 + 3 = 6 shows Blauw4 to Blauw6.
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
        ElseIf lbTel3.Text = "2" And getal2.Text <> "3" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            ' Here 11 becomes 12; the value that is raised differs per counter.
            lbTel3.Text = "12" '+1
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text > 10 And getal2.Text <> "3" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" And getal2.Text = "4" Then
            ' 3 + 4 = 7 shows Blauw4 to Blauw7.
            klik3.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "7    is    3  en  4"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
        ElseIf lbTel4.Text = "2" And getal2.Text <> "4" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15" '+1
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text > 11 And getal2.Text <> "4" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "2" And getal2.Text = "5" Then
            ' 3 + 5 = 8 adds Blauw8 to the blocks of the previous tier.
            klik3.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "8    is    3  en  5"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
        ElseIf lbTel5.Text = "2" And getal2.Text <> "5" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "19" '+1
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text > 12 And getal2.Text <> "5" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "2" And getal2.Text = "6" Then
            ' 3 + 6 = 9 adds Blauw9.
            klik3.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "9    is    3  en  6"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
        ElseIf lbTel6.Text = "2" And getal2.Text <> "6" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "21" '+1
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text > 13 And getal2.Text <> "6" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "2" And getal2.Text = "7" Then
            klik3.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            ' With 7 as the second part, every blue block up to Blauw10 shows, giving the largest
            ' split, 10.
            raad0.Text = "10    is    3  en  7"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
            Blauw10.Visible = True
        ElseIf lbTel7.Text = "2" And getal2.Text <> "7" And getal2.Text <> "" Then
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "15" Then
            ' For lbTel7 the raise step turns 15 into 16, and since 15 > 14 this must stay ahead
            ' of the threshold test.
            lbTel7.Text = "16" '+1
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text > 14 And getal2.Text <> "7" And getal2.Text <> "" Then
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "23" Then
            ' lbTel8 has no pairing value or second part of its own, only two raise steps: 23 to
            ' 24 and 29 to 30.
            lbTel8.Text = "24" '+1
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "29" Then
            lbTel8.Text = "30" '+1
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text > 1 And getal2.Text <> "" Then
            ' Any lbTel8 above 1 with some second part entered counts as wrong, whichever part it
            ' is, unless an earlier tier matched first. If no branch matches at all, the click
            ' only leaves getal1 set to 3.
            getal1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If

    End Sub

End Class
