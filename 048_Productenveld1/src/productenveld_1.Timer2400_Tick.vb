' Advances the lesson by one step each time Timer2400 fires, reading and writing the step counters
' lbTel1 to lbTel7 as label text. Klik2_Click_1 moves a counter from a 3k+1 value to 3k+2 on a
' right sum answer, or from 3k+2 to a multiple of three on a right multiplication answer, and
' shows goed2 for the latter. This handler then clears the answer marks and moves each counter
' that sits on a multiple of three on to 3k+1. For example, lbTel2 "8" becomes "9" on a right
' click and "10" on the next tick. The advance blocks run before the hint lookup, and the lbTel5
' to lbTel7 blocks share vraagteken, Info1 and Info2, so the order of the blocks decides what is
' shown.
Imports System.Data.SqlServerCe
Partial Public Class productenveld_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the lesson on by one step. lbTel1 to lbTel7 are step counters kept as label text. This
    ''' handler only acts on the multiples of three from 3 to 117, moving each to the next number:
    ''' "30" becomes "31". Any other value, including "120", passes through unchanged. lbTel1 to
    ''' lbTel4 drive the count-by hints and the marked grid cells. lbTel5 to lbTel7 drive the
    ''' question mark and the sums in Info1 and Info2.
    ''' </summary>
    Private Sub Timer2400_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2400.Tick
        ' The timer is switched off before any work, so one start of Timer2400 gives exactly one
        ' step rather than a step at every interval.
        Timer2400.Enabled = False
        ' And binds tighter than Or, so each term reads as goed2.Visible And one counter nonzero.
        ' And and Or do not short-circuit, so all four counter texts are converted to numbers on
        ' every tick, even with goed2 hidden. They must hold numeric text here. This handler only
        ' ever shows Info and never hides it.
        If goed2.Visible = True And lbTel1.Text <> 0 Or goed2.Visible = True And lbTel2.Text <> 0 Or goed2.Visible = True And lbTel3.Text <> 0 Or goed2.Visible = True And lbTel4.Text <> 0 Then
            ' The check uses <> 0 on text, so a counter at "0" counts as idle. For example, with
            ' goed2 shown, lbTel1 to lbTel3 at "0" and lbTel4 at "18", only the last term is true
            ' and Info is shown. A sum answer in Klik2_Click_1 does not show goed2, so a sum
            ' answer alone does not lead here.
            Info.Visible = True
        End If
        ' This block must stay after the Info check, because it hides goed2, which is that check's
        ' condition. In the other order Info would never be shown.
        If goed2.Visible = True Then
            ' The sums, the Hon fields and the raad and KlikX controls are reset together with
            ' goed2, so none of them carries over into the next step.
            Som1.Text = ""
            ' Som1 and Som2 are the fields Klik2_Click_1 sets to "2" on a right answer. A sum
            ' answer only shows goed1, and this handler never touches goed1. After a sum step this
            ' block is skipped, so Som1 keeps its "2".
            Som2.Text = ""
            Hon1.Text = ""
            Hon2.Text = ""
            Hon3.Text = ""
            ' raadx holds the solved line that Klik2_Click_1 writes, such as "3 x 4   =   12". It
            ' is hidden here, but its text stays until the next multiplication answer overwrites
            ' it. goedx, which Klik2_Click_1 shows together with raadx, is not touched in this
            ' handler.
            raad2.Visible = False
            raadx.Visible = False
            KlikX.Visible = False
            ' With goed2 hidden, a later tick skips both this block and the Info check until
            ' another multiplication answer shows goed2 again.
            goed2.Visible = False
        End If
        ' This test sees the counters as they stand before this tick's advance. It includes lbTel5
        ' to lbTel7, unlike the Info check above. The advance blocks below never write "120"; the
        ' highest value they produce is "118".
        If lbTel1.Text = "120" Or lbTel2.Text = "120" Or lbTel3.Text = "120" Or lbTel4.Text = "120" Or lbTel5.Text = "120" Or lbTel6.Text = "120" Or lbTel7.Text = "120" Then
            ' Klik2_Click_1 writes "120" when it accepts lbTel7 at "119", so the tick after that
            ' answer enables Timer1200 here. No advance block below matches "120", so the counter
            ' keeps that value and this test stays true on every later tick.
            Timer1200.Enabled = True
        End If
        ' Counters are compared as text, so "3" matches but "03" or " 3" would match nothing. Each
        ' ElseIf chain changes its counter at most once per tick. For lbTel1 the hints run fives
        ' downward on 4 to 28, fives to the right on 31 to 58, tens downward on 61 to 88 and tens
        ' to the right on 91 to 118.
        If lbTel1.Text = "3" Then
            ' Moving "3" to "4" lands on the first value of lbTel1's first hint group. The hint
            ' lookup below therefore writes the five-downward text on this same tick.
            lbTel1.Text = "4"
        ElseIf lbTel1.Text = "6" Then
            lbTel1.Text = "7"
        ElseIf lbTel1.Text = "9" Then
            ' "10" is one of the values Klik2_Click_1 accepts for lbTel1. After this tick, a right
            ' Klik2 answer moves lbTel1 on to "11", a value none of these branches matches.
            lbTel1.Text = "10"
        ElseIf lbTel1.Text = "12" Then
            ' Each branch here adds exactly one, going from 3k to 3k+1. "13" is again a value
            ' Klik2_Click_1 accepts for lbTel1, and a right answer turns it into "14".
            lbTel1.Text = "13"
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22"
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
        ElseIf lbTel1.Text = "30" Then
            ' Step 31 is the first value of the "count by five to the right" hint, and lb41 gets
            ' its "?" and Aqua mark on the same tick. The other blocks follow the same rule: the
            ' cell marked at 30, 60 or 90 goes with the hint that starts at 31, 61 or 91.
            lbTel1.Text = "31"
            lb41.Text = "?"
            ' lb41 keeps this Aqua until step 61, where it is emptied and set back to
            ' LemonChiffon. No branch in between changes its colour.
            lb41.BackColor = Color.Aqua
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
        ElseIf lbTel1.Text = "39" Then
            lbTel1.Text = "40"
            ' lb45 is also emptied at step 40 by the lbTel2 and lbTel3 blocks, again at lbTel1
            ' step 61, and by lbTel7 at steps 100 and 118. Any of these counters can therefore
            ' blank it.
            lb45.Text = ""
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46"
        ElseIf lbTel1.Text = "48" Then
            lbTel1.Text = "49"
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
        ElseIf lbTel1.Text = "57" Then
            lbTel1.Text = "58"
        ElseIf lbTel1.Text = "60" Then
            ' Step 61 switches lbTel1 from fives to tens. lb10 becomes the marked cell, and the
            ' labels used by both fives hints are emptied: lb5, lb15 through lb95, and lb41
            ' through lb50. Only lb5 and lb41 are set back to LemonChiffon here. lb10 keeps its
            ' Aqua mark after this step, and so does lb91 after step 91.
            lbTel1.Text = "61"
            ' lb10 is marked on the same tick that the hint switches to tens downward, because the
            ' lookup below reads lbTel1 as "61".
            lb10.Text = "?"
            lb10.BackColor = Color.Aqua
            lb5.Text = ""
            lb15.Text = ""
            lb25.Text = ""
            lb35.Text = ""
            lb45.Text = ""
            lb55.Text = ""
            lb65.Text = ""
            lb75.Text = ""
            lb85.Text = ""
            lb95.Text = ""
            lb41.Text = ""
            lb42.Text = ""
            lb43.Text = ""
            lb44.Text = ""
            lb45.Text = ""
            lb46.Text = ""
            lb47.Text = ""
            lb48.Text = ""
            lb49.Text = ""
            lb50.Text = ""
            lb5.BackColor = Color.LemonChiffon
            lb41.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
        ElseIf lbTel1.Text = "66" Then
            lbTel1.Text = "67"
        ElseIf lbTel1.Text = "69" Then
            lbTel1.Text = "70"
        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
        ElseIf lbTel1.Text = "75" Then
            lbTel1.Text = "76"
        ElseIf lbTel1.Text = "78" Then
            lbTel1.Text = "79"
        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82"
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "85"
        ElseIf lbTel1.Text = "87" Then
            lbTel1.Text = "88"
            ' Panel1a1 is replaced by Panel1a2 at step 88, and the swap is undone at step 91. Step
            ' 118 repeats the swap, and nothing in this handler switches back after it.
            Panel1a1.Visible = False
            ' Both panels are set in this one branch, so after this tick Panel1a1 is hidden and
            ' Panel1a2 is shown until step 91 reverses them.
            Panel1a2.Visible = True
        ElseIf lbTel1.Text = "90" Then
            lbTel1.Text = "91"
            ' lb91 becomes the marked cell on the tick that moves lbTel1 into its last hint group,
            ' tens to the right, which the lookup below then shows.
            lb91.Text = "?"
            lb91.BackColor = Color.Aqua
            ' This undoes the step 88 swap. Hon1 to Hon3 are emptied at the same moment so that no
            ' earlier entries show again on Panel1a1.
            Panel1a2.Visible = False
            Panel1a1.Visible = True
            ' None of the lbTel1 branches in Klik2_Click_1 show goed2, so on a path driven only by
            ' lbTel1 the goed2 block above does not clear Hon1 to Hon3. This branch clears them
            ' instead.
            Hon1.Text = ""
            Hon2.Text = ""
            Hon3.Text = ""
        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94"
        ElseIf lbTel1.Text = "96" Then
            lbTel1.Text = "97"
        ElseIf lbTel1.Text = "99" Then
            ' "100" is listed in the tens-to-the-right hint group, so the three-digit step still
            ' gets its hint. Values are compared as text, so only the exact string "100" matches.
            lbTel1.Text = "100"
        ElseIf lbTel1.Text = "102" Then
            lbTel1.Text = "103"
        ElseIf lbTel1.Text = "105" Then
            lbTel1.Text = "106"
        ElseIf lbTel1.Text = "108" Then
            lbTel1.Text = "109"
        ElseIf lbTel1.Text = "111" Then
            lbTel1.Text = "112"
            ' lb100 is emptied at step 112 by the lbTel1, lbTel2 and lbTel3 blocks, and by lbTel7
            ' at step 100, whichever counter reaches its step first.
            lb100.Text = ""
        ElseIf lbTel1.Text = "114" Then
            lbTel1.Text = "115"
        ElseIf lbTel1.Text = "117" Then
            ' "118" is the highest value written here. Neither this handler nor Klik2_Click_1 has
            ' a branch for lbTel1 at "118", so both leave it there and the hint stays on tens to
            ' the right.
            lbTel1.Text = "118"
            ' This is the same swap as at step 88.
            Panel1a1.Visible = False
            Panel1a2.Visible = True
        End If
        ' For lbTel2 the hints are fours downward, eights downward, fours to the right and eights
        ' to the right. The marked cells are lb8 at 31, lb31 at 61 and lb71 at 91.
        If lbTel2.Text = "3" Then
            ' The lbTel2 hint only shows when lbTel1 matches none of its listed values, because
            ' the lookup tests lbTel1 first. With lbTel1 at "4" and lbTel2 at "4", Info shows the
            ' five-downward text.
            lbTel2.Text = "4"
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
        ElseIf lbTel2.Text = "9" Then
            ' Traced with Klik2_Click_1: lbTel2 "8" is a multiplication answer that becomes "9"
            ' and shows goed2. The next tick hides goed2, clears Som1, Som2 and Hon1 to Hon3, and
            ' this branch moves "9" to "10".
            lbTel2.Text = "10"
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "19"
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            ' lb8 is marked when lbTel2 enters eights downward at 31, the second of its hint
            ' groups.
            lb8.Text = "?"
            lb8.BackColor = Color.Aqua
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "37"
        ElseIf lbTel2.Text = "39" Then
            lbTel2.Text = "40"
            ' As at lbTel1 step 40, lb45 is emptied whichever of lbTel1, lbTel2 or lbTel3 reaches
            ' this step.
            lb45.Text = ""
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "49"
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55"
        ElseIf lbTel2.Text = "57" Then
            lbTel2.Text = "58"
        ElseIf lbTel2.Text = "60" Then
            lbTel2.Text = "61"
            ' lb31 is marked as lbTel2 moves into fours to the right at 61.
            lb31.Text = "?"
            lb31.BackColor = Color.Aqua
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            ' lb34 is emptied here and again by lbTel5 at step 100.
            lb34.Text = ""
        ElseIf lbTel2.Text = "66" Then
            lbTel2.Text = "67"
        ElseIf lbTel2.Text = "69" Then
            lbTel2.Text = "70"
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "76"
            ' Klik2_Click_1 writes "32" into lb38 when it accepts lbTel2 "41" for 4 x 8. This step
            ' blanks it at 76, before the answer at "83" writes "32" into lb38 again.
            lb38.Text = ""
        ElseIf lbTel2.Text = "78" Then
            lbTel2.Text = "79"
        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82"
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
        ElseIf lbTel2.Text = "87" Then
            lbTel2.Text = "88"
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            ' lb71 is marked as lbTel2 moves into eights to the right at 91.
            lb71.Text = "?"
            lb71.BackColor = Color.Aqua
        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            ' lb74 is blanked at 94, between its two Klik2_Click_1 fills for lbTel2. It gets "32"
            ' at "23" for 8 x 4 and again at "101".
            lb74.Text = ""
        ElseIf lbTel2.Text = "96" Then
            lbTel2.Text = "97"
        ElseIf lbTel2.Text = "99" Then
            lbTel2.Text = "100"
        ElseIf lbTel2.Text = "102" Then
            lbTel2.Text = "103"
            ' lb78 is emptied here and also by lbTel5 at step 100.
            lb78.Text = ""
        ElseIf lbTel2.Text = "105" Then
            lbTel2.Text = "106"
        ElseIf lbTel2.Text = "108" Then
            lbTel2.Text = "109"
        ElseIf lbTel2.Text = "111" Then
            lbTel2.Text = "112"
            lb100.Text = ""
        ElseIf lbTel2.Text = "114" Then
            lbTel2.Text = "115"
        ElseIf lbTel2.Text = "117" Then
            ' Klik2_Click_1 turns lbTel2 "116" into "117" on the 8 x 9 answer, and this tick
            ' finishes at "118". Neither handler has a branch for lbTel2 at "118".
            lbTel2.Text = "118"
        End If
        ' For lbTel3 the hints are threes downward, sixes downward, threes to the right and sixes
        ' to the right. The marked cells are lb6, lb21 and lb51.
        If lbTel3.Text = "3" Then
            ' lbTel3 follows the same 3k to 3k+1 rule. Its first multiplication answer in
            ' Klik2_Click_1 is at "11", which becomes "12", and this block then moves "12" to
            ' "13".
            lbTel3.Text = "4"
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            ' lb6 is marked as lbTel3 enters sixes downward at 31.
            lb6.Text = "?"
            lb6.BackColor = Color.Aqua
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "37"
        ElseIf lbTel3.Text = "39" Then
            lbTel3.Text = "40"
            lb45.Text = ""
        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
        ElseIf lbTel3.Text = "48" Then
            lbTel3.Text = "49"
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55"
        ElseIf lbTel3.Text = "57" Then
            lbTel3.Text = "58"
        ElseIf lbTel3.Text = "60" Then
            lbTel3.Text = "61"
            lb21.Text = "?"
            lb21.BackColor = Color.Aqua
            ' lb21 is marked and lb23 emptied on the same tick, as lbTel3 switches to threes to
            ' the right. lbTel6 also empties lb23 at step 100.
            lb23.Text = ""
        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "67"
        ElseIf lbTel3.Text = "69" Then
            lbTel3.Text = "70"
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "73"
            ' lb26 is emptied here and also by lbTel6 at step 19.
            lb26.Text = ""
        ElseIf lbTel3.Text = "75" Then
            lbTel3.Text = "76"
        ElseIf lbTel3.Text = "78" Then
            lbTel3.Text = "79"
        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82"
        ElseIf lbTel3.Text = "84" Then
            lbTel3.Text = "85"
        ElseIf lbTel3.Text = "87" Then
            lbTel3.Text = "88"
        ElseIf lbTel3.Text = "90" Then
            lbTel3.Text = "91"
            lb51.Text = "?"
            lb51.BackColor = Color.Aqua
            ' lb53 is emptied together with lb51's mark, as lbTel3 moves to sixes to the right.
            ' lbTel6 empties lb53 at step 19 too.
            lb53.Text = ""
        ElseIf lbTel3.Text = "93" Then
            lbTel3.Text = "94"
        ElseIf lbTel3.Text = "96" Then
            lbTel3.Text = "97"
            ' lb56 is emptied here and also by lbTel6 at step 100.
            lb56.Text = ""
        ElseIf lbTel3.Text = "99" Then
            lbTel3.Text = "100"
        ElseIf lbTel3.Text = "102" Then
            lbTel3.Text = "103"
        ElseIf lbTel3.Text = "105" Then
            lbTel3.Text = "106"
        ElseIf lbTel3.Text = "108" Then
            lbTel3.Text = "109"
        ElseIf lbTel3.Text = "111" Then
            lbTel3.Text = "112"
            lb100.Text = ""
        ElseIf lbTel3.Text = "114" Then
            lbTel3.Text = "115"
        ElseIf lbTel3.Text = "117" Then
            lbTel3.Text = "118"
        End If
        ' For lbTel4 the hints are sevens downward, nines downward, sevens to the right and nines
        ' to the right. The marked cells are lb9, lb61 and lb81.
        If lbTel4.Text = "3" Then
            ' lbTel4 is tested last in the hint lookup. Its hint shows only while lbTel1 to lbTel3
            ' all sit on unlisted values.
            lbTel4.Text = "4"
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
        ElseIf lbTel4.Text = "9" Then
            ' "10" is a sum value Klik2_Click_1 accepts for lbTel4, and so is "7", which the
            ' branch above writes.
            lbTel4.Text = "10"
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "19"
        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
        ElseIf lbTel4.Text = "30" Then
            lbTel4.Text = "31"
            ' lb9 is marked as lbTel4 enters nines downward at 31.
            lb9.Text = "?"
            lb9.BackColor = Color.Aqua
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "37"
        ElseIf lbTel4.Text = "39" Then
            lbTel4.Text = "40"
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "43"
        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "46"
        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "49"
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
        ElseIf lbTel4.Text = "54" Then
            lbTel4.Text = "55"
        ElseIf lbTel4.Text = "57" Then
            lbTel4.Text = "58"
        ElseIf lbTel4.Text = "60" Then
            lbTel4.Text = "61"
            lb61.Text = "?"
            lb61.BackColor = Color.Aqua
        ElseIf lbTel4.Text = "63" Then
            lbTel4.Text = "64"
        ElseIf lbTel4.Text = "66" Then
            lbTel4.Text = "67"
        ElseIf lbTel4.Text = "69" Then
            lbTel4.Text = "70"
        ElseIf lbTel4.Text = "72" Then
            lbTel4.Text = "73"
            ' lbTel4 empties lb67, lb38 and lb69 on three steps in a row: 73, 76 and 79. lb38 is
            ' also emptied by lbTel2 at step 76.
            lb67.Text = ""
        ElseIf lbTel4.Text = "75" Then
            lbTel4.Text = "76"
            lb38.Text = ""
        ElseIf lbTel4.Text = "78" Then
            lbTel4.Text = "79"
            lb69.Text = ""
        ElseIf lbTel4.Text = "81" Then
            lbTel4.Text = "82"
        ElseIf lbTel4.Text = "84" Then
            lbTel4.Text = "85"
        ElseIf lbTel4.Text = "87" Then
            lbTel4.Text = "88"
        ElseIf lbTel4.Text = "90" Then
            lbTel4.Text = "91"
            lb81.Text = "?"
            lb81.BackColor = Color.Aqua
        ElseIf lbTel4.Text = "93" Then
            lbTel4.Text = "94"
        ElseIf lbTel4.Text = "96" Then
            lbTel4.Text = "97"
        ElseIf lbTel4.Text = "99" Then
            lbTel4.Text = "100"
        ElseIf lbTel4.Text = "102" Then
            lbTel4.Text = "103"
            ' lb87 is emptied here, by lbTel6 at step 55, and by lbTel7 at steps 79 and 103.
            lb87.Text = ""
        ElseIf lbTel4.Text = "105" Then
            lbTel4.Text = "106"
        ElseIf lbTel4.Text = "108" Then
            lbTel4.Text = "109"
            ' lb89 is emptied here and also by lbTel6 at step 100.
            lb89.Text = ""
        ElseIf lbTel4.Text = "111" Then
            lbTel4.Text = "112"
        ElseIf lbTel4.Text = "114" Then
            lbTel4.Text = "115"
        ElseIf lbTel4.Text = "117" Then
            ' Klik2_Click_1 moves lbTel4 from "113" to "114" on a 9 x 8 answer. This block's last
            ' step takes "117" to "118", where lbTel4 then stays.
            lbTel4.Text = "118"
        End If
        ' The hint lookup reads the counters after this tick's advance, so a counter moved from
        ' "30" to "31" gets its new hint on the same tick. Placed above the advance blocks, it
        ' would still see "30" and match nothing. It is one chain over lbTel1 to lbTel4, so the
        ' first matching counter wins, in the order lbTel1, lbTel2, lbTel3, lbTel4. Only values of
        ' the form 3k+1 from 4 to 118 are listed. A counter at "1" or between listed values leaves
        ' Info.Text as it was. In the texts, "naar beneden" means downward and "naar rechts" means
        ' to the right. Info.Text is set whether or not Info is visible.
        If lbTel1.Text = "4" Or lbTel1.Text = "7" Or lbTel1.Text = "10" Or lbTel1.Text = "13" Or lbTel1.Text = "16" Or lbTel1.Text = "19" Or lbTel1.Text = "22" Or lbTel1.Text = "25" Or lbTel1.Text = "28" Then
            ' Each counter's groups hold nine, ten, ten and ten values, 39 in all, because the
            ' first group starts at 4 rather than 1.
            Info.Text = "Tel per vijf naar beneden."
        ElseIf lbTel1.Text = "31" Or lbTel1.Text = "34" Or lbTel1.Text = "37" Or lbTel1.Text = "40" Or lbTel1.Text = "43" Or lbTel1.Text = "46" Or lbTel1.Text = "49" Or lbTel1.Text = "52" Or lbTel1.Text = "55" Or lbTel1.Text = "58" Then
            ' The boundary at 31 matches the advance block. The tick that moves lbTel1 from "30"
            ' to "31" and marks lb41 also switches this text from downward to the right.
            Info.Text = "Tel per vijf naar rechts."
        ElseIf lbTel1.Text = "61" Or lbTel1.Text = "64" Or lbTel1.Text = "67" Or lbTel1.Text = "70" Or lbTel1.Text = "73" Or lbTel1.Text = "76" Or lbTel1.Text = "79" Or lbTel1.Text = "82" Or lbTel1.Text = "85" Or lbTel1.Text = "88" Then
            ' The switch to tens downward happens on the same tick that lb10 is marked at step 61.
            Info.Text = "Tel per tien naar beneden."
        ElseIf lbTel1.Text = "91" Or lbTel1.Text = "94" Or lbTel1.Text = "97" Or lbTel1.Text = "100" Or lbTel1.Text = "103" Or lbTel1.Text = "106" Or lbTel1.Text = "109" Or lbTel1.Text = "112" Or lbTel1.Text = "115" Or lbTel1.Text = "118" Then
            Info.Text = "Tel per tien naar rechts."
        ElseIf lbTel2.Text = "4" Or lbTel2.Text = "7" Or lbTel2.Text = "10" Or lbTel2.Text = "13" Or lbTel2.Text = "16" Or lbTel2.Text = "19" Or lbTel2.Text = "22" Or lbTel2.Text = "25" Or lbTel2.Text = "28" Then
            ' Reached only when lbTel1 matches none of its 39 listed values. For example, lbTel1
            ' at "0" and lbTel2 at "7" gives the fours-downward text.
            Info.Text = "Tel per vier naar beneden."
        ElseIf lbTel2.Text = "31" Or lbTel2.Text = "34" Or lbTel2.Text = "37" Or lbTel2.Text = "40" Or lbTel2.Text = "43" Or lbTel2.Text = "46" Or lbTel2.Text = "49" Or lbTel2.Text = "52" Or lbTel2.Text = "55" Or lbTel2.Text = "58" Then
            Info.Text = "Tel per acht naar beneden."
        ElseIf lbTel2.Text = "61" Or lbTel2.Text = "64" Or lbTel2.Text = "67" Or lbTel2.Text = "70" Or lbTel2.Text = "73" Or lbTel2.Text = "76" Or lbTel2.Text = "79" Or lbTel2.Text = "82" Or lbTel2.Text = "85" Or lbTel2.Text = "88" Then
            Info.Text = "Tel per vier naar rechts."
        ElseIf lbTel2.Text = "91" Or lbTel2.Text = "94" Or lbTel2.Text = "97" Or lbTel2.Text = "100" Or lbTel2.Text = "103" Or lbTel2.Text = "106" Or lbTel2.Text = "109" Or lbTel2.Text = "112" Or lbTel2.Text = "115" Or lbTel2.Text = "118" Then
            Info.Text = "Tel per acht naar rechts."
        ElseIf lbTel3.Text = "4" Or lbTel3.Text = "7" Or lbTel3.Text = "10" Or lbTel3.Text = "13" Or lbTel3.Text = "16" Or lbTel3.Text = "19" Or lbTel3.Text = "22" Or lbTel3.Text = "25" Or lbTel3.Text = "28" Then
            ' The lbTel3 texts switch at the same 31, 61 and 91 boundaries where its cells lb6,
            ' lb21 and lb51 are marked.
            Info.Text = "Tel per drie naar beneden."
        ElseIf lbTel3.Text = "31" Or lbTel3.Text = "34" Or lbTel3.Text = "37" Or lbTel3.Text = "40" Or lbTel3.Text = "43" Or lbTel3.Text = "46" Or lbTel3.Text = "49" Or lbTel3.Text = "52" Or lbTel3.Text = "55" Or lbTel3.Text = "58" Then
            Info.Text = "Tel per zes naar beneden."
        ElseIf lbTel3.Text = "61" Or lbTel3.Text = "64" Or lbTel3.Text = "67" Or lbTel3.Text = "70" Or lbTel3.Text = "73" Or lbTel3.Text = "76" Or lbTel3.Text = "79" Or lbTel3.Text = "82" Or lbTel3.Text = "85" Or lbTel3.Text = "88" Then
            Info.Text = "Tel per drie naar rechts."
        ElseIf lbTel3.Text = "91" Or lbTel3.Text = "94" Or lbTel3.Text = "97" Or lbTel3.Text = "100" Or lbTel3.Text = "103" Or lbTel3.Text = "106" Or lbTel3.Text = "109" Or lbTel3.Text = "112" Or lbTel3.Text = "115" Or lbTel3.Text = "118" Then
            Info.Text = "Tel per zes naar rechts."
        ElseIf lbTel4.Text = "4" Or lbTel4.Text = "7" Or lbTel4.Text = "10" Or lbTel4.Text = "13" Or lbTel4.Text = "16" Or lbTel4.Text = "19" Or lbTel4.Text = "22" Or lbTel4.Text = "25" Or lbTel4.Text = "28" Then
            Info.Text = "Tel per zeven naar beneden."
        ElseIf lbTel4.Text = "31" Or lbTel4.Text = "34" Or lbTel4.Text = "37" Or lbTel4.Text = "40" Or lbTel4.Text = "43" Or lbTel4.Text = "46" Or lbTel4.Text = "49" Or lbTel4.Text = "52" Or lbTel4.Text = "55" Or lbTel4.Text = "58" Then
            Info.Text = "Tel per negen naar beneden."
        ElseIf lbTel4.Text = "61" Or lbTel4.Text = "64" Or lbTel4.Text = "67" Or lbTel4.Text = "70" Or lbTel4.Text = "73" Or lbTel4.Text = "76" Or lbTel4.Text = "79" Or lbTel4.Text = "82" Or lbTel4.Text = "85" Or lbTel4.Text = "88" Then
            Info.Text = "Tel per zeven naar rechts."
        ElseIf lbTel4.Text = "91" Or lbTel4.Text = "94" Or lbTel4.Text = "97" Or lbTel4.Text = "100" Or lbTel4.Text = "103" Or lbTel4.Text = "106" Or lbTel4.Text = "109" Or lbTel4.Text = "112" Or lbTel4.Text = "115" Or lbTel4.Text = "118" Then
            ' When no counter matches, none of these branches runs and Info keeps its last text,
            ' which the Info check above may still show.
            Info.Text = "Tel per negen naar rechts."
        End If

        ' Every branch in the lbTel5 to lbTel7 blocks moves vraagteken, shows it and sets Info1.
        ' All three blocks write the same controls, so when more than one counter is on a multiple
        ' of three in a single tick, the later block wins and lbTel7 has the last word.
        If lbTel5.Text = "3" Then
            ' lbTel5 to lbTel7 get no Info.Text hint. Their prompts go to Info1 and Info2, and
            ' vraagteken is placed on the grid cell of the product being asked.
            lbTel5.Text = "4"
            ' The question mark's position follows the sum that carries the "?". For "a x b = ?",
            ' X comes from b and Y comes from a, using 2→91, 3→134, 4→177, 5→220, 6→268, 7→311,
            ' 8→354, 9→397 and 10→439. Here "2 x 3 = ?" gives (134 for 3, 91 for 2), so the
            ' point is (134, 91). For example, "7 x 8 = ?" sits at (354, 311), and "9 x 2 = ?" at
            ' (91, 397). Change the point together with the sum text, or the mark lands on the
            ' wrong product.
            vraagteken.Location = New System.Drawing.Point(134, 91)
            ' No line in this handler hides vraagteken, so once it is shown it stays visible and
            ' only moves on later steps.
            vraagteken.Visible = True
            ' Step 4 opens with Info2 already in use. 3 x 2 is given solved in Info1 and 2 x 3 is
            ' asked, although no earlier lbTel5 branch asks 3 x 2.
            Info2.Visible = True
            Info2.Text = "2 x 3   =   ?"
            Info1.Text = "3 x 2   =   6"
        ElseIf lbTel5.Text = "6" Then
            ' Questions come in pairs. The first step asks a x b with Info2 hidden. The next step
            ' asks b x a in Info2 while Info1 shows a x b solved. For example, step 7 asks "6 x 2
            ' = ?", and step 10 asks "2 x 6 = ?" under "6 x 2 = 12".
            lbTel5.Text = "7"
            ' 6 x 2 gives X 91 for the 2 and Y 268 for the 6.
            vraagteken.Location = New System.Drawing.Point(91, 268)
            vraagteken.Visible = True
            ' Hiding Info2 does not change its text, so "2 x 3   =   ?" stays in the control until
            ' step 10 overwrites it.
            Info2.Visible = False
            Info1.Text = "6 x 2   =    ?"
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            vraagteken.Location = New System.Drawing.Point(268, 91)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "2 x 6   =    ?"
            ' Klik2_Click_1 accepts lbTel5 "8" with "6 x 2   =   12", the result shown here solved
            ' while 2 x 6 is asked. It then accepts "11" with "2 x 6   =   12" for this new
            ' question.
            Info1.Text = "6 x 2   =   12"
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            ' 9 x 2 sits at (91, 397): X 91 for the 2 and Y 397 for the 9.
            vraagteken.Location = New System.Drawing.Point(91, 397)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "9 x 2   =    ?"
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            vraagteken.Location = New System.Drawing.Point(397, 91)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "2 x 9   =    ?"
            Info1.Text = "9 x 2   =   18"
        ElseIf lbTel5.Text = "18" Then
            ' This step opens a new pair of factors and empties labels before asking. The other
            ' group openings in these blocks do the same: steps 37, 55, 67, 79, 91 and 100.
            lbTel5.Text = "19"
            vraagteken.Location = New System.Drawing.Point(177, 91)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "2 x 4   =    ?"
            ' lb52 and lb16 are the cells that Klik2_Click_1 fills with "12" for 6 x 2 and 2 x 6.
            ' Emptying them here clears those answers as the 2 x 4 pair begins.
            lb22.Text = ""
            lb13.Text = ""
            lb52.Text = ""
            lb16.Text = ""
            lb82.Text = ""
            lb19.Text = ""
        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "22"
            vraagteken.Location = New System.Drawing.Point(91, 177)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "4 x 2   =   ?"
            Info1.Text = "2 x 4   =   8"
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            vraagteken.Location = New System.Drawing.Point(177, 268)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "6 x 4   =    ?"
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28"
            vraagteken.Location = New System.Drawing.Point(268, 177)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "4 x 6   =    ?"
            Info1.Text = "6 x 4   =   24"
        ElseIf lbTel5.Text = "30" Then
            lbTel5.Text = "31"
            vraagteken.Location = New System.Drawing.Point(177, 397)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "9 x 4   =    ?"
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            vraagteken.Location = New System.Drawing.Point(397, 177)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "4 x 9   =    ?"
            Info1.Text = "9 x 4   =   36"
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "37"
            vraagteken.Location = New System.Drawing.Point(354, 91)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "2 x 8   =    ?"
            ' Step 37 opens the 2 x 8 pair and empties six labels at once, as step 19 did for 2 x
            ' 4.
            lb14.Text = ""
            lb32.Text = ""
            lb54.Text = ""
            lb36.Text = ""
            lb84.Text = ""
            lb39.Text = ""
        ElseIf lbTel5.Text = "39" Then
            lbTel5.Text = "40"
            vraagteken.Location = New System.Drawing.Point(91, 354)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "8 x 2   =    ?"
            Info1.Text = "2 x 8   =   16"
        ElseIf lbTel5.Text = "42" Then
            lbTel5.Text = "43"
            vraagteken.Location = New System.Drawing.Point(354, 177)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "4 x 8   =    ?"
        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "46"
            vraagteken.Location = New System.Drawing.Point(177, 354)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "8 x 4   =    ?"
            ' Klik2_Click_1 accepts lbTel5 "44" with "4 x 8   =   32" and "47" with "8 x 4   =
            ' 32", the pair asked at steps 43 and 46.
            Info1.Text = "4 x 8   =   32"
        ElseIf lbTel5.Text = "48" Then
            lbTel5.Text = "49"
            vraagteken.Location = New System.Drawing.Point(354, 311)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "7 x 8   =    ?"
        ElseIf lbTel5.Text = "51" Then
            lbTel5.Text = "52"
            vraagteken.Location = New System.Drawing.Point(311, 354)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "8 x 7   =    ?"
            Info1.Text = "7 x 8   =   56"
        ElseIf lbTel5.Text = "54" Then
            lbTel5.Text = "55"
            vraagteken.Location = New System.Drawing.Point(220, 91)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "2 x 5   =    ?"
            ' lb38 and lb74 are the cells that Klik2_Click_1 filled with "32" at lbTel5 "44" and
            ' "47". The 4 x 8 answers are cleared here as the 2 x 5 pair begins.
            lb18.Text = ""
            lb72.Text = ""
            lb38.Text = ""
            lb74.Text = ""
            lb68.Text = ""
            lb77.Text = ""
        ElseIf lbTel5.Text = "57" Then
            lbTel5.Text = "58"
            vraagteken.Location = New System.Drawing.Point(91, 220)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "5 x 2   =    ?"
            Info1.Text = "2 x 5   =   10"
        ElseIf lbTel5.Text = "60" Then
            lbTel5.Text = "61"
            vraagteken.Location = New System.Drawing.Point(311, 91)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "2 x 7   =    ?"
        ElseIf lbTel5.Text = "63" Then
            lbTel5.Text = "64"
            vraagteken.Location = New System.Drawing.Point(91, 311)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "7 x 2   =    ?"
            Info1.Text = "2 x 7   =   14"
        ElseIf lbTel5.Text = "66" Then
            lbTel5.Text = "67"
            vraagteken.Location = New System.Drawing.Point(177, 220)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "5 x 4   =    ?"
            ' Step 67 opens the 5 x 4 pair with four labels emptied rather than six.
            lb15.Text = ""
            lb42.Text = ""
            lb17.Text = ""
            lb62.Text = ""
        ElseIf lbTel5.Text = "69" Then
            lbTel5.Text = "70"
            vraagteken.Location = New System.Drawing.Point(220, 177)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "4 x 5   =    ?"
            Info1.Text = "5 x 4   =   20"
        ElseIf lbTel5.Text = "72" Then
            lbTel5.Text = "73"
            vraagteken.Location = New System.Drawing.Point(177, 311)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "7 x 4   =    ?"
        ElseIf lbTel5.Text = "75" Then
            lbTel5.Text = "76"
            vraagteken.Location = New System.Drawing.Point(311, 177)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "4 x 7   =    ?"
            Info1.Text = "7 x 4   =   28"
        ElseIf lbTel5.Text = "78" Then
            lbTel5.Text = "79"
            vraagteken.Location = New System.Drawing.Point(354, 220)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "5 x 8   =    ?"
            ' lb44 and lb35 are emptied here and again by lbTel7 at step 85.
            lb44.Text = ""
            lb35.Text = ""
            lb64.Text = ""
            lb37.Text = ""
        ElseIf lbTel5.Text = "81" Then
            lbTel5.Text = "82"
            vraagteken.Location = New System.Drawing.Point(220, 354)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "8 x 5   =    ?"
            Info1.Text = "5 x 8   =   40"
        ElseIf lbTel5.Text = "84" Then
            lbTel5.Text = "85"
            vraagteken.Location = New System.Drawing.Point(354, 397)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "9 x 8   =    ?"
        ElseIf lbTel5.Text = "87" Then
            lbTel5.Text = "88"
            vraagteken.Location = New System.Drawing.Point(397, 354)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "8 x 9   =    ?"
            ' Klik2_Click_1 accepts lbTel5 "86" with "9 x 8   =   72", the question asked at step
            ' 85 and shown solved here. It accepts "89" with "8 x 9   =   72" for the new
            ' question.
            Info1.Text = "9 x 8   =   72"
        ElseIf lbTel5.Text = "90" Then
            ' Steps 91, 94 and 97 ask squares that double each time: 2 x 2, then 4 x 4, then 8 x
            ' 8. Each time, the previous square is shown solved in Info1, so "8 x 8 = ?" appears
            ' under "4 x 4 = 16". lbTel6 does the same with 3, 6 and 9, and lbTel7 with 5, 7 and
            ' 10.
            lbTel5.Text = "91"
            vraagteken.Location = New System.Drawing.Point(91, 91)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "2 x 2   =    ?"
            ' lb88 and lb79 are the cells that Klik2_Click_1 fills with "72" at lbTel5 "86" and
            ' "89". The 9 x 8 answers are cleared here as the squares begin.
            lb48.Text = ""
            lb75.Text = ""
            lb88.Text = ""
            lb79.Text = ""
        ElseIf lbTel5.Text = "93" Then
            lbTel5.Text = "94"
            ' Both factors are 4, so X and Y are equal. The squares sit on the diagonal, like 2 x
            ' 2 at (91, 91) and 8 x 8 at (354, 354).
            vraagteken.Location = New System.Drawing.Point(177, 177)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "4 x 4   =   ?"
            Info1.Text = "2 x 2   =   4"
        ElseIf lbTel5.Text = "96" Then
            lbTel5.Text = "97"
            vraagteken.Location = New System.Drawing.Point(354, 354)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "8 x 8   =    ?"
            Info1.Text = "4 x 4   =   16"
        ElseIf lbTel5.Text = "99" Then
            lbTel5.Text = "100"
            ' 2 x 9 is asked at (397, 91): X 397 for the 9 and Y 91 for the 2.
            vraagteken.Location = New System.Drawing.Point(397, 91)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "2 x 9   =   ?"
            lb12.Text = ""
            lb34.Text = ""
            lb78.Text = ""
        ElseIf lbTel5.Text = "102" Then
            ' From step 103 on, the branches no longer set Info2.Visible. It stays as step 100
            ' left it, which is hidden. Each of these steps asks one product and empties one
            ' label. lbTel6 and lbTel7 follow the same pattern.
            lbTel5.Text = "103"
            vraagteken.Location = New System.Drawing.Point(177, 311)
            vraagteken.Visible = True
            Info1.Text = "7 x 4   =    ?"
            ' Each single question from step 103 on empties one label. lb19 was already emptied at
            ' step 19.
            lb19.Text = ""
        ElseIf lbTel5.Text = "105" Then
            lbTel5.Text = "106"
            vraagteken.Location = New System.Drawing.Point(177, 134)
            vraagteken.Visible = True
            Info1.Text = "3 x 4   =    ?"
            lb64.Text = ""
        ElseIf lbTel5.Text = "108" Then
            lbTel5.Text = "109"
            vraagteken.Location = New System.Drawing.Point(354, 268)
            vraagteken.Visible = True
            Info1.Text = "6 x 8   =    ?"
            ' Klik2_Click_1 writes "12" into lb24 when it accepts lbTel5 "107" with "3 x 4   =
            ' 12", the product asked at step 106. This branch blanks lb24 again as 6 x 8 is asked.
            lb24.Text = ""
        ElseIf lbTel5.Text = "111" Then
            lbTel5.Text = "112"
            vraagteken.Location = New System.Drawing.Point(354, 397)
            vraagteken.Visible = True
            Info1.Text = "9 x 8   =    ?"
            lb58.Text = ""
        ElseIf lbTel5.Text = "114" Then
            lbTel5.Text = "115"
            vraagteken.Location = New System.Drawing.Point(134, 177)
            vraagteken.Visible = True
            Info1.Text = "4 x 3   =    ?"
            ' Klik2_Click_1 writes "72" into lb88 at lbTel5 "113" for 9 x 8, asked at step 112.
            ' This branch blanks it as 4 x 3 is asked.
            lb88.Text = ""
        ElseIf lbTel5.Text = "117" Then
            lbTel5.Text = "118"
            vraagteken.Location = New System.Drawing.Point(311, 354)
            vraagteken.Visible = True
            Info1.Text = "8 x 7   =    ?"
            ' Step 115 asks 4 x 3, and Klik2_Click_1 fills lb33 with "12" when it accepts lbTel5
            ' "116". This last lbTel5 step blanks lb33 again.
            lb33.Text = ""
        End If
        ' lbTel6 follows the lbTel5 scheme with different factor pairs. The same position rule
        ' applies: "6 x 3 = ?" sits at X 134 for 3 and Y 268 for 6.
        If lbTel6.Text = "3" Then
            ' lbTel6 opens with 3 x 2, the reverse of lbTel5 step 4, placed at (91, 134): X 91 for
            ' the 2 and Y 134 for the 3.
            lbTel6.Text = "4"
            vraagteken.Location = New System.Drawing.Point(91, 134)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "3 x 2   =   ?"
            Info1.Text = "2 x 3   =   6"
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            vraagteken.Location = New System.Drawing.Point(134, 268)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "6 x 3   =    ?"
        ElseIf lbTel6.Text = "9" Then
            lbTel6.Text = "10"
            vraagteken.Location = New System.Drawing.Point(268, 134)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "3 x 6   =    ?"
            Info1.Text = "6 x 3   =   18"
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            vraagteken.Location = New System.Drawing.Point(134, 397)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "9 x 3   =    ?"
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "16"
            vraagteken.Location = New System.Drawing.Point(397, 134)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "3 x 9   =    ?"
            Info1.Text = "9 x 3   =   27"
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "19"
            vraagteken.Location = New System.Drawing.Point(268, 91)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "2 x 6   =    ?"
            ' Step 19 opens the 2 x 6 pair and empties six labels. lb53 and lb26 are also emptied
            ' by lbTel3, at steps 91 and 73.
            lb13.Text = ""
            lb22.Text = ""
            lb53.Text = ""
            lb26.Text = ""
            lb83.Text = ""
            lb29.Text = ""
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "22"
            vraagteken.Location = New System.Drawing.Point(91, 268)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "6 x 2   =    ?"
            ' Klik2_Click_1 accepts lbTel6 "20" with "2 x 6   =   12" for the step 19 question,
            ' and "23" with "6 x 2   =   12" for the one asked here.
            Info1.Text = "2 x 6   =   12"
        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "25"
            vraagteken.Location = New System.Drawing.Point(268, 311)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "7 x 6   =    ?"
        ElseIf lbTel6.Text = "27" Then
            lbTel6.Text = "28"
            vraagteken.Location = New System.Drawing.Point(311, 268)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "6 x 7   =    ?"
            Info1.Text = "7 x 6   =   42"
        ElseIf lbTel6.Text = "30" Then
            lbTel6.Text = "31"
            vraagteken.Location = New System.Drawing.Point(268, 397)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "9 x 6   =    ?"
        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "34"
            vraagteken.Location = New System.Drawing.Point(397, 268)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "6 x 9   =    ?"
            Info1.Text = "9 x 6   =   54"
        ElseIf lbTel6.Text = "36" Then
            lbTel6.Text = "37"
            vraagteken.Location = New System.Drawing.Point(397, 91)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "2 x 9   =    ?"
            ' lb16, lb52, lb66 and lb57 are the cells that Klik2_Click_1 fills at lbTel6 "20",
            ' "23", "26" and "29". All four answers from steps 19 to 28 are cleared here as the 2
            ' x 9 pair begins.
            lb16.Text = ""
            lb52.Text = ""
            lb66.Text = ""
            lb57.Text = ""
            lb86.Text = ""
            lb59.Text = ""
        ElseIf lbTel6.Text = "39" Then
            lbTel6.Text = "40"
            vraagteken.Location = New System.Drawing.Point(91, 397)
            vraagteken.Visible = True
            ' The 2 x 9 pair at steps 37 and 40 uses (397, 91), the same point lbTel5 uses for 2 x
            ' 9 at step 100.
            Info2.Visible = True
            Info2.Text = "9 x 2   =    ?"
            Info1.Text = "2 x 9   =   18"
        ElseIf lbTel6.Text = "42" Then
            lbTel6.Text = "43"
            vraagteken.Location = New System.Drawing.Point(397, 177)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "4 x 9   =    ?"
        ElseIf lbTel6.Text = "45" Then
            lbTel6.Text = "46"
            vraagteken.Location = New System.Drawing.Point(177, 397)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "9 x 4   =    ?"
            Info1.Text = "4 x 9   =   36"
        ElseIf lbTel6.Text = "48" Then
            lbTel6.Text = "49"
            vraagteken.Location = New System.Drawing.Point(397, 311)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "7 x 9   =    ?"
        ElseIf lbTel6.Text = "51" Then
            lbTel6.Text = "52"
            vraagteken.Location = New System.Drawing.Point(311, 397)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "9 x 7   =    ?"
            Info1.Text = "7 x 9   =   63"
        ElseIf lbTel6.Text = "54" Then
            lbTel6.Text = "55"
            vraagteken.Location = New System.Drawing.Point(220, 134)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "3 x 5   =    ?"
            ' Step 55 opens 3 x 5. lb87 is emptied here and also by lbTel4 at step 103.
            lb19.Text = ""
            lb82.Text = ""
            lb39.Text = ""
            lb84.Text = ""
            lb69.Text = ""
            lb87.Text = ""
        ElseIf lbTel6.Text = "57" Then
            lbTel6.Text = "58"
            vraagteken.Location = New System.Drawing.Point(134, 220)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "5 x 3   =    ?"
            Info1.Text = "3 x 5   =   15"
        ElseIf lbTel6.Text = "60" Then
            lbTel6.Text = "61"
            vraagteken.Location = New System.Drawing.Point(311, 134)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "3 x 7   =    ?"
        ElseIf lbTel6.Text = "63" Then
            lbTel6.Text = "64"
            vraagteken.Location = New System.Drawing.Point(134, 311)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "7 x 3   =    ?"
            Info1.Text = "3 x 7   =   21"
        ElseIf lbTel6.Text = "66" Then
            lbTel6.Text = "67"
            vraagteken.Location = New System.Drawing.Point(268, 220)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "5 x 6   =    ?"
            lb25.Text = ""
            lb43.Text = ""
            lb27.Text = ""
            lb63.Text = ""
        ElseIf lbTel6.Text = "69" Then
            lbTel6.Text = "70"
            vraagteken.Location = New System.Drawing.Point(220, 268)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "6 x 5   =    ?"
            Info1.Text = "5 x 6   =   30"
        ElseIf lbTel6.Text = "72" Then
            lbTel6.Text = "73"
            vraagteken.Location = New System.Drawing.Point(268, 311)
            vraagteken.Visible = True
            Info2.Visible = False
            ' 7 x 6 is asked here a second time, after step 25. Klik2_Click_1 answers this one at
            ' lbTel6 "74" and the earlier one at "26".
            Info1.Text = "7 x 6   =    ?"
        ElseIf lbTel6.Text = "75" Then
            lbTel6.Text = "76"
            vraagteken.Location = New System.Drawing.Point(311, 268)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "6 x 7   =    ?"
            Info1.Text = "7 x 6   =   42"
        ElseIf lbTel6.Text = "78" Then
            lbTel6.Text = "79"
            vraagteken.Location = New System.Drawing.Point(397, 220)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "5 x 9   =    ?"
            ' lb66 and lb57 were filled by Klik2_Click_1 at lbTel6 "74" and "77" for 7 x 6 and 6 x
            ' 7, asked at steps 73 and 76. They are cleared here as 5 x 9 is asked.
            lb46.Text = ""
            lb55.Text = ""
            lb66.Text = ""
            lb57.Text = ""
        ElseIf lbTel6.Text = "81" Then
            lbTel6.Text = "82"
            vraagteken.Location = New System.Drawing.Point(220, 397)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "9 x 5   =    ?"
            Info1.Text = "5 x 9   =   45"
        ElseIf lbTel6.Text = "84" Then
            lbTel6.Text = "85"
            vraagteken.Location = New System.Drawing.Point(134, 354)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "8 x 3   =    ?"
        ElseIf lbTel6.Text = "87" Then
            lbTel6.Text = "88"
            vraagteken.Location = New System.Drawing.Point(354, 134)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "3 x 8   =    ?"
            Info1.Text = "8 x 3   =   24"
        ElseIf lbTel6.Text = "90" Then
            lbTel6.Text = "91"
            vraagteken.Location = New System.Drawing.Point(134, 134)
            vraagteken.Visible = True
            Info2.Visible = False
            ' 3 x 3 at (134, 134) starts the lbTel6 squares, which lie on the same diagonal as the
            ' lbTel5 squares.
            Info1.Text = "3 x 3   =    ?"
            lb49.Text = ""
            lb85.Text = ""
            lb73.Text = ""
            lb28.Text = ""
        ElseIf lbTel6.Text = "93" Then
            lbTel6.Text = "94"
            vraagteken.Location = New System.Drawing.Point(268, 268)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "6 x 6   =   ?"
            Info1.Text = "3 x 3   =   9"
        ElseIf lbTel6.Text = "96" Then
            lbTel6.Text = "97"
            vraagteken.Location = New System.Drawing.Point(397, 397)
            vraagteken.Visible = True
            Info2.Visible = True
            ' 9 x 9 at (397, 397) is the last square lbTel6 asks, with the solved 6 x 6 in Info1.
            Info2.Text = "9 x 9   =    ?"
            Info1.Text = "6 x 6   =   36"
        ElseIf lbTel6.Text = "99" Then
            lbTel6.Text = "100"
            vraagteken.Location = New System.Drawing.Point(311, 134)
            vraagteken.Visible = True
            Info2.Visible = False
            ' Step 100 hides Info2, and the lbTel6 branches from step 103 on leave it hidden.
            Info1.Text = "3 x 7   =   ?"
            lb23.Text = ""
            lb56.Text = ""
            lb89.Text = ""
        ElseIf lbTel6.Text = "102" Then
            lbTel6.Text = "103"
            vraagteken.Location = New System.Drawing.Point(397, 354)
            vraagteken.Visible = True
            Info1.Text = "8 x 9   =    ?"
            lb27.Text = ""
        ElseIf lbTel6.Text = "105" Then
            lbTel6.Text = "106"
            vraagteken.Location = New System.Drawing.Point(177, 134)
            vraagteken.Visible = True
            Info1.Text = "3 x 4   =    ?"
            ' Klik2_Click_1 fills lb79 with "72" at lbTel6 "104" for 8 x 9, asked at step 103.
            ' This branch blanks it as 3 x 4 is asked.
            lb79.Text = ""
        ElseIf lbTel6.Text = "108" Then
            lbTel6.Text = "109"
            vraagteken.Location = New System.Drawing.Point(397, 268)
            vraagteken.Visible = True
            Info1.Text = "6 x 9   =    ?"
            ' In the same way, lb24 gets "12" at lbTel6 "107" for the step 106 question 3 x 4, and
            ' it is blanked here.
            lb24.Text = ""
        ElseIf lbTel6.Text = "111" Then
            lbTel6.Text = "112"
            vraagteken.Location = New System.Drawing.Point(268, 177)
            vraagteken.Visible = True
            Info1.Text = "4 x 6   =    ?"
            lb59.Text = ""
        ElseIf lbTel6.Text = "114" Then
            lbTel6.Text = "115"
            vraagteken.Location = New System.Drawing.Point(354, 268)
            vraagteken.Visible = True
            Info1.Text = "6 x 8   =    ?"
            lb36.Text = ""
        ElseIf lbTel6.Text = "117" Then
            lbTel6.Text = "118"
            vraagteken.Location = New System.Drawing.Point(268, 354)
            vraagteken.Visible = True
            Info1.Text = "8 x 6   =    ?"
            ' "118" ends lbTel6. Neither handler has a branch for lbTel6 at "118".
            lb58.Text = ""
        End If
        ' lbTel7 is the only block that uses the factor 10, whose coordinate is 439. Its sums are
        ' padded with spaces, as in "  2 x 10", so that one-digit and two-digit factors line up in
        ' Info1 and Info2.
        If lbTel7.Text = "3" Then
            ' Klik2_Click_1 lists "1" and "4" as lbTel7 sum answers, so after this tick "4" can be
            ' accepted and becomes "5".
            lbTel7.Text = "4"
            ' "10 x 2 = ?" is asked in Info2, so X is 91 for the 2 and Y is 439 for the 10.
            vraagteken.Location = New System.Drawing.Point(91, 439)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "10 x   2   =    ?"
            ' The leading spaces in Info1 put its "2" under the "10" of Info2.
            Info1.Text = "  2 x 10   =   20"
        ElseIf lbTel7.Text = "6" Then
            lbTel7.Text = "7"
            ' 6 x 10 gives X 439 for the 10 and Y 268 for the 6.
            vraagteken.Location = New System.Drawing.Point(439, 268)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "  6 x 10   =    ?"
        ElseIf lbTel7.Text = "9" Then
            lbTel7.Text = "10"
            vraagteken.Location = New System.Drawing.Point(268, 439)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "10 x   6   =    ?"
            Info1.Text = "  6 x 10   =   60"
        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "13"
            vraagteken.Location = New System.Drawing.Point(439, 397)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "  9 x 10   =    ?"
        ElseIf lbTel7.Text = "15" Then
            lbTel7.Text = "16"
            vraagteken.Location = New System.Drawing.Point(397, 439)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "10 x   9   =    ?"
            Info1.Text = "  9 x 10   =   90"
        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "19"
            vraagteken.Location = New System.Drawing.Point(220, 91)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "2 x 5   =    ?"
            ' Step 19 opens 2 x 5, the same pair lbTel5 asks at step 55, but it empties a
            ' different set of six labels.
            lb20.Text = ""
            lb92.Text = ""
            lb60.Text = ""
            lb96.Text = ""
            lb90.Text = ""
            lb99.Text = ""
        ElseIf lbTel7.Text = "21" Then
            lbTel7.Text = "22"
            vraagteken.Location = New System.Drawing.Point(91, 220)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "5 x 2   =    ?"
            Info1.Text = "2 x 5   =   10"
        ElseIf lbTel7.Text = "24" Then
            lbTel7.Text = "25"
            vraagteken.Location = New System.Drawing.Point(220, 311)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "7 x 5   =    ?"
        ElseIf lbTel7.Text = "27" Then
            lbTel7.Text = "28"
            vraagteken.Location = New System.Drawing.Point(311, 220)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "5 x 7   =    ?"
            Info1.Text = "7 x 5   =   35"
        ElseIf lbTel7.Text = "30" Then
            lbTel7.Text = "31"
            vraagteken.Location = New System.Drawing.Point(220, 397)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "9 x 5   =    ?"
        ElseIf lbTel7.Text = "33" Then
            lbTel7.Text = "34"
            vraagteken.Location = New System.Drawing.Point(397, 220)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "5 x 9   =    ?"
            Info1.Text = "9 x 5   =   45"
        ElseIf lbTel7.Text = "36" Then
            lbTel7.Text = "37"
            vraagteken.Location = New System.Drawing.Point(311, 91)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "2 x 7   =    ?"
            ' Several of these labels are also emptied by lbTel1 at step 61, and by lbTel5 or
            ' lbTel6 at their own group openings.
            lb15.Text = ""
            lb42.Text = ""
            lb65.Text = ""
            lb47.Text = ""
            lb85.Text = ""
            lb49.Text = ""
        ElseIf lbTel7.Text = "39" Then
            lbTel7.Text = "40"
            vraagteken.Location = New System.Drawing.Point(91, 311)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "7 x 2   =    ?"
            Info1.Text = "2 x 7   =   14"
        ElseIf lbTel7.Text = "42" Then
            lbTel7.Text = "43"
            vraagteken.Location = New System.Drawing.Point(311, 177)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "4 x 7   =    ?"
        ElseIf lbTel7.Text = "45" Then
            lbTel7.Text = "46"
            vraagteken.Location = New System.Drawing.Point(177, 311)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "7 x 4   =    ?"
            Info1.Text = "4 x 7   =   28"
        ElseIf lbTel7.Text = "48" Then
            lbTel7.Text = "49"
            vraagteken.Location = New System.Drawing.Point(311, 354)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "8 x 7   =    ?"
        ElseIf lbTel7.Text = "51" Then
            lbTel7.Text = "52"
            vraagteken.Location = New System.Drawing.Point(354, 311)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "7 x 8   =    ?"
            Info1.Text = "8 x 7   =   56"
        ElseIf lbTel7.Text = "54" Then
            lbTel7.Text = "55"
            vraagteken.Location = New System.Drawing.Point(220, 134)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "3 x 5   =    ?"
            lb17.Text = ""
            lb62.Text = ""
            lb37.Text = ""
            lb64.Text = ""
            lb77.Text = ""
            lb68.Text = ""
        ElseIf lbTel7.Text = "57" Then
            lbTel7.Text = "58"
            vraagteken.Location = New System.Drawing.Point(134, 220)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "5 x 3   =    ?"
            Info1.Text = "3 x 5   =   15"
        ElseIf lbTel7.Text = "60" Then
            lbTel7.Text = "61"
            vraagteken.Location = New System.Drawing.Point(311, 134)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "3 x 7   =    ?"
            ' From step 61 on, each lbTel7 group opening empties two labels instead of six.
            lb25.Text = ""
            lb43.Text = ""
        ElseIf lbTel7.Text = "63" Then
            lbTel7.Text = "64"
            vraagteken.Location = New System.Drawing.Point(134, 311)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "7 x 3   =    ?"
            Info1.Text = "3 x 7   =   21"
        ElseIf lbTel7.Text = "66" Then
            lbTel7.Text = "67"
            vraagteken.Location = New System.Drawing.Point(220, 354)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "8 x 5   =    ?"
            lb27.Text = ""
            lb63.Text = ""
        ElseIf lbTel7.Text = "69" Then
            lbTel7.Text = "70"
            vraagteken.Location = New System.Drawing.Point(354, 220)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "5 x 8   =    ?"
            Info1.Text = "8 x 5   =   40"
        ElseIf lbTel7.Text = "72" Then
            lbTel7.Text = "73"
            vraagteken.Location = New System.Drawing.Point(311, 397)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "9 x 7   =    ?"
            lb75.Text = ""
            lb48.Text = ""
        ElseIf lbTel7.Text = "75" Then
            lbTel7.Text = "76"
            vraagteken.Location = New System.Drawing.Point(397, 311)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "7 x 9   =    ?"
            Info1.Text = "9 x 7   =   63"
        ElseIf lbTel7.Text = "78" Then
            lbTel7.Text = "79"
            vraagteken.Location = New System.Drawing.Point(220, 177)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "4 x 5   =    ?"
            lb87.Text = ""
            lb69.Text = ""
        ElseIf lbTel7.Text = "81" Then
            lbTel7.Text = "82"
            vraagteken.Location = New System.Drawing.Point(177, 220)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "5 x 4   =    ?"
            Info1.Text = "4 x 5   =   20"
        ElseIf lbTel7.Text = "84" Then
            lbTel7.Text = "85"
            vraagteken.Location = New System.Drawing.Point(311, 177)
            vraagteken.Visible = True
            Info2.Visible = False
            ' 4 x 7 is asked at step 85 as it was at step 43, and both use (311, 177).
            Info1.Text = "4 x 7   =    ?"
            lb35.Text = ""
            lb44.Text = ""
        ElseIf lbTel7.Text = "87" Then
            lbTel7.Text = "88"
            vraagteken.Location = New System.Drawing.Point(177, 311)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "7 x 4   =    ?"
            Info1.Text = "4 x 7   =   28"
        ElseIf lbTel7.Text = "90" Then
            lbTel7.Text = "91"
            vraagteken.Location = New System.Drawing.Point(220, 220)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "5 x 5   =    ?"
            lb37.Text = ""
            lb64.Text = ""
        ElseIf lbTel7.Text = "93" Then
            lbTel7.Text = "94"
            vraagteken.Location = New System.Drawing.Point(311, 311)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "7 x 7   =    ?"
            Info1.Text = "5 x 5   =   25"
        ElseIf lbTel7.Text = "96" Then
            lbTel7.Text = "97"
            ' 10 x 10 sits at (439, 439), the far corner, with the coordinate for 10 used for both
            ' X and Y.
            vraagteken.Location = New System.Drawing.Point(439, 439)
            vraagteken.Visible = True
            Info2.Visible = True
            Info2.Text = "10 x 10   =     ?"
            Info1.Text = "  7 x   7   =   49"
            ' Step 97 swaps Panel1a1 for Panel1a2, and step 100 swaps back and empties Hon1 to
            ' Hon3. This mirrors lbTel1 at steps 88 and 91.
            Panel1a1.Visible = False
            Panel1a2.Visible = True
        ElseIf lbTel7.Text = "99" Then
            lbTel7.Text = "100"
            vraagteken.Location = New System.Drawing.Point(311, 397)
            vraagteken.Visible = True
            Info2.Visible = False
            Info1.Text = "9 x 7   =   ?"
            ' lb45, lb67 and lb100 are emptied as the squares end. lb67 is emptied again at step
            ' 115.
            lb45.Text = ""
            lb67.Text = ""
            lb100.Text = ""
            ' This undoes the step 97 swap. Hon1 to Hon3 are cleared with it, as at lbTel1 step
            ' 91.
            Panel1a1.Visible = True
            Panel1a2.Visible = False
            Hon1.Text = ""
            Hon2.Text = ""
            Hon3.Text = ""
        ElseIf lbTel7.Text = "102" Then
            lbTel7.Text = "103"
            vraagteken.Location = New System.Drawing.Point(268, 311)
            vraagteken.Visible = True
            Info1.Text = "7 x 6   =    ?"
            ' lb87 is emptied here, by lbTel4 at step 103, and by lbTel6 at step 55.
            lb87.Text = ""
        ElseIf lbTel7.Text = "105" Then
            lbTel7.Text = "106"
            vraagteken.Location = New System.Drawing.Point(311, 354)
            vraagteken.Visible = True
            Info1.Text = "8 x 7   =    ?"
            ' Klik2_Click_1 fills lb66 with "42" at lbTel7 "104" for 7 x 6, asked at step 103.
            ' This branch blanks it as 8 x 7 is asked.
            lb66.Text = ""
        ElseIf lbTel7.Text = "108" Then
            lbTel7.Text = "109"
            vraagteken.Location = New System.Drawing.Point(220, 311)
            vraagteken.Visible = True
            Info1.Text = "7 x 5   =    ?"
            lb77.Text = ""
        ElseIf lbTel7.Text = "111" Then
            lbTel7.Text = "112"
            vraagteken.Location = New System.Drawing.Point(311, 311)
            vraagteken.Visible = True
            Info1.Text = "7 x 7   =    ?"
            lb65.Text = ""
        ElseIf lbTel7.Text = "114" Then
            lbTel7.Text = "115"
            vraagteken.Location = New System.Drawing.Point(220, 220)
            vraagteken.Visible = True
            Info1.Text = "5 x 5   =    ?"
            lb67.Text = ""
        ElseIf lbTel7.Text = "117" Then
            lbTel7.Text = "118"
            vraagteken.Location = New System.Drawing.Point(311, 268)
            vraagteken.Visible = True
            Info1.Text = "6 x 7   =    ?"
            ' At "118" the last question, 6 x 7, is asked. Klik2_Click_1 accepts lbTel7 "119" with
            ' "6 x 7   =   42" and writes "120", so the following tick enables Timer1200.
            lb45.Text = ""
        End If

    End Sub

End Class
