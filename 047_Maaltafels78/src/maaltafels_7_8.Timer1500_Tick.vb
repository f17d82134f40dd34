' Advances a times-table drill for the factors 7 and 8 by one step after each answer, and scores
' the drill when it ends. The ten counter labels lbTel1 to lbTel10 hold the progress as text, and
' the visibility of the goed1a and goed2a markers shows which kind of answer came before. From
' these one handler chooses the next input box to focus, loads the next sum into oef, fac1, fac2
' and fac6, or fills the lb labels of the list exercises. It then hides all feedback markers. Once
' any counter reads "100" it shows the evaluation panel, sets voldoende, sets a sound, passes the
' result to resultaat_invoegen, and picks a picture and messages from Totaal and op. The handler
' moves a counter itself only at a block boundary, from a value ending in 0 to the value ending in
' 1. It only reads every other counter value.
Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps run in a fixed order: focus choice, clearing, loading the next sum, list labels,
    ''' hiding the markers, then evaluation. The focus chain must come first because it reads goed1a
    ''' and goed2a, and both are hidden further down in this same tick.
    ''' </summary>
    Private Sub Timer1500_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1500.Tick
        ' The timer switches itself off first, so each enabling gives exactly one tick. The next
        ' tick only comes when something enables Timer1500 again.
        Timer1500.Enabled = False

        ' This chain handles lbTel3, lbTel4 and lbTel5. VB's And binds tighter than Or, so each
        ' condition is a list of "counter = value And marker visible" pairs joined by Or. In a
        ' block of ten, the last digit is the step. In blocks 0 to 30, steps 2, 4 and 6 follow a
        ' goed1a answer and steps 3, 5 and 7 follow a goed2a answer. In blocks 40 to 70 the same
        ' boxes come two steps later, after the extra steps 42 (fac4) and 43 (fac5). For example,
        ' lbTel4 = "52" with goed1a visible matches here and focuses fac4. If neither marker is
        ' visible, no branch matches and the focus stays where it was.
        If lbTel3.Text = "42" And goed1a.Visible = True Or lbTel3.Text = "52" And goed1a.Visible = True Or lbTel3.Text = "62" And goed1a.Visible = True Or lbTel3.Text = "72" And goed1a.Visible = True Or lbTel4.Text = "42" And goed1a.Visible = True Or lbTel4.Text = "52" And goed1a.Visible = True Or lbTel4.Text = "62" And goed1a.Visible = True Or lbTel4.Text = "72" And goed1a.Visible = True Or lbTel5.Text = "42" And goed1a.Visible = True Then
            ' This is step 42 of a 40s block, the first box after the factors of the swapped sum
            ' were loaded into fac1 and fac2.
            fac4.Focus()
        ElseIf lbTel3.Text = "2" And goed1a.Visible = True Or lbTel3.Text = "12" And goed1a.Visible = True Or lbTel3.Text = "22" And goed1a.Visible = True Or lbTel3.Text = "32" And goed1a.Visible = True Or lbTel3.Text = "44" And goed1a.Visible = True Or lbTel3.Text = "54" And goed1a.Visible = True Or lbTel3.Text = "64" And goed1a.Visible = True Or lbTel3.Text = "74" And goed1a.Visible = True Or lbTel4.Text = "2" And goed1a.Visible = True Or lbTel4.Text = "12" And goed1a.Visible = True Or lbTel4.Text = "22" And goed1a.Visible = True Or lbTel4.Text = "32" And goed1a.Visible = True Or lbTel4.Text = "44" And goed1a.Visible = True Or lbTel4.Text = "54" And goed1a.Visible = True Or lbTel4.Text = "64" And goed1a.Visible = True Or lbTel4.Text = "74" And goed1a.Visible = True Or lbTel5.Text = "2" And goed1a.Visible = True Or lbTel5.Text = "12" And goed1a.Visible = True Or lbTel5.Text = "22" And goed1a.Visible = True Or lbTel5.Text = "32" And goed1a.Visible = True Or lbTel5.Text = "44" And goed1a.Visible = True Then
            ' These are steps 2, 12, 22 and 32, or 44 to 74 in the later blocks. The lbTel5 list
            ' stops at "44" because that counter only has the blocks 0 to 40.
            T1.Focus()
        ElseIf lbTel3.Text = "4" And goed1a.Visible = True Or lbTel3.Text = "14" And goed1a.Visible = True Or lbTel3.Text = "24" And goed1a.Visible = True Or lbTel3.Text = "34" And goed1a.Visible = True Or lbTel3.Text = "46" And goed1a.Visible = True Or lbTel3.Text = "56" And goed1a.Visible = True Or lbTel3.Text = "66" And goed1a.Visible = True Or lbTel3.Text = "76" And goed1a.Visible = True Or lbTel4.Text = "4" And goed1a.Visible = True Or lbTel4.Text = "14" And goed1a.Visible = True Or lbTel4.Text = "24" And goed1a.Visible = True Or lbTel4.Text = "34" And goed1a.Visible = True Or lbTel4.Text = "46" And goed1a.Visible = True Or lbTel4.Text = "56" And goed1a.Visible = True Or lbTel4.Text = "66" And goed1a.Visible = True Or lbTel4.Text = "76" And goed1a.Visible = True Or lbTel5.Text = "4" And goed1a.Visible = True Or lbTel5.Text = "14" And goed1a.Visible = True Or lbTel5.Text = "24" And goed1a.Visible = True Or lbTel5.Text = "34" And goed1a.Visible = True Or lbTel5.Text = "46" And goed1a.Visible = True Then
            ' These are the fourth steps of a block (4, 14 and so on) or the sixth of a 40s block
            ' (46 and so on), all after a goed1a answer.
            teken.Focus()
        ElseIf lbTel3.Text = "6" And goed1a.Visible = True Or lbTel3.Text = "16" And goed1a.Visible = True Or lbTel3.Text = "26" And goed1a.Visible = True Or lbTel3.Text = "36" And goed1a.Visible = True Or lbTel3.Text = "48" And goed1a.Visible = True Or lbTel3.Text = "58" And goed1a.Visible = True Or lbTel3.Text = "68" And goed1a.Visible = True Or lbTel3.Text = "78" And goed1a.Visible = True Or lbTel4.Text = "6" And goed1a.Visible = True Or lbTel4.Text = "16" And goed1a.Visible = True Or lbTel4.Text = "26" And goed1a.Visible = True Or lbTel4.Text = "36" And goed1a.Visible = True Or lbTel4.Text = "48" And goed1a.Visible = True Or lbTel4.Text = "58" And goed1a.Visible = True Or lbTel4.Text = "68" And goed1a.Visible = True Or lbTel4.Text = "78" And goed1a.Visible = True Or lbTel5.Text = "6" And goed1a.Visible = True Or lbTel5.Text = "16" And goed1a.Visible = True Or lbTel5.Text = "26" And goed1a.Visible = True Or lbTel5.Text = "36" And goed1a.Visible = True Or lbTel5.Text = "48" And goed1a.Visible = True Then
            ' These are the last goed1a steps of each block, 6 and so on, or 48 and so on.
            T3.Focus()
        ElseIf lbTel3.Text = "43" And goed2a.Visible = True Or lbTel3.Text = "53" And goed2a.Visible = True Or lbTel3.Text = "63" And goed2a.Visible = True Or lbTel3.Text = "73" And goed2a.Visible = True Or lbTel4.Text = "43" And goed2a.Visible = True Or lbTel4.Text = "53" And goed2a.Visible = True Or lbTel4.Text = "63" And goed2a.Visible = True Or lbTel4.Text = "73" And goed2a.Visible = True Or lbTel5.Text = "43" And goed2a.Visible = True Then
            ' Step 43 is the only goed2a step reached in the 40s blocks before T2. It belongs with
            ' fac4 at step 42 and has no match in blocks 0 to 30.
            fac5.Focus()
        ElseIf lbTel3.Text = "3" And goed2a.Visible = True Or lbTel3.Text = "13" And goed2a.Visible = True Or lbTel3.Text = "23" And goed2a.Visible = True Or lbTel3.Text = "33" And goed2a.Visible = True Or lbTel3.Text = "45" And goed2a.Visible = True Or lbTel3.Text = "55" And goed2a.Visible = True Or lbTel3.Text = "65" And goed2a.Visible = True Or lbTel3.Text = "75" And goed2a.Visible = True Or lbTel4.Text = "3" And goed2a.Visible = True Or lbTel4.Text = "13" And goed2a.Visible = True Or lbTel4.Text = "23" And goed2a.Visible = True Or lbTel4.Text = "33" And goed2a.Visible = True Or lbTel4.Text = "45" And goed2a.Visible = True Or lbTel4.Text = "55" And goed2a.Visible = True Or lbTel4.Text = "65" And goed2a.Visible = True Or lbTel4.Text = "75" And goed2a.Visible = True Or lbTel5.Text = "3" And goed2a.Visible = True Or lbTel5.Text = "13" And goed2a.Visible = True Or lbTel5.Text = "23" And goed2a.Visible = True Or lbTel5.Text = "33" And goed2a.Visible = True Or lbTel5.Text = "45" And goed2a.Visible = True Then
            ' These are the first goed2a steps of a block: 3 and so on, or 45 and so on.
            T2.Focus()
        ElseIf lbTel3.Text = "5" And goed2a.Visible = True Or lbTel3.Text = "15" And goed2a.Visible = True Or lbTel3.Text = "25" And goed2a.Visible = True Or lbTel3.Text = "35" And goed2a.Visible = True Or lbTel3.Text = "47" And goed2a.Visible = True Or lbTel3.Text = "57" And goed2a.Visible = True Or lbTel3.Text = "67" And goed2a.Visible = True Or lbTel3.Text = "77" And goed2a.Visible = True Or lbTel4.Text = "5" And goed2a.Visible = True Or lbTel4.Text = "15" And goed2a.Visible = True Or lbTel4.Text = "25" And goed2a.Visible = True Or lbTel4.Text = "35" And goed2a.Visible = True Or lbTel4.Text = "47" And goed2a.Visible = True Or lbTel4.Text = "57" And goed2a.Visible = True Or lbTel4.Text = "67" And goed2a.Visible = True Or lbTel4.Text = "77" And goed2a.Visible = True Or lbTel5.Text = "5" And goed2a.Visible = True Or lbTel5.Text = "15" And goed2a.Visible = True Or lbTel5.Text = "25" And goed2a.Visible = True Or lbTel5.Text = "35" And goed2a.Visible = True Or lbTel5.Text = "47" And goed2a.Visible = True Then
            ' These are the middle goed2a steps: 5 and so on, or 47 and so on.
            groep.Focus()
        ElseIf lbTel3.Text = "7" And goed2a.Visible = True Then
            ' The final step of each block (7, 17 and so on up to 79) focuses T4 and writes the
            ' two factors of that block's sum into fac7 and fac8. Each counter value has its own
            ' branch because each block has its own sum. The pairs match the sums loaded at the
            ' block boundaries below. For example, lbTel3 = "17" gives 6 and 7 for the "6 x 7"
            ' loaded when lbTel3 went from 10 to 11, and "49" gives 7 and 3 for "7 x 3".
            T4.Focus()
            fac7.Text = "3" : fac8.Text = "7"
        ElseIf lbTel3.Text = "17" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "6" : fac8.Text = "7"
        ElseIf lbTel3.Text = "27" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "3" : fac8.Text = "8"
        ElseIf lbTel3.Text = "37" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "6" : fac8.Text = "8"
        ElseIf lbTel3.Text = "49" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "7" : fac8.Text = "3"
        ElseIf lbTel3.Text = "59" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "7" : fac8.Text = "6"
        ElseIf lbTel3.Text = "69" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "8" : fac8.Text = "3"
        ElseIf lbTel3.Text = "79" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "8" : fac8.Text = "6"

        ElseIf lbTel4.Text = "7" And goed2a.Visible = True Then
            ' The lbTel4 blocks run through 4 x 7, 9 x 7, 4 x 8 and 9 x 8, then through the
            ' swapped orders 7 x 4, 7 x 9, 8 x 4 and 8 x 9. For example, "59" gives 7 and 9 for
            ' the "7 x 9" loaded at 50.
            T4.Focus()
            fac7.Text = "4" : fac8.Text = "7"
        ElseIf lbTel4.Text = "17" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "9" : fac8.Text = "7"
        ElseIf lbTel4.Text = "27" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "4" : fac8.Text = "8"
        ElseIf lbTel4.Text = "37" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "9" : fac8.Text = "8"
        ElseIf lbTel4.Text = "49" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "7" : fac8.Text = "4"
        ElseIf lbTel4.Text = "59" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "7" : fac8.Text = "9"
        ElseIf lbTel4.Text = "69" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "8" : fac8.Text = "4"
        ElseIf lbTel4.Text = "79" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "8" : fac8.Text = "9"

        ElseIf lbTel5.Text = "7" And goed2a.Visible = True Then
            ' lbTel5 covers 7 x 7, 7 x 8, 8 x 8 and 8 x 7 in blocks 0 to 30, so "27" gives 8 and
            ' 8.
            T4.Focus()
            fac7.Text = "7" : fac8.Text = "7"
        ElseIf lbTel5.Text = "17" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "7" : fac8.Text = "8"
        ElseIf lbTel5.Text = "27" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "8" : fac8.Text = "8"
        ElseIf lbTel5.Text = "37" And goed2a.Visible = True Then
            T4.Focus()
            fac7.Text = "8" : fac8.Text = "7"

        ElseIf lbTel5.Text = "49" And goed2a.Visible = True Then
            ' lbTel5 has a single 40s block, whose sum is the "7 x 8" loaded when that counter
            ' went from 40 to 41.
            T4.Focus()
            fac7.Text = "7" : fac8.Text = "8"
        End If

        ' This runs when T4 holds text and a counter sits on a block boundary: 10 to 70 for lbTel3
        ' and lbTel4, 10 to 40 for lbTel5. The work boxes are then cleared and recoloured before
        ' the next sum is loaded. The test must run before the boundary code below, because that
        ' code moves the counter to the value ending in 1 and this test would no longer match. If
        ' T4 is empty, nothing is cleared, but the boundary code below still moves the counter on.
        If T4.Text <> "" And lbTel3.Text = "10" Or T4.Text <> "" And lbTel3.Text = "20" Or T4.Text <> "" And lbTel3.Text = "30" Or T4.Text <> "" And lbTel3.Text = "40" Or T4.Text <> "" And lbTel3.Text = "50" Or T4.Text <> "" And lbTel3.Text = "60" Or T4.Text <> "" And lbTel3.Text = "70" Or T4.Text <> "" And lbTel4.Text = "10" Or T4.Text <> "" And lbTel4.Text = "20" Or T4.Text <> "" And lbTel4.Text = "30" Or T4.Text <> "" And lbTel4.Text = "40" Or T4.Text <> "" And lbTel4.Text = "50" Or T4.Text <> "" And lbTel4.Text = "60" Or T4.Text <> "" And lbTel4.Text = "70" Or T4.Text <> "" And lbTel5.Text = "10" Or T4.Text <> "" And lbTel5.Text = "20" Or T4.Text <> "" And lbTel5.Text = "30" Or T4.Text <> "" And lbTel5.Text = "40" Then
            ' Only these seven boxes get their colour back, and teken is the only one set to Gold.
            ' fac3, fac4, fac6, fac7 and fac8 are emptied on the next line but keep their colour.
            fac5.BackColor = Color.LightYellow : T1.BackColor = Color.LightYellow : T2.BackColor = Color.LightYellow : T3.BackColor = Color.LightYellow : T4.BackColor = Color.LightYellow : teken.BackColor = Color.Gold : groep.BackColor = Color.LightYellow
            ' Clearing fac7 and fac8 removes the factors written at the block's last step. fac1,
            ' fac2 and oef are not touched here, and the loads below overwrite them for the new
            ' sum.
            fac3.Text = "" : fac4.Text = "" : fac5.Text = "" : fac6.Text = "" : fac7.Text = "" : fac8.Text = "" : T1.Text = "" : T2.Text = "" : T3.Text = "" : T4.Text = "" : teken.Text = "" : groep.Text = ""
        End If

        ' This is the block boundary for lbTel3. Moving the counter from the value ending in 0 to
        ' the one ending in 1 makes each branch fire only once. Blocks 10 to 30 load oef and only
        ' the second factor into fac6, then focus fac5. Blocks 40 to 70 load both factors into
        ' fac1 and fac2 and focus fac3, which matches the extra fac4 and fac5 steps 42 and 43 in
        ' the focus chain.
        If lbTel3.Text = "10" Then
            ' For example, lbTel3 = "10" becomes "11" with oef "6 x 7" and fac6 "7". Step 17 later
            ' writes 6 and 7 into fac7 and fac8 for this sum.
            lbTel3.Text = "11" : oef.Text = "6 x 7" : fac6.Text = "7"
            fac5.Focus()
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21" : oef.Text = "3 x 8" : fac6.Text = "8"
            fac5.Focus()
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31" : oef.Text = "6 x 8" : fac6.Text = "8"
            fac5.Focus()
        ElseIf lbTel3.Text = "40" Then
            ' Entering the 40s block also writes the swapped-order hint to raad1x and shows weet,
            ' is1, Panel2a1 and Panel2a4. This handler does not hide them again when blocks 50 to
            ' 70 start.
            lbTel3.Text = "41" : raad1x.Text = "7 x 3   =  3 x 7  =  ?" : oef.Text = "7 x 3" : fac1.Text = "7" : fac2.Text = "3"
            weet.Visible = True : is1.Visible = True : Panel2a1.Visible = True : Panel2a4.Visible = True
            fac3.Focus()
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51" : oef.Text = "7 x 6" : fac1.Text = "7" : fac2.Text = "6"
            fac3.Focus()
        ElseIf lbTel3.Text = "60" Then
            lbTel3.Text = "61" : oef.Text = "8 x 3" : fac1.Text = "8" : fac2.Text = "3"
            fac3.Focus()
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71" : oef.Text = "8 x 6" : fac1.Text = "8" : fac2.Text = "6"
            fac3.Focus()
        End If

        ' This is the same boundary handling for lbTel4, using the sums with 4 and 9: 9 x 7, 4 x 8
        ' and 9 x 8, then 7 x 4, 7 x 9, 8 x 4 and 8 x 9. Each counter is tested in its own If, so
        ' boundaries on two counters in the same tick would both load, and the later one's oef
        ' would remain.
        If lbTel4.Text = "10" Then
            lbTel4.Text = "11" : oef.Text = "9 x 7" : fac6.Text = "7"
            fac5.Focus()
        ElseIf lbTel4.Text = "20" Then
            lbTel4.Text = "21" : oef.Text = "4 x 8" : fac6.Text = "8"
            fac5.Focus()
        ElseIf lbTel4.Text = "30" Then
            lbTel4.Text = "31" : oef.Text = "9 x 8" : fac6.Text = "8"
            fac5.Focus()
        ElseIf lbTel4.Text = "40" Then
            lbTel4.Text = "41" : raad1x.Text = "7 x 4   =  4 x 7  =  ?" : oef.Text = "7 x 4" : fac1.Text = "7" : fac2.Text = "4"
            weet.Visible = True : is1.Visible = True : Panel2a1.Visible = True : Panel2a4.Visible = True
            fac3.Focus()
        ElseIf lbTel4.Text = "50" Then
            lbTel4.Text = "51" : oef.Text = "7 x 9" : fac1.Text = "7" : fac2.Text = "9"
            fac3.Focus()
        ElseIf lbTel4.Text = "60" Then
            lbTel4.Text = "61" : oef.Text = "8 x 4" : fac1.Text = "8" : fac2.Text = "4"
            fac3.Focus()
        ElseIf lbTel4.Text = "70" Then
            lbTel4.Text = "71" : oef.Text = "8 x 9" : fac1.Text = "8" : fac2.Text = "9"
            fac3.Focus()
        End If

        ' lbTel5 has boundaries only up to 40. Its 10 to 30 blocks load 7 x 8, 8 x 8 and 8 x 7,
        ' and the 40 block loads the swapped "7 x 8" with fac1 and fac2.
        If lbTel5.Text = "10" Then
            lbTel5.Text = "11" : oef.Text = "7 x 8" : fac6.Text = "8"
            fac5.Focus()
        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "21" : oef.Text = "8 x 8" : fac6.Text = "8"
            fac5.Focus()
        ElseIf lbTel5.Text = "30" Then
            lbTel5.Text = "31" : oef.Text = "8 x 7" : fac6.Text = "7"
            fac5.Focus()
        ElseIf lbTel5.Text = "40" Then
            ' The hint compares 7 x 8 with 8 x 7, the same swapped-order idea used at the 40
            ' boundaries of lbTel3 and lbTel4.
            lbTel5.Text = "41" : raad1x.Text = "7 x 8   =  8 x 7  =  ?" : oef.Text = "7 x 8" : fac1.Text = "7" : fac2.Text = "8"
            weet.Visible = True : is1.Visible = True : Panel2a1.Visible = True : Panel2a4.Visible = True
            fac3.Focus()
        End If

        ' These are the list exercises for lbTel6 to lbTel9. A counter value n writes the nth sum
        ' into label lbn, so labels lb2 to lb20 fill one by one as the counter climbs from 2 to
        ' 20. None of these four chains writes lb1. For example, lbTel6 = "12" writes "7 x 6" into
        ' lb12. Each counter has its own fixed order of sums.
        If lbTel6.Text = "2" Then
            lb2.Text = "6 x 7"
        ElseIf lbTel6.Text = "3" Then
            lb3.Text = "2 x 7"
        ElseIf lbTel6.Text = "4" Then
            lb4.Text = "7 x 7"
        ElseIf lbTel6.Text = "5" Then
            lb5.Text = "3 x 7"
        ElseIf lbTel6.Text = "6" Then
            lb6.Text = "8 x 7"
        ElseIf lbTel6.Text = "7" Then
            lb7.Text = "0 x 7"
        ElseIf lbTel6.Text = "8" Then
            lb8.Text = "5 x 7"
        ElseIf lbTel6.Text = "9" Then
            lb9.Text = "1 x 7"
        ElseIf lbTel6.Text = "10" Then
            lb10.Text = "4 x 7"
        ElseIf lbTel6.Text = "11" Then
            lb11.Text = "10 x 7"
        ElseIf lbTel6.Text = "12" Then
            lb12.Text = "7 x 6"
        ElseIf lbTel6.Text = "13" Then
            lb13.Text = "7 x 9"
        ElseIf lbTel6.Text = "14" Then
            lb14.Text = "7 x 3"
        ElseIf lbTel6.Text = "15" Then
            lb15.Text = "7 x 7"
        ElseIf lbTel6.Text = "16" Then
            lb16.Text = "7 x 4"
        ElseIf lbTel6.Text = "17" Then
            lb17.Text = "7 x 8"
        ElseIf lbTel6.Text = "18" Then
            lb18.Text = "7 x 2"
        ElseIf lbTel6.Text = "19" Then
            lb19.Text = "7 x 5"
        ElseIf lbTel6.Text = "20" Then
            lb20.Text = "7 x 0"
        End If

        ' lbTel7 uses its own order, mixing 7 as the first and as the second factor. For example,
        ' "20" writes "7 x 10" into lb20 and "19" writes "7 x 0" into lb19.
        If lbTel7.Text = "2" Then
            lb2.Text = "2 x 7"
        ElseIf lbTel7.Text = "3" Then
            lb3.Text = "6 x 7"
        ElseIf lbTel7.Text = "4" Then
            lb4.Text = "9 x 7"
        ElseIf lbTel7.Text = "5" Then
            lb5.Text = "5 x 7"
        ElseIf lbTel7.Text = "6" Then
            lb6.Text = "7 x 8"
        ElseIf lbTel7.Text = "7" Then
            lb7.Text = "7 x 4"
        ElseIf lbTel7.Text = "8" Then
            lb8.Text = "7 x 2"
        ElseIf lbTel7.Text = "9" Then
            lb9.Text = "7 x 9"
        ElseIf lbTel7.Text = "10" Then
            lb10.Text = "7 x 7"
        ElseIf lbTel7.Text = "11" Then
            lb11.Text = "3 x 7"
        ElseIf lbTel7.Text = "12" Then
            lb12.Text = "4 x 7"
        ElseIf lbTel7.Text = "13" Then
            lb13.Text = "8 x 7"
        ElseIf lbTel7.Text = "14" Then
            lb14.Text = "10 x 7"
        ElseIf lbTel7.Text = "15" Then
            lb15.Text = "7 x 3"
        ElseIf lbTel7.Text = "16" Then
            lb16.Text = "7 x 5"
        ElseIf lbTel7.Text = "17" Then
            lb17.Text = "7 x 1"
        ElseIf lbTel7.Text = "18" Then
            lb18.Text = "7 x 6"
        ElseIf lbTel7.Text = "19" Then
            lb19.Text = "7 x 0"
        ElseIf lbTel7.Text = "20" Then
            lb20.Text = "7 x 10"
        End If

        ' lbTel8 largely follows the lbTel6 order with 8 as the fixed factor. For example, "11"
        ' writes "10 x 8" into lb11, where lbTel6 writes "10 x 7".
        If lbTel8.Text = "2" Then
            lb2.Text = "6 x 8"
        ElseIf lbTel8.Text = "3" Then
            lb3.Text = "2 x 8"
        ElseIf lbTel8.Text = "4" Then
            lb4.Text = "7 x 8"
        ElseIf lbTel8.Text = "5" Then
            lb5.Text = "3 x 8"
        ElseIf lbTel8.Text = "6" Then
            lb6.Text = "8 x 8"
        ElseIf lbTel8.Text = "7" Then
            lb7.Text = "0 x 8"
        ElseIf lbTel8.Text = "8" Then
            lb8.Text = "5 x 8"
        ElseIf lbTel8.Text = "9" Then
            lb9.Text = "1 x 8"
        ElseIf lbTel8.Text = "10" Then
            lb10.Text = "4 x 8"
        ElseIf lbTel8.Text = "11" Then
            lb11.Text = "10 x 8"
        ElseIf lbTel8.Text = "12" Then
            lb12.Text = "8 x 6"
        ElseIf lbTel8.Text = "13" Then
            lb13.Text = "8 x 9"
        ElseIf lbTel8.Text = "14" Then
            lb14.Text = "8 x 3"
        ElseIf lbTel8.Text = "15" Then
            lb15.Text = "8 x 7"
        ElseIf lbTel8.Text = "16" Then
            lb16.Text = "8 x 8"
        ElseIf lbTel8.Text = "17" Then
            lb17.Text = "8 x 4"
        ElseIf lbTel8.Text = "18" Then
            lb18.Text = "8 x 2"
        ElseIf lbTel8.Text = "19" Then
            lb19.Text = "8 x 5"
        ElseIf lbTel8.Text = "20" Then
            lb20.Text = "8 x 0"
        End If

        ' In the lbTel9 order some sums come twice. "8 x 8" is at 11 and 16, "7 x 8" at 13 and 20,
        ' and "3 x 8" at 2 and 18.
        If lbTel9.Text = "2" Then
            lb2.Text = "3 x 8"
        ElseIf lbTel9.Text = "3" Then
            lb3.Text = "6 x 8"
        ElseIf lbTel9.Text = "4" Then
            lb4.Text = "9 x 8"
        ElseIf lbTel9.Text = "5" Then
            lb5.Text = "5 x 8"
        ElseIf lbTel9.Text = "6" Then
            lb6.Text = "8 x 3"
        ElseIf lbTel9.Text = "7" Then
            lb7.Text = "8 x 6"
        ElseIf lbTel9.Text = "8" Then
            lb8.Text = "8 x 4"
        ElseIf lbTel9.Text = "9" Then
            lb9.Text = "8 x 9"
        ElseIf lbTel9.Text = "10" Then
            lb10.Text = "8 x 7"
        ElseIf lbTel9.Text = "11" Then
            lb11.Text = "8 x 8"
        ElseIf lbTel9.Text = "12" Then
            lb12.Text = "4 x 8"
        ElseIf lbTel9.Text = "13" Then
            lb13.Text = "7 x 8"
        ElseIf lbTel9.Text = "14" Then
            lb14.Text = "9 x 8"
        ElseIf lbTel9.Text = "15" Then
            lb15.Text = "8 x 5"
        ElseIf lbTel9.Text = "16" Then
            lb16.Text = "8 x 8"
        ElseIf lbTel9.Text = "17" Then
            lb17.Text = "6 x 8"
        ElseIf lbTel9.Text = "18" Then
            lb18.Text = "3 x 8"
        ElseIf lbTel9.Text = "19" Then
            lb19.Text = "8 x 4"
        ElseIf lbTel9.Text = "20" Then
            lb20.Text = "7 x 8"
        End If

        ' lbTel10 runs through 40 sums in two rounds over the same twenty labels. Values 2 to 20
        ' fill lb2 to lb20. Values 21 to 40 start again at lb1 (21 writes "9 x 8") and refill lb2
        ' to lb20, ending with 40 writing "8 x 4" into lb20.
        If lbTel10.Text = "2" Then
            lb2.Text = "7 x 8"
        ElseIf lbTel10.Text = "3" Then
            lb3.Text = "2 x 7"
        ElseIf lbTel10.Text = "4" Then
            lb4.Text = "4 x 8"
        ElseIf lbTel10.Text = "5" Then
            lb5.Text = "7 x 6"
        ElseIf lbTel10.Text = "6" Then
            lb6.Text = "8 x 6"
        ElseIf lbTel10.Text = "7" Then
            lb7.Text = "7 x 7"
        ElseIf lbTel10.Text = "8" Then
            lb8.Text = "3 x 7"
        ElseIf lbTel10.Text = "9" Then
            lb9.Text = "2 x 8"
        ElseIf lbTel10.Text = "10" Then
            lb10.Text = "8 x 7"
        ElseIf lbTel10.Text = "11" Then
            lb11.Text = "7 x 4"
        ElseIf lbTel10.Text = "12" Then
            lb12.Text = "7 x 2"
        ElseIf lbTel10.Text = "13" Then
            lb13.Text = "5 x 8"
        ElseIf lbTel10.Text = "14" Then
            lb14.Text = "9 x 7"
        ElseIf lbTel10.Text = "15" Then
            lb15.Text = "7 x 7"
        ElseIf lbTel10.Text = "16" Then
            lb16.Text = "6 x 8"
        ElseIf lbTel10.Text = "17" Then
            lb17.Text = "7 x 5"
        ElseIf lbTel10.Text = "18" Then
            lb18.Text = "7 x 8"
        ElseIf lbTel10.Text = "19" Then
            lb19.Text = "8 x 8"
        ElseIf lbTel10.Text = "20" Then
            lb20.Text = "7 x 3"
        ElseIf lbTel10.Text = "21" Then
            ' This is the only place in this handler that writes lb1, and it opens the second
            ' round of lbTel10.
            lb1.Text = "9 x 8"
        ElseIf lbTel10.Text = "22" Then
            lb2.Text = "7 x 9"
        ElseIf lbTel10.Text = "23" Then
            lb3.Text = "8 x 8"
        ElseIf lbTel10.Text = "24" Then
            lb4.Text = "4 x 7"
        ElseIf lbTel10.Text = "25" Then
            lb5.Text = "7 x 8"
        ElseIf lbTel10.Text = "26" Then
            lb6.Text = "8 x 3"
        ElseIf lbTel10.Text = "27" Then
            lb7.Text = "8 x 8"
        ElseIf lbTel10.Text = "28" Then
            lb8.Text = "5 x 7"
        ElseIf lbTel10.Text = "29" Then
            lb9.Text = "7 x 7"
        ElseIf lbTel10.Text = "30" Then
            lb10.Text = "8 x 5"
        ElseIf lbTel10.Text = "31" Then
            lb11.Text = "8 x 9"
        ElseIf lbTel10.Text = "32" Then
            lb12.Text = "6 x 7"
        ElseIf lbTel10.Text = "33" Then
            lb13.Text = "8 x 7"
        ElseIf lbTel10.Text = "34" Then
            lb14.Text = "7 x 6"
        ElseIf lbTel10.Text = "35" Then
            lb15.Text = "3 x 8"
        ElseIf lbTel10.Text = "36" Then
            lb16.Text = "8 x 8"
        ElseIf lbTel10.Text = "37" Then
            lb17.Text = "8 x 7"
        ElseIf lbTel10.Text = "38" Then
            lb18.Text = "8 x 6"
        ElseIf lbTel10.Text = "39" Then
            lb19.Text = "7 x 7"
        ElseIf lbTel10.Text = "40" Then
            lb20.Text = "8 x 4"
        End If

        ' At 21 the second round starts: lb2 to lb20 are emptied and all twenty labels get their
        ' background and text colour reset. lb1 is left out of the emptying because the chain
        ' above has just written the 21st sum into it in this same tick.
        If lbTel10.Text = "21" Then
            lb2.Text = ""
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""
            lb11.Text = ""
            lb12.Text = ""
            lb13.Text = ""
            lb14.Text = ""
            lb15.Text = ""
            lb16.Text = ""
            lb17.Text = ""
            lb18.Text = ""
            lb19.Text = ""
            lb20.Text = ""

            ' The colour reset covers lb1 as well, so the whole second round starts from
            ' LemonChiffon with blue text.
            lb1.BackColor = Color.LemonChiffon
            lb2.BackColor = Color.LemonChiffon
            lb3.BackColor = Color.LemonChiffon
            lb4.BackColor = Color.LemonChiffon
            lb5.BackColor = Color.LemonChiffon
            lb6.BackColor = Color.LemonChiffon
            lb7.BackColor = Color.LemonChiffon
            lb8.BackColor = Color.LemonChiffon
            lb9.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon
            lb11.BackColor = Color.LemonChiffon
            lb12.BackColor = Color.LemonChiffon
            lb13.BackColor = Color.LemonChiffon
            lb14.BackColor = Color.LemonChiffon
            lb15.BackColor = Color.LemonChiffon
            lb16.BackColor = Color.LemonChiffon
            lb17.BackColor = Color.LemonChiffon
            lb18.BackColor = Color.LemonChiffon
            lb19.BackColor = Color.LemonChiffon
            lb20.BackColor = Color.LemonChiffon

            lb1.ForeColor = Color.Blue
            lb2.ForeColor = Color.Blue
            lb3.ForeColor = Color.Blue
            lb4.ForeColor = Color.Blue
            lb5.ForeColor = Color.Blue
            lb6.ForeColor = Color.Blue
            lb7.ForeColor = Color.Blue
            lb8.ForeColor = Color.Blue
            lb9.ForeColor = Color.Blue
            lb10.ForeColor = Color.Blue
            lb11.ForeColor = Color.Blue
            lb12.ForeColor = Color.Blue
            lb13.ForeColor = Color.Blue
            lb14.ForeColor = Color.Blue
            lb15.ForeColor = Color.Blue
            lb16.ForeColor = Color.Blue
            lb17.ForeColor = Color.Blue
            lb18.ForeColor = Color.Blue
            lb19.ForeColor = Color.Blue
            lb20.ForeColor = Color.Blue
        End If
        ' Hiding the markers closes the step. A later tick takes a focus branch only if goed1a or
        ' goed2a has been made visible again before it. raad1 to raad3 and KlikX are hidden on
        ' every tick, not only at the end of a block.
        goed1.Visible = False : goed2.Visible = False
        goed1a.Visible = False : goed2a.Visible = False
        raad1.Visible = False : raad2.Visible = False : raad3.Visible = False
        KlikX.Visible = False


        ''-----------------------------------------------------------------------EINDE OEFENING/ BEGIN EVALUATIE
        If lbTel1.Text = "100" Or lbTel2.Text = "100" Or lbTel3.Text = "100" Or lbTel4.Text = "100" Or lbTel5.Text = "100" Or lbTel6.Text = "100" Or lbTel7.Text = "100" Or lbTel8.Text = "100" Or lbTel9.Text = "100" Or lbTel10.Text = "100" Then
            ' A counter reaching "100" ends that exercise, and the evaluation panel is shown in
            ' place of Panel1 and Panel2.
            evaluatiepanel.Visible = True

            Panel2.Visible = False
            Panel2.Visible = False
            Panel1.Visible = False

        End If
        ' This is the failure test for each exercise: op at or past a limit tied to Totaal. The
        ' limit is 23 for Totaal 20 (exercises 1, 2 and 6 to 9), 69 for 64 (3 and 4), 41 for 37
        ' (5) and 44 for 40 (10). Because And binds before Or, each group of three tests belongs
        ' to one counter. The same limits start the failure messages below, so voldoende agrees
        ' with the text shown.
        If lbTel1.Text = "100" And Totaal = "20" And op >= "23" Or lbTel2.Text = "100" And Totaal = "20" And op >= "23" Or lbTel3.Text = "100" And Totaal = "64" And op >= "69" Or lbTel4.Text = "100" And Totaal = "64" And op >= "69" Or lbTel5.Text = "100" And Totaal = "37" And op >= "41" Or lbTel6.Text = "100" And Totaal = "20" And op >= "23" Or lbTel7.Text = "100" And Totaal = "20" And op >= "23" Or lbTel8.Text = "100" And Totaal = "20" And op >= "23" Or lbTel9.Text = "100" And Totaal = "20" And op >= "23" Or lbTel10.Text = "100" And Totaal = "40" And op >= "44" Then
            ' Both outcomes set tempo and tijd to "0" before the result is stored. Only voldoende
            ' and the sound differ between the two branches.
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            ' The audio control's url is set to a fixed sound file, and the pass branch uses a
            ' different file.
            audio.url = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "100" Or lbTel2.Text = "100" Or lbTel3.Text = "100" Or lbTel4.Text = "100" Or lbTel5.Text = "100" Or lbTel6.Text = "100" Or lbTel7.Text = "100" Or lbTel8.Text = "100" Or lbTel9.Text = "100" Or lbTel10.Text = "100" Then
            ' This branch is reached when a counter is "100" but the failure test above did not
            ' match. For example, Totaal 64 with op 67 ends here with "+".
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.url = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' The description passed to resultaat_invoegen names the exercise by the number of the
        ' counter that reached "100". The other arguments are the same for all ten: tbFam and
        ' tbNaam text, Goed and Fout, and the voldoende, tijd and tempo set just above, so this
        ' call has to follow those assignments. Because this is an ElseIf chain, only the
        ' lowest-numbered counter at "100" is recorded.
        If lbTel1.Text = "100" Then
            resultaat_invoegen("1-MAALTAFELS 7-8 -- bij 10 producten met factor 7 op het product met dezelfde factoren klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "100" Then
            resultaat_invoegen("2-MAALTAFELS 7-8 -- bij 10 producten met factor 8 op het product met dezelfde factoren klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "100" Then
            resultaat_invoegen("3-MAALTAFELS 7-8 -- bij 4 producten met factor 7-8 de productgetallen vinden via een groep meer", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "100" Then
            resultaat_invoegen("4-MAALTAFELS 7-8 -- bij producten met factor 7-8 de productgetallen vinden via een groep minder", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "100" Then
            resultaat_invoegen("5-MAALTAFELS 7-8 -- bij 7x7, 7x8, 8x7 en 8x8 de producten vinden via 2 groepen  meer of minder", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "100" Then
            resultaat_invoegen("6-MAALTAFELS 7-8 -- bij 20 producten met factor 7 op de passende productgetallen klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel7.Text = "100" Then
            resultaat_invoegen("7-MAALTAFELS 7-8 -- bij 20 producten met factor 7 de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel8.Text = "100" Then
            resultaat_invoegen("8-MAALTAFELS 7-8 -- bij 20 producten met factor 8 op de passende productgetallen klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel9.Text = "100" Then
            resultaat_invoegen("9-MAALTAFELS 7-8 -- bij 20 producten met factor 8 de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel10.Text = "100" Then
            resultaat_invoegen("10-MAALTAFELS 7-8 -- bij 40 producten met factor 7 en 8 de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If

        ''tel 1
        If lbTel1.Text = "100" And Totaal = "20" And op = "20" Then
            ' The messages treat op equal to Totaal as no mistakes, and each unit above it as one
            ' more mistake: Totaal 20 with op 22 gives "Twee fouten". The next menu number is the
            ' exercise plus one after a pass and the same exercise after a failure. The picture
            ' for one mistake differs: picFier for exercises 1, 4 and 7, picBlij for the rest. If
            ' op is below Totaal, or Totaal differs from the value an exercise checks, no branch
            ' here fires, although voldoende was already set above.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "20" And op >= "23" Then
            ' This band starts at the same 23 as the failure test, and it sends the user back to
            ' menu item 1.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
            ''tel 2
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
            ''tel 3
        ElseIf lbTel3.Text = "100" And Totaal = "64" And op = "64" Then
            ' Exercises 3 and 4 (Totaal 64) name each result from op 64 to 68, so up to four
            ' mistakes still lead on to the next item. From 69 on, the exercise must be repeated.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "64" And op = "65" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "64" And op = "66" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "64" And op = "67" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "64" And op = "68" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "64" And op >= "69" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
            ''tel 4
        ElseIf lbTel4.Text = "100" And Totaal = "64" And op = "64" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "64" And op = "65" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "64" And op = "66" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "64" And op = "67" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "64" And op = "68" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "64" And op >= "69" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
            ''tel 5
        ElseIf lbTel5.Text = "100" And Totaal = "37" And op = "37" Then
            ' Exercise 5 (Totaal 37) names op 37 to 40, allowing three mistakes. From 41 on it
            ' fails, matching the limit in the failure test.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "37" And op = "38" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "37" And op = "39" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "37" And op = "40" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "37" And op >= "41" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."
            ''tel 6
        ElseIf lbTel6.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."
            ''tel 7
        ElseIf lbTel7.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."
            ''tel 8
        ElseIf lbTel8.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "100" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8."
            ''tel 9
        ElseIf lbTel9.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "100" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 9."
            ''tel 10
        ElseIf lbTel10.Text = "100" And Totaal = "40" And op = "40" Then
            ' Exercise 10 (Totaal 40) is the last one. After a pass, lbEv3 says the user may stop
            ' instead of naming a next menu item. Op 43, three mistakes, still counts as a pass
            ' here.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel10.Text = "100" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel10.Text = "100" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel10.Text = "100" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel10.Text = "100" And Totaal = "40" And op >= "44" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 10."
        End If
    End Sub
End Class
