' Runs the answer buttons 4, 5 and 6 of a multiplication exercise form. Each counter label, lbTel1
' to lbTel10, holds the current step of one exercise as text. A press tests the counters in a
' fixed ElseIf order, and the first match writes the answer into a numbered lb label and rewrites
' that counter to the next step. A counter text ending in "-" means the first digit of a two-digit
' answer is already shown and a second digit press, possibly on another of these buttons, is
' awaited. The handlers share no state except these label texts and the feedback pictures. A press
' that matches no counter shows fout1 and foutx and leaves every counter unchanged.
Partial Public Class maaltafels_1_2_9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the 4 button. The first branch whose counter holds the expected text writes the
    ''' answer and advances that counter. Because it is an ElseIf chain, only one exercise moves per
    ''' press. If two counters hold matching texts, the one tested earlier in this order takes the
    ''' press.
    ''' </summary>
    Private Sub Klik4_Click(sender As Object, e As EventArgs) Handles Klik4.Click
        ' lbTel1 steps show the whole sentence in both factor orders, for example step 10 gives "4
        ' x 2 = 8" and step 16 gives "2 x 4 = 8".
        If lbTel1.Text = "10" Then
            ' The next step is written as a literal, not computed. Renumbering a sequence means
            ' editing both this literal and the test that picks it up in whichever handler holds
            ' the following step.
            lbTel1.Text = "11"
            ' Other counters reuse the same label and each press overwrites whatever text was
            ' there. For example, lb10 also receives "14" from lbTel2, "4 x 3 = 12" from lbTel4
            ' and "4 x 9 = 36" from lbTel7.
            lb10.Text = "4 x 2 = 8"
            ' Aqua background with red text marks a finished answer. First-digit presses skip it,
            ' so a half-entered label keeps its earlier colours until the second digit arrives.
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            ' Most completed answers show goed2 with goedx, in contrast with the goed1 shown for a
            ' lone first digit.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            lb16.Text = "2 x 4 = 8"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1-" Then
            ' A counter ending in "-" means the first digit is already in the label. This press
            ' writes the full "14" over it rather than appending, and the step moves on to a plain
            ' "2".
            lbTel2.Text = "2"
            lb1.Text = "14"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            ' A plain "8" completes in one press here, because the expected answer is the single
            ' digit "4". Whether a plain step completes or starts an answer depends only on the
            ' branch that holds it.
            lbTel2.Text = "9"
            lb8.Text = "4"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10-" Then
            lbTel2.Text = "11"
            lb10.Text = "14"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15-" Then
            lbTel2.Text = "16"
            lb15.Text = "14"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17-" Then
            lbTel2.Text = "18"
            lb17.Text = "14"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            ' lbTel4 is tested after lbTel2 in this handler. If lbTel2 is at "1-", "8", "10-",
            ' "15-" or "17-", that exercise takes the press and lbTel4 stays at "10".
            lbTel4.Text = "11"
            lb10.Text = "4 x 3 = 12"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            lb16.Text = "3 x 4 = 12"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6-" Then
            ' The test is on the exact text "6-", so a plain "6" on lbTel5 does not match. Such a
            ' press falls through to later counters or to the wrong-answer branch.
            lbTel5.Text = "7"
            lb6.Text = "24"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13-" Then
            lbTel5.Text = "14"
            lb13.Text = "24"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" Then
            ' lbTel7 also answers on the 5 button at steps 8 and 19 and on the 6 button at steps 2
            ' and 12, so its sequence is spread across handlers.
            lbTel7.Text = "11"
            lb10.Text = "4 x 9 = 36"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" Then
            lbTel7.Text = "18"
            lb17.Text = "9 x 4 = 36"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "5" Then
            ' First digit of a two-digit answer. Only "4" is written and goed1 is shown, with no
            ' highlight or goedx, because the answer is not complete yet. The counter becomes
            ' "5-", and a later 5 press completes "45" in lb5 and moves it to 6.
            lbTel8.Text = "5-"
            lb5.Text = "4"
            goed1.Visible = True
        ElseIf lbTel8.Text = "18" Then
            ' lb18 gets the first digit "4" with no highlight and lbTel8 waits at "18-". The 5
            ' button then completes "45" and moves the counter to 19.
            lbTel8.Text = "18-"
            lb18.Text = "4"
            goed1.Visible = True
        ElseIf lbTel8.Text = "3-" Then
            ' This completes an answer started on the 5 button. lbTel8 "3" plus a 5 press gives
            ' "3-" and lb3 "5", and this 4 press writes "54" and sets the counter to "4".
            lbTel8.Text = "4"
            lb3.Text = "54"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "8-" Then
            lbTel8.Text = "9"
            lb8.Text = "54"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "19-" Then
            ' lbTel8 "19-" is tested before lbTel9 "19" further down. With both counters in those
            ' states, a 4 press finishes lbTel8's "54" and leaves lbTel9 untouched.
            lbTel8.Text = "20"
            lb19.Text = "54"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "20-" Then
            lbTel8.Text = "21"
            lb20.Text = "54"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "19" Then
            ' lb19 gets the first digit 4 and lbTel9 waits at "19-". The 5 button turns that into
            ' "45" and step 20.
            lbTel9.Text = "19-"
            lb19.Text = "4"
            goed1.Visible = True
        ElseIf lbTel9.Text = "29" Then
            lbTel9.Text = "29-"
            lb9.Text = "4"
            goed1.Visible = True
        ElseIf lbTel9.Text = "3-" Then
            ' This branch is reached only when lbTel8 is not at "3-", since lbTel8 is tested
            ' first. Both branches write the same "54" into lb3 but advance different counters.
            lbTel9.Text = "4"
            lb3.Text = "54"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "21" Then
            lbTel9.Text = "22"
            ' From step 21 on, lbTel9 writes to the label numbered step minus 20. So 21 goes to
            ' lb1, 24- to lb4, 27- to lb7, 32- to lb12 and 37- to lb17. This branch completes in
            ' one press with the single digit "4".
            lb1.Text = "4"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "24-" Then
            lbTel9.Text = "25"
            lb4.Text = "54"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "27-" Then
            lbTel9.Text = "28"
            lb7.Text = "24"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "32-" Then
            lbTel9.Text = "33"
            lb12.Text = "14"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "35-" Then
            lbTel9.Text = "36"
            lb15.Text = "14"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "37-" Then
            lbTel9.Text = "38"
            lb17.Text = "24"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "6" Then
            lbTel10.Text = "7"
            ' lbTel10 writes the result before the factors. These handlers only display lb texts
            ' and never test them, so the spacing can change without affecting any branch.
            lb6.Text = "  8  =  4 x 2"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "12" Then
            lbTel10.Text = "13"
            lb12.Text = "  8  =  2 x 4"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' No counter matched, so nothing is advanced. The same step stays pending and can be
            ' answered again. This handler never hides goedx, goed1, goed2, fout1 or foutx, so
            ' pictures from earlier presses stay as they are.
            fout1.Visible = True
            foutx.Visible = True
            ' Leaving here skips the sound line below. A wrong press therefore plays nothing and
            ' changes no counter.
            Exit Sub
        End If
        ' This line runs only after a press that matched. The path is absolute, so the wav must
        ' exist in that exact folder on the machine.
        If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
    End Sub

    ''' <summary>
    ''' Handles the 5 button. It uses the same state scheme as the 4 button: exact text match, the
    ''' first matching counter wins, a plain number either completes or starts an answer, and "-"
    ''' completes a two-digit one.
    ''' </summary>
    Private Sub Klik5_Click(sender As Object, e As EventArgs) Handles Klik5.Click
        ' lbTel1 step 8 gives "5 x 2 = 10" and step 18 gives the swapped "2 x 5 = 10".
        If lbTel1.Text = "8" Then
            ' lbTel1 is tested first in all three handlers, so its pending steps take priority
            ' over any other counter that matches the same button.
            lbTel1.Text = "9"
            lb8.Text = "5 x 2 = 10"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            lb18.Text = "2 x 5 = 10"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "8" Then
            ' This handler tests lbTel4 before lbTel2, the opposite of the 4 button. Precedence
            ' between those two counters therefore depends on which button is pressed.
            lbTel4.Text = "9"
            lb8.Text = "5 x 3 = 15"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20"
            lb19.Text = "3 x 5 = 15"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "18-" Then
            ' lbTel2 "18-" and lbTel5 "18-" below both write "15" into lb18. When both wait at
            ' "18-", a 5 press advances only lbTel2 and lbTel5 stays waiting.
            lbTel2.Text = "19"
            lb18.Text = "15"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "5-" Then
            lbTel5.Text = "6"
            lb5.Text = "15"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18-" Then
            lbTel5.Text = "19"
            lb18.Text = "15"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "8" Then
            lbTel7.Text = "9"
            lb8.Text = "5 x 9 = 45"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" Then
            lbTel7.Text = "20"
            lb19.Text = "9 x 5 = 45"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "3" Then
            ' 5 is the first digit here. lb3 gets "5", the counter becomes "3-", and a 4 press
            ' then completes "54".
            lbTel8.Text = "3-"
            lb3.Text = "5"
            goed1.Visible = True
        ElseIf lbTel8.Text = "8" Then
            lbTel8.Text = "8-"
            ' This starts "54" for lb8. A later 4 press finds lbTel8 at "8-", writes "54" and
            ' moves the counter to 9.
            lb8.Text = "5"
            goed1.Visible = True
        ElseIf lbTel8.Text = "19" Then
            lbTel8.Text = "19-"
            lb19.Text = "5"
            goed1.Visible = True
        ElseIf lbTel8.Text = "20" Then
            lbTel8.Text = "20-"
            lb20.Text = "5"
            goed1.Visible = True
        ElseIf lbTel8.Text = "5-" Then
            ' This finishes the "45" begun by the 4 button at lbTel8 step 5. The counter returns
            ' to a plain number, so the next match on lbTel8 starts or completes a fresh answer.
            lbTel8.Text = "6"
            lb5.Text = "45"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "18-" Then
            lbTel8.Text = "19"
            lb18.Text = "45"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "3" Then
            lbTel9.Text = "3-"
            lb3.Text = "5"
            goed1.Visible = True
        ElseIf lbTel9.Text = "24" Then
            lbTel9.Text = "24-"
            lb4.Text = "5"
            goed1.Visible = True
        ElseIf lbTel9.Text = "2-" Then
            ' This closes lb2 with "15" and leaves lbTel9 at plain "3". A following 5 press then
            ' starts lb3 with "5" at "3-", and a 4 press completes "54".
            lbTel9.Text = "3"
            lb2.Text = "15"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "18-" Then
            lbTel9.Text = "19"
            lb18.Text = "15"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "19-" Then
            lbTel9.Text = "20"
            lb19.Text = "45"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "29-" Then
            ' This closes the pair begun at lbTel9 step 29 by the 4 button, "4" then "45" in lb9,
            ' and leaves the counter at "30".
            lbTel9.Text = "30"
            lb9.Text = "45"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "2" Then
            ' lbTel10 keeps its own steps but writes into the shared lb labels. Whatever an
            ' earlier exercise left in lb2 is replaced here.
            lbTel10.Text = "3"
            lb2.Text = "15  =  5 x 3"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "18" Then
            lbTel10.Text = "19"
            lb18.Text = "15  =  3 x 5"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "19" Then
            lbTel10.Text = "20"
            lb19.Text = "45  =  9 x 5"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "38" Then
            lbTel10.Text = "39"
            ' Step 38 writes to lb18, the same minus-20 label reuse as lbTel9's later steps.
            lb18.Text = "10  =  2 x 5"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' The Visible state of aan acts as the sound switch. When aan is hidden, right presses
        ' still advance but nothing is assigned to audio.
        If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
    End Sub

    ''' <summary>
    ''' Handles the 6 button. It follows the same chain order and the same "-" digit scheme as the 4
    ''' and 5 buttons.
    ''' </summary>
    Private Sub Klik6_Click(sender As Object, e As EventArgs) Handles Klik6.Click
        ' Each handler keeps its own chain. Adding a step means adding a branch to the handler of
        ' the digit that answers it, placed where its precedence is wanted.
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            lb2.Text = "6 x 2 = 12"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            lb12.Text = "2 x 6 = 12"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            ' lbTel2 step 2 expects only "6", so one press highlights lb2 and moves to 3. lbTel5
            ' step 2 below writes the same "6" into lb2 but is reached only when lbTel2 is not at
            ' "2".
            lbTel2.Text = "3"
            lb2.Text = "6"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6-" Then
            lbTel2.Text = "7"
            lb6.Text = "16"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13-" Then
            lbTel2.Text = "14"
            lb13.Text = "16"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            lb14.Text = "6"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            lb16.Text = "6"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            lb2.Text = "3 x 6 = 18"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            lb12.Text = "6 x 3 = 18"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            lb2.Text = "6"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "9"
            lb8.Text = "6"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "2" Then
            lbTel7.Text = "3"
            lb2.Text = "6 x 9 = 54"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "13"
            lb12.Text = "9 x 6 = 54"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "10" Then
            ' This starts a two-digit answer with "6" in lb10 and no highlight. Until another
            ' digit press clears "10-", 6 presses no longer match lbTel8.
            lbTel8.Text = "10-"
            lb10.Text = "6"
            goed1.Visible = True
        ElseIf lbTel8.Text = "15" Then
            lbTel8.Text = "15-"
            lb15.Text = "6"
            goed1.Visible = True
        ElseIf lbTel8.Text = "17" Then
            lbTel8.Text = "17-"
            lb17.Text = "6"
            goed1.Visible = True
        ElseIf lbTel8.Text = "7-" Then
            ' The second digit 6 makes lb7 "36" and step 8 follows. At step 8 the 5 button places
            ' a first "5" in lb8.
            lbTel8.Text = "8"
            lb7.Text = "36"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "12-" Then
            lbTel8.Text = "13"
            lb12.Text = "36"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "10" Then
            lbTel9.Text = "10-"
            lb10.Text = "6"
            goed1.Visible = True
        ElseIf lbTel9.Text = "31" Then
            lbTel9.Text = "31-"
            lb11.Text = "6"
            goed1.Visible = True
        ElseIf lbTel9.Text = "8-" Then
            lbTel9.Text = "9"
            lb8.Text = "36"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "15" Then
            ' Step 15 expects only "6" and finishes at once. Step 16 must first become "16-"
            ' through another press before a 6 finishes "16" just below.
            lbTel9.Text = "16"
            lb15.Text = "6"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "16-" Then
            lbTel9.Text = "17"
            lb16.Text = "16"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "26" Then
            lbTel9.Text = "27"
            lb6.Text = "6"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "36-" Then
            lbTel9.Text = "37"
            lb16.Text = "36"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "40-" Then
            ' Step 40- writes to lb20, the highest label lbTel9 uses, since 40 minus 20 is 20.
            lbTel9.Text = "41"
            lb20.Text = "16"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "3" Then
            ' lbTel10 step 3 is the last branch tested, so any other counter matching a 6 press
            ' takes precedence over it.
            lbTel10.Text = "4"
            lb3.Text = "54  =  6 x 9"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' No counter matched this button, so every counter keeps its text and only the
            ' wrong-answer pictures are shown.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' The 6 button plays the same file as the other buttons, on right presses only.
        If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
    End Sub
End Class
