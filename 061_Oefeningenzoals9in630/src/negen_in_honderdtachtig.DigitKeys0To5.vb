' Digit keys 0 to 5 of a step-by-step exercise in which the pupil enters digits one at a time into
' display labels. Four labels, lbTel1 to lbTel4, act as counters: each holds a text code that
' names the next expected digit and the label that receives it. A press that matches a code writes
' that digit into one target label, moves the code on, and shows goedx plus one other goed mark. A
' press that matches nothing shows fout1, fout1b and foutx and changes no counter. The keys 6 to 9
' use the same codes, so the digits of one block are spread over all ten handlers.
Partial Public Class negen_in_honderdtachtig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the 0 button. The ElseIf chain tests lbTel1, then lbTel2, then lbTel3, then lbTel4.
    ''' If two counters hold matching values, only the first one in this order takes the click.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        ' Within a block the lbTel1 counter rises by one per step. The step that closes a block
        ' jumps to the next ten plus one, e.g. "25" becomes "31" and "95" becomes "101". The 0 in
        ' prod2e is the last digit of every lbTel1 block.
        If lbTel1.Text = "5" Then
            ' lbTel1 works in blocks of five codes: x1 fills deeltal1t, x2 deeltal1e, x3 prod1e,
            ' x4 prod2t and x5 prod2e. Starting from code 1, the first block takes 4, 2, 6, 6 and
            ' then this 0 at code 5, which moves the code to 11.
            lbTel1.Text = "11"
            prod2e.Text = "0"
            ' goed3 marks the step that closes a block. The earlier lbTel1 steps alternate marks:
            ' goed1 at x1 and x3, goed2 at x2 and x4.
            goed3.Visible = True
            ' goedx is set on every accepted digit, and the fout marks on every rejected one.
            ' These handlers only ever make marks visible and never hide them.
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "21"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "31"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "41"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "51"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "55" Then
            lbTel1.Text = "61"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "65" Then
            lbTel1.Text = "71"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "75" Then
            lbTel1.Text = "81"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "85" Then
            lbTel1.Text = "91"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "95" Then
            ' No digit handler has a branch for lbTel1 code 101. After this press, lbTel1 no
            ' longer advances, and later presses are judged by lbTel2 to lbTel4 only.
            lbTel1.Text = "101"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            ' lbTel2 blocks also have five codes but a different set of targets: x1 deeltal1t, x2
            ' deeltal1e, x3 deler, x4 prod1e, x5 prod2e. There is no prod2t step. Code 72 takes 0
            ' here; the block then goes on with 5 at 73 into deler and 8 at 74 and at 75, ending
            ' at 81.
            lbTel2.Text = "73"
            deeltal1e.Text = "0"
            ' The mark depends on the counter's step, not only on the target label. deeltal1e
            ' always gets goed2, but prod1e gets goed1 under lbTel1 and goed2 under lbTel2 and
            ' lbTel3.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            ' lbTel3 blocks have six codes: x1 deeltal1t, x2 deeltal1e, x3 deler, x4 prod1e, x5
            ' prod2t, x6 prod2e. The first block takes 1, 2, 3, 4 and 4, and then this 0 at code 6
            ' closes it to 11.
            lbTel3.Text = "11"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "21"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "31"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "41"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "51"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "56" Then
            lbTel3.Text = "61"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "71"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "76" Then
            lbTel3.Text = "81"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "86" Then
            lbTel3.Text = "91"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "96" Then
            ' 96 closes the last lbTel3 block. No handler tests lbTel3 code 101, so after this
            ' press only the other counters can match.
            lbTel3.Text = "101"
            prod2e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            ' Up to 192, lbTel4 runs in pairs. An x1 code puts a digit into t0 with goed1b, and
            ' the following x2 code takes this 0 into e0 and jumps to the next ten plus one.
            ' Example: code 1 takes 6 and becomes 2, then 0 here makes it 11.
            lbTel4.Text = "11"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "21"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "31"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "41"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "51"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "61"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "62" Then
            lbTel4.Text = "71"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "72" Then
            lbTel4.Text = "81"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "82" Then
            lbTel4.Text = "91"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "92" Then
            lbTel4.Text = "101"
            e0.Text = "0"
            ' At 92 and at 192, the step that closes the pair shows goed3b instead of goed2b. e0
            ' still receives 0, and the code still jumps to the next ten plus one.
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "102" Then
            lbTel4.Text = "111"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "112" Then
            lbTel4.Text = "121"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "122" Then
            lbTel4.Text = "131"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "132" Then
            lbTel4.Text = "141"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "142" Then
            lbTel4.Text = "151"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "152" Then
            lbTel4.Text = "161"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "162" Then
            lbTel4.Text = "171"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "172" Then
            lbTel4.Text = "181"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "182" Then
            lbTel4.Text = "191"
            e0.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "192" Then
            lbTel4.Text = "201"
            e0.Text = "0"
            goed3b.Visible = True
            goedx.Visible = True


        Else
            ' Reached when no counter holds a code that 0 answers, for instance when every counter
            ' holds the menu's 0. Nothing advances, so the same step waits and 0 can be retried or
            ' another key pressed.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Handles the 1 button with the same pattern. The first counter whose value matches advances
    ''' one step and receives the digit. Every other state shows the wrong marks.
    ''' </summary>
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        ' 51 opens an lbTel1 block, so 1 goes into deeltal1t with goed1. The block then takes 4,
        ' 7, 7 and 0.
        If lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            deeltal1t.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            deeltal1e.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            deeltal1t.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            ' lbTel3 code 1 starts its first block. While lbTel1 holds 51 or 22, a press of 1 goes
            ' to lbTel1 instead, because lbTel1 is tested first.
            lbTel3.Text = "2"
            deeltal1t.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            deeltal1t.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            deeltal1e.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "92" Then
            lbTel3.Text = "93"
            deeltal1e.Text = "1"
            goed2.Visible = True
            goedx.Visible = True


        Else
            ' Only seven codes accept a 1 (lbTel1 51 and 22, lbTel2 61, lbTel3 1, 71, 12 and 92),
            ' so most states end here.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Handles the 2 button. Several states here are consecutive steps of the same counter that
    ''' both expect a 2, such as lbTel3 "72" and "73".
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click
        ' The branches for one counter are not in code order. A counter holds only one code at a
        ' time, so their order among themselves does not change the result; only the order between
        ' counters matters.
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            deeltal1e.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            deeltal1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            deeltal1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            deeltal1e.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            deeltal1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            deeltal1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            deeltal1e.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            deeltal1e.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            ' 63 is the x3 step of the lbTel2 block that starts at 61. That block takes 1, 6, this
            ' 2 into deler, then 8 and 8, ending at 71.
            deler.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            deeltal1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            deeltal1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            deeltal1e.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            deeltal1e.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "73"
            deeltal1e.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "73" Then
            ' Trace of this lbTel3 block: 71 takes 1, 72 takes 2 into deeltal1e, 73 takes 2 into
            ' deler, 74 and 75 take 6, and 76 waits for 0, which moves it to 81.
            lbTel3.Text = "74"
            deler.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Handles the 3 button. lbTel3 "14" and "15" are consecutive steps that both expect a 3: first
    ''' into prod1e, then into prod2t.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click
        If lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            deeltal1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            deeltal1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            deeltal1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            deeltal1e.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            deeltal1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            deeltal1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            deler.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            deeltal1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            deeltal1e.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            deler.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            ' The lbTel3 block starting at 11 takes 2, 1, 7, then 3 at 14 and 3 again at 15, and
            ' closes with 0 at 16, which gives 21.
            prod1e.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            prod2t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "111" Then
            lbTel4.Text = "112"
            ' 111 is an lbTel4 x1 code, so 3 goes into t0 and the code becomes 112. There, 0 fills
            ' e0 and the code jumps to 121.
            t0.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True


        Else
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Handles the 4 button. This handler has the most consecutive same-digit pairs: lbTel1
    ''' "83"/"84", lbTel2 "4"/"5" and lbTel3 "4"/"5". Each needs its own click.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        ' Code 1 opens lbTel1's first block. This handler also accepts 4 at lbTel1 71, 12, 52, 83
        ' and 84; the code currently held decides which branch runs.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            deeltal1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "71" Then
            lbTel1.Text = "72"
            deeltal1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            deeltal1e.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            deeltal1e.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            ' After 83 and 84 both take 4, the code stops at 85, which only the 0 button accepts.
            ' That press fills prod2e and moves the code to 91.
            prod1e.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "85"
            prod2t.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            prod1e.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            ' At lbTel2 5, the x5 step, 4 lands in prod2e with goed3 and the code jumps to 11.
            ' lbTel2 blocks have no prod2t step, so prod2e follows prod1e directly.
            lbTel2.Text = "11"
            prod2e.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            deeltal1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            deeltal1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82"
            deeltal1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            deler.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82"
            deeltal1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            deler.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            prod1e.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            prod2t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "81" Then
            lbTel4.Text = "82"
            ' 81 takes 4 into t0 and gives 82. The 0 button then fills e0 and moves the code to
            ' 91.
            t0.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "101-" Then
            lbTel4.Text = "102"
            t0.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "201-" Then
            lbTel4.Text = "211"
            t0.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Handles the 5 button. Only three counters have steps answered with 5; lbTel4 has none here,
    ''' so a 5 in any lbTel4 state shows the wrong marks.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        ' 62 is the x2 step of the lbTel1 block that starts at 61. That block takes 3, 5, 7, 7 and
        ' 0, so here 5 goes into deeltal1e.
        If lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            deeltal1e.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            deeltal1t.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            deler.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            deeltal1t.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            deeltal1e.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" Then
            ' lbTel3 62 and 63 both take 5, first into deeltal1e and then into deler. Each needs
            ' its own press, and 64 then waits for 7 into prod1e.
            lbTel3.Text = "64"
            deler.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If

    End Sub
End Class
