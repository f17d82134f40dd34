' Checks typed answers in six text boxes against a fixed expected value chosen by the step number
' that lbTel4 holds as text, which all six handlers read and advance together. Each handler reacts
' only at its own steps: tb2a3 at 4, 24, 44, 64 and 84, then tb1b1, tb1b2, tb1b3, tb2b1 and tb2b2
' at the next five steps of each run, so the boxes must be answered in that order. A correct entry
' hands control to the next box by raising lbTel4 by one, colours the box LemonChiffon and shows
' goedx plus goed1a or goed2a. A wrong entry writes the expected answer into vb, clears the box,
' colours it LightSkyBlue and shows fout1a and foutx. The step is compared as a string, so it must
' match the literals exactly.
Partial Public Class min_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles steps 4, 24, 44, 64 and 84, which expect 12, 12, 16, 13 and 17. For a two-digit
    ''' answer, a single character equal to either digit matches no branch, so the user can finish
    ''' typing. At step 4, typing 1 changes nothing, then 12 is accepted and the step becomes 5;
    ''' typing 15 instead hits the wrong-answer branch.
    ''' </summary>
    Private Sub tb2a3_TextChanged(sender As Object, e As EventArgs) Handles tb2a3.TextChanged
        If lbTel4.Text = "4" And tb2a3.Text = "12" Then
            ' Moving the step on is what stops this box from being judged again. At step 5 none of
            ' these branches match, so later edits here are ignored until one of this handler's
            ' steps comes round.
            lbTel4.Text = "5"
            tb2a3.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "4" And tb2a3.Text <> "1" And tb2a3.Text <> "2" Then
            ' Reached for any text other than the answer or one of its two digits, including
            ' longer strings such as 121. The expected answer is written out before the box is
            ' cleared.
            vb.Text = "12"
            ' Clearing the box raises TextChanged again. The empty text is neither digit, so this
            ' branch runs once more with the same assignments, and the step stays where it was so
            ' the user can retry.
            tb2a3.Text = ""
            tb2a3.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "24" And tb2a3.Text = "12" Then
            lbTel4.Text = "25"
            tb2a3.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "24" And tb2a3.Text <> "1" And tb2a3.Text <> "2" Then
            vb.Text = "12"
            tb2a3.Text = ""
            tb2a3.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "44" And tb2a3.Text = "16" Then
            ' At step 44 the tolerated single characters are 1 and 6, the digits of 16. When an
            ' answer is changed, the digit exceptions in the matching wrong-answer branch must be
            ' changed with it.
            lbTel4.Text = "45"
            tb2a3.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "44" And tb2a3.Text <> "1" And tb2a3.Text <> "6" Then
            vb.Text = "16"
            tb2a3.Text = ""
            tb2a3.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "64" And tb2a3.Text = "13" Then
            lbTel4.Text = "65"
            tb2a3.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "64" And tb2a3.Text <> "1" And tb2a3.Text <> "3" Then
            vb.Text = "13"
            tb2a3.Text = ""
            tb2a3.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "84" And tb2a3.Text = "17" Then
            lbTel4.Text = "85"
            tb2a3.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "84" And tb2a3.Text <> "1" And tb2a3.Text <> "7" Then
            vb.Text = "17"
            tb2a3.Text = ""
            tb2a3.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Takes over from tb2a3 at steps 5, 25, 45, 65 and 85, with answers 19, 17, 16, 15 and 20. It
    ''' shows goed1a instead of goed2a on success and otherwise follows the same pattern: accept,
    ''' tolerate one digit, or reject.
    ''' </summary>
    Private Sub tb1b1_TextChanged(sender As Object, e As EventArgs) Handles tb1b1.TextChanged
        If lbTel4.Text = "5" And tb1b1.Text = "19" Then
            lbTel4.Text = "6"
            tb1b1.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "5" And tb1b1.Text <> "1" And tb1b1.Text <> "9" Then
            vb.Text = "19"
            tb1b1.Text = ""
            tb1b1.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "25" And tb1b1.Text = "17" Then
            lbTel4.Text = "26"
            tb1b1.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "25" And tb1b1.Text <> "1" And tb1b1.Text <> "7" Then
            vb.Text = "17"
            tb1b1.Text = ""
            tb1b1.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "45" And tb1b1.Text = "16" Then
            lbTel4.Text = "46"
            tb1b1.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "45" And tb1b1.Text <> "1" And tb1b1.Text <> "6" Then
            vb.Text = "16"
            tb1b1.Text = ""
            tb1b1.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "65" And tb1b1.Text = "15" Then
            lbTel4.Text = "66"
            tb1b1.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "65" And tb1b1.Text <> "1" And tb1b1.Text <> "5" Then
            vb.Text = "15"
            tb1b1.Text = ""
            tb1b1.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "85" And tb1b1.Text = "20" Then
            lbTel4.Text = "86"
            tb1b1.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "85" And tb1b1.Text <> "2" And tb1b1.Text <> "0" Then
            ' For the answer 20 the tolerated characters are 2 and 0, so typing 0 first is left
            ' alone, while 02 is rejected and the box cleared.
            vb.Text = "20"
            tb1b1.Text = ""
            tb1b1.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Steps 6, 26, 46, 66 and 86 all expect 10, so these branches differ only in the step they
    ''' check and the step they set. A correct answer shows goed2a.
    ''' </summary>
    Private Sub tb1b2_TextChanged(sender As Object, e As EventArgs) Handles tb1b2.TextChanged
        If lbTel4.Text = "6" And tb1b2.Text = "10" Then
            lbTel4.Text = "7"
            tb1b2.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "6" And tb1b2.Text <> "1" And tb1b2.Text <> "0" Then
            vb.Text = "10"
            tb1b2.Text = ""
            tb1b2.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "26" And tb1b2.Text = "10" Then
            lbTel4.Text = "27"
            tb1b2.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "26" And tb1b2.Text <> "1" And tb1b2.Text <> "0" Then
            vb.Text = "10"
            tb1b2.Text = ""
            tb1b2.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "46" And tb1b2.Text = "10" Then
            lbTel4.Text = "47"
            tb1b2.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "46" And tb1b2.Text <> "1" And tb1b2.Text <> "0" Then
            vb.Text = "10"
            tb1b2.Text = ""
            tb1b2.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "66" And tb1b2.Text = "10" Then
            lbTel4.Text = "67"
            tb1b2.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "66" And tb1b2.Text <> "1" And tb1b2.Text <> "0" Then
            vb.Text = "10"
            tb1b2.Text = ""
            tb1b2.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "86" And tb1b2.Text = "10" Then
            lbTel4.Text = "87"
            tb1b2.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "86" And tb1b2.Text <> "1" And tb1b2.Text <> "0" Then
            vb.Text = "10"
            tb1b2.Text = ""
            tb1b2.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Steps 7, 27, 47 and 67 expect the one-digit answers 9, 7, 6 and 5, so any other text is
    ''' rejected at once with no digit exception. Only step 87, which expects 10, tolerates a lone 1
    ''' or 0.
    ''' </summary>
    Private Sub tb1b3_TextChanged(sender As Object, e As EventArgs) Handles tb1b3.TextChanged
        If lbTel4.Text = "7" And tb1b3.Text = "9" Then
            lbTel4.Text = "8"
            tb1b3.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "7" And tb1b3.Text <> "9" Then
            ' With no digit exception, a wrong first keystroke such as 8 is rejected straight
            ' away. The same branch runs again with empty text when the box is cleared.
            vb.Text = "9"
            tb1b3.Text = ""
            tb1b3.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "27" And tb1b3.Text = "7" Then
            lbTel4.Text = "28"
            tb1b3.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "27" And tb1b3.Text <> "7" Then
            vb.Text = "7"
            tb1b3.Text = ""
            tb1b3.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "47" And tb1b3.Text = "6" Then
            lbTel4.Text = "48"
            tb1b3.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "47" And tb1b3.Text <> "6" Then
            vb.Text = "6"
            tb1b3.Text = ""
            tb1b3.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "67" And tb1b3.Text = "5" Then
            lbTel4.Text = "68"
            tb1b3.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "67" And tb1b3.Text <> "5" Then
            vb.Text = "5"
            tb1b3.Text = ""
            tb1b3.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "87" And tb1b3.Text = "10" Then
            lbTel4.Text = "88"
            tb1b3.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "87" And tb1b3.Text <> "1" And tb1b3.Text <> "0" Then
            vb.Text = "10"
            tb1b3.Text = ""
            tb1b3.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Steps 8, 28, 48, 68 and 88 expect 9, 7, 6, 5 and 10, the same values tb1b3 expects one step
    ''' earlier, and success shows goed2a. As in tb1b3, only the two-digit answer tolerates a
    ''' partial entry.
    ''' </summary>
    Private Sub tb2b1_TextChanged(sender As Object, e As EventArgs) Handles tb2b1.TextChanged
        If lbTel4.Text = "8" And tb2b1.Text = "9" Then
            lbTel4.Text = "9"
            tb2b1.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "8" And tb2b1.Text <> "9" Then
            vb.Text = "9"
            tb2b1.Text = ""
            tb2b1.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "28" And tb2b1.Text = "7" Then
            lbTel4.Text = "29"
            tb2b1.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "28" And tb2b1.Text <> "7" Then
            vb.Text = "7"
            tb2b1.Text = ""
            tb2b1.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "48" And tb2b1.Text = "6" Then
            lbTel4.Text = "49"
            tb2b1.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "48" And tb2b1.Text <> "6" Then
            vb.Text = "6"
            tb2b1.Text = ""
            tb2b1.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "68" And tb2b1.Text = "5" Then
            lbTel4.Text = "69"
            tb2b1.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "68" And tb2b1.Text <> "5" Then
            vb.Text = "5"
            tb2b1.Text = ""
            tb2b1.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "88" And tb2b1.Text = "10" Then
            lbTel4.Text = "89"
            tb2b1.BackColor = Color.LemonChiffon : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "88" And tb2b1.Text <> "1" And tb2b1.Text <> "0" Then
            vb.Text = "10"
            tb2b1.Text = ""
            tb2b1.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Last box of each run, at steps 9, 29, 49, 69 and 89, with the one-digit answers 3, 4, 2, 1
    ''' and 6, so every non-matching entry is rejected immediately. A correct answer moves lbTel4 to
    ''' 10, 30, 50, 70 or 90, none of which the six handlers here react to.
    ''' </summary>
    Private Sub tb2b2_TextChanged(sender As Object, e As EventArgs) Handles tb2b2.TextChanged
        If lbTel4.Text = "9" And tb2b2.Text = "3" Then
            lbTel4.Text = "10"
            tb2b2.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "9" And tb2b2.Text <> "3" Then
            vb.Text = "3"
            tb2b2.Text = ""
            tb2b2.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "29" And tb2b2.Text = "4" Then
            lbTel4.Text = "30"
            tb2b2.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "29" And tb2b2.Text <> "4" Then
            vb.Text = "4"
            tb2b2.Text = ""
            tb2b2.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "49" And tb2b2.Text = "2" Then
            lbTel4.Text = "50"
            tb2b2.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "49" And tb2b2.Text <> "2" Then
            vb.Text = "2"
            tb2b2.Text = ""
            tb2b2.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "69" And tb2b2.Text = "1" Then
            ' At step 69 the answer is 1, so a single typed 1 completes the run at once, and any
            ' other character is rejected.
            lbTel4.Text = "70"
            tb2b2.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "69" And tb2b2.Text <> "1" Then
            vb.Text = "1"
            tb2b2.Text = ""
            tb2b2.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "89" And tb2b2.Text = "6" Then
            ' Step 89 expects the single digit 6, even though the two boxes before it expected 10
            ' in this run. So no partial entry is tolerated here, and typing 1 is rejected.
            lbTel4.Text = "90"
            tb2b2.BackColor = Color.LemonChiffon : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "89" And tb2b2.Text <> "6" Then
            vb.Text = "6"
            tb2b2.Text = ""
            tb2b2.BackColor = Color.LightSkyBlue : fout1a.Visible = True : foutx.Visible = True

        End If
    End Sub
End Class
