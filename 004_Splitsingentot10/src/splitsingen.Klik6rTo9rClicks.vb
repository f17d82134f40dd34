Option Explicit On

Partial Public Class splitsingen
    Inherits System.Windows.Forms.Form

    'Wij maken vijf modules.

    '1e module is 6 is 0 en 6, 7 is 1 en 6, 8 is 2 en 6, 9 is 3 en 6 en 10 is 4 en 6
    '2e module is 7 is 0 en 7, 8 is 1 en 7, 9 is 2 en 7, 10 is 3 en 7
    '3e module is 8 is 0 en 8, 9 is 1 en 8, 10 is 2 en 8
    '4e module is 9 is 0 en 9, 10 is 1 en 9
    '5e module is 10 is 0 en 10

    '6 opdelen is 0 en 6
    Private Sub Klik6r_Click_1(sender As System.Object, e As System.EventArgs) Handles Klik6r.Click
        ' getal2 is filled before any test, and every wrong branch clears it again. It keeps the
        ' clicked 6 only on a right answer, on a step branch, or when no branch matches.
        getal2.Text = "6"

        ' Only the first matching branch runs, so order matters. The exact "2" checks and the
        ' exact step value on a label must stay above that label's "> 2" test, or the wider test
        ' would catch them first and show wrong.
        If lbTel3.Text = "2" And getal1.Text = "0" Then
            klik0.Visible = True        'als de getal2 groter is dan 5 dan kun je de klik0 volgens de klasse 1 activeren.
            goed1.Visible = True
            goedx.Visible = True
            ' The sentence is built from fixed text, not from getal1 and getal2. A change to a
            ' split must be made in both the test and this string.
            raad0.Text = "6    is    0  en  6"
            Blauw1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True

        ElseIf lbTel3.Text = "2" And getal1.Text <> "0" And getal1.Text <> "" Then
            getal2.Text = ""
            ' These handlers only ever set Visible to True. Nothing here hides the goed, fout,
            ' klik or bead controls that an earlier answer showed.
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text > 2 And getal1.Text <> "0" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" And getal1.Text = "1" Then
            klik1.Visible = True        'als laatste getal 1 is dan kun je volgens de klasse 2 de klik1 activeren.
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "7    is    1  en  6"
            Paars1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True

        ElseIf lbTel4.Text = "2" And getal1.Text <> "1" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text > 2 And getal1.Text <> "1" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "2" And getal1.Text = "2" Then
            klik2.Visible = True        'als laatste getal 2 is dan kun je volgens de klasse 2 de klik2 activeren.
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "8    is    2  en  6"
            Paars1.Visible = True
            Paars2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True

        ElseIf lbTel5.Text = "2" And getal1.Text <> "2" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text > 2 And getal1.Text <> "2" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "2" And getal1.Text = "3" Then
            klik3.Visible = True        'als laatste getal 3 is dan kun je volgens de klasse 2 de klik3 activeren.
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "9    is    3  en  6"
            ' Purple beads count the first part and blue beads the rest. For 9 is 3 en 6,
            ' Paars1–Paars3 and Blauw4–Blauw9 give 9 beads in a row. Paars4 is the highest needed,
            ' since 10 − 6 = 4.
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True

        ElseIf lbTel6.Text = "2" And getal1.Text <> "3" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text > 2 And getal1.Text <> "3" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "2" And getal1.Text = "4" Then
            klik4.Visible = True        'als laatste getal 4 is dan kun je volgens de klasse 2 de klik4 activeren.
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

        ElseIf lbTel7.Text = "2" And getal1.Text <> "4" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "5" Then
            lbTel7.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text > 2 And getal1.Text <> "4" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text > 1 And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
        End If
    End Sub

    '7 opdelen is 0 en 7
    Private Sub Klik7r_Click_1(sender As System.Object, e As System.EventArgs) Handles Klik7r.Click

        '(Als je nu de 2 op het telraam zet dan moet je naar de 7 gaan en daarop drukken, vooral als de 2 op de eerste rij is gezet)
        getal2.Text = "7"

        ' This is the same chain as for 6, shifted one total up. lbTel4 (total 7) now expects
        ' first part 0, and the highest first part is 3, since 10 − 7 = 3. lbTel3 is never tested
        ' for this click.
        If lbTel4.Text = "2" And getal1.Text = "0" Then
            klik0.Visible = True        'als de getal2 groter is dan 5 dan kun je de klik0 volgens de klasse 1 activeren.
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "7    is    0  en  7"
            Blauw1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True

        ElseIf lbTel4.Text = "2" And getal1.Text <> "0" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "10"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text > 2 And getal1.Text <> "0" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "2" And getal1.Text = "1" Then
            klik1.Visible = True        'als laatste getal(wat hier op de raad0 komt) 1 is dan kun je volgens de klasse 2 de klik1 activeren.
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "8    is    1  en  7"
            Paars1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True

        ElseIf lbTel5.Text = "2" And getal1.Text <> "1" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text > 2 And getal1.Text <> "1" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "2" And getal1.Text = "2" Then
            klik2.Visible = True        'als laatste getal(wat hier op de raad0 komt) 2 is dan kun je volgens de klasse 2 de klik2 activeren.
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "9    is    2  en  7"
            Paars1.Visible = True
            Paars2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True

        ElseIf lbTel6.Text = "2" And getal1.Text <> "2" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "12"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text > 2 And getal1.Text <> "2" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "2" And getal1.Text = "3" Then
            klik3.Visible = True        'als laatste getal(wat hier op de raad0 komt) 3 is dan kun je volgens de klasse 2 de klik3 activeren.
            goed1.Visible = True
            goedx.Visible = True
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

        ElseIf lbTel7.Text = "2" And getal1.Text <> "3" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "4" Then
            lbTel7.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text > 2 And getal1.Text <> "3" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text > 1 And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        End If
    End Sub

    '8 opdelen is 0 en 8
    Private Sub Klik8r_Click_1(sender As System.Object, e As System.EventArgs) Handles Klik8r.Click
        getal2.Text = "8"

        ' Only totals 8 to 10 fit a second part of 8. So just lbTel5 (expects 0), lbTel6 (expects
        ' 1) and lbTel7 (expects 2) decide, before the lbTel8 fallback.
        If lbTel5.Text = "2" And getal1.Text = "0" Then
            klik0.Visible = True        'als de getal2 groter is dan 5 dan kun je de klik0 volgens de klasse 1 activeren.
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "8    is    0  en  8"
            Blauw1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True

        ElseIf lbTel5.Text = "2" And getal1.Text <> "0" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text > 2 And getal1.Text <> "0" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "2" And getal1.Text = "1" Then
            klik1.Visible = True        'als laatste getal(wat hier op de raad0 komt) 1 is dan kun je volgens de klasse 2 de klik1 activeren.
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "9    is    1  en  8"
            Paars1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True

        ElseIf lbTel6.Text = "2" And getal1.Text <> "1" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text > 2 And getal1.Text <> "1" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "2" And getal1.Text = "2" Then
            klik2.Visible = True        'als laatste getal(wat hier op de raad0 komt) 2 is dan kun je volgens de klasse 2 de klik2 activeren.
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "10    is    2  en  8"
            Paars1.Visible = True
            Paars2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
            Blauw10.Visible = True

        ElseIf lbTel7.Text = "2" And getal1.Text <> "2" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "13"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text > 2 And getal1.Text <> "2" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text > 1 And getal1.Text <> "" Then
            ' This is the same fallback as in the other handlers. Its "> 1" compare needs
            ' lbTel8.Text to hold digits, as the other numeric tests do.
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
        End If
    End Sub

    '9 opdelen is 0 en 9
    Private Sub Klik9r_Click_1(sender As System.Object, e As System.EventArgs) Handles Klik9r.Click
        getal2.Text = "9"

        ' Only totals 9 and 10 fit a second part of 9. So lbTel6 expects first part 0, lbTel7
        ' expects 1, and anything else reaches the lbTel8 fallback.
        If lbTel6.Text = "2" And getal1.Text = "0" Then
            klik0.Visible = True        'als de getal2 groter is dan 5 dan kun je de klik0 volgens de klasse 1 activeren.
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "9    is    0  en  9"
            Blauw1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True

        ElseIf lbTel6.Text = "2" And getal1.Text <> "0" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "11"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text > 2 And getal1.Text <> "0" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "2" And getal1.Text = "1" Then
            klik1.Visible = True        'als laatste getal(wat hier op de raad0 komt) 1 is dan kun je volgens de klasse 2 de klik1 activeren.
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "10    is    1  en  9"
            Paars1.Visible = True
            Blauw2.Visible = True
            Blauw3.Visible = True
            Blauw4.Visible = True
            Blauw5.Visible = True
            Blauw6.Visible = True
            Blauw7.Visible = True
            Blauw8.Visible = True
            Blauw9.Visible = True
            Blauw10.Visible = True

        ElseIf lbTel7.Text = "2" And getal1.Text <> "1" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel7.Text = "6" Then
            lbTel7.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text > 2 And getal1.Text <> "1" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text > 1 And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True
        End If
    End Sub


End Class
