' Runs a drill in which the pupil enters answers one digit at a time with buttons 7 to 10, and
' here also handles the menus and the small panels. Six counter labels, lbTel1 to lbTel6, hold
' each exercise set's progress as text. The digit handlers compare that text against fixed states,
' and on a match they advance it, write the digit into an answer label and show the right marks;
' on no match they show the error marks. mn_Click and btSluit_Click seed a counter with "1+". The
' other handlers open and close the author, name and web panels, switch aan and uit, start the
' report process and end the program.
Partial Public Class negentienmaal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Digit 7. Each branch checks whether one step counter is at a state where 7 is the right next
    ''' digit. If so, it moves that counter to its next state, writes "7" into the matching answer
    ''' label and shows the right marks. Only the first matching branch runs, so one click advances
    ''' at most one counter. Reordering the branches changes which counter moves when several match.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click

        ' States chain across the digit buttons. For example, lbTel2 at "37" takes a 7 here and
        ' becomes "38". At "38" it takes an 8 in Klik8_Click and becomes "41".
        If lbTel2.Text = "8" Then
            ' The step jumps from "8" to "11" and skips "9" and "10". Inserting a state between
            ' them means every handler that tests lbTel2 must agree on the new numbering.
            lbTel2.Text = "11"
            ' goedx is set in every accepted branch of all four digit handlers, so it marks any
            ' correct digit, while the numbered mark and the answer label depend on the branch.
            prod3e.Text = "7"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38"
            prod3t.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48"
            prod3t.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "67" Then
            ' From "68" the only accepted next press is an 8 in Klik8_Click, which jumps lbTel2 to
            ' "71".
            lbTel2.Text = "68"
            prod3t.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "78" Then
            lbTel2.Text = "81"
            prod3e.Text = "7"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "98" Then
            ' "98" is reached from "97" by an 8 in Klik8_Click, so pressing 8 then 7 moves lbTel2
            ' from "97" to "101".
            lbTel2.Text = "101"
            prod3e.Text = "7"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            ' lbTel4 is tested only when no lbTel2 branch matched. mn_Click leaves "0" in every
            ' counter but the chosen one, and no branch in these handlers tests "0", so counters
            ' of sets not in use cannot match.
            lbTel4.Text = "9"
            prod3t.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "63" Then
            lbTel4.Text = "64"
            prod1t.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "93" Then
            lbTel4.Text = "94"
            prod1t.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "85" Then
            lbTel4.Text = "86"
            ' In states ending in 5, lbTel4 and lbTel5 put the digit into fac4 rather than into a
            ' product label, and they advance by one.
            fac4.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "78" Then
            lbTel4.Text = "79"
            prod3t.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "55" Then
            lbTel5.Text = "56"
            fac4.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "85" Then
            lbTel5.Text = "86"
            fac4.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "95" Then
            lbTel5.Text = "96"
            fac4.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            ' Worked chain for lbTel5: at "17" an 8 fills prod2e and gives "18"; a 7 here fills
            ' prod3t and gives "19"; an 8 in Klik8_Click then fills prod3e and jumps to "21".
            lbTel5.Text = "19"
            prod3t.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "78" Then
            lbTel5.Text = "79"
            prod3t.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "98" Then
            lbTel5.Text = "99"
            prod3t.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            t0.Text = "7"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "151" Then
            lbTel3.Text = "152"
            t0.Text = "7"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            ' In this handler and in Klik8_Click, lbTel3 and lbTel6 follow one pattern. A t0 digit
            ' moves a state ending in 1 to the same tens ending in 2, for example "71" to "72". An
            ' e0 digit moves a state ending in 2 to the next ten ending in 1, for example "22" to
            ' "31".
            lbTel3.Text = "31"
            e0.Text = "7"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "71"
            e0.Text = "7"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "102" Then
            lbTel3.Text = "111"
            e0.Text = "7"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "142" Then
            lbTel3.Text = "151"
            e0.Text = "7"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" Then
            ' Worked chain for lbTel6 across the handlers: "21" takes a 9 and becomes "22", an 8
            ' gives "31", a 7 gives "32", an 8 gives "41" and a 9 gives "42".
            lbTel6.Text = "12"
            t0.Text = "7"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "32"
            t0.Text = "7"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "51" Then
            lbTel6.Text = "52"
            t0.Text = "7"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "121" Then
            lbTel6.Text = "122"
            t0.Text = "7"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "141" Then
            lbTel6.Text = "142"
            t0.Text = "7"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "151" Then
            lbTel6.Text = "152"
            t0.Text = "7"
            g1.Visible = True
            goedx.Visible = True
        Else
            ' A wrong digit leaves every counter unchanged, so the same state waits for the next
            ' press. None of these handlers hides fout1, f1 or foutx again.
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Digit 8, with the same first-match rule and state-chaining as Klik7_Click.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click

        ' lbTel1 is tested first here and in Klik9_Click. Klik7_Click and Klik10_Click have no
        ' lbTel1 branch, so set 1 accepts only 8 and 9 among these digits.
        If lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            ' For lbTel1, states ending in 3 fill prod1t and states ending in 7 fill prod3t, and
            ' both advance by one. For example, "17" takes an 8 and becomes "18".
            lbTel1.Text = "18"
            prod3t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "57" Then
            lbTel1.Text = "58"
            prod3t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "77" Then
            lbTel1.Text = "78"
            prod3t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "87" Then
            lbTel1.Text = "88"
            prod3t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            ' lbTel2 follows one rule across all four digit handlers. States ending in 3 fill
            ' prod1t and states ending in 7 fill prod3t, each advancing by one. States ending in 8
            ' fill prod3e and jump to the next ten plus one, as "28" to "31".
            lbTel2.Text = "34"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "97" Then
            lbTel2.Text = "98"
            prod3t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "31"
            prod3e.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "38" Then
            lbTel2.Text = "41"
            prod3e.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "58" Then
            lbTel2.Text = "61"
            prod3e.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "68" Then
            lbTel2.Text = "71"
            prod3e.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" Then
            ' For lbTel4 and lbTel5, states ending in 3 fill prod1t and states ending in 8 fill
            ' prod3t with goed2, and both advance by one.
            lbTel4.Text = "24"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "53" Then
            lbTel4.Text = "54"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "93" Then
            lbTel4.Text = "94"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            fac4.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "38" Then
            lbTel4.Text = "39"
            prod3t.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "88" Then
            lbTel4.Text = "89"
            prod3t.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "67" Then
            lbTel4.Text = "68"
            ' Worked chain for lbTel4: at "67" an 8 fills prod2e and gives "68"; a 9 in
            ' Klik9_Click fills prod3t and gives "69"; another 8 here fills prod3e and jumps to
            ' "71".
            prod2e.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "69" Then
            lbTel4.Text = "71"
            prod3e.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "43" Then
            lbTel5.Text = "44"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "63" Then
            lbTel5.Text = "64"
            prod1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "65" Then
            lbTel5.Text = "66"
            fac4.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "9"
            prod3t.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "58" Then
            lbTel5.Text = "59"
            prod3t.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "88" Then
            lbTel5.Text = "89"
            prod3t.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            prod2e.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            ' "19" to "21" is the lbTel5 counterpart of the lbTel4 jump from "69" to "71": the
            ' digit goes to prod3e and the counter skips "20".
            lbTel5.Text = "21"
            prod3e.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            ' lbTel3 and lbTel6 are tested last, so they advance only when no lbTel1, lbTel2,
            ' lbTel4 or lbTel5 branch matched.
            lbTel3.Text = "12"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "131" Then
            lbTel3.Text = "132"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "141" Then
            lbTel3.Text = "142"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "171" Then
            lbTel3.Text = "172"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "81"
            e0.Text = "8"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "92" Then
            lbTel3.Text = "101"
            e0.Text = "8"
            g3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "152" Then
            lbTel3.Text = "161"
            e0.Text = "8"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "182" Then
            lbTel3.Text = "191"
            e0.Text = "8"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "61" Then
            lbTel6.Text = "62"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "91" Then
            lbTel6.Text = "92"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "111" Then
            lbTel6.Text = "112"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "171" Then
            lbTel6.Text = "172"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "191" Then
            lbTel6.Text = "192"
            t0.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "31"
            e0.Text = "8"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "41"
            e0.Text = "8"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "122" Then
            lbTel6.Text = "131"
            e0.Text = "8"
            g2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Digit 9, with the same first-match rule. The 9 branches only advance by one and never jump.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click

        ' lbTel1 keeps the same ending rule here: "43" and "93" fill prod1t, while "47" and "97"
        ' fill prod3t.
        If lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            prod1t.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            prod3t.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94"
            prod1t.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "97" Then
            lbTel1.Text = "98"
            prod3t.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            prod1t.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            prod3t.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "87" Then
            lbTel2.Text = "88"
            prod3t.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "28" Then
            lbTel4.Text = "29"
            prod3t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "49"
            prod3t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "68" Then
            lbTel4.Text = "69"
            prod3t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "98" Then
            lbTel4.Text = "99"
            prod3t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "28" Then
            lbTel5.Text = "29"
            prod3t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "38" Then
            lbTel5.Text = "39"
            prod3t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "48" Then
            lbTel5.Text = "49"
            prod3t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "68" Then
            lbTel5.Text = "69"
            prod3t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            ' For lbTel3 and lbTel6, a 9 is accepted only as a t0 digit. No branch here writes e0,
            ' so in a state that expects a units digit a 9 falls through to the error marks.
            lbTel3.Text = "32"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "111" Then
            lbTel3.Text = "112"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "161" Then
            lbTel3.Text = "162"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "22"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "41" Then
            lbTel6.Text = "42"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "71" Then
            lbTel6.Text = "72"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "81" Then
            lbTel6.Text = "82"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "101-" Then
            lbTel6.Text = "102"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "131" Then
            lbTel6.Text = "132"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "161" Then
            lbTel6.Text = "162"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "181" Then
            lbTel6.Text = "182"
            t0.Text = "9"
            g1.Visible = True
            goedx.Visible = True
        Else
            ' As in the other digit handlers, a rejected 9 changes no counter.
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Digit 10. It writes the two-character text "10" into a single answer label, so that label
    ''' must be wide enough to show both characters. It accepts only four states, in lbTel2 and
    ''' lbTel4.
    ''' </summary>
    Private Sub Klik10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik10.Click

        ' lbTel2 is checked first here as well. If lbTel4 is at "18" or "58" while lbTel2 is at
        ' "13" or "83", only lbTel2 advances.
        If lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            ' "10" is written as one entry. lbTel2 still advances by one, from "13" to "14",
            ' exactly as for a single digit.
            prod1t.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            prod1t.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            ' Both lbTel4 states start from an ending of 8 and fill prod3t, as the 9 branches do,
            ' so at "18" or "58" either a 9 or a 10 may be expected, depending on which handler
            ' has a branch for it.
            lbTel4.Text = "19"
            prod3t.Text = "10"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "58" Then
            lbTel4.Text = "59"
            prod3t.Text = "10"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' The close button is shown together with the panel, so it is only available while the author
    ''' panel is open.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnAuteur.Click

        btSluiten.Visible = True
        auteurspanel.Visible = True

    End Sub

    ''' <summary>
    ''' This hides the panel and its close button together. That keeps them in step for the next
    ''' time mnAuteur_Click opens the panel.
    ''' </summary>
    Private Sub btSluiten_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSluiten.Click

        btSluiten.Visible = False
        auteurspanel.Visible = False

    End Sub

    ''' <summary>
    ''' Menu item N sets its counter lbTelN to "1+", which Timer100 reads as the start of set N, and
    ''' the other counters to "0".
    ''' </summary>
    Private Sub mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click, mn6.Click
        ' The two arrays are paired by index, so mn1 must stay at the same position as lbTel1, and
        ' so on. Reordering one array without the other seeds the wrong counter.
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6}
        Dim tellers() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6}
        For i As Integer = 0 To 5
            ' Is compares the menu item by reference against sender. Clicking mn3, for example,
            ' sets lbTel3 to "1+" and the other five counters to "0".
            tellers(i).Text = If(menu(i) Is sender, "1+", "0")
        Next
    End Sub

    ''' <summary>
    ''' The End statement stops the program at once, and the form's closing events are not raised.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub

    ''' <summary>
    ''' Accepts the pupil's name only if it passes the word list and both name fields are filled in,
    ''' then starts set 1.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The name is refused when it is empty or exactly equals any listed word. tbFam only has
        ' to be non-empty. And evaluates every comparison even after one has failed.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' Only lbTel1 is seeded here. The other counters keep their current text, whereas
            ' mn_Click writes "0" into them.
            lbTel1.Text = "1+"
            ' lbEv2 shows the accepted name followed by " !".
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' A refused entry shows Raad and btOK, and btOK_Click hides both again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to tbFam only when a name was typed. If the refusal came from an empty
        ' family name, the pupil lands in that field; if the name was empty, focus is not moved.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' Navigate starts loading whatever address tbCyrono holds and returns before the page has
        ' loaded, so the panel is shown while loading goes on.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        ' Hides the panel and its button together, mirroring mnWebstek_Click, so the button never
        ' stays visible without the panel.
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' btAan and btUit swap with each other, and so do aan and uit. The correction sound plays
    ''' only while aan is visible.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        ' After btAan, uit is visible and aan is hidden, so the correction sound no longer plays.
        uit.Visible = True
        aan.Visible = False
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        ' btUit makes aan visible again, which turns the correction sound back on.
        aan.Visible = True
    End Sub

    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ' Starts the program described by ProcessRapport's start settings. Start returns without
        ' waiting for that program to finish.
        ProcessRapport.Start()
    End Sub

End Class
