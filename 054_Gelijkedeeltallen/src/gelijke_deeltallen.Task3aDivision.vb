' Checks a pupil's one-character answers in a division exercise. Which answer counts as right
' depends on the step number shown in the lbTel7 label. Divisor entries in deler3a are judged at
' steps 21, 61, 101, 141, 181, 221, 261, 301 and 331, and quotient entries in quot3a at the step
' after each of these. A right entry turns its box LemonChiffon and shows the goed markers. A
' wrong non-empty entry turns the box SkyBlue, clears it, shows a hint and shows the fout markers.
Option Explicit On
Option Strict On

Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fires when deeltal3a changes, but it reads and writes only deler3a, so editing deeltal3a
    ''' re-judges the entry already in the divisor box against the current step. Its checks match
    ''' deler3a_TextChanged, and its hint strings differ from that handler's at most in spacing.
    ''' </summary>
    Private Sub deeltal3a_TextChanged(sender As Object, e As EventArgs) Handles deeltal3a.TextChanged

        ' Each step has its own independent If block rather than one ElseIf chain. Because lbTel7
        ' holds a single value, only the block for the current step can act.
        If lbTel7.Text = "21" And deler3a.Text = "5" Then
            ' On a right answer only the colour and the markers change and the entry is kept.
            ' Nothing in these handlers hides fout1a or foutx, so markers shown by an earlier
            ' wrong try stay visible.
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "21" And deler3a.Text <> "5" And deler3a.Text <> "" Then
            ' Both branches test deler3a, so a wrong answer is blamed on the divisor box even
            ' though this handler was triggered by deeltal3a.
            deler3a.BackColor = Color.SkyBlue
            ' Clearing the box raises deler3a_TextChanged again with empty text. The <> "" test in
            ' every wrong branch makes that nested call do nothing, which stops an endless loop
            ' and keeps an empty box from counting as wrong. The later blocks of this call also
            ' see "" and are skipped.
            deler3a.Text = ""
            ' The hint shows a first value of 10 and a current value of 5, which is the expected
            ' divisor. Steps 61, 101 and 141 reuse the same hint.
            hulp1a.Text = " I k    h a l v e e r :            Eerst  ... : 10         Nu      ... :  5"
            ' fout1a and foutx are shared with quot3a_TextChanged, so a wrong divisor and a wrong
            ' quotient show the same markers.
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "61" And deler3a.Text = "5" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "61" And deler3a.Text <> "5" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            hulp1a.Text = " I k    h a l v e e r :            Eerst  ... : 10         Nu      ... :   5"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "101" And deler3a.Text = "5" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "101" And deler3a.Text <> "5" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            hulp1a.Text = " I k    h a l v e e r :            Eerst  ... : 10         Nu      ... :   5"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "141" And deler3a.Text = "5" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "141" And deler3a.Text <> "5" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            hulp1a.Text = " I k    h a l v e e r :            Eerst  ... : 10         Nu      ... :   5"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        ' From step 181 the expected divisor changes from 5 to 3, and the hint steps from 6 down
        ' to 3.
        If lbTel7.Text = "181" And deler3a.Text = "3" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "181" And deler3a.Text <> "3" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            hulp1a.Text = " I k    h a l v e e r :            Eerst  ... : 6         Nu      ... : 3"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "221" And deler3a.Text = "3" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "221" And deler3a.Text <> "3" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            ' Step 221 also expects 3, but its hint has different wording and starts at 9 instead
            ' of 6.
            hulp1a.Text = " I k   d o e   i n   3 :             Eerst  ... : 9            Nu      ... : 3"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "261" And deler3a.Text = "3" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "261" And deler3a.Text <> "3" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            hulp1a.Text = " I k    h a l v e e r :            Eerst  ... : 6         Nu      ... : 3"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        ' Step 301 expects 4, with a hint that goes from 8 to 4.
        If lbTel7.Text = "301" And deler3a.Text = "4" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "301" And deler3a.Text <> "4" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            hulp1a.Text = " I k    h a l v e e r :             Eerst  ... : 8          Nu      ... : 4"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "331" And deler3a.Text = "6" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "331" And deler3a.Text <> "6" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            ' Step 331 does not use hulp1a. It writes the expected divisor 6 into hulp4a and makes
            ' that label visible.
            hulp4a.Visible = True
            hulp4a.Text = "6"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Runs on every keystroke, so an entry is judged after each character. For example, at step 21
    ''' typing 5 is marked right, but typing a second 5 makes the text "55", which no longer equals
    ''' "5", so the box is marked wrong and cleared.
    ''' </summary>
    Private Sub deler3a_TextChanged(sender As Object, e As EventArgs) Handles deler3a.TextChanged

        ' Worked case: at step 21 the pupil types 7. This block's ElseIf matches, so the box turns
        ' SkyBlue and is cleared. The nested call sees "" and changes nothing. Back here, the hint
        ' is set and fout1a and foutx are shown.
        If lbTel7.Text = "21" And deler3a.Text = "5" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "21" And deler3a.Text <> "5" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            ' The same re-entry as in deeltal3a_TextChanged happens here: this handler calls
            ' itself once with empty text, and that call falls through every block.
            deler3a.Text = ""
            ' This hint string carries the same values as the deeltal3a version, only with
            ' different spacing.
            hulp1a.Text = " I k    h a l v e e r :        Eerst  ... : 10       Nu      ... :   5"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "61" And deler3a.Text = "5" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "61" And deler3a.Text <> "5" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            hulp1a.Text = " I k    h a l v e e r :        Eerst  ... : 10       Nu      ... :   5"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "101" And deler3a.Text = "5" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "101" And deler3a.Text <> "5" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            hulp1a.Text = " I k    h a l v e e r :        Eerst  ... : 10       Nu      ... :   5"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "141" And deler3a.Text = "5" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "141" And deler3a.Text <> "5" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            hulp1a.Text = " I k    h a l v e e r :        Eerst  ... : 10       Nu      ... :   5"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        ' Steps 181, 221 and 261 all expect 3. Only the hint for 221 differs.
        If lbTel7.Text = "181" And deler3a.Text = "3" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "181" And deler3a.Text <> "3" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            hulp1a.Text = " I k    h a l v e e r :            Eerst  ... : 6         Nu      ... : 3"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "221" And deler3a.Text = "3" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "221" And deler3a.Text <> "3" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            hulp1a.Text = " I k   d o e   i n   3 :             Eerst  ... : 9            Nu      ... : 3"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "261" And deler3a.Text = "3" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "261" And deler3a.Text <> "3" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            hulp1a.Text = " I k    h a l v e e r :            Eerst  ... : 6         Nu      ... : 3"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "301" And deler3a.Text = "4" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "301" And deler3a.Text <> "4" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            hulp1a.Text = " I k    h a l v e e r :            Eerst  ... : 8         Nu      ... : 4"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        ' The final divisor step accepts 6, which is the only expected divisor above 5.
        If lbTel7.Text = "331" And deler3a.Text = "6" Then
            deler3a.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "331" And deler3a.Text <> "6" And deler3a.Text <> "" Then
            deler3a.BackColor = Color.SkyBlue
            deler3a.Text = ""
            ' hulp4a is also used by quot3a_TextChanged, so it keeps whichever text was written
            ' last.
            hulp4a.Visible = True
            hulp4a.Text = "6"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern for the quotient box. A right answer shows goed2a instead of
    ''' goed1a. A wrong answer shows the same shared fout markers, and the hint is always hulp4a
    ''' holding the expected quotient itself.
    ''' </summary>
    Private Sub quot3a_TextChanged(sender As Object, e As EventArgs) Handles quot3a.TextChanged

        ' Quotient steps are the divisor steps plus one, for example 21 then 22. Step 22 expects
        ' 2.
        If lbTel7.Text = "22" And quot3a.Text = "2" Then
            quot3a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "22" And quot3a.Text <> "2" And quot3a.Text <> "" Then
            ' The same cleanup as for the divisor applies here.
            quot3a.BackColor = Color.SkyBlue
            ' Setting the text to "" raises quot3a_TextChanged again. The <> "" condition makes
            ' that nested call a no-op.
            quot3a.Text = ""
            hulp4a.Visible = True
            ' Unlike the divisor hints, the hint here is the answer itself, so after one miss the
            ' expected value is visible.
            hulp4a.Text = "2"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        ' Steps 62, 102 and 142 expect 4, 6 and 8. Each quotient step in the first group is 2 more
        ' than the step before.
        If lbTel7.Text = "62" And quot3a.Text = "4" Then
            quot3a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "62" And quot3a.Text <> "4" And quot3a.Text <> "" Then
            quot3a.BackColor = Color.SkyBlue
            quot3a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "102" And quot3a.Text = "6" Then
            quot3a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "102" And quot3a.Text <> "6" And quot3a.Text <> "" Then
            quot3a.BackColor = Color.SkyBlue
            quot3a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "6"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "142" And quot3a.Text = "8" Then
            quot3a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "142" And quot3a.Text <> "8" And quot3a.Text <> "" Then
            quot3a.BackColor = Color.SkyBlue
            quot3a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "8"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        ' Steps 182 and 302 expect 4, steps 222 and 332 expect 6, and steps 142 and 262 expect 8.
        If lbTel7.Text = "182" And quot3a.Text = "4" Then
            quot3a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "182" And quot3a.Text <> "4" And quot3a.Text <> "" Then
            quot3a.BackColor = Color.SkyBlue
            quot3a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "222" And quot3a.Text = "6" Then
            quot3a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "222" And quot3a.Text <> "6" And quot3a.Text <> "" Then
            quot3a.BackColor = Color.SkyBlue
            quot3a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "6"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "262" And quot3a.Text = "8" Then
            quot3a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "262" And quot3a.Text <> "8" And quot3a.Text <> "" Then
            quot3a.BackColor = Color.SkyBlue
            quot3a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "8"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        If lbTel7.Text = "302" And quot3a.Text = "4" Then
            quot3a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "302" And quot3a.Text <> "4" And quot3a.Text <> "" Then
            quot3a.BackColor = Color.SkyBlue
            quot3a.Text = ""
            hulp4a.Visible = True
            hulp4a.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        End If

        ' This is the last step checked. It expects 6, as step 222 does.
        If lbTel7.Text = "332" And quot3a.Text = "6" Then
            quot3a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "332" And quot3a.Text <> "6" And quot3a.Text <> "" Then
            quot3a.BackColor = Color.SkyBlue
            quot3a.Text = ""
            ' This write overwrites any divisor hint that step 331 left in hulp4a.
            hulp4a.Visible = True
            hulp4a.Text = "6"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
