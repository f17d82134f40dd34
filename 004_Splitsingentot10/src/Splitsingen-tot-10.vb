' Handles the right-hand number buttons 4 and 5 in an exercise where a number up to 10 is split
' into two parts. Each click puts its digit in getal2 and then runs one long If/ElseIf chain that
' reads the counter labels lbTel1 to lbTel8 and the first part in getal1. The first branch that
' matches decides the outcome. A counter of "2" with the expected first part is a correct split:
' the code shows the klik button for that part and the goed markers, writes the sentence into
' raad0, and shows purple blocks for the first part and blue blocks for the second. Certain other
' counter values accept the click and move the counter up by one, while a mismatch clears getal2
' and shows the fout markers.
Partial Public Class splitsingen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button 4 on the right. Row lbTelN covers the total N plus 3, so lbTel1 checks 4 as 0 and 4,
    ''' lbTel2 checks 5 as 1 and 4, and so on up to lbTel7, which checks 10 as 6 and 4. lbTel8 has
    ''' only plain counter steps.
    ''' </summary>
    Private Sub Klik4r_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4r.Click  '4
        ' The digit is shown first and only a wrong branch removes it, so it stays visible after a
        ' correct answer or when no branch matches.
        getal2.Text = "4"
        ' Row for 4: counter "2" with first part 0 is the correct split. If this row's counter is
        ' "2" but getal1 is empty, no branch of this row matches and control falls through to the
        ' later rows.
        If lbTel1.Text = "2" And getal1.Text = "0" Then
            klik0.Visible = True : goed1.Visible = True : goedx.Visible = True  '0
            raad0.Text = "4    is    0  en  4"
            ' All of blocks 1 to 4 are blue because the first part is 0, so no purple block
            ' appears.
            Blauw1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True

        ElseIf lbTel1.Text = "2" And getal1.Text <> "0" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True

        ElseIf lbTel1.Text = "6" Then
            lbTel1.Text = "7" : goed2.Visible = True : goedx.Visible = True   '  6

        ElseIf lbTel1.Text > 2 And getal1.Text <> "0" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True

        ElseIf lbTel2.Text = "2" And getal1.Text = "1" Then
            klik1.Visible = True : goed1.Visible = True : goedx.Visible = True  '  1
            raad0.Text = "5    is    1  en  4"
            ' Purple block 1 stands for the 1 and blue blocks 2 to 5 stand for the 4, so together
            ' they make 5.
            Paars1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True

        ElseIf lbTel2.Text = "2" And getal1.Text <> "1" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6" : goed2.Visible = True : goedx.Visible = True  '  5

        ElseIf lbTel2.Text > 2 And getal1.Text <> "1" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "2" And getal1.Text = "2" Then
            klik2.Visible = True : goed1.Visible = True : goedx.Visible = True  '  2
            raad0.Text = "6    is    2  en  4"
            Paars1.Visible = True : Paars2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True : Blauw6.Visible = True

        ElseIf lbTel3.Text = "2" And getal1.Text <> "2" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10" : goed2.Visible = True : goedx.Visible = True  '  9

        ElseIf lbTel3.Text > 2 And getal1.Text <> "2" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "2" And getal1.Text = "3" Then
            klik3.Visible = True : goed1.Visible = True : goedx.Visible = True  '  3
            raad0.Text = "7    is    3  en  4"
            Paars1.Visible = True : Paars2.Visible = True : Paars3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True : Blauw6.Visible = True : Blauw7.Visible = True

        ElseIf lbTel4.Text = "2" And getal1.Text <> "3" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text > 2 And getal1.Text <> "3" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel5.Text = "2" And getal1.Text = "4" Then '  4
            klik4.Visible = True : goed1.Visible = True : goedx.Visible = True
            raad0.Text = "8    is    4  en  4"
            Paars1.Visible = True : Paars2.Visible = True : Paars3.Visible = True : Paars4.Visible = True : Blauw5.Visible = True : Blauw6.Visible = True : Blauw7.Visible = True : Blauw8.Visible = True

        ElseIf lbTel5.Text = "2" And getal1.Text <> "4" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6" : goed2.Visible = True : goedx.Visible = True   '  5

        ElseIf lbTel5.Text > 2 And getal1.Text <> "4" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel6.Text = "2" And getal1.Text = "5" Then  '  5
            klik5.Visible = True : goed1.Visible = True : goedx.Visible = True
            raad0.Text = "9    is    5  en  4"
            Paars1.Visible = True : Paars2.Visible = True : Paars3.Visible = True : Paars4.Visible = True : Paars5.Visible = True
            Blauw6.Visible = True : Blauw7.Visible = True : Blauw8.Visible = True : Blauw9.Visible = True

        ElseIf lbTel6.Text = "2" And getal1.Text <> "5" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "9" : goed2.Visible = True : goedx.Visible = True  '  8

        ElseIf lbTel6.Text > 2 And getal1.Text <> "5" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel7.Text = "2" And getal1.Text = "6" Then '  6
            klik6.Visible = True : goed1.Visible = True : goedx.Visible = True
            raad0.Text = "10    is    6  en  4"
            Paars1.Visible = True : Paars2.Visible = True : Paars3.Visible = True : Paars4.Visible = True : Paars5.Visible = True : Paars6.Visible = True
            Blauw7.Visible = True : Blauw8.Visible = True : Blauw9.Visible = True : Blauw10.Visible = True

        ElseIf lbTel7.Text = "2" And getal1.Text <> "6" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel7.Text = "9" Then
            lbTel7.Text = "10" : goed2.Visible = True : goedx.Visible = True   '9

        ElseIf lbTel7.Text > 2 And getal1.Text <> "6" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel8.Text = "3" Then '   3
            lbTel8.Text = "4" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "9" Then
            lbTel8.Text = "10" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text = "13" Then
            lbTel8.Text = "14" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel8.Text > 1 And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True

        End If
    End Sub
    '  ---------- 5 r -------------------  
    Private Sub Klik5r_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5r.Click  '5
        getal2.Text = "5"

        ' Row for 5: first part 0 gives five blue blocks and no purple ones.
        If lbTel2.Text = "2" And getal1.Text = "0" Then
            klik0.Visible = True : goed1.Visible = True : goedx.Visible = True  '0
            raad0.Text = "5    is    0  en  5"
            Blauw1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True

        ElseIf lbTel2.Text = "2" And getal1.Text <> "0" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8" : goed2.Visible = True : goedx.Visible = True  '7

        ElseIf lbTel2.Text > 2 And getal1.Text <> "0" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "2" And getal1.Text = "1" Then  '1
            klik1.Visible = True : goed1.Visible = True : goedx.Visible = True
            raad0.Text = "6    is    1  en  5"
            Paars1.Visible = True : Blauw2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True : Blauw6.Visible = True

        ElseIf lbTel3.Text = "2" And getal1.Text <> "1" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6" : goed2.Visible = True : goedx.Visible = True  '5

        ElseIf lbTel3.Text > 2 And getal1.Text <> "1" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "2" And getal1.Text = "2" Then '2
            klik2.Visible = True : goed1.Visible = True : goedx.Visible = True
            raad0.Text = "7    is    2  en  5"
            Paars1.Visible = True : Paars2.Visible = True : Blauw3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True : Blauw6.Visible = True : Blauw7.Visible = True

        ElseIf lbTel4.Text = "2" And getal1.Text <> "2" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11" : goed2.Visible = True : goedx.Visible = True  '10

        ElseIf lbTel4.Text > 2 And getal1.Text <> "2" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel5.Text = "2" And getal1.Text = "3" Then '3
            klik3.Visible = True : goed1.Visible = True : goedx.Visible = True
            raad0.Text = "8    is    3  en  5"
            Paars1.Visible = True : Paars2.Visible = True : Paars3.Visible = True : Blauw4.Visible = True : Blauw5.Visible = True : Blauw6.Visible = True : Blauw7.Visible = True : Blauw8.Visible = True

        ElseIf lbTel5.Text = "2" And getal1.Text <> "3" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5" : goed2.Visible = True : goedx.Visible = True    '4


        ElseIf lbTel5.Text > 2 And getal1.Text <> "3" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel6.Text = "2" And getal1.Text = "4" Then
            klik4.Visible = True : goed1.Visible = True : goedx.Visible = True  '4
            raad0.Text = "9    is    4  en  5"
            Paars1.Visible = True : Paars2.Visible = True : Paars3.Visible = True : Paars4.Visible = True : Blauw5.Visible = True : Blauw6.Visible = True : Blauw7.Visible = True : Blauw8.Visible = True : Blauw9.Visible = True

        ElseIf lbTel6.Text = "2" And getal1.Text <> "4" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "6" : goed2.Visible = True : goedx.Visible = True  '5

        ElseIf lbTel6.Text > 2 And getal1.Text <> "4" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel7.Text = "2" And getal1.Text = "5" Then   '5
            klik5.Visible = True : goed1.Visible = True : goedx.Visible = True
            raad0.Text = "10    is    5  en  5"
            Paars1.Visible = True : Paars2.Visible = True : Paars3.Visible = True : Paars4.Visible = True : Paars5.Visible = True
            Blauw6.Visible = True : Blauw7.Visible = True : Blauw8.Visible = True : Blauw9.Visible = True : Blauw10.Visible = True

        ElseIf lbTel7.Text = "2" And getal1.Text <> "5" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel7.Text = "8" Then
            lbTel7.Text = "9" : goed2.Visible = True : goedx.Visible = True  '8

        ElseIf lbTel7.Text > 2 And getal1.Text <> "5" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True


        ElseIf lbTel8.Text = "6" Then  '6
            lbTel8.Text = "7" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel8.Text > 1 And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True : foutx.Visible = True

        End If
    End Sub
End Class
