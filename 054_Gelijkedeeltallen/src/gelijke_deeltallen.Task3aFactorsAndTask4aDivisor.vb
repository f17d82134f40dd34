' Checks the answers a pupil types into three text boxes against the exercise step code held in
' lbTel7.Text, with one TextChanged handler per box. Each handler compares the step code and the
' typed text as plain strings. A match colours the box LemonChiffon and shows a "goed" label plus
' goedx. Any other non-empty entry colours the box SkyBlue, clears it, puts a hint in hulp1a or
' hulp4a, and shows fout1a and foutx. Step codes ending in 3 ask fac3a1 for a first factor, the
' next code ending in 4 asks fac3a2 for the second factor, and codes ending in 1 ask deler4a for a
' divisor. lbTel7 is only read here, so it must hold the current step before the pupil types, and
' any code not listed leaves every control untouched.
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Judges the first factor: codes 23, 63, 103 and 143 expect 5, codes 183, 223 and 263 expect
    ''' 3, code 303 expects 4 and code 333 expects 6. The If blocks are separate rather than
    ''' chained, but each tests a different lbTel7 value, so at most one block acts per call.
    ''' </summary>
    Private Sub fac3a1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac3a1.TextChanged
        ' Comparison is on raw text, so " 5" or "05" counts as wrong. TextChanged fires on every
        ' keystroke and every expected answer is one digit, so the verdict is given as soon as the
        ' first character is typed.
        If lbTel7.Text = "23" And fac3a1.Text = "5" Then
            fac3a1.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            ' These handlers only ever make goed1a and goedx visible and never hide them, so they
            ' stay shown even after a later wrong entry.
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "23" And fac3a1.Text <> "5" And fac3a1.Text <> "" Then
            fac3a1.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            ' Emptying the box lets the pupil type a fresh try, while the SkyBlue colour stays
            ' until a correct answer turns it LemonChiffon.
            fac3a1.Text = ""
            hulp1a.Text = "Ik deelde 5 keer 2 uit,  dus   ... x 2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "63" And fac3a1.Text = "5" Then
            fac3a1.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "63" And fac3a1.Text <> "5" And fac3a1.Text <> "" Then
            fac3a1.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a1.Text = ""
            hulp1a.Text = "Ik deelde 5 keer 4 uit,  dus   ... x 4"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "103" And fac3a1.Text = "5" Then
            fac3a1.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "103" And fac3a1.Text <> "5" And fac3a1.Text <> "" Then
            fac3a1.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a1.Text = ""
            hulp1a.Text = "Ik deelde 5 keer 6 uit,  dus   ... x 6"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "143" And fac3a1.Text = "5" Then
            fac3a1.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "143" And fac3a1.Text <> "5" And fac3a1.Text <> "" Then
            fac3a1.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a1.Text = ""
            hulp1a.Text = "Ik deelde 5 keer 8 uit,  dus   ... x 8"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' From code 183 the expected first factor changes to 3 (codes 183, 223 and 263), with
        ' hints ending in x 4, x 6 and x 8.
        If lbTel7.Text = "183" And fac3a1.Text = "3" Then
            fac3a1.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "183" And fac3a1.Text <> "3" And fac3a1.Text <> "" Then
            fac3a1.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a1.Text = ""
            hulp1a.Text = "Ik deelde 3 keer 4 uit,  dus   ... x 4"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "223" And fac3a1.Text = "3" Then
            fac3a1.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "223" And fac3a1.Text <> "3" And fac3a1.Text <> "" Then
            fac3a1.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a1.Text = ""
            hulp1a.Text = "Ik deelde 3 keer 6 uit,  dus   ... x 6"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "263" And fac3a1.Text = "3" Then
            fac3a1.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "263" And fac3a1.Text <> "3" And fac3a1.Text <> "" Then
            fac3a1.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a1.Text = ""
            hulp1a.Text = "Ik deelde 3 keer 8 uit,  dus   ... x 8"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' Codes 303 and 333 use the same number twice: 4 with hint 4 x 4, and 6 with hint 6 x 6.
        If lbTel7.Text = "303" And fac3a1.Text = "4" Then
            fac3a1.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "303" And fac3a1.Text <> "4" And fac3a1.Text <> "" Then
            fac3a1.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a1.Text = ""
            hulp1a.Text = "Ik deelde 4 keer 4 uit,  dus   ... x 4"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' Code 333 is the last code this handler judges; any later code leaves fac3a1 uncoloured.
        If lbTel7.Text = "333" And fac3a1.Text = "6" Then
            fac3a1.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "333" And fac3a1.Text <> "6" And fac3a1.Text <> "" Then
            fac3a1.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a1.Text = ""
            hulp1a.Text = "Ik deelde 6 keer 6 uit,  dus   ... x 6"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Judges the second factor, the number that followed "x" in the hint of the code one lower.
    ''' Code 24 expects 2, codes 64, 184 and 304 expect 4, codes 104, 224 and 334 expect 6, and
    ''' codes 144 and 264 expect 8. A wrong entry here puts the expected digit in hulp4a instead of
    ''' a sentence in hulp1a, and it shows fout1a as its wrong-answer label.
    ''' </summary>
    Private Sub fac3a2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac3a2.TextChanged
        If lbTel7.Text = "24" And fac3a2.Text = "2" Then
            fac3a2.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "24" And fac3a2.Text <> "2" And fac3a2.Text <> "" Then
            fac3a2.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a2.Text = ""
            ' hulp4a is made visible and given the expected digit itself. For code 64, for
            ' example, a wrong entry shows 4, so the next try can simply copy it.
            hulp4a.Visible = True
            hulp4a.Text = "2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "64" And fac3a2.Text = "4" Then
            fac3a2.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "64" And fac3a2.Text <> "4" And fac3a2.Text <> "" Then
            fac3a2.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "104" And fac3a2.Text = "6" Then
            fac3a2.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "104" And fac3a2.Text <> "6" And fac3a2.Text <> "" Then
            fac3a2.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "6"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' Code 144 closes the run that started at 24: the expected digit rises by 2 for each step
        ' of 40 in the code, 2, 4, 6, 8.
        If lbTel7.Text = "144" And fac3a2.Text = "8" Then
            fac3a2.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "144" And fac3a2.Text <> "8" And fac3a2.Text <> "" Then
            fac3a2.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "8"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' From code 184 the run restarts at 4 and climbs 4, 6, 8, matching the x 4, x 6 and x 8
        ' hints given for codes 183, 223 and 263.
        If lbTel7.Text = "184" And fac3a2.Text = "4" Then
            fac3a2.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "184" And fac3a2.Text <> "4" And fac3a2.Text <> "" Then
            fac3a2.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "224" And fac3a2.Text = "6" Then
            fac3a2.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "224" And fac3a2.Text <> "6" And fac3a2.Text <> "" Then
            fac3a2.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "6"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "264" And fac3a2.Text = "8" Then
            fac3a2.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "264" And fac3a2.Text <> "8" And fac3a2.Text <> "" Then
            fac3a2.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "8"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' For codes 304 and 334 a correct answer shows goed3a instead of goed2a, while goedx is
        ' shown in every correct case.
        If lbTel7.Text = "304" And fac3a2.Text = "4" Then
            fac3a2.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "304" And fac3a2.Text <> "4" And fac3a2.Text <> "" Then
            fac3a2.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "334" And fac3a2.Text = "6" Then
            fac3a2.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "334" And fac3a2.Text <> "6" And fac3a2.Text <> "" Then
            fac3a2.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            fac3a2.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "6"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Judges the divisor for codes ending in 1. Codes 31, 71, 111 and 151 expect 2, 4, 6 and 8,
    ''' and codes 191, 231 and 271 expect 4, 6 and 8. These are the same digits that codes 24 to 144
    ''' and 184 to 264 expect as second factors. A correct entry shows goed1a, just as a correct
    ''' first factor does.
    ''' </summary>
    Private Sub deler4a_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deler4a.TextChanged
        ' Code 31 pairs with codes 23 and 24: 5 x 2 there, and here the divisor 2 is asked for.
        If lbTel7.Text = "31" And deler4a.Text = "2" Then
            deler4a.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "31" And deler4a.Text <> "2" And deler4a.Text <> "" Then
            deler4a.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            deler4a.Text = ""
            ' The three literals are joined into one line with no break, so they run together
            ' separated only by their own spaces. For code 31 the hint reads "first ... : 5 = 2,
            ' now ... : 2 = 5", so the number shown as the result in the first sum becomes the
            ' divisor the pupil must enter.
            hulp1a.Text = "I k   k e e r     o m :" & " Eerst  ... : 5   =   2" & " Nu      ... : 2   =   5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "71" And deler4a.Text = "4" Then
            deler4a.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "71" And deler4a.Text <> "4" And deler4a.Text <> "" Then
            deler4a.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            deler4a.Text = ""
            hulp1a.Text = "I k   k e e r     o m :" & " Eerst  ... : 5   =   4" & " Nu      ... : 4   =   5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "111" And deler4a.Text = "6" Then
            deler4a.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "111" And deler4a.Text <> "6" And deler4a.Text <> "" Then
            deler4a.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            deler4a.Text = ""
            hulp1a.Text = "I k   k e e r     o m :" & " Eerst  ... : 5   =   6" & " Nu      ... : 6   =   5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "151" And deler4a.Text = "8" Then
            deler4a.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "151" And deler4a.Text <> "8" And deler4a.Text <> "" Then
            deler4a.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            deler4a.Text = ""
            hulp1a.Text = "I k   k e e r     o m :" & " Eerst  ... : 5   =   8" & " Nu      ... : 8   =   5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' From code 191 the first number in the hint is 3 instead of 5, but the expected divisor
        ' is still the second number: 191 expects 4, 231 expects 6 and 271 expects 8.
        If lbTel7.Text = "191" And deler4a.Text = "4" Then
            deler4a.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "191" And deler4a.Text <> "4" And deler4a.Text <> "" Then
            deler4a.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            deler4a.Text = ""
            hulp1a.Text = "I k   k e e r     o m :" & " Eerst  ... : 3   =   4" & " Nu      ... : 4   =   3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        If lbTel7.Text = "231" And deler4a.Text = "6" Then
            deler4a.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "231" And deler4a.Text <> "6" And deler4a.Text <> "" Then
            deler4a.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            deler4a.Text = ""
            hulp1a.Text = "I k   k e e r     o m :" & " Eerst  ... : 3   =   6" & " Nu      ... : 6   =   3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
        ' Code 271 is the last code handled here; for any other lbTel7 value deler4a is neither
        ' coloured nor cleared, whatever is typed.
        If lbTel7.Text = "271" And deler4a.Text = "8" Then
            deler4a.BackColor = Color.LemonChiffon  'Achtergrond kleur van controlelabel
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "271" And deler4a.Text <> "8" And deler4a.Text <> "" Then
            deler4a.BackColor = Color.SkyBlue  'Achtergrond kleur van controlelabel
            deler4a.Text = ""
            hulp1a.Text = "I k   k e e r     o m :" & " Eerst  ... : 3   =   8" & " Nu      ... : 8   =   3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
