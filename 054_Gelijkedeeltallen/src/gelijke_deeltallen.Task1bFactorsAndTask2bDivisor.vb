' Checks what a learner types into three answer boxes, fac1b1, fac1b2 and deler2b, against an
' expected value chosen by the current text of the label lbTel8, which acts as the exercise
' selector. Each TextChanged handler has one If block per selector value, and each block has two
' outcomes. A matching entry turns the box LemonChiffon and shows goedx plus a correct marker. Any
' other nonempty entry turns the box SkyBlue, empties it, fills in a hint and shows fout1b and
' foutx. All three handlers share goedx, fout1b and foutx, and they only react once lbTel8 holds
' one of their selector values.
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every keystroke, so it sees partial input. The selectors it knows all end in 2 (2,
    ''' 42, 82, 122, 162, 202, 242, 282, 312), and any other lbTel8 text leaves the box untouched.
    ''' The blocks are separate Ifs rather than one chain, but lbTel8 holds a single text, so at
    ''' most one block acts per call.
    ''' </summary>
    Private Sub fac1b1_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles fac1b1.TextChanged

        ' The expected answer is the two-digit 10, so the wrong branch exempts "1" and "0": the
        ' first keystroke of "10" then passes without a reaction. Typing 1 and then 0 gives "1",
        ' which triggers nothing, and then "10", which is correct. The comparison is exact text,
        ' so " 10" or "010" is judged wrong.
        If lbTel8.Text = "2" And fac1b1.Text = "10" Then
            ' A correct entry here shows goed2b, the same marker deler2b uses. It does not hide
            ' fout1b or foutx or reset hulp1b, so the markers from an earlier wrong try stay as
            ' they were.
            fac1b1.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "2" And fac1b1.Text <> "1" And fac1b1.Text <> "0" And fac1b1.Text <> "" Then
            fac1b1.BackColor = Color.SkyBlue
            ' Emptying the box raises TextChanged again. Empty text matches neither branch in any
            ' block, so that nested call does nothing, and the SkyBlue colour and the hint remain.
            fac1b1.Text = ""
            ' For the selectors 2, 42, 82 and 122, the hint differs only in its leading number,
            ' which runs 1, 2, 3, 4 in that order.
            hulp1b.Text = "1  in  ...   =   10  keer,                 dus             10   keer  1    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "42" And fac1b1.Text = "10" Then
            fac1b1.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "42" And fac1b1.Text <> "1" And fac1b1.Text <> "0" And fac1b1.Text <> "" Then
            fac1b1.BackColor = Color.SkyBlue
            fac1b1.Text = ""
            hulp1b.Text = "2  in  ...   =   10  keer,                 dus             10   keer  2    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "82" And fac1b1.Text = "10" Then
            fac1b1.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "82" And fac1b1.Text <> "1" And fac1b1.Text <> "0" And fac1b1.Text <> "" Then
            fac1b1.BackColor = Color.SkyBlue
            fac1b1.Text = ""
            hulp1b.Text = "3  in  ...   =   10  keer,                 dus             10   keer  3    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "122" And fac1b1.Text = "10" Then
            fac1b1.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "122" And fac1b1.Text <> "1" And fac1b1.Text <> "0" And fac1b1.Text <> "" Then
            fac1b1.BackColor = Color.SkyBlue
            fac1b1.Text = ""
            hulp1b.Text = "4  in  ...   =   10  keer,                 dus             10   keer  4    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' From selector 162 on, the expected answers are single digits (6, 9, 6, 8, 9 in block
        ' order), so the wrong branch has no exemption. With lbTel8 "162", typing "6" is accepted,
        ' while typing "7", or the "1" of "16", is rejected at once.
        If lbTel8.Text = "162" And fac1b1.Text = "6" Then
            fac1b1.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "162" And fac1b1.Text <> "6" And fac1b1.Text <> "" Then
            fac1b1.BackColor = Color.SkyBlue
            fac1b1.Text = ""
            ' The hint pairs the number 2 with the expected count 6, and the learner fills in the
            ' product.
            hulp1b.Text = "  2  in  ...   =   6  keer,                  dus               6   keer  2    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "202" And fac1b1.Text = "9" Then
            fac1b1.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "202" And fac1b1.Text <> "9" And fac1b1.Text <> "" Then
            fac1b1.BackColor = Color.SkyBlue
            fac1b1.Text = ""
            hulp1b.Text = "  2  in  ...   =   9  keer,                  dus               9   keer  2    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' Same expected answer, 6, as selector 162, but the hint pairs 4 with 6 instead of 2 with
        ' 6.
        If lbTel8.Text = "242" And fac1b1.Text = "6" Then
            fac1b1.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "242" And fac1b1.Text <> "6" And fac1b1.Text <> "" Then
            fac1b1.BackColor = Color.SkyBlue
            fac1b1.Text = ""
            hulp1b.Text = "  4  in  ...   =   6  keer,                  dus               6   keer  4    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "282" And fac1b1.Text = "8" Then
            fac1b1.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "282" And fac1b1.Text <> "8" And fac1b1.Text <> "" Then
            fac1b1.BackColor = Color.SkyBlue
            fac1b1.Text = ""
            hulp1b.Text = "  2  in  ...   =   8  keer,                  dus               8   keer  2    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' The last selector, 312, breaks the step of 40 between the earlier values (282 to 312 is
        ' 30). It expects 9 and hints with 4 and 9.
        If lbTel8.Text = "312" And fac1b1.Text = "9" Then
            fac1b1.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "312" And fac1b1.Text <> "9" And fac1b1.Text <> "" Then
            fac1b1.BackColor = Color.SkyBlue
            fac1b1.Text = ""
            hulp1b.Text = "  4  in  ...   =   9  keer,                  dus               9   keer  4    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Handles the second factor box. Its selectors all end in 3 (3, 43, 83, 123, 163, 203, 243,
    ''' 283, 313). Every expected answer here is a single digit, so each wrong branch fires on any
    ''' other nonempty text, with no allowance for partial input.
    ''' </summary>
    Private Sub fac1b2_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles fac1b2.TextChanged

        ' A correct entry here shows goed1b, whereas the other two handlers show goed2b.
        If lbTel8.Text = "3" And fac1b2.Text = "1" Then
            fac1b2.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "3" And fac1b2.Text <> "1" And fac1b2.Text <> "" Then
            fac1b2.BackColor = Color.SkyBlue
            ' Emptying the box re-enters this handler with empty text, which no block reacts to.
            fac1b2.Text = ""
            ' The hint for this box is hulp4b, made visible and set to the expected answer itself.
            ' For example, selector "43" with input "5" leaves the box empty and SkyBlue, with
            ' hulp4b showing "2".
            hulp4b.Visible = True
            hulp4b.Text = "1"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "43" And fac1b2.Text = "2" Then
            fac1b2.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "43" And fac1b2.Text <> "2" And fac1b2.Text <> "" Then
            fac1b2.BackColor = Color.SkyBlue
            fac1b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "2"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "83" And fac1b2.Text = "3" Then
            fac1b2.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "83" And fac1b2.Text <> "3" And fac1b2.Text <> "" Then
            fac1b2.BackColor = Color.SkyBlue
            fac1b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "3"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "123" And fac1b2.Text = "4" Then
            fac1b2.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "123" And fac1b2.Text <> "4" And fac1b2.Text <> "" Then
            fac1b2.BackColor = Color.SkyBlue
            fac1b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "4"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' From selector 163 on, the expected values no longer rise with the selector: 2, 2, 4, 2,
        ' 4 for 163 to 313.
        If lbTel8.Text = "163" And fac1b2.Text = "2" Then
            fac1b2.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "163" And fac1b2.Text <> "2" And fac1b2.Text <> "" Then
            fac1b2.BackColor = Color.SkyBlue
            fac1b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "2"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "203" And fac1b2.Text = "2" Then
            fac1b2.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "203" And fac1b2.Text <> "2" And fac1b2.Text <> "" Then
            fac1b2.BackColor = Color.SkyBlue
            fac1b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "2"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "243" And fac1b2.Text = "4" Then
            fac1b2.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "243" And fac1b2.Text <> "4" And fac1b2.Text <> "" Then
            fac1b2.BackColor = Color.SkyBlue
            fac1b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "4"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "283" And fac1b2.Text = "2" Then
            fac1b2.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "283" And fac1b2.Text <> "2" And fac1b2.Text <> "" Then
            fac1b2.BackColor = Color.SkyBlue
            fac1b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "2"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "313" And fac1b2.Text = "4" Then
            fac1b2.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "313" And fac1b2.Text <> "4" And fac1b2.Text <> "" Then
            fac1b2.BackColor = Color.SkyBlue
            fac1b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "4"
            fout1b.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Handles the divisor box. Its selectors end in 1 (11, 51, 91, 131, 171, 211, 251, 291, 321).
    ''' In block order it expects the same answers as fac1b1 (10, 10, 10, 10, 6, 9, 6, 8, 9) and
    ''' uses the same goed2b marker and hulp1b hint label, but its hints show the sum with the two
    ''' numbers swapped.
    ''' </summary>
    Private Sub deler2b_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles deler2b.TextChanged

        ' As in fac1b1, the two-digit answer 10 needs "1" and "0" exempted in the wrong branch, so
        ' the first keystroke is not rejected. Typing "1" then "0" ends as correct.
        If lbTel8.Text = "11" And deler2b.Text = "10" Then
            deler2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "11" And deler2b.Text <> "1" And deler2b.Text <> "0" And deler2b.Text <> "" Then
            deler2b.BackColor = Color.SkyBlue
            ' Emptying the box re-raises TextChanged with empty text, which matches no block, so
            ' the SkyBlue colour and the hint remain.
            deler2b.Text = ""
            ' The hint sets the earlier sum beside the swapped one: first 1 fits 10 times, now 10
            ' fits ... times. Its leading number runs 1 to 4 for selectors 11, 51, 91 and 131.
            hulp1b.Text = "I k   k e e r     o m : Eerst 1 in ... = 10 keer Nu   10 in ... = 1   keer"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "51" And deler2b.Text = "10" Then
            deler2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "51" And deler2b.Text <> "1" And deler2b.Text <> "0" And deler2b.Text <> "" Then
            deler2b.BackColor = Color.SkyBlue
            deler2b.Text = ""
            hulp1b.Text = "I k   k e e r     o m : Eerst 2 in ... = 10 keer Nu   10 in ... = 2   keer"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "91" And deler2b.Text = "10" Then
            deler2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "91" And deler2b.Text <> "1" And deler2b.Text <> "0" And deler2b.Text <> "" Then
            deler2b.BackColor = Color.SkyBlue
            deler2b.Text = ""
            hulp1b.Text = "I k   k e e r     o m : Eerst 3 in ... = 10 keer Nu   10 in ... = 3   keer"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        If lbTel8.Text = "131" And deler2b.Text = "10" Then
            deler2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "131" And deler2b.Text <> "1" And deler2b.Text <> "0" And deler2b.Text <> "" Then
            deler2b.BackColor = Color.SkyBlue
            deler2b.Text = ""
            hulp1b.Text = "I k   k e e r     o m : Eerst 4 in ... = 10 keer Nu   10 in ... = 4   keer"
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' From selector 171 on, the answers are single digits, so any other nonempty entry, such
        ' as the "1" of "16", is rejected immediately.
        If lbTel8.Text = "171" And deler2b.Text = "6" Then
            deler2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "171" And deler2b.Text <> "6" And deler2b.Text <> "" Then
            deler2b.BackColor = Color.SkyBlue
            deler2b.Text = ""
            ' For selector 171, the hint swaps 2 and 6, matching the 2 and 6 hint fac1b1 shows for
            ' selector 162.
            hulp1b.Text = "I k   k e e r     o m : Eerst 2 in ...  =  6 keer Nu     6 in ...  =  2 keer"
            fout1b.Visible = True
            foutx.Visible = True

        End If

        If lbTel8.Text = "211" And deler2b.Text = "9" Then
            deler2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "211" And deler2b.Text <> "9" And deler2b.Text <> "" Then
            deler2b.BackColor = Color.SkyBlue
            deler2b.Text = ""
            hulp1b.Text = "I k   k e e r     o m : Eerst 2 in ...  =  9 keer Nu     9 in ...  =  2 keer"
            fout1b.Visible = True
            foutx.Visible = True

        End If

        If lbTel8.Text = "251" And deler2b.Text = "6" Then
            deler2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "251" And deler2b.Text <> "6" And deler2b.Text <> "" Then
            deler2b.BackColor = Color.SkyBlue
            deler2b.Text = ""
            hulp1b.Text = "I k   k e e r     o m : Eerst 4 in ...  =  6 keer Nu     6 in ...  =  4 keer"
            fout1b.Visible = True
            foutx.Visible = True

        End If

        If lbTel8.Text = "291" And deler2b.Text = "8" Then
            deler2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "291" And deler2b.Text <> "8" And deler2b.Text <> "" Then
            deler2b.BackColor = Color.SkyBlue
            deler2b.Text = ""
            hulp1b.Text = "I k   k e e r     o m : Eerst 2 in ...  =  8 keer Nu     8 in ...  =  2 keer"
            fout1b.Visible = True
            foutx.Visible = True

        End If

        ' The final selector, 321, expects 9, and its hint swaps 4 and 9, mirroring fac1b1's
        ' selector 312.
        If lbTel8.Text = "321" And deler2b.Text = "9" Then
            deler2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "321" And deler2b.Text <> "9" And deler2b.Text <> "" Then
            deler2b.BackColor = Color.SkyBlue
            deler2b.Text = ""
            hulp1b.Text = "I k   k e e r     o m : Eerst 4 in ...  =  9 keer Nu     9 in ...  =  4 keer"
            fout1b.Visible = True
            foutx.Visible = True

        End If

    End Sub

End Class
