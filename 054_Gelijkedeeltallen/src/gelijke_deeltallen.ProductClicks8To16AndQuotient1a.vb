' Scores the answer buttons lb8b to lb16b and the quotient box quot1a on a step-by-step exercise
' form, where the current step is held as text in the labels lbTel5, lbTel6 and lbTel7. Each
' button handler tests lbTel5, then lbTel6, against the steps at which that button is the right
' pick. A match moves that label on by one step and shows a goed circle plus goedx; no match shows
' fout1c and foutx and leaves the steps alone. The quot1a handler reads the step in lbTel7 and
' checks the typed quotient against the value for that step, showing goed1a on a match or blanking
' the box and putting the expected value in hulp4a on a miss. Steps chain across buttons: a
' correct pick often lands on a step listed by another handler, which then becomes the button that
' scores.
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    Private Sub lb8b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8b.Click
        ' Steps are compared as exact strings, so "17" matches but "017" does not. All of lbTel5's
        ' steps are tried before lbTel6 is looked at, so when both labels sit on a listed step
        ' only lbTel5 moves; e.g. lbTel5 = "17" and lbTel6 = "26" gives lbTel5 = "18" and lbTel6
        ' still "26".
        If lbTel5.Text = "17" Then
            ' Advancing the step means a second click on lb8b no longer matches: 18 is not listed
            ' here, so it lands in the Else branch unless lbTel6 holds a listed step.
            lbTel5.Text = "18"
            goed1c.Visible = True 'Antwoord correct, 1 cirkel oplichten
            goedx.Visible = True 'Juist vinkje tonen
        ElseIf lbTel5.Text = "26" Then
            ' Step 26 becomes 27, a step of lb12b, which in turn leads to 28 for lb10b: a chain 26
            ' → 27 → 28 → 29 over three buttons.
            lbTel5.Text = "27"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "38" Then
            lbTel5.Text = "39"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "27"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "38" Then
            lbTel6.Text = "39"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            'Antwoord niet correct, foute cirkel oplichten
            fout1c.Visible = True
            'Fout kruisje tonen
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb9b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9b.Click
        ' Same scheme with steps 8, 22 and 31; the circle differs per step, with step 31 lighting
        ' goed1c while 8 and 22 light goed2c.
        If lbTel5.Text = "8" Then
            lbTel5.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "32"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "23"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "32"
            goed1c.Visible = True
            goedx.Visible = True
        Else
            ' A wrong click leaves both step labels unchanged, so the same step is still open for
            ' the next click.
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb10b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10b.Click
        ' Four steps lead to this button: 4, 19, 28 and 41; 28 lights goed2c, the others goed1c.
        ' Step 4 comes from lb11b's step 3 only indirectly; here it simply becomes 5.
        If lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "20"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "28" Then
            lbTel5.Text = "29"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "41" Then
            lbTel5.Text = "42"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "20"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" Then
            lbTel6.Text = "29"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "41" Then
            lbTel6.Text = "42"
            goed1c.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb11b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11b.Click
        ' Steps 2, 14, 36 and 39. Step 36 lights goed3c, which among these buttons only lb11b,
        ' lb12b (step 24) and lb14b (step 48) do.
        If lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "37"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "39" Then
            lbTel5.Text = "40"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            lbTel6.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "36" Then
            lbTel6.Text = "37"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "39" Then
            lbTel6.Text = "40"
            goed1c.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb12b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12b.Click
        ' Step 27 advances to 28, which is a step of lb10b, so after a correct pick here lb10b is
        ' the next button that scores.
        If lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "42" Then
            lbTel5.Text = "43"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "25"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "27" Then
            lbTel6.Text = "28"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "42" Then
            lbTel6.Text = "43"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb13b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb13b.Click
        ' Steps 6, 20 and 45; 45 advances to 46, a step of lb15b, so lb15b is then the right pick.
        If lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "21"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "46"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "21"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "45" Then
            lbTel6.Text = "46"
            goed1c.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb14b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14b.Click
        ' Steps 16, 32 and 48; 16 advances to 17, which is lb8b's first step, so lb8b scores next.
        If lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "48" Then
            lbTel5.Text = "49"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "17"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "33"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "48" Then
            lbTel6.Text = "49"
            goed3c.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb15b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb15b.Click
        ' Only two steps here, 7 and 46; 7 advances to 8, a step of lb9b.
        If lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "46" Then
            lbTel5.Text = "47"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "46" Then
            lbTel6.Text = "47"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb16b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb16b.Click
        ' Steps 11, 23 and 30; 23 advances to 24 (a step of lb12b) and 30 to 31 (a step of lb9b).
        If lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "30" Then
            lbTel5.Text = "31"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "12"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "24"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "30" Then
            lbTel6.Text = "31"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub quot1a_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles quot1a.TextChanged
        ' lbTel7 picks the expected quotient; steps 1, 41, 81 and 121 all expect "10". TextChanged
        ' fires on every keystroke, so typing "10" first passes through "1"; that is why "1" and
        ' "0" are let through as partial input instead of being scored wrong, while any other
        ' non-empty text, such as "7" or "12", is wrong at once.
        If lbTel7.Text = "1" And quot1a.Text = "10" Then
            quot1a.BackColor = Color.LemonChiffon 'Kleur herstellen
            goed1a.Visible = True 'Juist vinkje tonen
            goedx.Visible = True 'Groot juist vinkje tonen
        ElseIf lbTel7.Text = "1" And quot1a.Text <> "1" And quot1a.Text <> "0" And quot1a.Text <> "" Then
            quot1a.BackColor = Color.SkyBlue 'Kleur wijzigen
            ' Clearing the box raises TextChanged again with ""; every wrong branch requires
            ' non-empty text, so that nested call changes nothing and the handler does not loop.
            quot1a.Text = "" 'Verwijderen
            hulp4a.Visible = True 'Juister antwoord tonen
            ' The value shown here has to stay equal to the one tested in the matching condition
            ' above, or the hint and the scoring disagree.
            hulp4a.Text = "10"
            fout1a.Visible = True 'Fout vinkje tonen
            foutx.Visible = True 'Fout kruisje tonen
        End If

        ' Separate If blocks rather than ElseIf: lbTel7 holds one value, so at most one block
        ' acts, and after a wrong branch blanks the box the later blocks only see "" and do
        ' nothing.
        If lbTel7.Text = "41" And quot1a.Text = "10" Then
            quot1a.BackColor = Color.LemonChiffon 'Kleur herstellen
            goed1a.Visible = True 'Juist vinkje tonen
            goedx.Visible = True 'Groot juist vinkje tonen
        ElseIf lbTel7.Text = "41" And quot1a.Text <> "1" And quot1a.Text <> "0" And quot1a.Text <> "" Then
            quot1a.BackColor = Color.SkyBlue 'Kleur wijzigen
            quot1a.Text = "" 'Verwijderen
            hulp4a.Visible = True 'Juister antwoord tonen
            hulp4a.Text = "10"
            fout1a.Visible = True 'Fout vinkje tonen
            foutx.Visible = True 'Fout kruisje tonen
        End If

        If lbTel7.Text = "81" And quot1a.Text = "10" Then
            quot1a.BackColor = Color.LemonChiffon 'Kleur herstellen
            goed1a.Visible = True 'Juist vinkje tonen
            goedx.Visible = True 'Groot juist vinkje tonen
        ElseIf lbTel7.Text = "81" And quot1a.Text <> "1" And quot1a.Text <> "0" And quot1a.Text <> "" Then
            quot1a.BackColor = Color.SkyBlue 'Kleur wijzigen
            quot1a.Text = "" 'Verwijderen
            hulp4a.Visible = True 'Juister antwoord tonen
            hulp4a.Text = "10"
            fout1a.Visible = True 'Fout vinkje tonen
            foutx.Visible = True 'Fout kruisje tonen
        End If

        If lbTel7.Text = "121" And quot1a.Text = "10" Then
            quot1a.BackColor = Color.LemonChiffon 'Kleur herstellen
            goed1a.Visible = True 'Juist vinkje tonen
            goedx.Visible = True 'Groot juist vinkje tonen
        ElseIf lbTel7.Text = "121" And quot1a.Text <> "1" And quot1a.Text <> "0" And quot1a.Text <> "" Then
            quot1a.BackColor = Color.SkyBlue 'Kleur wijzigen
            quot1a.Text = "" 'Verwijderen
            hulp4a.Visible = True 'Juister antwoord tonen
            hulp4a.Text = "10"
            fout1a.Visible = True 'Fout vinkje tonen
            foutx.Visible = True 'Fout kruisje tonen
        End If

        ' From step 161 on the expected quotient is a single digit, so no partial input is let
        ' through: any non-empty text other than "6" is wrong on the first keystroke, e.g. typing
        ' "5" blanks the box and shows "6" in hulp4a.
        If lbTel7.Text = "161" And quot1a.Text = "6" Then
            quot1a.BackColor = Color.LemonChiffon 'Kleur herstellen
            goed1a.Visible = True 'Juist vinkje tonen
            goedx.Visible = True 'Groot juist vinkje tonen
        ElseIf lbTel7.Text = "161" And quot1a.Text <> "6" And quot1a.Text <> "" Then
            quot1a.BackColor = Color.SkyBlue 'Kleur wijzigen
            quot1a.Text = "" 'Verwijderen
            hulp4a.Visible = True 'Juister antwoord tonen
            hulp4a.Text = "6"
            fout1a.Visible = True 'Fout vinkje tonen
            foutx.Visible = True 'Fout kruisje tonen
        End If

        ' Step 201 expects "9"; "90" is scored correct at the "9" and then wrong on the "0".
        If lbTel7.Text = "201" And quot1a.Text = "9" Then
            quot1a.BackColor = Color.LemonChiffon 'Kleur herstellen
            goed1a.Visible = True 'Juist vinkje tonen
            goedx.Visible = True 'Groot juist vinkje tonen
        ElseIf lbTel7.Text = "201" And quot1a.Text <> "9" And quot1a.Text <> "" Then
            quot1a.BackColor = Color.SkyBlue 'Kleur wijzigen
            quot1a.Text = "" 'Verwijderen
            hulp4a.Visible = True 'Juister antwoord tonen
            hulp4a.Text = "9"
            fout1a.Visible = True 'Fout vinkje tonen
            foutx.Visible = True 'Fout kruisje tonen
        End If

        ' Step 241 expects "6", the same quotient as step 161.
        If lbTel7.Text = "241" And quot1a.Text = "6" Then
            quot1a.BackColor = Color.LemonChiffon 'Kleur herstellen
            goed1a.Visible = True 'Juist vinkje tonen
            goedx.Visible = True 'Groot juist vinkje tonen
        ElseIf lbTel7.Text = "241" And quot1a.Text <> "6" And quot1a.Text <> "" Then
            quot1a.BackColor = Color.SkyBlue 'Kleur wijzigen
            quot1a.Text = "" 'Verwijderen
            hulp4a.Visible = True 'Juister antwoord tonen
            hulp4a.Text = "6"
            fout1a.Visible = True 'Fout vinkje tonen
            foutx.Visible = True 'Fout kruisje tonen
        End If

        ' The steps tested rise by 40 from 1 to 281 and then by 30 to 311; an lbTel7 value outside
        ' this list, such as "321", leaves the box with no check at all.
        If lbTel7.Text = "281" And quot1a.Text = "8" Then
            quot1a.BackColor = Color.LemonChiffon 'Kleur herstellen
            goed1a.Visible = True 'Juist vinkje tonen
            goedx.Visible = True 'Groot juist vinkje tonen
        ElseIf lbTel7.Text = "281" And quot1a.Text <> "8" And quot1a.Text <> "" Then
            quot1a.BackColor = Color.SkyBlue 'Kleur wijzigen
            quot1a.Text = "" 'Verwijderen
            hulp4a.Visible = True 'Juister antwoord tonen
            hulp4a.Text = "8"
            fout1a.Visible = True 'Fout vinkje tonen
            foutx.Visible = True 'Fout kruisje tonen
        End If

        ' Last step checked here; it expects "9" like step 201, and as in every block nothing in
        ' this handler changes lbTel7, so the step stays the same after a correct answer.
        If lbTel7.Text = "311" And quot1a.Text = "9" Then
            quot1a.BackColor = Color.LemonChiffon 'Kleur herstellen
            goed1a.Visible = True 'Juist vinkje tonen
            goedx.Visible = True 'Groot juist vinkje tonen
        ElseIf lbTel7.Text = "311" And quot1a.Text <> "9" And quot1a.Text <> "" Then
            quot1a.BackColor = Color.SkyBlue 'Kleur wijzigen
            quot1a.Text = "" 'Verwijderen
            hulp4a.Visible = True 'Juister antwoord tonen
            hulp4a.Text = "9"
            fout1a.Visible = True 'Fout vinkje tonen
            foutx.Visible = True 'Fout kruisje tonen
        End If
    End Sub
End Class
