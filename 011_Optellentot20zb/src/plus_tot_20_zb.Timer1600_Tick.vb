' Moves a step-by-step addition lesson one stage forward each time Timer1600 ticks, using the
' counter labels lbTel1 to lbTel4 and whichever correct-answer mark (goed1a to goed3b, goed1x) is
' visible. Four passes run in a fixed order. The first puts new exercise numbers or answer digits
' into the row 2 boxes, keyed on lbTel3 or lbTel4. The second picks the next box to mark with "?"
' and sets the prompt in raad0b from the counter value and the visible mark. The third enables
' Timer1000 at the end of a series, and the fourth hides the visible mark and clears the matching
' controls. Every decision is a string comparison on a label's Text, so a counter holding any text
' not listed matches nothing and the tick only runs the reset pass.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe


Partial Public Class plus_tot_20_zb

    Private Sub Timer1600_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1600.Tick
        ' Turning the timer off first makes each tick act once, because Timer1600 does not tick
        ' again until Enabled is set back to True.
        Timer1600.Enabled = False
        'oefen 2 splitsingen (10-) met de 1 of met de 2 begin
        If lbTel3.Text = "7" Then
            ' Counter values ending in 7 put a new exercise into term2a3 and term2a4 with its
            ' prompt. Values ending in 9 write the answer's tens digit into somT2a2 and its units
            ' digit into somE2a2. This pass ignores the goed marks, so it acts whenever the
            ' counter holds one of these values.
            term2a3.Text = "15"
            term2a4.Text = "3"
            raad0b.Text = "Vul nu de uitkomst in bij 15 + 3."
        ElseIf lbTel3.Text = "17" Then
            term2a3.Text = "17"
            term2a4.Text = "2"
            raad0b.Text = "Vul nu de uitkomst in bij 17 + 2."
        ElseIf lbTel3.Text = "27" Then
            term2a3.Text = "12"
            term2a4.Text = "7"
            raad0b.Text = "Vul nu de uitkomst in bij 12 + 7."
        ElseIf lbTel3.Text = "37" Then
            term2a3.Text = "13"
            term2a4.Text = "4"
            raad0b.Text = "Vul nu de uitkomst in bij 13 + 4."
        ElseIf lbTel3.Text = "47" Then
            term2a3.Text = "14"
            term2a4.Text = "5"
            raad0b.Text = "Vul nu de uitkomst in bij 14 + 5."
        ElseIf lbTel3.Text = "9" Then
            ' These are the answer digits for the exercises set at the matching 7-values: 15 + 3 =
            ' 18 gives 1 and 8, 17 + 2 = 19, 12 + 7 = 19, 13 + 4 = 17 and 14 + 5 = 19.
            somT2a2.Text = "1"
            somE2a2.Text = "8"
        ElseIf lbTel3.Text = "19" Then
            somT2a2.Text = "1"
            somE2a2.Text = "9"
        ElseIf lbTel3.Text = "29" Then
            somT2a2.Text = "1"
            somE2a2.Text = "9"
        ElseIf lbTel3.Text = "39" Then
            somT2a2.Text = "1"
            somE2a2.Text = "7"
        ElseIf lbTel3.Text = "49" Then
            somT2a2.Text = "1"
            somE2a2.Text = "9"
        ElseIf lbTel4.Text = "7" Then
            ' All these branches are in one ElseIf chain, so an lbTel4 case is reached only when
            ' lbTel3 holds none of the listed values. Here the small term comes first, as in 2 +
            ' 16.
            term2a3.Text = "2"
            term2a4.Text = "16"
            raad0b.Text = "Vul nu de uitkomst in bij 2 + 16."
        ElseIf lbTel4.Text = "17" Then
            term2a3.Text = "4"
            term2a4.Text = "13"
            raad0b.Text = "Vul nu de uitkomst in bij 4 + 13."
        ElseIf lbTel4.Text = "27" Then
            term2a3.Text = "3"
            term2a4.Text = "12"
            raad0b.Text = "Vul nu de uitkomst in bij 3 + 12."
        ElseIf lbTel4.Text = "37" Then
            term2a3.Text = "7"
            term2a4.Text = "11"
            raad0b.Text = "Vul nu de uitkomst in bij 7 + 11."
        ElseIf lbTel4.Text = "47" Then
            term2a3.Text = "5"
            term2a4.Text = "14"
            raad0b.Text = "Vul nu de uitkomst in bij 5 + 14."
        ElseIf lbTel4.Text = "9" Then
            ' These are the digits for the lbTel4 exercises: 2 + 16 = 18, 4 + 13 = 17, 3 + 12 =
            ' 15, 7 + 11 = 18 and 5 + 14 = 19. In every case shown the tens digit is 1.
            somT2a2.Text = "1"
            somE2a2.Text = "8"
        ElseIf lbTel4.Text = "19" Then
            somT2a2.Text = "1"
            somE2a2.Text = "7"
        ElseIf lbTel4.Text = "29" Then
            somT2a2.Text = "1"
            somE2a2.Text = "5"
        ElseIf lbTel4.Text = "39" Then
            somT2a2.Text = "1"
            somE2a2.Text = "8"
        ElseIf lbTel4.Text = "49" Then
            somT2a2.Text = "1"
            somE2a2.Text = "9"
        End If
        'maak opgave verder voor de 1
        If goed1a.Visible And lbTel1.Text = "2" Or goed1a.Visible And lbTel1.Text = "12" Or goed1a.Visible And lbTel1.Text = "22" Or goed1a.Visible And lbTel1.Text = "32" Or goed1a.Visible And lbTel1.Text = "42" Or goed1a.Visible And lbTel1.Text = "52" Or goed1a.Visible And lbTel1.Text = "62" Or goed1a.Visible And lbTel1.Text = "72" Or goed1a.Visible And lbTel1.Text = "82" Or goed1a.Visible And lbTel1.Text = "92" Then
            ' In VB, And binds tighter than Or, so each long condition reads as (goed1a visible
            ' and lbTel1 is "2") or (goed1a visible and lbTel1 is "12") and so on. Neither
            ' operator short-circuits, so every comparison is evaluated. For lbTel1 the last digit
            ' picks the stage: 2, 4, 6 and 8 need goed1a, 3, 5 and 7 need goed2a, and 11, 21 up to
            ' 101 need goed3a.
            termE1a1.Text = "?"
            raad0b.Text = "En nu de eenheden."
        ElseIf goed2a.Visible And lbTel1.Text = "3" Or goed2a.Visible And lbTel1.Text = "13" Or goed2a.Visible And lbTel1.Text = "23" Or goed2a.Visible And lbTel1.Text = "33" Or goed2a.Visible And lbTel1.Text = "43" Or goed2a.Visible And lbTel1.Text = "53" Or goed2a.Visible And lbTel1.Text = "63" Or goed2a.Visible And lbTel1.Text = "73" Or goed2a.Visible And lbTel1.Text = "83" Or goed2a.Visible And lbTel1.Text = "93" Then
            ' Stage 3 shows the second term box with its panel and stok2, so the second number can
            ' be filled in.
            term1a2.Visible = True
            term1a2.Text = "?"
            Panel1b2.Visible = True
            stok2.Visible = True
            raad0b.Text = "Vul nu het volgende getal in."
            'de plus .....
        ElseIf goed1a.Visible And lbTel1.Text = "4" Or goed1a.Visible And lbTel1.Text = "14" Or goed1a.Visible And lbTel1.Text = "24" Or goed1a.Visible And lbTel1.Text = "34" Or goed1a.Visible And lbTel1.Text = "44" Or goed1a.Visible And lbTel1.Text = "54" Or goed1a.Visible And lbTel1.Text = "64" Or goed1a.Visible And lbTel1.Text = "74" Or goed1a.Visible And lbTel1.Text = "84" Or goed1a.Visible And lbTel1.Text = "94" Then
            ' Stage 4 shows both plus signs and the first box of the lower row, which asks what is
            ' added to.
            plus1a1.Visible = True
            plus1a2.Visible = True
            term1b1.Visible = True
            term1b1.Text = "?"
            raad0b.Text = "Waarbij doe je bij ?"
        ElseIf goed2a.Visible And lbTel1.Text = "5" Or goed2a.Visible And lbTel1.Text = "15" Or goed2a.Visible And lbTel1.Text = "25" Or goed2a.Visible And lbTel1.Text = "35" Or goed2a.Visible And lbTel1.Text = "45" Or goed2a.Visible And lbTel1.Text = "55" Or goed2a.Visible And lbTel1.Text = "65" Or goed2a.Visible And lbTel1.Text = "75" Or goed2a.Visible And lbTel1.Text = "85" Or goed2a.Visible And lbTel1.Text = "95" Then
            ' Stage 5 shows the third plus sign and the second box of the lower row, which asks
            ' how much is added.
            plus1a3.Visible = True
            term1b2.Visible = True
            term1b2.Text = "?"
            raad0b.Text = "Hoeveel doe je bij ?"
            'de som .....
        ElseIf goed1a.Visible And lbTel1.Text = "6" Or goed1a.Visible And lbTel1.Text = "16" Or goed1a.Visible And lbTel1.Text = "26" Or goed1a.Visible And lbTel1.Text = "36" Or goed1a.Visible And lbTel1.Text = "46" Or goed1a.Visible And lbTel1.Text = "56" Or goed1a.Visible And lbTel1.Text = "66" Or goed1a.Visible And lbTel1.Text = "76" Or goed1a.Visible And lbTel1.Text = "86" Or goed1a.Visible And lbTel1.Text = "96" Then
            ' Stage 6 shows the lower row's sum box and its equals sign.
            som1b.Visible = True
            som1b.Text = "?"
            is1a2.Visible = True
            raad0b.Text = "Hoeveel heb je nu ?"
        ElseIf goed2a.Visible And lbTel1.Text = "7" Or goed2a.Visible And lbTel1.Text = "17" Or goed2a.Visible And lbTel1.Text = "27" Or goed2a.Visible And lbTel1.Text = "37" Or goed2a.Visible And lbTel1.Text = "47" Or goed2a.Visible And lbTel1.Text = "57" Or goed2a.Visible And lbTel1.Text = "67" Or goed2a.Visible And lbTel1.Text = "77" Or goed2a.Visible And lbTel1.Text = "87" Or goed2a.Visible And lbTel1.Text = "97" Then
            som1b.Visible = True
            ' Stage 7 asks for the tens of the sum and shows Panel1c2, moving on to the same sum
            ' with the ten included.
            somT1a1.Text = "?"
            Panel1c2.Visible = True
            is1a1.Visible = True
            raad0b.Text = "En nu dezelfde oefening met de 10 erbij."
            'is 1 van 10 
        ElseIf goed1a.Visible And lbTel1.Text = "8" Or goed1a.Visible And lbTel1.Text = "18" Or goed1a.Visible And lbTel1.Text = "28" Or goed1a.Visible And lbTel1.Text = "38" Or goed1a.Visible And lbTel1.Text = "48" Or goed1a.Visible And lbTel1.Text = "58" Or goed1a.Visible And lbTel1.Text = "68" Or goed1a.Visible And lbTel1.Text = "78" Or goed1a.Visible And lbTel1.Text = "88" Or goed1a.Visible And lbTel1.Text = "98" Then
            ' Stage 8 asks for the units of the sum.
            somE1a1.Text = "?"
            raad0b.Text = "De 1 van 10 komt ervoor."
            'de goede uitkomst .....
        ElseIf goed3a.Visible And lbTel1.Text = "11" Or goed3a.Visible And lbTel1.Text = "21" Or goed3a.Visible And lbTel1.Text = "31" Or goed3a.Visible And lbTel1.Text = "41" Or goed3a.Visible And lbTel1.Text = "51" Or goed3a.Visible And lbTel1.Text = "61" Or goed3a.Visible And lbTel1.Text = "71" Or goed3a.Visible And lbTel1.Text = "81" Or goed3a.Visible And lbTel1.Text = "91" Or goed3a.Visible And lbTel1.Text = "101" Then
            ' The goed3a stage ends the exercise by showing btOef and the two lines Streep1 and
            ' Streep2. At 101 the music pass below also enables Timer1000.
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING."
            btOef.Visible = True
            Streep1.Visible = True
            Streep2.Visible = True
            'maak opgave verder voor de 2
        ElseIf goed1a.Visible And lbTel2.Text = "2" Or goed1a.Visible And lbTel2.Text = "12" Or goed1a.Visible And lbTel2.Text = "22" Or goed1a.Visible And lbTel2.Text = "42" Or goed1a.Visible And lbTel2.Text = "52" Or goed1a.Visible And lbTel2.Text = "72" Or goed1a.Visible And lbTel2.Text = "82" Then
            ' For lbTel2, the rounds ending in 32, 62 and 92 take a separate route at stages 2 and
            ' 3. In the other rounds, stage 2 asks for the tens of the first term and opens the
            ' panels, then stage 3 asks for its units. At 32, 62 and 92, stage 2 asks for the
            ' units and stage 3 opens the second term box.
            termT1a1.Text = "?"
            Panel1b1.Visible = True
            Panel1b2.Visible = True
            stok2.Visible = True
            Panel1c1.Visible = True
            raad0b.Text = "Vul nu het volgende getal in."
        ElseIf goed1a.Visible And lbTel2.Text = "32" Or goed1a.Visible And lbTel2.Text = "62" Or goed1a.Visible And lbTel2.Text = "92" Then
            termE1a1.Text = "?"
            raad0b.Text = "Nu de eenheden nog."
        ElseIf goed2a.Visible And lbTel2.Text = "3" Or goed2a.Visible And lbTel2.Text = "13" Or goed2a.Visible And lbTel2.Text = "23" Or goed2a.Visible And lbTel2.Text = "43" Or goed2a.Visible And lbTel2.Text = "53" Or goed2a.Visible And lbTel2.Text = "73" Or goed2a.Visible And lbTel2.Text = "83" Then
            termE1a1.Text = "?"
            raad0b.Text = "Nu de eenheden nog."
        ElseIf goed2a.Visible And lbTel2.Text = "33" Or goed2a.Visible And lbTel2.Text = "63" Or goed2a.Visible And lbTel2.Text = "93" Then
            ' This is the stage 3 route for 33, 63 and 93. It shows the same second-term controls
            ' as lbTel1 stage 3.
            term1a2.Text = "?"
            term1a2.Visible = True
            Panel1b2.Visible = True
            stok2.Visible = True
            raad0b.Text = "Vul nu het volgende getal in."
            'plus .....
        ElseIf goed1a.Visible And lbTel2.Text = "4" Or goed1a.Visible And lbTel2.Text = "14" Or goed1a.Visible And lbTel2.Text = "24" Or goed1a.Visible And lbTel2.Text = "34" Or goed1a.Visible And lbTel2.Text = "44" Or goed1a.Visible And lbTel2.Text = "54" Or goed1a.Visible And lbTel2.Text = "64" Or goed1a.Visible And lbTel2.Text = "74" Or goed1a.Visible And lbTel2.Text = "84" Or goed1a.Visible And lbTel2.Text = "94" Then
            ' Stage 4 for lbTel2 asks a yes/no question with btJa and btNee, instead of showing a
            ' "?" box.
            plus1a1.Visible = True
            plus1a2.Visible = True
            stok2.Visible = True
            btJa.Visible = True
            btNee.Visible = True
            raad0b.Text = "Verwissel je de getallen van plaats :  JA     of  NEEN ?"
            'de som
        ElseIf goed1a.Visible And lbTel2.Text = "6" Or goed1a.Visible And lbTel2.Text = "16" Or goed1a.Visible And lbTel2.Text = "26" Or goed1a.Visible And lbTel2.Text = "36" Or goed1a.Visible And lbTel2.Text = "46" Or goed1a.Visible And lbTel2.Text = "56" Or goed1a.Visible And lbTel2.Text = "66" Or goed1a.Visible And lbTel2.Text = "76" Or goed1a.Visible And lbTel2.Text = "86" Or goed1a.Visible And lbTel2.Text = "96" Then
            ' Stage 6 asks how much is added in the lower row.
            plus1a3.Visible = True
            term1b2.Visible = True
            term1b2.Text = "?"
            raad0b.Text = "Hoeveel doe je bij ?"
        ElseIf goed2a.Visible And lbTel2.Text = "7" Or goed2a.Visible And lbTel2.Text = "17" Or goed2a.Visible And lbTel2.Text = "27" Or goed2a.Visible And lbTel2.Text = "37" Or goed2a.Visible And lbTel2.Text = "47" Or goed2a.Visible And lbTel2.Text = "57" Or goed2a.Visible And lbTel2.Text = "67" Or goed2a.Visible And lbTel2.Text = "77" Or goed2a.Visible And lbTel2.Text = "87" Or goed2a.Visible And lbTel2.Text = "97" Then
            ' For lbTel2 the sum box comes at stage 7, one stage later than for lbTel1, so the
            ' tens and units of the ten-included sum move to stages 8 and 9.
            som1b.Visible = True
            som1b.Text = "?"
            is1a2.Visible = True
            raad0b.Text = "Hoeveel heb je nu ?"
        ElseIf goed1a.Visible And lbTel2.Text = "8" Or goed1a.Visible And lbTel2.Text = "18" Or goed1a.Visible And lbTel2.Text = "28" Or goed1a.Visible And lbTel2.Text = "38" Or goed1a.Visible And lbTel2.Text = "48" Or goed1a.Visible And lbTel2.Text = "58" Or goed1a.Visible And lbTel2.Text = "68" Or goed1a.Visible And lbTel2.Text = "78" Or goed1a.Visible And lbTel2.Text = "88" Or goed1a.Visible And lbTel2.Text = "98" Then
            somT1a1.Text = "?"
            Panel1c2.Visible = True
            is1a1.Visible = True
            raad0b.Text = "En nu dezelfde oefening met de 10 erbij."
        ElseIf goed2a.Visible And lbTel2.Text = "9" Or goed2a.Visible And lbTel2.Text = "19" Or goed2a.Visible And lbTel2.Text = "29" Or goed2a.Visible And lbTel2.Text = "39" Or goed2a.Visible And lbTel2.Text = "49" Or goed2a.Visible And lbTel2.Text = "59" Or goed2a.Visible And lbTel2.Text = "69" Or goed2a.Visible And lbTel2.Text = "79" Or goed2a.Visible And lbTel2.Text = "89" Or goed2a.Visible And lbTel2.Text = "99" Then
            ' Stage 9 asks for the units of the sum, which is why the 9-values need goed2a here.
            somE1a1.Text = "?"
            raad0b.Text = "De 1 van 10 komt ervoor."
            'de goede uitkomst .....
        ElseIf goed3a.Visible And lbTel2.Text = "11" Or goed3a.Visible And lbTel2.Text = "21" Or goed3a.Visible And lbTel2.Text = "31" Or goed3a.Visible And lbTel2.Text = "41" Or goed3a.Visible And lbTel2.Text = "51" Or goed3a.Visible And lbTel2.Text = "61" Or goed3a.Visible And lbTel2.Text = "71" Or goed3a.Visible And lbTel2.Text = "81" Or goed3a.Visible And lbTel2.Text = "91" Or goed3a.Visible And lbTel2.Text = "101" Then
            ' This is the end of an lbTel2 exercise, with the same controls as the lbTel1 end
            ' stage.
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING."
            btOef.Visible = True
            Streep1.Visible = True
            Streep2.Visible = True
            'maak opgave verder voor de 3
        ElseIf goed1b.Visible And lbTel3.Text = "2" Or goed1b.Visible And lbTel3.Text = "12" Or goed1b.Visible And lbTel3.Text = "22" Or goed1b.Visible And lbTel3.Text = "32" Or goed1b.Visible And lbTel3.Text = "42" Then
            ' For lbTel3 the marks are goed1b, goed2b and goed3b, and rounds run up to 51. "10-"
            ' and "10" are different strings, so the counter has two stages between 9 and 11. The
            ' marks keep alternating 1b, 2b all the way: 8 with 1b, 9 with 2b, "10-" with 1b, "10"
            ' with 2b, then 11 with 3b.
            splits2a1.Text = "?"
            raad0b.Text = "Vul de eerste groep in."
        ElseIf goed2b.Visible And lbTel3.Text = "3" Or goed2b.Visible And lbTel3.Text = "13" Or goed2b.Visible And lbTel3.Text = "23" Or goed2b.Visible And lbTel3.Text = "33" Or goed2b.Visible And lbTel3.Text = "43" Then
            ' Stage 3 asks for the second group of the split, after stage 2 asked for the first.
            splits2a2.Text = "?"
            raad0b.Text = "Vul de andere groep in."
            'Plus .....
        ElseIf goed1b.Visible And lbTel3.Text = "4" Or goed1b.Visible And lbTel3.Text = "14" Or goed1b.Visible And lbTel3.Text = "24" Or goed1b.Visible And lbTel3.Text = "34" Or goed1b.Visible And lbTel3.Text = "44" Then
            ' Stages 4 and 5 ask for the two terms of the row 2 addition.
            term2a1.Text = "?"
            raad0b.Text = "Waarbij doe je bij ?"
        ElseIf goed2b.Visible And lbTel3.Text = "5" Or goed2b.Visible And lbTel3.Text = "15" Or goed2b.Visible And lbTel3.Text = "25" Or goed2b.Visible And lbTel3.Text = "35" Or goed2b.Visible And lbTel3.Text = "45" Then
            term2a2.Text = "?"
            raad0b.Text = "Hoeveel doe je bij ?"
            'de som .....
        ElseIf goed1b.Visible And lbTel3.Text = "6" Or goed1b.Visible And lbTel3.Text = "16" Or goed1b.Visible And lbTel3.Text = "26" Or goed1b.Visible And lbTel3.Text = "36" Or goed1b.Visible And lbTel3.Text = "46" Then
            ' Stages 6 to 8 ask for the sum, then its tens, then its units.
            som2a1.Text = "?"
            raad0b.Text = "Hoeveel heb je nu ?"
        ElseIf goed2b.Visible And lbTel3.Text = "7" Or goed2b.Visible And lbTel3.Text = "17" Or goed2b.Visible And lbTel3.Text = "27" Or goed2b.Visible And lbTel3.Text = "37" Or goed2b.Visible And lbTel3.Text = "47" Then
            ' No prompt is set here, so raad0b keeps the text from the first pass. For example, at
            ' lbTel3 = "7" it still reads "Vul nu de uitkomst in bij 15 + 3.".
            somT2a1.Text = "?"
        ElseIf goed1b.Visible And lbTel3.Text = "8" Or goed1b.Visible And lbTel3.Text = "18" Or goed1b.Visible And lbTel3.Text = "28" Or goed1b.Visible And lbTel3.Text = "38" Or goed1b.Visible And lbTel3.Text = "48" Then
            somE2a1.Text = "?"
            raad0b.Text = "Dat is al de tien."
        ElseIf goed2b.Visible And lbTel3.Text = "9" Or goed2b.Visible And lbTel3.Text = "19" Or goed2b.Visible And lbTel3.Text = "29" Or goed2b.Visible And lbTel3.Text = "39" Or goed2b.Visible And lbTel3.Text = "49" Then
            ' Stage 9 asks for term2a5, the start of a second addition with the same numbers. The
            ' first pass has already filled in the digits for this value.
            term2a5.Text = "?"
            raad0b.Text = "Maak nu een andere optelling met dezelfde getallen."
            'ik ga 10- maken
        ElseIf goed1b.Visible And lbTel3.Text = "10-" Or goed1b.Visible And lbTel3.Text = "20-" Or goed1b.Visible And lbTel3.Text = "30-" Or goed1b.Visible And lbTel3.Text = "40-" Or goed1b.Visible And lbTel3.Text = "50-" Then
            ' Stage "10-" asks for the tens of the first term in the split-based form, and stage
            ' "10" then asks for its units.
            termT2a1.Text = "?"
            raad0b.Text = "Hoeveel doe je bij ?"
        ElseIf goed2b.Visible And lbTel3.Text = "10" Or goed2b.Visible And lbTel3.Text = "20" Or goed2b.Visible And lbTel3.Text = "30" Or goed2b.Visible And lbTel3.Text = "40" Or goed2b.Visible And lbTel3.Text = "50" Then
            termE2a1.Text = "?"
            raad0b.Text = "Dat is al een goed begin."
        ElseIf goed3b.Visible And lbTel3.Text = "11" Or goed3b.Visible And lbTel3.Text = "21" Or goed3b.Visible And lbTel3.Text = "31" Or goed3b.Visible And lbTel3.Text = "41" Or goed3b.Visible And lbTel3.Text = "51" Then
            ' This is the end of an lbTel3 exercise. At 51 the music pass below also enables
            ' Timer1000.
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING."
            btOef.Visible = True
            Streep1.Visible = True
            Streep2.Visible = True
            'maak opgave verder voor de 4
        ElseIf goed1b.Visible And lbTel4.Text = "2" Or goed1b.Visible And lbTel4.Text = "12" Or goed1b.Visible And lbTel4.Text = "22" Or goed1b.Visible And lbTel4.Text = "32" Or goed1b.Visible And lbTel4.Text = "42" Then
            ' For lbTel4, stages 2 and 3 ask for boxes in row 2b, where the two numbers appear
            ' swapped.
            termE2b1.Text = "?"
            raad0b.Text = "Je verwisselt de getallen van plaats."
        ElseIf goed2b.Visible And lbTel4.Text = "3" Or goed2b.Visible And lbTel4.Text = "13" Or goed2b.Visible And lbTel4.Text = "23" Or goed2b.Visible And lbTel4.Text = "33" Or goed2b.Visible And lbTel4.Text = "43" Then
            term2b3.Text = "?"
            raad0b.Text = "Zie je de verwisseling van plaats ?"
            'Plus .....
        ElseIf goed1b.Visible And lbTel4.Text = "4" Or goed1b.Visible And lbTel4.Text = "14" Or goed1b.Visible And lbTel4.Text = "24" Or goed1b.Visible And lbTel4.Text = "34" Or goed1b.Visible And lbTel4.Text = "44" Then
            ' Stages 4 to 8 for lbTel4 mark the same row 2a boxes, with the same prompts, as the
            ' lbTel3 stages.
            term2a1.Text = "?"
            raad0b.Text = "Waarbij doe je bij ?"
        ElseIf goed2b.Visible And lbTel4.Text = "5" Or goed2b.Visible And lbTel4.Text = "15" Or goed2b.Visible And lbTel4.Text = "25" Or goed2b.Visible And lbTel4.Text = "35" Or goed2b.Visible And lbTel4.Text = "45" Then
            term2a2.Text = "?"
            raad0b.Text = "Hoeveel doe je bij ?"
            'de som .....
        ElseIf goed1b.Visible And lbTel4.Text = "6" Or goed1b.Visible And lbTel4.Text = "16" Or goed1b.Visible And lbTel4.Text = "26" Or goed1b.Visible And lbTel4.Text = "36" Or goed1b.Visible And lbTel4.Text = "46" Then
            som2a1.Text = "?"
            raad0b.Text = "Hoeveel heb je nu ?"
        ElseIf goed2b.Visible And lbTel4.Text = "7" Or goed2b.Visible And lbTel4.Text = "17" Or goed2b.Visible And lbTel4.Text = "27" Or goed2b.Visible And lbTel4.Text = "37" Or goed2b.Visible And lbTel4.Text = "47" Then
            ' As with lbTel3, no prompt is set here, so at "7" the first pass's text, such as "Vul
            ' nu de uitkomst in bij 2 + 16.", stays visible.
            somT2a1.Text = "?"
        ElseIf goed1b.Visible And lbTel4.Text = "8" Or goed1b.Visible And lbTel4.Text = "18" Or goed1b.Visible And lbTel4.Text = "28" Or goed1b.Visible And lbTel4.Text = "38" Or goed1b.Visible And lbTel4.Text = "48" Then
            somE2a1.Text = "?"
            raad0b.Text = "Dat is al de tien."
        ElseIf goed2b.Visible And lbTel4.Text = "9" Or goed2b.Visible And lbTel4.Text = "19" Or goed2b.Visible And lbTel4.Text = "29" Or goed2b.Visible And lbTel4.Text = "39" Or goed2b.Visible And lbTel4.Text = "49" Then
            ' From stage 9 on, lbTel4 asks for boxes in row 2b: the tens at 9, the units at "10-",
            ' and term2b4 at "10".
            termT2b2.Text = "?"
            raad0b.Text = "Maak nu een andere optelling met dezelfde getallen."
            'ik ga 10- maken
        ElseIf goed1b.Visible And lbTel4.Text = "10-" Or goed1b.Visible And lbTel4.Text = "20-" Or goed1b.Visible And lbTel4.Text = "30-" Or goed1b.Visible And lbTel4.Text = "40-" Or goed1b.Visible And lbTel4.Text = "50-" Then
            termE2b2.Text = "?"
            raad0b.Text = "Dat is al een goed begin."
        ElseIf goed2b.Visible And lbTel4.Text = "10" Or goed2b.Visible And lbTel4.Text = "20" Or goed2b.Visible And lbTel4.Text = "30" Or goed2b.Visible And lbTel4.Text = "40" Or goed2b.Visible And lbTel4.Text = "50" Then
            term2b4.Text = "?"
            raad0b.Text = "Hoeveel doe je bij ?"
        ElseIf goed3b.Visible And lbTel4.Text = "11" Or goed3b.Visible And lbTel4.Text = "21" Or goed3b.Visible And lbTel4.Text = "31" Or goed3b.Visible And lbTel4.Text = "41" Or goed3b.Visible And lbTel4.Text = "51" Then
            ' This is the end of an lbTel4 exercise.
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING."
            btOef.Visible = True
            Streep1.Visible = True
            Streep2.Visible = True
        End If
        'start muziek
        If goed3a.Visible And lbTel1.Text = "101" Then
            ' Only the last round of a series enables Timer1000: 101 for lbTel1 and lbTel2, 51 for
            ' lbTel3 and lbTel4, each with its goed3 mark shown. This test must run before the
            ' reset pass below, which hides goed3a and goed3b.
            Timer1000.Enabled = True
        ElseIf goed3a.Visible And lbTel2.Text = "101" Then
            Timer1000.Enabled = True
        ElseIf goed3b.Visible And lbTel3.Text = "51" Then
            Timer1000.Enabled = True
        ElseIf goed3b.Visible And lbTel4.Text = "51" Then
            Timer1000.Enabled = True
        End If
        'volgende oefening
        If goed1a.Visible Or goed1b.Visible Then
            ' The reset pass hides the mark that was shown, so a later tick with the same counter
            ' value does not repeat this stage. The passes above all read these marks, so this
            ' block has to stay last. It checks goed1 first, then goed2, then goed3, so if several
            ' marks were visible only the first pair found is cleared.
            goed1a.Visible = False
            goed1b.Visible = False
            raad1.Visible = False
            raad1a.Visible = False
            KlikX.Visible = False
            raad0.Text = ""
            info1.Visible = True
        ElseIf goed2a.Visible Or goed2b.Visible Then
            goed2a.Visible = False
            goed2b.Visible = False
            raad3.Visible = False
            raad2a.Visible = False
            KlikX.Visible = False
            raad0.Text = ""
            ' Clearing a goed2 mark also puts "?" back in somT3b1 and empties somE3b1.
            somT3b1.Text = "?"
            somE3b1.Text = ""
            info1.Visible = True
        ElseIf goed3a.Visible Or goed3b.Visible Then
            goed3a.Visible = False
            goed3b.Visible = False
            KlikX.Visible = False
            raad3a.Visible = False
            info1.Visible = True
            ' After a goed3 mark, the row 3a fields are emptied and term3a1 gets "?" again, ready
            ' for the next exercise.
            term3a1.Text = "?"
            termT3a1.Text = ""
            termE3a1.Text = ""
            term3a2.Text = ""
            termT3a2.Text = ""
            termE3a2.Text = ""
            som3a1.Text = ""
            somT3a1.Text = ""
            somE3a1.Text = ""
        ElseIf goed1x.Visible Then
            ' goed1x is only hidden here. None of the passes above test it.
            goed1x.Visible = False
        End If
    End Sub

End Class
