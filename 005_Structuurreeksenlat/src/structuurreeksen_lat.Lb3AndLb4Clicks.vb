' Judges a click on letter tile lb3 or lb4 against ten progress counters, lbTel1 to lbTel10, each
' kept as label text. A right click moves on by one the first counter, in order, that holds a
' value listed for that tile. It also writes a fixed letter into one of the slots b1 to b8 and
' shows ticks. Any other click shows crosses and colours the clicked tile. Counter values run in
' groups of ten: the tens digit is the group, and the units digit, 1 to 8, is always the slot that
' is written. Both handlers read the same counters, so whether a tile is right depends only on
' their current text.
Partial Public Class structuurreeksen_lat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Right-answer handler for tile lb3. Each counter value listed here is a gap where this tile
    ''' is the right letter: the counter steps on, the branch's letter goes into the slot and ticks
    ''' appear. A value not listed here ends in the Else branch as a wrong answer.
    ''' </summary>
    Private Sub lb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click

        ' Only the first matching branch runs, and counters are tested from lbTel1 to lbTel10. If
        ' two counters held listed values at once, only the earlier one would advance, e.g. lbTel1
        ' and lbTel6 both at "1" moves only lbTel1.
        If lbTel1.Text = "1" Then
            ' The comparison is on exact text, so a value such as "01", or one with a space,
            ' matches nothing here and counts as wrong. For example, lbTel1 at "1" and a click on
            ' lb3 put b into b1, show goed1 and goedx, and leave lbTel1 at "2", the value at which
            ' the next click is judged.
            lbTel1.Text = "2"
            ' The letter written is fixed by the branch and is not read from the tile, so a change
            ' to the tile's caption does not change what appears in the slot.
            b1.Text = "b"
            ' Slots 1, 3, 5 and 7 show goed1, slots 2, 4 and 6 show goed2, and slot 8 shows goed3
            ' or goed4.
            goed1.Visible = True
            ' goedx appears on every right branch of both handlers, next to the slot's own tick.
            goedx.Visible = True
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            ' Only the units digit picks the slot, so 1 and 11 both write b1, and in this series
            ' they write the same letter.
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            ' Group 2 begins at 21, so 22 is its second slot and writes b2 with goed2.
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            ' In lbTel1's series this tile fills slot 7 in the last two groups, 47 and 57, with
            ' the same letter w both times.
            b7.Text = "w"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "57" Then
            lbTel1.Text = "58"
            b7.Text = "w"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            ' lbTel2 is tested only when lbTel1 holds none of its six values above. In this
            ' handler a counter outside its list never stops the chain, so the search always
            ' carries on to the next counter.
            lbTel2.Text = "4"
            b3.Text = "f"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            ' One slot can take different letters within one series: lbTel2 writes v into b7 at 17
            ' but m into b7 at 37.
            b7.Text = "v"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            b6.Text = "s"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38"
            b7.Text = "m"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            b4.Text = "p"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55"
            b4.Text = "p"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            ' lbTel3 writes d into b1 at 1, where lbTel1 writes b, so a letter belongs to a series
            ' and not to a slot.
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            b7.Text = "m"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            b4.Text = "p"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "57" Then
            lbTel3.Text = "58"
            b7.Text = "m"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            ' lbTel4's first value for this tile is 2, not 1. At 1 this tile is therefore not
            ' right for lbTel4, and the click is judged by the counters after it or falls to Else.
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            ' lbTel4 at 17 writes f into b7, where lbTel2 at 17 writes v, so the same value stands
            ' for different letters in different series.
            b7.Text = "f"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "27"
            b6.Text = "s"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
            b3.Text = "l"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            b3.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            ' lbTel5 and its twin lbTel10 list seven values for this tile, one more than every
            ' other counter.
            b5.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            ' 12 is slot 2 of group 1, so the tick is goed2. At 15 below, slot 5 takes goed1.
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            b5.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            b3.Text = "n"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            b2.Text = "p"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "48" Then
            ' The counter jumps from 48 to 51 because slot 8 is the last slot. The next value
            ' starts the following group at slot 1.
            lbTel5.Text = "51"
            b8.Text = "w"
            ' In this handler only lbTel5 and lbTel10 reach slot 8, and both light goed4 there.
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "53" Then
            lbTel5.Text = "54"
            ' After 48 jumps to 51, the next lbTel5 value this tile accepts is 53, which writes r
            ' into b3.
            b3.Text = "r"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "2"
            ' lbTel6 to lbTel10 repeat the branches of lbTel1 to lbTel5 above value for value,
            ' letter and tick included. Each later series therefore asks this tile for the same
            ' answers as its twin.
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "12"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "23"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "33"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "47" Then
            lbTel6.Text = "48"
            b7.Text = "w"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "57" Then
            lbTel6.Text = "58"
            b7.Text = "w"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "3" Then
            lbTel7.Text = "4"
            ' Because every earlier counter is tested first, lbTel7 at 3 counts only when lbTel1
            ' to lbTel6 hold none of their listed values.
            b3.Text = "f"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" Then
            lbTel7.Text = "18"
            b7.Text = "v"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "26" Then
            lbTel7.Text = "27"
            b6.Text = "s"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "37" Then
            lbTel7.Text = "38"
            b7.Text = "m"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "44" Then
            lbTel7.Text = "45"
            b4.Text = "p"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "54" Then
            lbTel7.Text = "55"
            b4.Text = "p"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel8.Text = "1" Then
            lbTel8.Text = "2"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "12" Then
            lbTel8.Text = "13"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "27" Then
            lbTel8.Text = "28"
            b7.Text = "m"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "34" Then
            lbTel8.Text = "35"
            b4.Text = "p"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "42" Then
            lbTel8.Text = "43"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "57" Then
            lbTel8.Text = "58"
            b7.Text = "m"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "2" Then
            lbTel9.Text = "3"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "17" Then
            lbTel9.Text = "18"
            b7.Text = "f"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "26" Then
            lbTel9.Text = "27"
            b6.Text = "s"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "33" Then
            lbTel9.Text = "34"
            b3.Text = "l"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "43" Then
            lbTel9.Text = "44"
            b3.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "51" Then
            lbTel9.Text = "52"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel10.Text = "5" Then
            lbTel10.Text = "6"
            ' lbTel10 is tested last, so a value it does not list, with no earlier counter
            ' matching, ends in the Else branch.
            b5.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "12" Then
            lbTel10.Text = "13"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "15" Then
            lbTel10.Text = "16"
            b5.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "23" Then
            lbTel10.Text = "24"
            b3.Text = "n"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "32" Then
            lbTel10.Text = "33"
            b2.Text = "p"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "48" Then
            lbTel10.Text = "51"
            ' This is the same jump as lbTel5 at 48: 48 goes to 51, with w in b8 and goed4.
            b8.Text = "w"
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "53" Then
            lbTel10.Text = "54"
            b3.Text = "r"
            goed1.Visible = True
            goedx.Visible = True


        Else
            ' On a wrong letter the counter is left as it is, so the learner stays on the same gap
            ' and can try again.
            fout1.Visible = True
            ' foutx shows on every wrong path, just as goedx shows on every right one.
            foutx.Visible = True

            ' The tile keeps this colour after the click. Ticks and crosses are only ever made
            ' visible here and never hidden.
            lb3.BackColor = Color.LightSkyBlue
        End If
    End Sub


    ''' <summary>
    ''' Right-answer handler for tile lb4, with the same scheme as lb3_Click: a counter value listed
    ''' here is a gap this tile fills, and any other value falls to the Else branch. For a given
    ''' counter, one value should be listed in only one of the two handlers. If it appeared in both,
    ''' either tile would count as right at that gap.
    ''' </summary>
    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click

        ' The same first-match order applies here, with lbTel1 tested first.
        If lbTel1.Text = "4" Then
            ' For lbTel1 this handler accepts 4, 14, 28, 38, 43 and 53, while lb3_Click accepts 1,
            ' 11, 22, 32, 47 and 57. Every counter's two lists are disjoint in this way, so at
            ' most one of the two tiles is right for a given counter value.
            lbTel1.Text = "5"
            b4.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            ' 14 is the same slot as 4 one group later and takes the same letter, l.
            b4.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            ' Slot 8 is last, so 28 goes to 31 rather than 29.
            lbTel1.Text = "31"
            ' Across both handlers b8 is written only at values ending in 8: 8, 28, 38 and 48.
            b8.Text = "h"
            ' Series 1 and 2 show goed3 for slot 8. Their twins, series 6 and 7, show goed4 at the
            ' same point.
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            lbTel1.Text = "41"
            b8.Text = "h"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            ' 43 and 53 both write v into b3, the same slot and letter in two groups.
            b3.Text = "v"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            b3.Text = "v"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "8" Then
            ' A counter can also stand at slot 8 in the first group: 8 goes to 11, which is slot 1
            ' of the next group.
            lbTel2.Text = "11"
            b8.Text = "k"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            ' lb3_Click accepts 3 for lbTel2 but not 13, so at 13 only this tile is right.
            b3.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            b4.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            ' 45 and 55 both write t into b5 for lbTel2, the same letter in two groups.
            b5.Text = "t"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            b5.Text = "t"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            b6.Text = "v"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            ' lbTel3 at 11 writes g into b1 here, while lb3_Click writes d into b1 at 1. The first
            ' two groups of this series are therefore filled at slot 1 by different tiles.
            b1.Text = "g"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            ' 25 and 35 both write into b5, but with s and t, so this slot changes letter between
            ' groups.
            b5.Text = "s"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36"
            b5.Text = "t"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            b3.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            b1.Text = "f"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            b6.Text = "v"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            b4.Text = "t"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            b4.Text = "v"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            ' lbTel4 writes b1 at 31 with g and at 41 with h, one new letter for the same slot in
            ' each group.
            b1.Text = "g"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            b1.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "57" Then
            lbTel4.Text = "58"
            b7.Text = "w"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            ' lbTel5 at 1 and 11 gets b into b1 from this tile, the same letter lbTel1 gets from
            ' lb3 at those values.
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28"
            b7.Text = "k"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            ' 34 writes k into b4 and lights goed2, since slot 4 is even.
            b4.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "46"
            b5.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "52" Then
            ' At 52 this branch runs the wrong path itself and ends the chain. While lbTel5 holds
            ' 52, a click on lb4 therefore always counts as wrong, moves no counter and never
            ' reaches lbTel6 to lbTel10.
            fout1.Visible = True
            foutx.Visible = True
            lb4.BackColor = Color.LightSkyBlue


            '----------- 2 --------------
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "5"
            ' lbTel6 to lbTel10 repeat this handler's lbTel1 to lbTel5 branches value for value.
            ' The only change is goed4 in place of goed3 at slot 8 for lbTel6 and lbTel7.
            b4.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            b4.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" Then
            ' Same step as series 1 at "28", but with goed4, so the two series light different
            ' ticks for slot 8.
            lbTel6.Text = "31"
            b8.Text = "h"
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "38" Then
            lbTel6.Text = "41"
            b8.Text = "h"
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "43" Then
            lbTel6.Text = "44"
            b3.Text = "v"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "53" Then
            lbTel6.Text = "54"
            b3.Text = "v"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "8" Then
            lbTel7.Text = "11"
            ' lbTel7 at 8 jumps to 11 like lbTel2, with goed4 where lbTel2 lights goed3.
            b8.Text = "k"
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" Then
            lbTel7.Text = "14"
            b3.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "24" Then
            lbTel7.Text = "25"
            b4.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "32" Then
            lbTel7.Text = "33"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "45" Then
            lbTel7.Text = "46"
            b5.Text = "t"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "55" Then
            lbTel7.Text = "56"
            b5.Text = "t"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "6" Then
            lbTel8.Text = "7"
            ' lbTel8 mirrors lbTel3 in this handler, at 6, 11, 25, 35, 43 and 51.
            b6.Text = "v"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "11" Then
            lbTel8.Text = "12"
            b1.Text = "g"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "25" Then
            lbTel8.Text = "26"
            b5.Text = "s"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "35" Then
            lbTel8.Text = "36"
            b5.Text = "t"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "43" Then
            lbTel8.Text = "44"
            b3.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "51" Then
            lbTel8.Text = "52"
            b1.Text = "f"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel9.Text = "6" Then
            lbTel9.Text = "7"
            ' lbTel9 mirrors lbTel4 in this handler, at 6, 14, 24, 31, 41 and 57.
            b6.Text = "v"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "14" Then
            lbTel9.Text = "15"
            b4.Text = "t"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "24" Then
            lbTel9.Text = "25"
            b4.Text = "v"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "31" Then
            lbTel9.Text = "32"
            b1.Text = "g"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "41" Then
            lbTel9.Text = "42"
            b1.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "57" Then
            lbTel9.Text = "58"
            b7.Text = "w"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "1" Then
            lbTel10.Text = "2"
            ' lbTel10 mirrors lbTel5 in this handler, including the 52 branch that counts lb4 as
            ' wrong.
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "11" Then
            lbTel10.Text = "12"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "27" Then
            lbTel10.Text = "28"
            b7.Text = "k"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "34" Then
            lbTel10.Text = "35"
            b4.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "45" Then
            lbTel10.Text = "46"
            b5.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "52" Then
            ' As the last test in the chain, this 52 branch does the same as the Else branch below
            ' and blocks no other counter.
            fout1.Visible = True
            foutx.Visible = True
            lb4.BackColor = Color.LightSkyBlue

        Else

            ' Same wrong-answer path as in lb3_Click: crosses are shown and the counter does not
            ' move.
            fout1.Visible = True
            foutx.Visible = True

            ' Only the clicked tile is coloured. A wrong click on lb4 leaves the colour of lb3 as
            ' it was.
            lb4.BackColor = Color.LightSkyBlue
        End If

    End Sub

End Class
