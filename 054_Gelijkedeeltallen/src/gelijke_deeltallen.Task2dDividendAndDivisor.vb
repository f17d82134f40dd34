' Checks two text boxes, deeltal2d and deler2d, against expected answers chosen by the current
' text of lbTel9, and gives colour and visibility feedback on every keystroke. Both TextChanged
' handlers follow the same scheme. An exact match colours the box LemonChiffon and shows a "goed"
' control together with goedx. Any other non-empty text that is not one of a few tolerated partial
' strings colours the box SkyBlue, empties it and shows fout1d and foutx. lbTel9 is shared state
' read by both handlers: its values ending in 2 select deeltal2d answers and its values ending in
' 3 select deler2d answers, so at most one block in either handler can act for a given value.
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after every change to deeltal2d, so each keystroke is judged separately. The thirteen
    ''' If blocks are independent, but lbTel9.Text can equal only one of the thirteen listed values,
    ''' so at most one block does anything. For any other lbTel9 value the text box is left alone.
    ''' All tests are plain string comparisons, so a value such as "010" or " 10" does not count as
    ''' "10".
    ''' </summary>
    Private Sub deeltal2d_TextChanged_1(sender As Object, e As EventArgs) Handles deeltal2d.TextChanged
        ' Worked example for lbTel9 = "2": typing "1" gives Text "1", which fails the match and is
        ' exempt in the ElseIf, so nothing happens. Typing "0" next gives "10", which matches and
        ' turns the box LemonChiffon. Typing "5" first instead fails both tests and is rejected at
        ' once.
        If lbTel9.Text = "2" And deeltal2d.Text = "10" Then
            deeltal2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "2" And deeltal2d.Text <> "1" And deeltal2d.Text <> "0" And deeltal2d.Text <> "" Then
            deeltal2d.BackColor = Color.SkyBlue
            ' Clearing the text raises TextChanged again with an empty string. Every ElseIf
            ' requires non-empty text, so that nested call changes nothing, and the SkyBlue colour
            ' and error markers set here stay in place.
            deeltal2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' The same pattern repeats with the expected answer "20": "2" and "0" are tolerated while
        ' typing, and other non-empty text is rejected.
        If lbTel9.Text = "12" And deeltal2d.Text = "20" Then
            deeltal2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "12" And deeltal2d.Text <> "2" And deeltal2d.Text <> "0" And deeltal2d.Text <> "" Then
            deeltal2d.BackColor = Color.SkyBlue
            deeltal2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "22" And deeltal2d.Text = "30" Then
            deeltal2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "22" And deeltal2d.Text <> "3" And deeltal2d.Text <> "0" And deeltal2d.Text <> "" Then
            deeltal2d.BackColor = Color.SkyBlue
            deeltal2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "32" And deeltal2d.Text = "40" Then
            deeltal2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "32" And deeltal2d.Text <> "4" And deeltal2d.Text <> "0" And deeltal2d.Text <> "" Then
            deeltal2d.BackColor = Color.SkyBlue
            deeltal2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' From here on the tolerated strings are the answer's own digits in either position. For
        ' "12", both "1" and "2" are left alone. Any other single character, such as "3", is
        ' cleared.
        If lbTel9.Text = "42" And deeltal2d.Text = "12" Then
            deeltal2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "42" And deeltal2d.Text <> "1" And deeltal2d.Text <> "2" And deeltal2d.Text <> "" Then
            deeltal2d.BackColor = Color.SkyBlue
            deeltal2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "52" And deeltal2d.Text = "18" Then
            deeltal2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "52" And deeltal2d.Text <> "1" And deeltal2d.Text <> "8" And deeltal2d.Text <> "" Then
            deeltal2d.BackColor = Color.SkyBlue
            deeltal2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "62" And deeltal2d.Text = "24" Then
            deeltal2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "62" And deeltal2d.Text <> "2" And deeltal2d.Text <> "4" And deeltal2d.Text <> "" Then
            deeltal2d.BackColor = Color.SkyBlue
            deeltal2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "72" And deeltal2d.Text = "16" Then
            deeltal2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "72" And deeltal2d.Text <> "1" And deeltal2d.Text <> "6" And deeltal2d.Text <> "" Then
            deeltal2d.BackColor = Color.SkyBlue
            deeltal2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "82" And deeltal2d.Text = "36" Then
            deeltal2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "82" And deeltal2d.Text <> "3" And deeltal2d.Text <> "6" And deeltal2d.Text <> "" Then
            deeltal2d.BackColor = Color.SkyBlue
            deeltal2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' Single-digit answers have no partial form, so the only exemption is the answer itself.
        ' Any other non-empty text, for example "1" when the answer is "9", is rejected on the
        ' first keystroke.
        If lbTel9.Text = "92" And deeltal2d.Text = "9" Then
            deeltal2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "92" And deeltal2d.Text <> "9" And deeltal2d.Text <> "" Then
            deeltal2d.BackColor = Color.SkyBlue
            deeltal2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "102" And deeltal2d.Text = "4" Then
            deeltal2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "102" And deeltal2d.Text <> "4" And deeltal2d.Text <> "" Then
            deeltal2d.BackColor = Color.SkyBlue
            deeltal2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "112" And deeltal2d.Text = "6" Then
            deeltal2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "112" And deeltal2d.Text <> "6" And deeltal2d.Text <> "" Then
            deeltal2d.BackColor = Color.SkyBlue
            deeltal2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' Last deeltal2d case: with lbTel9 = "122", only "8" is accepted.
        If lbTel9.Text = "122" And deeltal2d.Text = "8" Then
            deeltal2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "122" And deeltal2d.Text <> "8" And deeltal2d.Text <> "" Then
            deeltal2d.BackColor = Color.SkyBlue
            deeltal2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the deeltal2d handler for deler2d, keyed on lbTel9 values ending in 3. A correct
    ''' entry shows goed1d together with goedx, while a wrong one shows the same fout1d and foutx as
    ''' the other handler. Clearing the box re-enters this handler with empty text, which no block
    ''' acts on.
    ''' </summary>
    Private Sub deler2d_TextChanged_1(sender As Object, e As EventArgs) Handles deler2d.TextChanged
        ' The first four cases, lbTel9 = "3", "13", "23" and "33", all expect "10" and tolerate
        ' "1" or "0" as partial input. For example, "1" then "0" succeeds, while "7" is cleared
        ' immediately.
        If lbTel9.Text = "3" And deler2d.Text = "10" Then
            deler2d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "3" And deler2d.Text <> "1" And deler2d.Text <> "0" And deler2d.Text <> "" Then
            deler2d.BackColor = Color.SkyBlue
            deler2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "13" And deler2d.Text = "10" Then
            deler2d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "13" And deler2d.Text <> "1" And deler2d.Text <> "0" And deler2d.Text <> "" Then
            deler2d.BackColor = Color.SkyBlue
            deler2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "23" And deler2d.Text = "10" Then
            deler2d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "23" And deler2d.Text <> "1" And deler2d.Text <> "0" And deler2d.Text <> "" Then
            deler2d.BackColor = Color.SkyBlue
            deler2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "33" And deler2d.Text = "10" Then
            deler2d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "33" And deler2d.Text <> "1" And deler2d.Text <> "0" And deler2d.Text <> "" Then
            deler2d.BackColor = Color.SkyBlue
            deler2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' From "43" onward every expected answer is a single digit, so any other non-empty text is
        ' rejected without a partial-input exemption. For example, with lbTel9 = "43", typing "5"
        ' clears the box.
        If lbTel9.Text = "43" And deler2d.Text = "6" Then
            deler2d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "43" And deler2d.Text <> "6" And deler2d.Text <> "" Then
            deler2d.BackColor = Color.SkyBlue
            deler2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "53" And deler2d.Text = "9" Then
            deler2d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "53" And deler2d.Text <> "9" And deler2d.Text <> "" Then
            deler2d.BackColor = Color.SkyBlue
            deler2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "63" And deler2d.Text = "6" Then
            deler2d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "63" And deler2d.Text <> "6" And deler2d.Text <> "" Then
            deler2d.BackColor = Color.SkyBlue
            deler2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "73" And deler2d.Text = "8" Then
            deler2d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "73" And deler2d.Text <> "8" And deler2d.Text <> "" Then
            deler2d.BackColor = Color.SkyBlue
            deler2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "83" And deler2d.Text = "4" Then
            deler2d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "83" And deler2d.Text <> "4" And deler2d.Text <> "" Then
            deler2d.BackColor = Color.SkyBlue
            deler2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "93" And deler2d.Text = "9" Then
            deler2d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "93" And deler2d.Text <> "9" And deler2d.Text <> "" Then
            deler2d.BackColor = Color.SkyBlue
            deler2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "103" And deler2d.Text = "4" Then
            deler2d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "103" And deler2d.Text <> "4" And deler2d.Text <> "" Then
            deler2d.BackColor = Color.SkyBlue
            deler2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "113" And deler2d.Text = "6" Then
            deler2d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "113" And deler2d.Text <> "6" And deler2d.Text <> "" Then
            deler2d.BackColor = Color.SkyBlue
            deler2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' Last deler2d case: with lbTel9 = "123", only "8" is accepted. An lbTel9 value outside
        ' the thirteen listed here leaves deler2d untouched.
        If lbTel9.Text = "123" And deler2d.Text = "8" Then
            deler2d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "123" And deler2d.Text <> "8" And deler2d.Text <> "" Then
            deler2d.BackColor = Color.SkyBlue
            deler2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
