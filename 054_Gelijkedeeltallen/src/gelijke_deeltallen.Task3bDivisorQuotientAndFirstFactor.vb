' Checks typed answers in three text boxes (deler3b, quot3b and fac3b1) against fixed answers
' chosen by the text of the step label lbTel8, and gives feedback on every keystroke. Each box's
' TextChanged handler compares the box text with the expected answer for the current step. A match
' colours the box LemonChiffon and shows the goed markers. Any other non-empty text colours it
' SkyBlue, empties it, writes a hint and shows fout1b and foutx. The only state the handlers share
' is lbTel8, which must already hold the step value: deler3b is checked at steps ending in 1,
' quot3b at steps ending in 2 and fac3b1 at steps ending in 3. Each group of steps (21–23, 61–63
' and so on up to 331–333) forms one exercise, nine in all.
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Checks deler3b. It expects "5" at steps 21, 61, 101 and 141, "3" at 181, 221 and 261, "4" at
    ''' 301 and "6" at 331. At any other step value no block matches and nothing happens. The
    ''' comparison is on plain strings, so " 5" or "05" counts as wrong and is erased.
    ''' </summary>
    Private Sub deler3b_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles deler3b.TextChanged
        ' With lbTel8 at "21", typing "5" takes this branch and typing "7" takes the ElseIf below.
        ' Neither the background colour nor the goed and fout markers are reset here, so feedback
        ' from an earlier keystroke stays visible.
        If lbTel8.Text = "21" And deler3b.Text = "5" Then
            deler3b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "21" And deler3b.Text <> "5" And deler3b.Text <> "" Then
            deler3b.BackColor = Color.SkyBlue
            ' Emptying the box raises this handler again with empty text. That text matches
            ' neither branch, so the blue colour, the hint and the fout markers set here stay in
            ' place.
            deler3b.Text = ""
            hulp1b.Text = "   I k    h a l v e e r :          Eerst  10  in  ...      Nu       5  in  ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' These are separate If blocks, not an ElseIf chain. Because lbTel8 holds only one value
        ' at a time, at most one block does anything per keystroke.
        If lbTel8.Text = "61" And deler3b.Text = "5" Then
            deler3b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "61" And deler3b.Text <> "5" And deler3b.Text <> "" Then
            deler3b.BackColor = Color.SkyBlue
            deler3b.Text = ""
            hulp1b.Text = "   I k    h a l v e e r :          Eerst  10  in  ...      Nu       5  in  ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "101" And deler3b.Text = "5" Then
            deler3b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "101" And deler3b.Text <> "5" And deler3b.Text <> "" Then
            deler3b.BackColor = Color.SkyBlue
            deler3b.Text = ""
            hulp1b.Text = "   I k    h a l v e e r :          Eerst  10  in  ...      Nu       5  in  ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "141" And deler3b.Text = "5" Then
            deler3b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "141" And deler3b.Text <> "5" And deler3b.Text <> "" Then
            deler3b.BackColor = Color.SkyBlue
            deler3b.Text = ""
            hulp1b.Text = "   I k    h a l v e e r :          Eerst  10  in  ...      Nu       5  in  ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' From step 181 the expected divisor drops to 3, and the hint is rewritten to match it.
        If lbTel8.Text = "181" And deler3b.Text = "3" Then
            deler3b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "181" And deler3b.Text <> "3" And deler3b.Text <> "" Then
            deler3b.BackColor = Color.SkyBlue
            deler3b.Text = ""
            hulp1b.Text = "   I k    h a l v e e r :          Eerst  6  in  ...      Nu      3  in  ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "221" And deler3b.Text = "3" Then
            deler3b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "221" And deler3b.Text <> "3" And deler3b.Text <> "" Then
            deler3b.BackColor = Color.SkyBlue
            deler3b.Text = ""
            ' Step 221 expects the same "3" as its neighbours but shows a differently worded hint.
            hulp1b.Text = "   I k   d o e   i n   3 :        Eerst  9  in  ...       Nu      3  in  ...   "
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "261" And deler3b.Text = "3" Then
            deler3b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "261" And deler3b.Text <> "3" And deler3b.Text <> "" Then
            deler3b.BackColor = Color.SkyBlue
            deler3b.Text = ""
            hulp1b.Text = "   I k    h a l v e e r :          Eerst  6  in  ...      Nu       3  in  ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' Step 301 is the only step in this handler that expects "4".
        If lbTel8.Text = "301" And deler3b.Text = "4" Then
            deler3b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "301" And deler3b.Text <> "4" And deler3b.Text <> "" Then
            deler3b.BackColor = Color.SkyBlue
            deler3b.Text = ""
            hulp1b.Text = "   I k    h a l v e e r :          Eerst  8  in  ...      Nu      4  in  ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "331" And deler3b.Text = "6" Then
            deler3b.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "331" And deler3b.Text <> "6" And deler3b.Text <> "" Then
            deler3b.BackColor = Color.SkyBlue
            deler3b.Text = ""
            ' At step 331 the wrong-answer branch does not write hulp1b. Instead it reveals the
            ' expected "6" in hulp4b, the same label the quot3b handler uses.
            hulp4b.Visible = True
            hulp4b.Text = "6"
            fout1b.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Checks quot3b. It expects "2", "4", "6" and "8" at steps 22, 62, 102 and 142, then "4", "6"
    ''' and "8" at 182, 222 and 262, "4" at 302 and "6" at 332. A right answer shows goed2b, while
    ''' the other two handlers show goed1b. A wrong answer still shows fout1b.
    ''' </summary>
    Private Sub quot3b_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles quot3b.TextChanged
        ' For the first exercise, step 21 expects "5" in deler3b and step 22 expects "2" here.
        If lbTel8.Text = "22" And quot3b.Text = "2" Then
            quot3b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "22" And quot3b.Text <> "2" And quot3b.Text <> "" Then
            quot3b.BackColor = Color.SkyBlue
            quot3b.Text = ""
            ' Every wrong-answer branch in this handler puts the expected answer itself into
            ' hulp4b and makes it visible. It does not write a worded hint in hulp1b.
            hulp4b.Visible = True
            hulp4b.Text = "2"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        If lbTel8.Text = "62" And quot3b.Text = "4" Then
            quot3b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "62" And quot3b.Text <> "4" And quot3b.Text <> "" Then
            quot3b.BackColor = Color.SkyBlue
            quot3b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "4"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        If lbTel8.Text = "102" And quot3b.Text = "6" Then
            quot3b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "102" And quot3b.Text <> "6" And quot3b.Text <> "" Then
            quot3b.BackColor = Color.SkyBlue
            quot3b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "6"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' Steps 22 to 142 expect 2, 4, 6 and 8 in turn. That is the same sequence that 182 to 262
        ' restart at 4.
        If lbTel8.Text = "142" And quot3b.Text = "8" Then
            quot3b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "142" And quot3b.Text <> "8" And quot3b.Text <> "" Then
            quot3b.BackColor = Color.SkyBlue
            quot3b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "8"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "182" And quot3b.Text = "4" Then
            quot3b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "182" And quot3b.Text <> "4" And quot3b.Text <> "" Then
            quot3b.BackColor = Color.SkyBlue
            quot3b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "4"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "222" And quot3b.Text = "6" Then
            quot3b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "222" And quot3b.Text <> "6" And quot3b.Text <> "" Then
            quot3b.BackColor = Color.SkyBlue
            quot3b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "6"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "262" And quot3b.Text = "8" Then
            quot3b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "262" And quot3b.Text <> "8" And quot3b.Text <> "" Then
            quot3b.BackColor = Color.SkyBlue
            quot3b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "8"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' As in the deler3b handler, the text is matched exactly. An empty box, including the one
        ' left by the clearing line below, is skipped by the guard.
        If lbTel8.Text = "302" And quot3b.Text = "4" Then
            quot3b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "302" And quot3b.Text <> "4" And quot3b.Text <> "" Then
            quot3b.BackColor = Color.SkyBlue
            quot3b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "4"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "332" And quot3b.Text = "6" Then
            quot3b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "332" And quot3b.Text <> "6" And quot3b.Text <> "" Then
            quot3b.BackColor = Color.SkyBlue
            quot3b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "6"
            fout1b.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Checks fac3b1. For every exercise the expected value equals quot3b's expected value one step
    ''' earlier; for example, step 142 expects "8" and step 143 expects "8". Each hint has the form
    ''' "n in ... = q keer, dus q keer n = ...". Here n is the deler3b answer and q the quot3b
    ''' answer of the same exercise, so the hint repeats both earlier answers.
    ''' </summary>
    Private Sub fac3b1_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles fac3b1.TextChanged
        ' Worked case: at step 23 the expected value is "2". Typing "3" empties the box and writes
        ' the hint with n = 5 (the step 21 answer) and q = 2 (the step 22 answer).
        If lbTel8.Text = "23" And fac3b1.Text = "2" Then
            fac3b1.BackColor = Color.LemonChiffon
            ' This handler shows goed1b, the same marker the deler3b handler uses. Once it is
            ' visible, the marker alone does not tell which of the two boxes was answered
            ' correctly.
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "23" And fac3b1.Text <> "2" And fac3b1.Text <> "" Then
            fac3b1.BackColor = Color.SkyBlue
            ' As in the other handlers, emptying the box re-raises TextChanged with empty text,
            ' which matches no branch and leaves the feedback untouched.
            fac3b1.Text = ""
            hulp1b.Text = "  5  in  ...   =   2  keer,                  dus               2   keer  5    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "63" And fac3b1.Text = "4" Then
            fac3b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "63" And fac3b1.Text <> "4" And fac3b1.Text <> "" Then
            fac3b1.BackColor = Color.SkyBlue
            fac3b1.Text = ""
            hulp1b.Text = "  5  in  ...   =   4  keer,                  dus               4   keer  5    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "103" And fac3b1.Text = "6" Then
            fac3b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "103" And fac3b1.Text <> "6" And fac3b1.Text <> "" Then
            fac3b1.BackColor = Color.SkyBlue
            fac3b1.Text = ""
            hulp1b.Text = "  5  in  ...   =   6  keer,                  dus               6   keer  5    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "143" And fac3b1.Text = "8" Then
            fac3b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "143" And fac3b1.Text <> "8" And fac3b1.Text <> "" Then
            fac3b1.BackColor = Color.SkyBlue
            fac3b1.Text = ""
            hulp1b.Text = "  5  in  ...   =   8  keer,                  dus               8   keer  5    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' Steps 183, 223 and 263 build their hints on 3, matching the deler3b answer for steps 181
        ' to 261.
        If lbTel8.Text = "183" And fac3b1.Text = "4" Then
            fac3b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "183" And fac3b1.Text <> "4" And fac3b1.Text <> "" Then
            fac3b1.BackColor = Color.SkyBlue
            fac3b1.Text = ""
            hulp1b.Text = "  3  in  ...   =   4  keer,                  dus               4   keer  3    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "223" And fac3b1.Text = "6" Then
            fac3b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "223" And fac3b1.Text <> "6" And fac3b1.Text <> "" Then
            fac3b1.BackColor = Color.SkyBlue
            fac3b1.Text = ""
            hulp1b.Text = "  3  in  ...   =   6  keer,                  dus               6   keer  3    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "263" And fac3b1.Text = "8" Then
            fac3b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "263" And fac3b1.Text <> "8" And fac3b1.Text <> "" Then
            fac3b1.BackColor = Color.SkyBlue
            fac3b1.Text = ""
            hulp1b.Text = "  3  in  ...   =   8  keer,                  dus               8   keer  3    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' Step 303 expects "4" and its hint uses 4 twice, because both deler3b at 301 and quot3b
        ' at 302 expect "4".
        If lbTel8.Text = "303" And fac3b1.Text = "4" Then
            fac3b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "303" And fac3b1.Text <> "4" And fac3b1.Text <> "" Then
            fac3b1.BackColor = Color.SkyBlue
            fac3b1.Text = ""
            hulp1b.Text = "  4  in  ...   =   4  keer,                  dus               4   keer  4    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' Step 333 follows the same pattern with 6, the shared answer of steps 331 and 332. This
        ' is the last step checked in this file, so any higher lbTel8 value leaves all three boxes
        ' unchecked.
        If lbTel8.Text = "333" And fac3b1.Text = "6" Then
            fac3b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "333" And fac3b1.Text <> "6" And fac3b1.Text <> "" Then
            fac3b1.BackColor = Color.SkyBlue
            fac3b1.Text = ""
            hulp1b.Text = "  6  in  ...   =   6  keer,                  dus               6   keer  6    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

    End Sub

End Class
