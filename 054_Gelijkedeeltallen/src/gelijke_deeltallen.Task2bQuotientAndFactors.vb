' Checks a pupil's typed answers in three text boxes, quot2b, fac2b1 and fac2b2, against the step
' code held in lbTel8, on every keystroke. Each group of three codes, such as 172, 173 and 174,
' asks in turn for a quotient, then a first factor equal to it, then the divisor. A right answer
' turns the box LemonChiffon and shows a goed label with goedx. A wrong one turns it SkyBlue,
' empties it, shows a hint and shows fout1b with foutx. lbTel8 is only read here, and goed2b and
' hulp4b are shared by quot2b and fac2b2.
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every keystroke in quot2b. lbTel8 holds the current step code, and only codes ending
    ''' in 2 are handled here: 12, 52, 92 up to 322, rising by 40. Any other code leaves the box
    ''' untouched, and since each block tests its own code, at most one block acts. The text is
    ''' compared exactly, so " 1" or "01" counts as wrong. Every quotient here is one digit, so the
    ''' first keystroke decides and a wrong digit is wiped before a second can follow.
    ''' </summary>
    Private Sub quot2b_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles quot2b.TextChanged

        '12
        If lbTel8.Text = "12" And quot2b.Text = "1" Then
            ' The colour stays after the handler returns, so a box that was SkyBlue from an
            ' earlier wrong try turns LemonChiffon only when a right answer arrives.
            quot2b.BackColor = Color.LemonChiffon
            ' goed2b is also shown by the right branches in fac2b2, so it can come from either
            ' box; nothing in these handlers hides it again.
            goed2b.Visible = True
            ' goedx is the marker shown by every right branch in all three handlers.
            goedx.Visible = True

        ElseIf lbTel8.Text = "12" And quot2b.Text <> "1" And quot2b.Text <> "" Then
            ' The colour is set before the box is cleared, so the empty box stays SkyBlue until
            ' the pupil types the right digit.
            quot2b.BackColor = Color.SkyBlue
            ' Clearing the box raises TextChanged again with empty text. The <> "" test in every
            ' wrong branch makes that second pass do nothing, and it also lets the pupil delete
            ' text without being marked wrong.
            quot2b.Text = ""
            ' hulp4b is also filled by the wrong branches of fac2b2, so it shows the answer for
            ' whichever of the two boxes was wrong last.
            hulp4b.Visible = True
            ' The hint is the expected quotient itself, e.g. "1" for step 12 and "4" for step 322.
            hulp4b.Text = "1"

            ' fout1b and foutx are shown by every wrong branch in all three handlers and are never
            ' hidden here, so after a later right answer the wrong and right markers can both be
            ' visible.
            fout1b.Visible = True
            foutx.Visible = True
        End If


        '52
        If lbTel8.Text = "52" And quot2b.Text = "2" Then
            ' At step 52, typing "2" lands here. Typing a second "2" makes the text "22", which
            ' fails the exact test, so the next block clears the box even though it was just
            ' marked right.
            quot2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "52" And quot2b.Text <> "2" And quot2b.Text <> "" Then
            quot2b.BackColor = Color.SkyBlue
            quot2b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "2"

            fout1b.Visible = True
            foutx.Visible = True
        End If

        '92
        If lbTel8.Text = "92" And quot2b.Text = "3" Then
            ' Because the blocks are separate Ifs and not one ElseIf chain, every block is tested
            ' on each keystroke; only the one whose code matches lbTel8 can act.
            quot2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "92" And quot2b.Text <> "3" And quot2b.Text <> "" Then
            quot2b.BackColor = Color.SkyBlue
            quot2b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "3"

            fout1b.Visible = True
            foutx.Visible = True
        End If

        '132
        If lbTel8.Text = "132" And quot2b.Text = "4" Then
            quot2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "132" And quot2b.Text <> "4" And quot2b.Text <> "" Then
            quot2b.BackColor = Color.SkyBlue
            quot2b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "4"

            fout1b.Visible = True
            foutx.Visible = True
        End If

        '172
        If lbTel8.Text = "172" And quot2b.Text = "2" Then
            ' From step 172 on, the quotient no longer rises by one per group: it is 2, 2, 4, 2, 4
            ' for codes 172 to 322.
            quot2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "172" And quot2b.Text <> "2" And quot2b.Text <> "" Then
            quot2b.BackColor = Color.SkyBlue
            quot2b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "2"

            fout1b.Visible = True
            foutx.Visible = True
        End If

        '212
        If lbTel8.Text = "212" And quot2b.Text = "2" Then
            quot2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "212" And quot2b.Text <> "2" And quot2b.Text <> "" Then
            quot2b.BackColor = Color.SkyBlue
            quot2b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "2"

            fout1b.Visible = True
            foutx.Visible = True
        End If

        '252
        If lbTel8.Text = "252" And quot2b.Text = "4" Then
            quot2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "252" And quot2b.Text <> "4" And quot2b.Text <> "" Then
            quot2b.BackColor = Color.SkyBlue
            quot2b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "4"

            fout1b.Visible = True
            foutx.Visible = True
        End If


        '292
        If lbTel8.Text = "292" And quot2b.Text = "2" Then
            ' At step 292 the expected quotient is 2, the same digit fac2b1 expects at 293.
            quot2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "292" And quot2b.Text <> "2" And quot2b.Text <> "" Then
            quot2b.BackColor = Color.SkyBlue
            quot2b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "2"

            fout1b.Visible = True
            foutx.Visible = True
        End If

        '322
        If lbTel8.Text = "322" And quot2b.Text = "4" Then
            ' Step 322 is the last code this handler knows; a code above it falls through every
            ' block and the box keeps whatever was typed.
            quot2b.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "322" And quot2b.Text <> "4" And quot2b.Text <> "" Then
            quot2b.BackColor = Color.SkyBlue
            quot2b.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "4"

            fout1b.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Handles step codes ending in 3, from 13 to 323. The expected first factor always equals the
    ''' quotient of the matching code ending in 2, e.g. 2 for both 172 and 173. As in quot2b, a
    ''' single wrong digit clears the box at once.
    ''' </summary>
    Private Sub fac2b1_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles fac2b1.TextChanged

        '13
        If lbTel8.Text = "13" And fac2b1.Text = "1" Then
            ' goed1b is shown only by this handler, so it marks the first factor apart from the
            ' quotient and second factor, which share goed2b.
            fac2b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "13" And fac2b1.Text <> "1" And fac2b1.Text <> "" Then
            fac2b1.BackColor = Color.SkyBlue
            ' Clearing raises this handler again with empty text before the hint line below runs;
            ' that nested pass matches no branch because of the <> "" test.
            fac2b1.Text = ""
            ' The hint is a fill-in sentence built from the divisor and the expected factor. For
            ' step 173 it reads "6 in ... = 2 keer, dus 2 keer 6 = ...", and its divisor is the
            ' answer fac2b2 wants next (6 at step 174).
            hulp1b.Text = " 10  in  ...   =   1  keer, " & "                " & " dus " & "             1   keer  10    =    ..."
            ' Only the text of hulp1b is set in this handler; its Visible property is not touched
            ' here, whereas the other two handlers make hulp4b visible themselves.
            fout1b.Visible = True
            foutx.Visible = True
        End If


        '53
        If lbTel8.Text = "53" And fac2b1.Text = "2" Then
            ' At step 53 typing "2" is right; typing "3" turns the box SkyBlue, empties it and
            ' sets the hint to "10 in ... = 2 keer".
            fac2b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "53" And fac2b1.Text <> "2" And fac2b1.Text <> "" Then
            fac2b1.BackColor = Color.SkyBlue
            fac2b1.Text = ""
            hulp1b.Text = " 10  in  ...   =   2  keer, " & "                " & " dus " & "             2   keer  10    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        '93
        If lbTel8.Text = "93" And fac2b1.Text = "3" Then
            ' At step 93 the expected factor 3 matches the quotient quot2b wanted at step 92.
            fac2b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "93" And fac2b1.Text <> "3" And fac2b1.Text <> "" Then
            fac2b1.BackColor = Color.SkyBlue
            fac2b1.Text = ""
            hulp1b.Text = " 10  in  ...   =   3  keer, " & "                " & " dus " & "             3   keer  10    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        '133
        If lbTel8.Text = "133" And fac2b1.Text = "4" Then
            fac2b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "133" And fac2b1.Text <> "4" And fac2b1.Text <> "" Then
            fac2b1.BackColor = Color.SkyBlue
            fac2b1.Text = ""
            hulp1b.Text = " 10  in  ...   =   4  keer, " & "                " & " dus " & "             4   keer  10    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' 173  :  6
        If lbTel8.Text = "173" And fac2b1.Text = "2" Then
            ' The trailing 6 in the code marker names the divisor that the hint below uses and
            ' that fac2b2 expects at step 174.
            fac2b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "173" And fac2b1.Text <> "2" And fac2b1.Text <> "" Then
            fac2b1.BackColor = Color.SkyBlue
            fac2b1.Text = ""
            hulp1b.Text = "  6  in  ...   =   2  keer, " & "                 " & " dus " & "              2   keer  6    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        '213
        If lbTel8.Text = "213" And fac2b1.Text = "2" Then
            fac2b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "213" And fac2b1.Text <> "2" And fac2b1.Text <> "" Then
            fac2b1.BackColor = Color.SkyBlue
            fac2b1.Text = ""
            ' The hint names 9 as the divisor, the answer fac2b2 wants at step 214.
            hulp1b.Text = "  9  in  ...   =   2  keer, " & "                 " & " dus " & "              2   keer  9    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        ' 253  :   6
        If lbTel8.Text = "253" And fac2b1.Text = "4" Then
            fac2b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "253" And fac2b1.Text <> "4" And fac2b1.Text <> "" Then
            fac2b1.BackColor = Color.SkyBlue
            fac2b1.Text = ""
            ' At step 253 a wrong digit gives a hint with divisor 6 and factor 4, matching
            ' fac2b2's answer 6 at step 254.
            hulp1b.Text = "  6  in  ...   =   4  keer, " & "                 " & " dus " & "              4   keer  6    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        '293
        If lbTel8.Text = "293" And fac2b1.Text = "2" Then
            fac2b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "293" And fac2b1.Text <> "2" And fac2b1.Text <> "" Then
            fac2b1.BackColor = Color.SkyBlue
            fac2b1.Text = ""
            ' The divisor 8 named here is the answer fac2b2 wants at step 294.
            hulp1b.Text = "  8  in  ...   =   2  keer, " & "                 " & " dus " & "              2   keer  8    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

        '323
        If lbTel8.Text = "323" And fac2b1.Text = "4" Then
            fac2b1.BackColor = Color.LemonChiffon
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "323" And fac2b1.Text <> "4" And fac2b1.Text <> "" Then
            fac2b1.BackColor = Color.SkyBlue
            fac2b1.Text = ""
            ' Step 323 is the last first-factor step; the hint's divisor 9 is what fac2b2 expects
            ' at step 324.
            hulp1b.Text = "  9  in  ...   =   4  keer, " & "                 " & " dus " & "              4   keer  9    =    ..."
            fout1b.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Handles step codes ending in 4, from 14 to 324. The expected second factor is the divisor
    ''' named in the fac2b1 hint: 10 for steps 14 through 134, then 6, 9, 6, 8 and 9.
    ''' </summary>
    Private Sub fac2b2_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles fac2b2.TextChanged

        '14
        If lbTel8.Text = "14" And fac2b2.Text = "10" Then
            ' Only the full text "10" is right. Typing "1" then "0" reaches here on the second
            ' keystroke, while the lone "1" before it passed both branches silently.
            fac2b2.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "14" And fac2b2.Text <> "1" And fac2b2.Text <> "0" And fac2b2.Text <> "" Then
            ' The answer 10 takes two keystrokes, so a lone "1" must not be judged wrong, or the
            ' box would be cleared before the "0" arrives; "0" on its own is passed over the same
            ' way. Any other text, including "11" or "100", is cleared.
            fac2b2.BackColor = Color.SkyBlue
            ' Typing "0" first and then "1" gives "01", which is neither "1", "0" nor "10", so the
            ' box is cleared here. Clearing raises this handler again with empty text, which
            ' matches no branch.
            fac2b2.Text = ""
            ' hulp4b shows the full two-digit answer, the same text quot2b's hint would use for a
            ' quotient, since both boxes share this label.
            hulp4b.Visible = True
            hulp4b.Text = "10"

            fout1b.Visible = True
            foutx.Visible = True
        End If

        '54
        If lbTel8.Text = "54" And fac2b2.Text = "10" Then
            fac2b2.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "54" And fac2b2.Text <> "1" And fac2b2.Text <> "0" And fac2b2.Text <> "" Then
            ' A lone "1" or "0" left in the box is never judged, so a pupil who stops after one
            ' keystroke sees neither a right nor a wrong marker.
            fac2b2.BackColor = Color.SkyBlue
            fac2b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "10"

            fout1b.Visible = True
            foutx.Visible = True
        End If

        '94
        If lbTel8.Text = "94" And fac2b2.Text = "10" Then
            fac2b2.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "94" And fac2b2.Text <> "1" And fac2b2.Text <> "0" And fac2b2.Text <> "" Then
            fac2b2.BackColor = Color.SkyBlue
            fac2b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "10"

            fout1b.Visible = True
            foutx.Visible = True
        End If

        '134
        If lbTel8.Text = "134" And fac2b2.Text = "10" Then
            fac2b2.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "134" And fac2b2.Text <> "1" And fac2b2.Text <> "0" And fac2b2.Text <> "" Then
            fac2b2.BackColor = Color.SkyBlue
            fac2b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "10"

            fout1b.Visible = True
            foutx.Visible = True
        End If

        '174   6
        If lbTel8.Text = "174" And fac2b2.Text = "6" Then
            ' Steps 174 to 324 each ask for one digit, so unlike steps 14 to 134 a wrong first
            ' digit is cleared at once.
            fac2b2.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "174" And fac2b2.Text <> "6" And fac2b2.Text <> "" Then
            ' From step 174 on, the divisor is a single digit, so only the empty box is spared and
            ' any other first keystroke is judged at once.
            fac2b2.BackColor = Color.SkyBlue
            fac2b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "6"

            fout1b.Visible = True
            foutx.Visible = True
        End If

        '214   9
        If lbTel8.Text = "214" And fac2b2.Text = "9" Then
            fac2b2.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "214" And fac2b2.Text <> "9" And fac2b2.Text <> "" Then
            ' At step 214 typing "6" is judged wrong and the hint shows "9".
            fac2b2.BackColor = Color.SkyBlue
            fac2b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "9"

            fout1b.Visible = True
            foutx.Visible = True
        End If

        '254   6
        If lbTel8.Text = "254" And fac2b2.Text = "6" Then
            fac2b2.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "254" And fac2b2.Text <> "6" And fac2b2.Text <> "" Then
            fac2b2.BackColor = Color.SkyBlue
            fac2b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "6"

            fout1b.Visible = True
            foutx.Visible = True
        End If

        '294   8
        If lbTel8.Text = "294" And fac2b2.Text = "8" Then
            ' The answer 8 at step 294 is the divisor named in the hint that fac2b1 shows at step
            ' 293.
            fac2b2.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "294" And fac2b2.Text <> "8" And fac2b2.Text <> "" Then
            fac2b2.BackColor = Color.SkyBlue
            fac2b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "8"

            fout1b.Visible = True
            foutx.Visible = True
        End If

        '324   9
        If lbTel8.Text = "324" And fac2b2.Text = "9" Then
            ' Step 324 is the last code handled; for any code above it no block matches and fac2b2
            ' keeps its text unjudged.
            fac2b2.BackColor = Color.LemonChiffon
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "324" And fac2b2.Text <> "9" And fac2b2.Text <> "" Then
            fac2b2.BackColor = Color.SkyBlue
            fac2b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "9"

            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
