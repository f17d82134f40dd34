' Judges a click on the "2" card against the first number in getal1 and the texts of the labels
' lbTel1 to lbTel8, which are read in that order. A label group either accepts the card, or
' rejects it, or advances its label by one. Accepting reveals the next klik card, goed1 and goedx,
' and draws the split in raad0 and the coloured blocks. Rejecting clears getal2 and shows fout2
' and foutx. Advancing shows goed2. The handler only sets Visible to True and never to False, so
' any feedback shown earlier stays visible after it runs.
Partial Public Class splitsingen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for the "2" card. getal2 is set to "2" first, so every correct branch leaves it
    ''' showing, and each wrong branch clears it again. Branches are tested top to bottom and only
    ''' the first match runs, so a counter earlier in the chain takes precedence over every later
    ''' one.
    ''' </summary>
    Private Sub Klik2r_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2r.Click
        getal2.Text = "2"

        ' Correct answer when counter lbTel1 is "2" and the first number is 2. The same pattern
        ' repeats below: lbTelN at "2" pairs with getal1 equal to N+1.
        If lbTel1.Text = "2" And getal1.Text = "2" Then
            ' Each correct branch reveals the klik control named after the first number, here
            ' klik2 for a getal1 of "2".
            klik2.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            ' The split is drawn as purple blocks Paars1 up to the first number, then two blue
            ' blocks in the next positions, so the count matches the sum: Paars1, Paars2, Blauw3
            ' and Blauw4 make 4.
            raad0.Text = "4    is    2  en  2"
            Paars1.Visible = True
            Paars2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
        ElseIf lbTel1.Text = "2" And getal1.Text <> "2" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text > 2 And getal1.Text <> "2" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "2" And getal1.Text = "3" Then
            klik3.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "5    is    3  en  2"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
        ElseIf lbTel2.Text = "2" And getal1.Text <> "3" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text > 2 And getal1.Text <> "3" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "2" And getal1.Text = "4" Then
            klik4.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            ' Four purple blocks plus Blauw5 and Blauw6 make 6.
            raad0.Text = "6    is    4  en  2"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True

        ElseIf lbTel3.Text = "2" And getal1.Text <> "4" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text > 2 And getal1.Text <> "4" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" And getal1.Text = "5" Then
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
        ElseIf lbTel4.Text = "2" And getal1.Text <> "5" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text > 2 And getal1.Text <> "5" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "2" And getal1.Text = "6" Then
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
        ElseIf lbTel5.Text = "2" And getal1.Text <> "6" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text > 2 And getal1.Text <> "6" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "2" And getal1.Text = "7" Then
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
        ElseIf lbTel6.Text = "2" And getal1.Text <> "7" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text > 2 And getal1.Text <> "7" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "2" And getal1.Text = "8" Then
            klik8.Visible = True
            goed1.Visible = True
            goedx.Visible = True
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
        ElseIf lbTel7.Text = "2" And getal1.Text <> "8" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "7" Then
            lbTel7.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text > 2 And getal1.Text <> "8" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "5" Then
            lbTel8.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "7" Then
            lbTel8.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "8" Then
            lbTel8.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "10" Then
            lbTel8.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "11" Then
            lbTel8.Text = "12"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "15" Then
            lbTel8.Text = "16"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text > 1 And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        End If

    End Sub
End Class
