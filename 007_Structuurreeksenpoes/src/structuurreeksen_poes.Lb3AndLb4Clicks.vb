' Checks presses on the letter buttons lb3 and lb4 against step counters kept as text in the
' labels lbTel1 to lbTel6; the menu handlers leave one counter active and set the others to "0".
' Each handler walks a fixed chain of ElseIf arms. The first arm whose counter holds a listed
' value advances that counter, writes the answer letter into one of the slots b1 to b8 and raises
' goedx. If no arm matches, the handler raises foutx and recolours the pressed button. Neither
' handler clears these flags: Timer100_Tick reads goedx and foutx on its next tick, plays the
' sound, updates the score labels and hides them. The units digit of a step value names its slot,
' so "47" fills b7 and "62" fills b2.
Partial Public Class structuurreeksen_poes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks an lb3 press against the current step. The arms are tried in order from lbTel1 to
    ''' lbTel6, and only the first counter holding a value listed here advances. Later counters are
    ''' not looked at, so arm order decides which counter moves when more than one matches.
    ''' </summary>
    Private Sub lb3_Click(sender As Object, e As System.EventArgs) Handles lb3.Click
        ' Every correct arm does the same four things: it moves one counter forward, writes one
        ' letter into one of b1 to b8, shows one per-slot mark and shows goedx. The mark follows
        ' the slot. b1, b3, b5 and b7 use goed1, and b2, b4 and b6 use goed2. b8 uses goed3 for
        ' lbTel1 to lbTel3 and goed4 for lbTel4 to lbTel6.
        If lbTel1.Text = "4" Then

            ' Counters are compared and set as label text, so an arm matches only its exact
            ' string. A counter left at "0" by a menu choice, or still at "1+", matches no arm in
            ' this handler and cannot move here.
            lbTel1.Text = "5"
            b4.Text = "k"
            goed2.Visible = True
            ' goedx stays visible after this handler returns. Timer100_Tick refreshes the score
            ' labels from it on its next tick and then hides it, so this handler itself changes no
            ' score.
            goedx.Visible = True

        ElseIf lbTel1.Text = "14" Then

            ' The tens digit counts rows of eight and the units digit picks the slot, so "14" is
            ' the fourth word of the second row and fills b4 exactly as "4" did in the first row.
            lbTel1.Text = "15"
            b4.Text = "k"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "25" Then

            lbTel1.Text = "26"
            b5.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "35" Then

            lbTel1.Text = "36"
            b5.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "47" Then

            ' Example: lbTel1 at "47" becomes "48", b7 shows "w" and goed1 appears because 7 is an
            ' odd slot. The next step, "48", is accepted by lb4_Click, which ends the row at b8.
            lbTel1.Text = "48"
            b7.Text = "w"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "54" Then

            lbTel1.Text = "55"
            b4.Text = "k"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "62" Then

            lbTel1.Text = "63"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "66" Then

            ' This is the last lbTel1 value in this handler. Neither handler here lists "67" for
            ' lbTel1, so lb3 and lb4 presses can no longer move that counter.
            lbTel1.Text = "67"
            b6.Text = "d"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "5" Then

            ' The lbTel2 arms are reached only when lbTel1 matched none of its values. That is the
            ' normal case after mn2_Click, which sets lbTel1 to "0".
            lbTel2.Text = "6"
            b5.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "17" Then

            lbTel2.Text = "18"
            b7.Text = "g"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "21" Then

            ' "21" is the first word of the third row, reached after lb4_Click moves lbTel2 from
            ' "18" to "21". It fills b1, so the mark is goed1.
            lbTel2.Text = "22"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "32" Then

            lbTel2.Text = "33"
            b2.Text = "m"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "46" Then

            lbTel2.Text = "47"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "51" Then

            lbTel2.Text = "52"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "55" Then

            lbTel2.Text = "56"
            ' The same letter can go into different slots within one series: lbTel2 puts "b" into
            ' b1 at "51" and into b5 at "55".
            b5.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "62" Then

            lbTel2.Text = "63"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "8" Then

            ' The filled slot is b8, so the counter skips to the next tens and 8 becomes 11, not
            ' 9. In both handlers every step ending in 8 jumps this way (18 to 21, 48 to 51), and
            ' 68 jumps to 101.
            lbTel3.Text = "11"
            b8.Text = "v"
            ' goed3 marks the end of a row. Timer100_Tick reacts to it by enabling Timer8000
            ' instead of Timer2000.
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "15" Then

            lbTel3.Text = "16"
            b5.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "22" Then

            lbTel3.Text = "23"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "35" Then

            lbTel3.Text = "36"
            b5.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "41" Then

            lbTel3.Text = "42"
            b1.Text = "r"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "46" Then

            lbTel3.Text = "47"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "56" Then

            lbTel3.Text = "57"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "62" Then

            lbTel3.Text = "63"
            b2.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "66" Then

            ' After this arm lbTel3 holds "67", which lb4_Click then moves to "68".
            lbTel3.Text = "67"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "4" Then

            ' The arms for lbTel4 to lbTel6 repeat the step values and letters of lbTel1 to
            ' lbTel3. The only difference is goed4 instead of goed3 for b8, so the two groups stay
            ' matched only if they are edited together.
            lbTel4.Text = "5"
            b4.Text = "k"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "14" Then

            lbTel4.Text = "15"
            b4.Text = "k"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "25" Then

            lbTel4.Text = "26"
            b5.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "35" Then

            lbTel4.Text = "36"
            b5.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "47" Then

            lbTel4.Text = "48"
            b7.Text = "w"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "54" Then

            lbTel4.Text = "55"
            b4.Text = "k"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "62" Then

            lbTel4.Text = "63"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "66" Then

            lbTel4.Text = "67"
            b6.Text = "d"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "5" Then

            ' These arms are tried only after every lbTel1 to lbTel4 arm has failed. After
            ' mn5_Click that is the case, because lbTel5 is then the only counter not at "0".
            lbTel5.Text = "6"
            b5.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "17" Then

            lbTel5.Text = "18"
            b7.Text = "g"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "21" Then

            lbTel5.Text = "22"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "32" Then

            lbTel5.Text = "33"
            b2.Text = "m"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "46" Then

            lbTel5.Text = "47"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "51" Then

            lbTel5.Text = "52"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "55" Then

            lbTel5.Text = "56"
            b5.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "62" Then

            lbTel5.Text = "63"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "8" Then

            ' goed4 tells Timer100_Tick the same thing that goed3 tells it for lbTel3: a row has
            ' ended and Timer8000 should run.
            lbTel6.Text = "11"
            b8.Text = "v"
            goed4.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "15" Then

            lbTel6.Text = "16"
            b5.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "22" Then

            lbTel6.Text = "23"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "35" Then

            lbTel6.Text = "36"
            b5.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "41" Then

            lbTel6.Text = "42"
            b1.Text = "r"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "46" Then

            lbTel6.Text = "47"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "56" Then

            lbTel6.Text = "57"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "62" Then

            lbTel6.Text = "63"
            b2.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "66" Then

            ' After this arm lbTel6 holds "67", which lb4_Click advances to "68".
            lbTel6.Text = "67"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' No counter matched, so the press is wrong. No counter moves and the same step stays
            ' open for the next press. This handler only ever sets marks visible and never
            ' restores lb3's colour.
            fout1.Visible = True
            ' fout1 stays on until Timer100_Tick handles a later correct answer. foutx is read and
            ' hidden on the next tick, which updates lbFout and uncovers the word.
            foutx.Visible = True
            ' lb3 stays LightSkyBlue until a correct press makes Timer100_Tick set all eight
            ' letter buttons back to LightCyan, so the wrong buttons already tried in this step
            ' stay marked.
            lb3.BackColor = Color.LightSkyBlue
        End If
    End Sub

    ''' <summary>
    ''' Checks an lb4 press using the same scheme and order as lb3_Click, with its own step values.
    ''' A counter value listed here but not in lb3_Click makes an lb3 press at that step wrong, and
    ''' the reverse also holds.
    ''' </summary>
    Private Sub lb4_Click(sender As Object, e As System.EventArgs) Handles lb4.Click
        ' For each counter, the values listed here and those in lb3_Click have none in common, so
        ' at most one of the two buttons accepts a given step. For example, lbTel1 at "2" is
        ' accepted only here, and at "4" only by lb3_Click.
        If lbTel1.Text = "2" Then

            lbTel1.Text = "3"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "12" Then

            lbTel1.Text = "13"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "27" Then

            lbTel1.Text = "28"
            b7.Text = "l"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "36" Then

            lbTel1.Text = "37"
            b6.Text = "m"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "48" Then

            ' Example: lbTel1 at "48" becomes "51", b8 shows "d" and goed3 appears, because b8
            ' takes goed3 for lbTel1 to lbTel3.
            lbTel1.Text = "51"
            b8.Text = "d"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "55" Then

            lbTel1.Text = "56"
            b5.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "65" Then

            ' "65" writes "z" into b5 and moves lbTel1 to "66", the value lb3_Click accepts next.
            lbTel1.Text = "66"
            b5.Text = "z"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "6" Then

            lbTel2.Text = "7"
            b6.Text = "m"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "18" Then

            lbTel2.Text = "21"
            ' This arm ends lbTel2's second row. b8 gets "d" and goed3, and the counter has
            ' already skipped "19" and "20".
            b8.Text = "d"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "22" Then

            ' This is the step after a row jump. For lbTel2, "22" is accepted here, while "21" was
            ' accepted by lb3_Click.
            lbTel2.Text = "23"
            b2.Text = "g"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "25" Then

            lbTel2.Text = "26"
            b5.Text = "g"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "34" Then

            ' "34" fills b4, an even slot, so goed2 is shown rather than goed1.
            lbTel2.Text = "35"
            b4.Text = "p"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "43" Then

            lbTel2.Text = "44"
            b3.Text = "p"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "47" Then

            lbTel2.Text = "48"
            b7.Text = "p"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "53" Then

            lbTel2.Text = "54"
            b3.Text = "t"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "68" Then

            ' After 68 the counter goes to 101. No arm in either handler lists that value, so
            ' neither button advances lbTel2 again.
            lbTel2.Text = "101"
            b8.Text = "s"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "5" Then

            ' lbTel3 at "5" fills b5 with "k", while lbTel2 at "5" is an lb3_Click step that
            ' writes "h". The arms are keyed by counter and value together, not by the value
            ' alone.
            lbTel3.Text = "6"
            b5.Text = "k"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "13" Then

            lbTel3.Text = "14"
            b3.Text = "t"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "25" Then

            lbTel3.Text = "26"
            b5.Text = "z"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "37" Then

            lbTel3.Text = "38"
            b7.Text = "t"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "44" Then

            lbTel3.Text = "45"
            b4.Text = "l"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "47" Then

            lbTel3.Text = "48"
            b7.Text = "l"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "52" Then

            lbTel3.Text = "53"
            b2.Text = "g"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "57" Then

            lbTel3.Text = "58"
            b7.Text = "g"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "63" Then

            lbTel3.Text = "64"
            b3.Text = "t"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "67" Then

            ' Neither handler here lists "68" for lbTel3, so once this arm has run, lb3 and lb4
            ' presses can no longer advance lbTel3.
            lbTel3.Text = "68"
            b7.Text = "t"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then

            ' These arms repeat the lbTel1 arms above.
            lbTel4.Text = "3"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "12" Then

            lbTel4.Text = "13"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "27" Then

            lbTel4.Text = "28"
            b7.Text = "l"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "36" Then

            lbTel4.Text = "37"
            b6.Text = "m"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "48" Then

            ' This is the same step as the lbTel1 arm for 48, but the b8 mark is goed4 because the
            ' counter belongs to the lbTel4 to lbTel6 group.
            lbTel4.Text = "51"
            b8.Text = "d"
            goed4.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "55" Then

            lbTel4.Text = "56"
            b5.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "65" Then

            lbTel4.Text = "66"
            b5.Text = "z"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "6" Then

            lbTel5.Text = "7"
            b6.Text = "m"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "18" Then

            ' This arm ends lbTel5's second row with goed4. It is the counterpart of the goed3 row
            ' end for lbTel2.
            lbTel5.Text = "21"
            b8.Text = "d"
            goed4.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "22" Then

            lbTel5.Text = "23"
            b2.Text = "g"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "25" Then

            lbTel5.Text = "26"
            b5.Text = "g"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "34" Then

            lbTel5.Text = "35"
            b4.Text = "p"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "43" Then

            lbTel5.Text = "44"
            b3.Text = "p"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "47" Then

            lbTel5.Text = "48"
            b7.Text = "p"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "53" Then

            lbTel5.Text = "54"
            b3.Text = "t"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "68" Then

            ' lbTel5 also ends at "101". Timer100_Tick sees goed4 and enables Timer8000, as it
            ' does for any row end.
            lbTel5.Text = "101"
            b8.Text = "s"
            goed4.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "5" Then

            lbTel6.Text = "6"
            b5.Text = "k"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "13" Then

            lbTel6.Text = "14"
            b3.Text = "t"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "25" Then

            lbTel6.Text = "26"
            b5.Text = "z"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "37" Then

            lbTel6.Text = "38"
            b7.Text = "t"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "44" Then

            lbTel6.Text = "45"
            b4.Text = "l"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "47" Then

            lbTel6.Text = "48"
            b7.Text = "l"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "52" Then

            lbTel6.Text = "53"
            b2.Text = "g"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "57" Then

            lbTel6.Text = "58"
            b7.Text = "g"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "63" Then

            lbTel6.Text = "64"
            b3.Text = "t"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "67" Then

            ' The last lbTel6 step here leaves the counter at "68", which neither handler here
            ' accepts.
            lbTel6.Text = "68"
            b7.Text = "t"
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' A wrong press is handled as in lb3_Click, except that lb4 is recoloured instead of
            ' lb3.
            fout1.Visible = True
            ' foutx is a single flag, so several wrong presses before the next Timer100 tick are
            ' handled by Timer100_Tick as one wrong answer.
            foutx.Visible = True
            lb4.BackColor = Color.LightSkyBlue
        End If
    End Sub

End Class
