' Digit keys 6 to 9 of the same step-by-step exercise, plus the name entry, the author and web
' panels, an on/off toggle, the counter menu and exit. Each digit handler reads lbTel1 to lbTel4
' in turn. On a recognised code it writes the digit into one display label, moves that code on and
' shows goedx with one other goed mark; on anything else it shows the three fout marks. The name
' form writes a start code into lbTel1, and the menu writes a start code into one counter and 0
' into the other three. The digit handlers in both partial files act on that one shared set of
' label texts.
Partial Public Class negen_in_honderdtachtig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts 6 as the next digit. The counters are tested in the order lbTel1, lbTel2, lbTel3,
    ''' lbTel4, and only the first matching branch runs. A matching code in an earlier counter
    ''' therefore wins over a later one, and one click advances at most one step.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        ' lbTel1 code 3 is the x3 step of the first block, so 6 goes into prod1e with goed1.
        ' Together with the branch for code 4 below, block 1 to 5 reads 4, 2, 6, 6, 0.
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            prod1e.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            prod2t.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            deeltal1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            deeltal1e.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            ' lbTel2 codes 32, 42, 62 and 92 all end in 2, the deeltal1e step of their blocks, so
            ' 6 fills deeltal1e in each of them.
            lbTel2.Text = "33"
            deeltal1e.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            deeltal1e.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            deeltal1e.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            deeltal1e.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            ' 33 and 83 are x3 steps, and in lbTel2 blocks x3 fills deler. The block starting at
            ' 31 takes 3 and then 6 four times.
            deler.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            deler.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" Then
            ' After 34 becomes 35, the 35 branch below is not reached on this same click because
            ' ElseIf stops at the first match. The pupil must press 6 again to fill prod2e.
            lbTel2.Text = "35"
            prod1e.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            ' This is the last lbTel2 step of this sequence. The code jumps to the next tens
            ' value, 41, instead of 36, and goed3 marks the third box of the sequence.
            lbTel2.Text = "41"
            prod2e.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            ' lbTel3 41 opens the block 6, 3, 9, 7, 7, 0. The block is spread over the 6, 3, 9, 7
            ' and 0 buttons and ends at 51.
            lbTel3.Text = "42"
            deeltal1t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33"
            deeltal1e.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            ' 83 is the x3 step of lbTel3's block starting at 81 (4, 8, 6, 8, 8, 0), so 6 goes
            ' into deler with goed1.
            deler.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75"
            prod1e.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "75" Then
            ' Unlike lbTel2, lbTel3 steps from 75 to 76 and does not jump to a new tens value.
            lbTel3.Text = "76"
            prod2t.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            ' lbTel4 codes ending in 1 either step to the code ending in 2 with goed1b, as here,
            ' or jump by ten with goed2b or goed3b.
            lbTel4.Text = "2"
            t0.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "171" Then
            ' 171 takes 6 into t0 and becomes 172. The 0 button then fills e0 and turns it into
            ' 181.
            lbTel4.Text = "172"
            t0.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "231" Then
            ' 231 jumps to 241 rather than 232, so t0 is filled again for the next code, and
            ' goed2b marks this step instead of goed1b.
            lbTel4.Text = "241"
            t0.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            ' No counter holds a code that 6 answers. Nothing advances, so the same step waits for
            ' a retry, and only the error marks change.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts 7, with the same first-match order as Klik6_Click. One lbTel2 sequence spread over
    ''' the buttons is: 52 needs 9 (deeltal1e), 53 needs 7 (deler), 54 needs 7 (prod1e), 55 needs 7
    ''' (prod2e), and then the code becomes 61.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        ' lbTel1 92 is the x2 step of the block starting at 91. That block reads 2, 7, 9, 9, 0
        ' and, on the 0 press, leaves lbTel1 at 101.
        If lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            deeltal1e.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            ' lbTel1 53 and 63 fill prod1e with goed1, and their next codes, 54 and 64, fill
            ' prod2t with goed2. In lbTel1 blocks, the mark therefore alternates with each step.
            prod1e.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            prod2t.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            prod1e.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            prod2t.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            ' lbTel2 3 is the deler step of the first lbTel2 block, 2, 8, 7, 4, 4, which ends at
            ' 11.
            deler.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            deeltal1t.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            deeltal1e.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            deler.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55"
            prod1e.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" Then
            ' 55 is the last step of that sequence, so the code moves to 61 instead of 56.
            lbTel2.Text = "61"
            prod2e.Text = "7"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
            ' 84/85 and 94/95 end their blocks the same way: prod1e with goed2, then prod2e with
            ' goed3, then the jump to the next ten plus one.
            prod1e.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "91"
            prod2e.Text = "7"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95"
            prod1e.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "95" Then
            ' 95 moves to 101, so the next sequence has a three-character code. The lbTel2 tests
            ' compare whole strings, so "101" never matches a two-character branch.
            lbTel2.Text = "101"
            prod2e.Text = "7"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            deeltal1t.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            ' lbTel3 13 and 33 are deler steps. The pairs 44/45, 54/55 and 64/65 fill prod1e and
            ' then prod2t, after which each block waits at its x6 code for 0.
            deler.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            deler.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            prod1e.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            prod2t.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55"
            prod1e.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56"
            prod2t.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            prod1e.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            prod2t.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            ' From 211 to 301, lbTel4 only changes t0. Only the 0 button writes e0, and only at
            ' codes ending in 2, so e0 keeps its last value through that stretch.
            t0.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62"
            t0.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "141" Then
            lbTel4.Text = "142"
            t0.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "151" Then
            lbTel4.Text = "152"
            t0.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "161" Then
            lbTel4.Text = "162"
            t0.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "251" Then
            lbTel4.Text = "261"
            t0.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "281" Then
            lbTel4.Text = "291"
            t0.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "291" Then
            ' This is the end of the lbTel4 chain that starts at 211: 211 (8), 221 (9), 231 (6),
            ' 241 (9), 251 (7), 261 (8), 271 (8), 281 (7), 291 (7). Here the code reaches 301, and
            ' goed3b is shown instead of goed2b.
            lbTel4.Text = "301"
            t0.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts 8, with the same first-match order as the other digit handlers. For example, lbTel1
    ''' goes 13 to 14 to 15 by pressing 8 twice: the first press fills prod1e and the second fills
    ''' prod2t.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        ' lbTel1 21 opens the block 8, 1, 9, 9, 0. It passes through the 8, 1, 9 and 0 buttons and
        ' ends at 31.
        If lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            deeltal1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            deeltal1e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            prod1e.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            prod2t.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "73" Then
            ' 73 and 74 repeat the prod1e/prod2t pair for the block starting at 71, which reads 4,
            ' 8, 8, 8, 0.
            lbTel1.Text = "74"
            prod1e.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "75"
            prod2t.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            deeltal1e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            deler.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            prod1e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            ' 15 ends this sequence and moves to 21, where lbTel2 is next advanced from 24 by the
            ' 9 button.
            lbTel2.Text = "21"
            ' The lbTel2 block entered at 21 takes 2 into deeltal1t, then 7 into deeltal1e, 3 into
            ' deler, 9 into prod1e and 9 into prod2e, ending at 31.
            prod2e.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            prod1e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "71"
            prod2e.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75"
            prod1e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "81"
            prod2e.Text = "8"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "91" Then
            ' lbTel3 91 opens its last block: 8, 1, 9, 9, 9 and then 0 at 96, which gives 101.
            lbTel3.Text = "92"
            deeltal1t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "53"
            deeltal1e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "82" Then
            lbTel3.Text = "83"
            deeltal1e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            deler.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            prod1e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36"
            prod2t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "84" Then
            lbTel3.Text = "85"
            prod1e.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86"
            prod2t.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "11" Then
            ' lbTel4 11 takes 8 into t0 and becomes 12. Code 12 then needs 0 for e0 before the
            ' counter reaches 21.
            lbTel4.Text = "12"
            t0.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "72"
            t0.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "131" Then
            lbTel4.Text = "132"
            t0.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "181" Then
            lbTel4.Text = "182"
            t0.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "211" Then
            ' 211 jumps to 221, which only the 9 button accepts. That button then moves the code
            ' to 231, which only the 6 button accepts.
            lbTel4.Text = "221"
            t0.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "261" Then
            ' 261 and 271 both take 8, and each jumps by ten, so two presses of 8 take the code
            ' from 261 to 281.
            lbTel4.Text = "271"
            t0.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "271" Then
            lbTel4.Text = "281"
            t0.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts 9, with the same first-match order as the other digit handlers. Its lbTel1 codes
    ''' come in pairs (23/24, 33/34, 43/44, 93/94), filling prod1e and then prod2t with 9 on two
    ''' separate presses.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        If lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            prod1e.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            prod2t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            prod1e.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            prod2t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            prod1e.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            prod2t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94"
            prod1e.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "94" Then
            lbTel1.Text = "95"
            prod2t.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            deeltal1e.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            deler.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            ' 24/25 and 44/45 are lbTel2's prod1e and prod2e steps. The second 9 closes the block
            ' with goed3 and jumps to 31 or 51.
            lbTel2.Text = "25"
            prod1e.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "31"
            prod2e.Text = "9"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            prod1e.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "51"
            prod2e.Text = "9"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" Then
            ' lbTel3 43 and 93 are deler steps, while 24/25 and 94/95 fill prod1e and then prod2t,
            ' each with 9.
            lbTel3.Text = "44"
            deler.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "93" Then
            lbTel3.Text = "94"
            deler.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            prod1e.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            prod2t.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "94" Then
            lbTel3.Text = "95"
            prod1e.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "95" Then
            lbTel3.Text = "96"
            prod2t.Text = "9"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "21" Then
            ' Each lbTel4 x1 code in this handler takes 9 into t0 and steps by one, except 221 and
            ' 241, which jump by ten.
            lbTel4.Text = "22"
            t0.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            t0.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            t0.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "91" Then
            lbTel4.Text = "92"
            t0.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "121" Then
            lbTel4.Text = "122"
            t0.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "191" Then
            lbTel4.Text = "192"
            t0.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "221" Then
            lbTel4.Text = "231"
            t0.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "241" Then
            lbTel4.Text = "251"
            t0.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the author panel together with its close button, so the panel can be dismissed again.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    ''' <summary>
    ''' Hides the close button and the author panel together, so neither stays visible without the
    ''' other.
    ''' </summary>
    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub
    ''' <summary>
    ''' Closes the name panel only when both tbNaam and tbFam hold text. On success, lbTel1 gets the
    ''' code 1+ and lbEv2 shows the first name followed by " !", so a name X appears as "X !". With
    ''' either field empty, Raad and btOK appear and the panel stays open.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        If tbNaam.Text <> "" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' Only lbTel1 receives a start code here. The other three counters keep whatever text
            ' they already hold.
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text + " !"
        Else
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Hides the Raad and btOK pair that btSluit shows. Focus moves to tbFam only when tbNaam has
    ''' text, because then the failed check must have found tbFam empty. With tbNaam empty, focus is
    ''' not moved.
    ''' </summary>
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Shared by the menu item and the webstek control. It navigates Cyrono to whatever address
    ''' tbCyrono holds, then shows the panel and its stop button; btCyronoStop hides both again but
    ''' makes no call on Cyrono.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click, webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' btAan and btUit swap visibility with the labels uit and aan. As long as exactly one of each
    ''' pair starts visible, exactly one stays visible after either click.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ' Calls Start on ProcessRapport on each click, so repeated clicks call Start again.
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' One handler serves all four menu items. menu and tellers are parallel arrays pairing mn1
    ''' with lbTel1 and so on, and the reference comparison with sender picks the pair. Example:
    ''' clicking mn3 sets lbTel3 to 1+ and lbTel1, lbTel2 and lbTel4 to 0. No digit handler tests
    ''' the code 0, so those three counters stop reacting to any key.
    ''' </summary>
    Private Sub mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4}
        Dim tellers() As Label = {lbTel1, lbTel2, lbTel3, lbTel4}
        For i As Integer = 0 To 3
            ' Every counter is rewritten, the chosen one included, so picking the same item again
            ' resets its code and drops any progress made on it.
            tellers(i).Text = If(menu(i) Is sender, "1+", "0")
        Next
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, for both the menu item and btStop. No further Visual
    ''' Basic code, such as form closing handlers, runs after it.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub
End Class
