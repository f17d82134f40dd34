' Steps a subtraction tutorial forward by one step on each tick of Timer1600, once one of the goed
' marks has been made visible. The handler first switches its own timer off. It then writes
' exercise-specific numbers and hint text, chosen by which counter label (lbTel1 to lbTel5) holds
' a known value. A second chain reads the same counter together with the visible goed mark,
' reveals the next field, puts "?" in it and usually sets the hint in raad0b. At the end of a
' series it arms Timer1000, and last of all it hides the mark it just read. All state lives in the
' controls' Text and Visible properties, so the order of the blocks matters: the step chain can
' overwrite a hint from the first chain, and the marks must still be visible while both chains
' test them.
Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Advances the current exercise by one step. It acts on whichever counter label (lbTel1 to
    ''' lbTel5) holds the step and on which goed mark is visible. It then hides that mark, so the
    ''' next tick sees only the next one.
    ''' </summary>
    Private Sub Timer1600_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1600.Tick


        ' One advance per arming. Left enabled, the hint chain below, which tests no goed mark,
        ' would rerun on every interval and keep rewriting raad0b and the 3a and 4a fields.
        Timer1600.Enabled = False

        ' This first chain sets only exercise-specific text and numbers, and it runs before the
        ' step chain below. Where a step branch sets no hint, the text from here is what the child
        ' sees: steps 8 and 10 of lbTel2 and lbTel3, step 6 of lbTel5, and step 11 of lbTel3's
        ' short route. Only the first matching counter counts, and lbTel2 is tested before lbTel3,
        ' lbTel4 and lbTel5.
        If lbTel2.Text = "8" Then
            ' The number in each step-8 hint must equal the subtrahend of the step-10 hint of the
            ' same exercise. For example, "8" says 13 and "10" asks for 18 - 13.
            raad0b.Text = "13 is 10 en ...?"
        ElseIf lbTel2.Text = "18" Then
            ' Second exercise of lbTel2. The hint asks the child to split 14 into 10 and a rest,
            ' here 4. The matching step-10 hint at "20" then asks for 15 - 14, which gives 1.
            raad0b.Text = "14 is 10 en ...?"
        ElseIf lbTel2.Text = "28" Then
            ' Third exercise: 12 splits into 10 and 2, and "30" asks for 17 - 12, giving 5.
            raad0b.Text = "12 is 10 en ...?"
        ElseIf lbTel2.Text = "38" Then
            ' Fourth exercise: 15 splits into 10 and 5, and "40" asks for 17 - 15, giving 2.
            raad0b.Text = "15 is 10 en ...?"

        ElseIf lbTel2.Text = "48" Then
            ' The subtrahend 13 comes back from the first exercise, so the hint text alone does
            ' not tell the exercises apart; only the counter value does. Here "50" asks for 16 -
            ' 13, giving 3.
            raad0b.Text = "13 is 10 en ...?"
        ElseIf lbTel2.Text = "58" Then
            ' 16 splits into 10 and 6, and "60" asks for 19 - 16, giving 3.
            raad0b.Text = "16 is 10 en ...?"
        ElseIf lbTel2.Text = "68" Then
            ' 14 pairs with "70", which asks for 14 - 14. That is the one lbTel2 exercise whose
            ' result is 0.
            raad0b.Text = "14 is 10 en ...?"
        ElseIf lbTel2.Text = "78" Then
            ' 12 pairs with "80", which asks for 13 - 12, giving 1.
            raad0b.Text = "12 is 10 en ...?"
        ElseIf lbTel2.Text = "88" Then
            ' 17 pairs with "90", which asks for 19 - 17, giving 2.
            raad0b.Text = "17 is 10 en ...?"
        ElseIf lbTel2.Text = "98" Then
            ' Last exercise of lbTel2: 16 pairs with "100", which asks for 18 - 16, giving 2.
            raad0b.Text = "16 is 10 en ...?"


        ElseIf lbTel2.Text = "10" Then
            ' Step 10 values run 10, 20, ..., 100, one per exercise, in the same order as the
            ' step-8 hints above.
            raad0b.Text = "Vul nu de uitkomst in bij 18 - 13."


        ElseIf lbTel2.Text = "20" Then
            ' Across lbTel2 the minuends run from 13 to 19 and every subtrahend is at least 12, so
            ' each result lies between 0 and 5. Here 15 - 14 gives 1.
            raad0b.Text = "Vul nu de uitkomst in bij 15 - 14."
        ElseIf lbTel2.Text = "30" Then
            ' 17 - 12 gives 5, the largest result among the lbTel2 exercises.
            raad0b.Text = "Vul nu de uitkomst in bij 17 - 12."
        ElseIf lbTel2.Text = "40" Then
            raad0b.Text = "Vul nu de uitkomst in bij 17 - 15."

        ElseIf lbTel2.Text = "50" Then
            ' This exercise reuses the subtrahend 13 of the first exercise with a different
            ' minuend, so it gives 3 instead of 5.
            raad0b.Text = "Vul nu de uitkomst in bij 16 - 13."
        ElseIf lbTel2.Text = "60" Then
            ' 19 - 16 gives 3. It is taken apart as 19 - 10 = 9, then 9 - 6 = 3.
            raad0b.Text = "Vul nu de uitkomst in bij 19 - 16."
        ElseIf lbTel2.Text = "70" Then
            raad0b.Text = "Vul nu de uitkomst in bij 14 - 14."
        ElseIf lbTel2.Text = "80" Then
            ' 13 - 12 gives 1.
            raad0b.Text = "Vul nu de uitkomst in bij 13 - 12."


        ElseIf lbTel2.Text = "90" Then
            ' 19 - 17 gives 2.
            raad0b.Text = "Vul nu de uitkomst in bij 19 - 17."
        ElseIf lbTel2.Text = "100" Then
            ' The final-step value of this exercise is "101". The end-of-series block below tests
            ' that value.
            raad0b.Text = "Vul nu de uitkomst in bij 18 - 16."

        ElseIf lbTel3.Text = "18" Then
            ' Reached only when lbTel2 matched none of its values. In lbTel3 only the tens-route
            ' exercises (12 to 21, 32 to 41, ...) get these hints.
            raad0b.Text = "15 is 10 en ...?"

        ElseIf lbTel3.Text = "38" Then
            ' Second tens-route exercise of lbTel3: 11 splits into 10 and 1. "40" asks for 14 -
            ' 11, and "31" names the same sum as the next exercise.
            raad0b.Text = "11 is 10 en ...?"
        ElseIf lbTel3.Text = "58" Then
            ' 13 pairs with "60", which asks for 19 - 13. Its result, 6, is the largest among the
            ' lbTel3 exercises.
            raad0b.Text = "13 is 10 en ...?"
        ElseIf lbTel3.Text = "78" Then
            ' 12 pairs with "80", which asks for 15 - 12, giving 3.
            raad0b.Text = "12 is 10 en ...?"
        ElseIf lbTel3.Text = "98" Then
            ' 14 pairs with "100", which asks for 18 - 14, giving 4.
            raad0b.Text = "14 is 10 en ...?"


        ElseIf lbTel3.Text = "20" Then
            ' lbTel3 has step-10 hints only at 20, 40, 60, 80 and 100. Steps 10, 30, 50, 70 and 90
            ' fall in short-route exercises, and the step chain has no step-10 branch for that
            ' route.
            raad0b.Text = "Vul nu de uitkomst in bij 17 - 15."

        ElseIf lbTel3.Text = "40" Then

            ' 14 - 11 gives 3. The tens route first takes 10 from 14, leaving 4, and then takes 1.
            raad0b.Text = "Vul nu de uitkomst in bij 14 - 11."

        ElseIf lbTel3.Text = "60" Then

            ' 19 - 13 gives 6: first 19 - 10 = 9, then 9 - 3 = 6.
            raad0b.Text = "Vul nu de uitkomst in bij 19 - 13."

        ElseIf lbTel3.Text = "80" Then

            ' 15 - 12 gives 3: first 15 - 10 = 5, then 5 - 2 = 3.
            raad0b.Text = "Vul nu de uitkomst in bij 15 - 12."

        ElseIf lbTel3.Text = "100" Then

            ' 18 - 14 gives 4: first 18 - 10 = 8, then 8 - 4 = 4.
            raad0b.Text = "Vul nu de uitkomst in bij 18 - 14."


        ElseIf lbTel3.Text = "11" Then
            ' Step 11 of a short-route exercise names the exercise that follows. It must match the
            ' step-10 hint of that next exercise, e.g. "11" names 17 - 15 and "20" asks for 17 -
            ' 15.
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING voor 17 - 15."
        ElseIf lbTel3.Text = "21" Then
            ' "21" ends a tens-route exercise, so its text names no next exercise. The step-11
            ' branch for "21" writes the same text, so the hint reads the same whichever chain
            ' writes it last.
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING."

        ElseIf lbTel3.Text = "31" Then
            ' "31" ends the short-route exercise on 22 to 31. It names 14 - 11, which is asked at
            ' "40".
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING voor 14 - 11."

        ElseIf lbTel3.Text = "41" Then
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING."

        ElseIf lbTel3.Text = "51" Then
            ' "51" names 19 - 13, which is asked at "60".
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING voor 19 - 13."

        ElseIf lbTel3.Text = "61" Then
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING."

        ElseIf lbTel3.Text = "71" Then
            ' "71" names 15 - 12, which is asked at "80".
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING voor 15 - 12."
        ElseIf lbTel3.Text = "81" Then
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING."
        ElseIf lbTel3.Text = "91" Then
            ' "91" names 18 - 14, which is asked at "100".
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING voor 18 - 14."
        ElseIf lbTel3.Text = "101" Then
            ' "101" closes the last exercise of lbTel3, a tens-route one, so there is no next
            ' exercise to name.
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING."


        ElseIf lbTel4.Text = "7" Then
            ' For step 7 of lbTel4 the step chain has an empty branch, so the numbers and hint set
            ' here make up the whole step. In this set, exercise 1 is 18 - 5 and exercise 2 is 16
            ' - 2.
            aftrektal3a.Text = "18"
            ' aftrektal3a holds the left number and aftrekker3a the right number of the sum named
            ' in the hint. Here that is 18 and 5, and the result is 13.
            aftrekker3a.Text = "5"
            raad0b.Text = "Vul nu de uitkomst in bij 18 - 5."
        ElseIf lbTel4.Text = "17" Then
            aftrektal3a.Text = "16"
            ' 16 - 2 gives 14. The lbTel4 subtrahends (5, 2, 7, 3, 4) are all single digits,
            ' unlike the two-digit ones in lbTel5.
            aftrekker3a.Text = "2"
            raad0b.Text = "Vul nu de uitkomst in bij 16 - 2."
        ElseIf lbTel4.Text = "27" Then
            aftrektal3a.Text = "19"
            ' 19 - 7 gives 12.
            aftrekker3a.Text = "7"
            raad0b.Text = "Vul nu de uitkomst in bij 19 - 7."
        ElseIf lbTel4.Text = "37" Then
            aftrektal3a.Text = "15"
            aftrekker3a.Text = "3"
            raad0b.Text = "Vul nu de uitkomst in bij 15 - 3."
        ElseIf lbTel4.Text = "47" Then
            aftrektal3a.Text = "17"
            aftrekker3a.Text = "4"
            raad0b.Text = "Vul nu de uitkomst in bij 17 - 4."


            'eenheden nog niet ingevuld
        ElseIf lbTel4.Text = "9" Then
            ' Step 9 repeats the minuend of step 7 of the same exercise. Both "9" and "7" use 18,
            ' and both "19" and "17" use 16.
            aftrektal4a.Text = "18"
        ElseIf lbTel4.Text = "19" Then
            ' "19" repeats the 16 that "17" put in aftrektal3a.
            aftrektal4a.Text = "16"
        ElseIf lbTel4.Text = "29" Then
            aftrektal4a.Text = "19"
        ElseIf lbTel4.Text = "39" Then
            aftrektal4a.Text = "15"
        ElseIf lbTel4.Text = "49" Then
            aftrektal4a.Text = "17"

        ElseIf lbTel5.Text = "6" Then
            ' lbTel5 follows the same pattern one step earlier. Step 6 fills aftrektal3a and
            ' aftrekker3a, and step 7 repeats the minuend in aftrektal4a: "6" is 14 - 13 and "7"
            ' puts 14.
            aftrektal3a.Text = "14"
            ' The lbTel5 subtrahends are two-digit, from 12 to 16. The five results are 1, 3, 2, 6
            ' and 3; here 14 - 13 gives 1.
            aftrekker3a.Text = "13"
            raad0b.Text = "Vul nu de uitkomst in bij 14 - 13."
        ElseIf lbTel5.Text = "16" Then
            aftrektal3a.Text = "19"
            aftrekker3a.Text = "16"
            ' 19 - 16 gives 3.
            raad0b.Text = "Vul nu de uitkomst in bij 19 - 16."
        ElseIf lbTel5.Text = "26" Then
            aftrektal3a.Text = "17"
            aftrekker3a.Text = "15"
            raad0b.Text = "Vul nu de uitkomst in bij 17 - 15."
        ElseIf lbTel5.Text = "36" Then
            aftrektal3a.Text = "18"
            aftrekker3a.Text = "12"
            ' 18 - 12 gives 6, the largest result in lbTel5.
            raad0b.Text = "Vul nu de uitkomst in bij 18 - 12."
        ElseIf lbTel5.Text = "46" Then
            aftrektal3a.Text = "16"
            aftrekker3a.Text = "13"
            raad0b.Text = "Vul nu de uitkomst in bij 16 - 13."
            'eenheden nog niet ingevuld
        ElseIf lbTel5.Text = "7" Then
            ' "7" repeats 14, the minuend that "6" wrote one tick earlier.
            aftrektal4a.Text = "14"
        ElseIf lbTel5.Text = "17" Then
            aftrektal4a.Text = "19"
        ElseIf lbTel5.Text = "27" Then
            aftrektal4a.Text = "17"
        ElseIf lbTel5.Text = "37" Then
            aftrektal4a.Text = "18"
        ElseIf lbTel5.Text = "47" Then
            aftrektal4a.Text = "16"
        End If
        ' Step chain. A counter holds 10 times the exercise index plus the step, as text, so step
        ' 5 of the third exercise is "25" and the last step, 11, reads 11, 21, ..., 101. Steps 2,
        ' 4, 6, 8 and 10 need goed1a or goed1b, steps 3, 5, 7 and 9 need goed2a or goed2b, and
        ' step 11 needs goed3a or goed3b. And binds tighter than Or, so each line reads as (mark
        ' And value) Or (mark And value). Values are compared as strings, so "08" or " 8" match
        ' nothing.
        If goed1a.Visible = True And lbTel1.Text = "2" Or goed1a.Visible = True And lbTel1.Text = "12" Or goed1a.Visible = True And lbTel1.Text = "22" Or goed1a.Visible = True And lbTel1.Text = "32" Or goed1a.Visible = True And lbTel1.Text = "42" Or goed1a.Visible = True And lbTel1.Text = "52" Or goed1a.Visible = True And lbTel1.Text = "62" Or goed1a.Visible = True And lbTel1.Text = "72" Or goed1a.Visible = True And lbTel1.Text = "82" Or goed1a.Visible = True And lbTel1.Text = "92" Then
            ' "?" marks the field to be filled next, and each branch pairs it with the hint for
            ' that field.
            AE.Text = "?"
            ' Step 2 is the same for all three ten-exercise counters. The lbTel2 and lbTel3
            ' branches further down set the same field and text.
            raad0b.Text = "Dat is al de 1 van 10."
        ElseIf goed2a.Visible = True And lbTel1.Text = "3" Or goed2a.Visible = True And lbTel1.Text = "13" Or goed2a.Visible = True And lbTel1.Text = "23" Or goed2a.Visible = True And lbTel1.Text = "33" Or goed2a.Visible = True And lbTel1.Text = "43" Or goed2a.Visible = True And lbTel1.Text = "53" Or goed2a.Visible = True And lbTel1.Text = "63" Or goed2a.Visible = True And lbTel1.Text = "73" Or goed2a.Visible = True And lbTel1.Text = "83" Or goed2a.Visible = True And lbTel1.Text = "93" Then
            ' Step 3 of the short route reveals a single af field. The tens route's step 3 instead
            ' shows afT and afE together with Panel1b1.
            Panel1b2.Visible = True
            af.Visible = True
            af.Text = "?"
            stok2.Visible = True
            raad0b.Text = "Vul nu het volgende getal in."
        ElseIf goed1a.Visible = True And lbTel1.Text = "4" Or goed1a.Visible = True And lbTel1.Text = "14" Or goed1a.Visible = True And lbTel1.Text = "24" Or goed1a.Visible = True And lbTel1.Text = "34" Or goed1a.Visible = True And lbTel1.Text = "44" Or goed1a.Visible = True And lbTel1.Text = "54" Or goed1a.Visible = True And lbTel1.Text = "64" Or goed1a.Visible = True And lbTel1.Text = "74" Or goed1a.Visible = True And lbTel1.Text = "84" Or goed1a.Visible = True And lbTel1.Text = "94" Then
            ' This method only ever shows min1 and min2 and never hides them. Once revealed, they
            ' stay visible as far as this handler is concerned.
            min1.Visible = True
            min2.Visible = True
            aftrektal.Visible = True
            aftrektal.Text = "?"
            raad0b.Text = "Waarvan doe je af ?"

        ElseIf goed2a.Visible = True And lbTel1.Text = "5" Or goed2a.Visible = True And lbTel1.Text = "15" Or goed2a.Visible = True And lbTel1.Text = "25" Or goed2a.Visible = True And lbTel1.Text = "35" Or goed2a.Visible = True And lbTel1.Text = "45" Or goed2a.Visible = True And lbTel1.Text = "55" Or goed2a.Visible = True And lbTel1.Text = "65" Or goed2a.Visible = True And lbTel1.Text = "75" Or goed2a.Visible = True And lbTel1.Text = "85" Or goed2a.Visible = True And lbTel1.Text = "95" Then
            ' On the short route min3 appears together with the subtrahend field. The tens route
            ' shows min3 later, at step 9, together with E2.
            min3.Visible = True
            aftrekker.Visible = True
            aftrekker.Text = "?"
            raad0b.Text = "Hoeveel doe je af ?"
        ElseIf goed1a.Visible = True And lbTel1.Text = "6" Or goed1a.Visible = True And lbTel1.Text = "16" Or goed1a.Visible = True And lbTel1.Text = "26" Or goed1a.Visible = True And lbTel1.Text = "36" Or goed1a.Visible = True And lbTel1.Text = "46" Or goed1a.Visible = True And lbTel1.Text = "56" Or goed1a.Visible = True And lbTel1.Text = "66" Or goed1a.Visible = True And lbTel1.Text = "76" Or goed1a.Visible = True And lbTel1.Text = "86" Or goed1a.Visible = True And lbTel1.Text = "96" Then
            ' Step 6 makes both is2 and verschil visible and puts the "?" in verschil.
            is2.Visible = True
            verschil.Visible = True
            verschil.Text = "?"
            raad0b.Text = "Hoeveel blijft er over ?"
        ElseIf goed2a.Visible = True And lbTel1.Text = "7" Or goed2a.Visible = True And lbTel1.Text = "17" Or goed2a.Visible = True And lbTel1.Text = "27" Or goed2a.Visible = True And lbTel1.Text = "37" Or goed2a.Visible = True And lbTel1.Text = "47" Or goed2a.Visible = True And lbTel1.Text = "57" Or goed2a.Visible = True And lbTel1.Text = "67" Or goed2a.Visible = True And lbTel1.Text = "77" Or goed2a.Visible = True And lbTel1.Text = "87" Or goed2a.Visible = True And lbTel1.Text = "97" Then
            ' Step 7 sets only the text of verschilT. Its Visible property is left as it is,
            ' unlike verschil at step 6.
            is1.Visible = True
            Panel1c2.Visible = True
            verschilT.Text = "?"
            raad0b.Text = "En nu dezelfde oefening met de 10 erbij."
        ElseIf goed1a.Visible = True And lbTel1.Text = "8" Or goed1a.Visible = True And lbTel1.Text = "18" Or goed1a.Visible = True And lbTel1.Text = "28" Or goed1a.Visible = True And lbTel1.Text = "38" Or goed1a.Visible = True And lbTel1.Text = "48" Or goed1a.Visible = True And lbTel1.Text = "58" Or goed1a.Visible = True And lbTel1.Text = "68" Or goed1a.Visible = True And lbTel1.Text = "78" Or goed1a.Visible = True And lbTel1.Text = "88" Or goed1a.Visible = True And lbTel1.Text = "98" Then
            ' Step 8 moves the "?" from verschilT to verschilE. lbTel1 has no branch for steps 9
            ' and 10, so a tick at such a value passes over all its branches and only clears the
            ' mark.
            verschilE.Text = "?"
            raad0b.Text = "De 1 van 10 blijft."
        ElseIf goed3a.Visible = True And lbTel1.Text = "11" Or goed3a.Visible = True And lbTel1.Text = "21" Or goed3a.Visible = True And lbTel1.Text = "31" Or goed3a.Visible = True And lbTel1.Text = "41" Or goed3a.Visible = True And lbTel1.Text = "51" Or goed3a.Visible = True And lbTel1.Text = "61" Or goed3a.Visible = True And lbTel1.Text = "71" Or goed3a.Visible = True And lbTel1.Text = "81" Or goed3a.Visible = True And lbTel1.Text = "91" Or goed3a.Visible = True And lbTel1.Text = "101" Then
            ' Final step of the exercise. In this method btOef and the two Streep lines are shown
            ' only in the step-11 branches.
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING."
            btOef.Visible = True
            Streep1.Visible = True
            Streep2.Visible = True

        ElseIf goed1a.Visible = True And lbTel2.Text = "2" Or goed1a.Visible = True And lbTel2.Text = "12" Or goed1a.Visible = True And lbTel2.Text = "22" Or goed1a.Visible = True And lbTel2.Text = "32" Or goed1a.Visible = True And lbTel2.Text = "42" Or goed1a.Visible = True And lbTel2.Text = "52" Or goed1a.Visible = True And lbTel2.Text = "62" Or goed1a.Visible = True And lbTel2.Text = "72" Or goed1a.Visible = True And lbTel2.Text = "82" Or goed1a.Visible = True And lbTel2.Text = "92" Then
            AE.Text = "?"
            raad0b.Text = "Dat is al de 1 van 10."
        ElseIf goed2a.Visible = True And lbTel2.Text = "3" Or goed2a.Visible = True And lbTel2.Text = "13" Or goed2a.Visible = True And lbTel2.Text = "23" Or goed2a.Visible = True And lbTel2.Text = "33" Or goed2a.Visible = True And lbTel2.Text = "43" Or goed2a.Visible = True And lbTel2.Text = "53" Or goed2a.Visible = True And lbTel2.Text = "63" Or goed2a.Visible = True And lbTel2.Text = "73" Or goed2a.Visible = True And lbTel2.Text = "83" Or goed2a.Visible = True And lbTel2.Text = "93" Then
            ' Tens-route step 3 shows both subtrahend parts at once. afT gets the "?" now, and afE
            ' gets it at step 4.
            Panel1b1.Visible = True
            Panel1b2.Visible = True
            afT.Visible = True
            afE.Visible = True
            afT.Text = "?"
            stok2.Visible = True
            panel2c2.Visible = True


            raad0b.Text = "Vul nu het volgende getal in."
        ElseIf goed1a.Visible = True And lbTel2.Text = "4" Or goed1a.Visible = True And lbTel2.Text = "14" Or goed1a.Visible = True And lbTel2.Text = "24" Or goed1a.Visible = True And lbTel2.Text = "34" Or goed1a.Visible = True And lbTel2.Text = "44" Or goed1a.Visible = True And lbTel2.Text = "54" Or goed1a.Visible = True And lbTel2.Text = "64" Or goed1a.Visible = True And lbTel2.Text = "74" Or goed1a.Visible = True And lbTel2.Text = "84" Or goed1a.Visible = True And lbTel2.Text = "94" Then
            ' Step 4 only moves the "?" to afE; it shows and hides nothing.
            afE.Text = "?"
            raad0b.Text = "Dat is nog een 1 van 10."

        ElseIf goed2a.Visible = True And lbTel2.Text = "5" Or goed2a.Visible = True And lbTel2.Text = "15" Or goed2a.Visible = True And lbTel2.Text = "25" Or goed2a.Visible = True And lbTel2.Text = "35" Or goed2a.Visible = True And lbTel2.Text = "45" Or goed2a.Visible = True And lbTel2.Text = "55" Or goed2a.Visible = True And lbTel2.Text = "65" Or goed2a.Visible = True And lbTel2.Text = "75" Or goed2a.Visible = True And lbTel2.Text = "85" Or goed2a.Visible = True And lbTel2.Text = "95" Then
            ' Step 5 reveals the largest group in this chain: min4, tienT and tienE, raam1 to
            ' raam4, panel2c4, and stok3 to stok6. tienT gets the "?" first, and tienE gets it at
            ' step 6.
            min1.Visible = True
            min2.Visible = True
            min4.Visible = True
            tienT.Visible = True
            tienE.Visible = True
            tienT.Text = "?"
            raam1.Visible = True
            raam2.Visible = True
            raam3.Visible = True
            raam4.Visible = True
            panel2c4.Visible = True
            stok3.Visible = True
            stok4.Visible = True
            stok5.Visible = True
            stok6.Visible = True
            raad0b.Text = "Hoeveel doe je eerst af ?"
        ElseIf goed1a.Visible = True And lbTel2.Text = "6" Or goed1a.Visible = True And lbTel2.Text = "16" Or goed1a.Visible = True And lbTel2.Text = "26" Or goed1a.Visible = True And lbTel2.Text = "36" Or goed1a.Visible = True And lbTel2.Text = "46" Or goed1a.Visible = True And lbTel2.Text = "56" Or goed1a.Visible = True And lbTel2.Text = "66" Or goed1a.Visible = True And lbTel2.Text = "76" Or goed1a.Visible = True And lbTel2.Text = "86" Or goed1a.Visible = True And lbTel2.Text = "96" Then
            tienE.Text = "?"
            raad0b.Text = "Nu de eenheden nog."
        ElseIf goed2a.Visible = True And lbTel2.Text = "7" Or goed2a.Visible = True And lbTel2.Text = "17" Or goed2a.Visible = True And lbTel2.Text = "27" Or goed2a.Visible = True And lbTel2.Text = "37" Or goed2a.Visible = True And lbTel2.Text = "47" Or goed2a.Visible = True And lbTel2.Text = "57" Or goed2a.Visible = True And lbTel2.Text = "67" Or goed2a.Visible = True And lbTel2.Text = "77" Or goed2a.Visible = True And lbTel2.Text = "87" Or goed2a.Visible = True And lbTel2.Text = "97" Then
            ' Step 7 fills aftrektal, the same field the short route fills at step 4. The colour
            ' change that follows is made only in tens-route exercises.
            aftrektal.Visible = True
            aftrektal.Text = "?"
            ' The ten Rood boxes switch to DeepSkyBlue with a raised border, and the blauw boxes
            ' get a flat single border. This method does not set them back.
            Rood1.BackColor = Color.DeepSkyBlue
            Rood2.BackColor = Color.DeepSkyBlue
            Rood3.BackColor = Color.DeepSkyBlue
            Rood4.BackColor = Color.DeepSkyBlue
            Rood5.BackColor = Color.DeepSkyBlue
            Rood6.BackColor = Color.DeepSkyBlue
            Rood7.BackColor = Color.DeepSkyBlue
            Rood8.BackColor = Color.DeepSkyBlue
            Rood9.BackColor = Color.DeepSkyBlue
            Rood10.BackColor = Color.DeepSkyBlue
            Rood1.BorderStyle = BorderStyle.Fixed3D
            Rood2.BorderStyle = BorderStyle.Fixed3D
            Rood3.BorderStyle = BorderStyle.Fixed3D
            Rood4.BorderStyle = BorderStyle.Fixed3D
            Rood5.BorderStyle = BorderStyle.Fixed3D
            Rood6.BorderStyle = BorderStyle.Fixed3D
            Rood7.BorderStyle = BorderStyle.Fixed3D
            Rood8.BorderStyle = BorderStyle.Fixed3D
            Rood9.BorderStyle = BorderStyle.Fixed3D
            Rood10.BorderStyle = BorderStyle.Fixed3D
            blauw1.BorderStyle = BorderStyle.FixedSingle
            blauw2.BorderStyle = BorderStyle.FixedSingle
            blauw3.BorderStyle = BorderStyle.FixedSingle
            blauw4.BorderStyle = BorderStyle.FixedSingle
            blauw5.BorderStyle = BorderStyle.FixedSingle
            blauw6.BorderStyle = BorderStyle.FixedSingle
            blauw7.BorderStyle = BorderStyle.FixedSingle
            blauw8.BorderStyle = BorderStyle.FixedSingle
            blauw9.BorderStyle = BorderStyle.FixedSingle
            blauw10.BorderStyle = BorderStyle.FixedSingle
            raad0b.Text = "Hoeveel heb je nu nog ?"
        ElseIf goed1a.Visible = True And lbTel2.Text = "8" Or goed1a.Visible = True And lbTel2.Text = "18" Or goed1a.Visible = True And lbTel2.Text = "28" Or goed1a.Visible = True And lbTel2.Text = "38" Or goed1a.Visible = True And lbTel2.Text = "48" Or goed1a.Visible = True And lbTel2.Text = "58" Or goed1a.Visible = True And lbTel2.Text = "68" Or goed1a.Visible = True And lbTel2.Text = "78" Or goed1a.Visible = True And lbTel2.Text = "88" Or goed1a.Visible = True And lbTel2.Text = "98" Then
            ' No hint is set here, so the step-8 text from the first chain stays.
            E1.Visible = True
            E1.Text = "?"
            ' raam1 to raam4 appear at step 5 and are hidden again here at step 8. raam5 to raam8
            ' appear at step 10.
            raam1.Visible = False
            raam2.Visible = False
            raam3.Visible = False
            raam4.Visible = False
        ElseIf goed2a.Visible = True And lbTel2.Text = "9" Or goed2a.Visible = True And lbTel2.Text = "19" Or goed2a.Visible = True And lbTel2.Text = "29" Or goed2a.Visible = True And lbTel2.Text = "39" Or goed2a.Visible = True And lbTel2.Text = "49" Or goed2a.Visible = True And lbTel2.Text = "59" Or goed2a.Visible = True And lbTel2.Text = "69" Or goed2a.Visible = True And lbTel2.Text = "79" Or goed2a.Visible = True And lbTel2.Text = "89" Or goed2a.Visible = True And lbTel2.Text = "99" Then
            ' E2 gets the "?" at step 9, after step 8 put it in E1.
            min3.Visible = True
            E2.Visible = True
            E2.Text = "?"
            raad0b.Text = "Hoeveel moet er nog af ?"

        ElseIf goed1a.Visible = True And lbTel2.Text = "10" Or goed1a.Visible = True And lbTel2.Text = "20" Or goed1a.Visible = True And lbTel2.Text = "30" Or goed1a.Visible = True And lbTel2.Text = "40" Or goed1a.Visible = True And lbTel2.Text = "50" Or goed1a.Visible = True And lbTel2.Text = "60" Or goed1a.Visible = True And lbTel2.Text = "70" Or goed1a.Visible = True And lbTel2.Text = "80" Or goed1a.Visible = True And lbTel2.Text = "90" Or goed1a.Visible = True And lbTel2.Text = "100" Then
            ' No hint is set here, so the "Vul nu de uitkomst in bij ..." text for this exercise
            ' from the first chain stays.
            panel2c3.Visible = True
            ' panel2c3 and verschil0 show the final result. raam5 to raam8, shown here, are never
            ' hidden again in this method.
            is1.Visible = True
            verschil0.Visible = True
            verschil0.Text = "?"
            raam5.Visible = True
            raam6.Visible = True
            raam7.Visible = True
            raam8.Visible = True

        ElseIf goed3a.Visible = True And lbTel2.Text = "11" Or goed3a.Visible = True And lbTel2.Text = "21" Or goed3a.Visible = True And lbTel2.Text = "31" Or goed3a.Visible = True And lbTel2.Text = "41" Or goed3a.Visible = True And lbTel2.Text = "51" Or goed3a.Visible = True And lbTel2.Text = "61" Or goed3a.Visible = True And lbTel2.Text = "71" Or goed3a.Visible = True And lbTel2.Text = "81" Or goed3a.Visible = True And lbTel2.Text = "91" Or goed3a.Visible = True And lbTel2.Text = "101" Then
            ' The final step of lbTel2 shows the same controls and text as lbTel1's final step.
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING."
            btOef.Visible = True
            Streep1.Visible = True
            Streep2.Visible = True

        ElseIf goed1a.Visible = True And lbTel3.Text = "2" Or goed1a.Visible = True And lbTel3.Text = "12" Or goed1a.Visible = True And lbTel3.Text = "22" Or goed1a.Visible = True And lbTel3.Text = "32" Or goed1a.Visible = True And lbTel3.Text = "42" Or goed1a.Visible = True And lbTel3.Text = "52" Or goed1a.Visible = True And lbTel3.Text = "62" Or goed1a.Visible = True And lbTel3.Text = "72" Or goed1a.Visible = True And lbTel3.Text = "82" Or goed1a.Visible = True And lbTel3.Text = "92" Then
            ' lbTel3 alternates two routes. Exercises on 2 to 11, 22 to 31, ... take the short
            ' route, as lbTel1 does; those on 12 to 21, 32 to 41, ... take the tens route, as
            ' lbTel2 does. Step 2 is shared, so its values cover all ten exercises.
            AE.Text = "?"
            raad0b.Text = "Dat is al de 1 van 10."
        ElseIf goed2a.Visible = True And lbTel3.Text = "3" Or goed2a.Visible = True And lbTel3.Text = "23" Or goed2a.Visible = True And lbTel3.Text = "43" Or goed2a.Visible = True And lbTel3.Text = "63" Or goed2a.Visible = True And lbTel3.Text = "83" Then
            ' The short-route values for step 3 are only 3, 23, 43, 63 and 83. A value such as
            ' "13" falls to the tens-route branch further down, which tests the same goed2a mark.
            Panel1b2.Visible = True
            af.Visible = True
            af.Text = "?"
            stok2.Visible = True
            raad0b.Text = "Vul nu het volgende getal in."
        ElseIf goed1a.Visible = True And lbTel3.Text = "4" Or goed1a.Visible = True And lbTel3.Text = "24" Or goed1a.Visible = True And lbTel3.Text = "44" Or goed1a.Visible = True And lbTel3.Text = "64" Or goed1a.Visible = True And lbTel3.Text = "84" Then
            ' Short-route step 4 in lbTel3 repeats lbTel1's step 4, limited to the exercises 2 to
            ' 11, 22 to 31, and so on.
            min1.Visible = True
            min2.Visible = True
            aftrektal.Visible = True
            aftrektal.Text = "?"
            raad0b.Text = "Waarvan doe je af ?"

        ElseIf goed2a.Visible = True And lbTel3.Text = "5" Or goed2a.Visible = True And lbTel3.Text = "25" Or goed2a.Visible = True And lbTel3.Text = "45" Or goed2a.Visible = True And lbTel3.Text = "65" Or goed2a.Visible = True And lbTel3.Text = "85" Then
            min3.Visible = True
            aftrekker.Visible = True
            aftrekker.Text = "?"
            raad0b.Text = "Hoeveel doe je af ?"
        ElseIf goed1a.Visible = True And lbTel3.Text = "6" Or goed1a.Visible = True And lbTel3.Text = "26" Or goed1a.Visible = True And lbTel3.Text = "46" Or goed1a.Visible = True And lbTel3.Text = "66" Or goed1a.Visible = True And lbTel3.Text = "86" Then
            is2.Visible = True
            verschil.Visible = True
            verschil.Text = "?"
            raad0b.Text = "Hoeveel blijft er over ?"
        ElseIf goed2a.Visible = True And lbTel3.Text = "7" Or goed2a.Visible = True And lbTel3.Text = "27" Or goed2a.Visible = True And lbTel3.Text = "47" Or goed2a.Visible = True And lbTel3.Text = "67" Or goed2a.Visible = True And lbTel3.Text = "87" Then
            Panel1c2.Visible = True
            is1.Visible = True
            verschilT.Text = "?"
            raad0b.Text = "En nu dezelfde oefening met de 10 erbij."
        ElseIf goed1a.Visible = True And lbTel3.Text = "8" Or goed1a.Visible = True And lbTel3.Text = "28" Or goed1a.Visible = True And lbTel3.Text = "48" Or goed1a.Visible = True And lbTel3.Text = "68" Or goed1a.Visible = True And lbTel3.Text = "88" Then
            verschilE.Text = "?"
            raad0b.Text = "De 1 van 10 blijft."
        ElseIf goed3a.Visible = True And lbTel3.Text = "11" Or goed3a.Visible = True And lbTel3.Text = "31" Or goed3a.Visible = True And lbTel3.Text = "51" Or goed3a.Visible = True And lbTel3.Text = "71" Or goed3a.Visible = True And lbTel3.Text = "91" Then
            ' No hint is set here. The first chain has already put "Klik nu op VOLGENDE OEFENING
            ' voor ..." naming the next exercise, and setting raad0b here would replace it.
            btOef.Visible = True
            Streep1.Visible = True
            Streep2.Visible = True

        ElseIf goed2a.Visible = True And lbTel3.Text = "13" Or goed2a.Visible = True And lbTel3.Text = "33" Or goed2a.Visible = True And lbTel3.Text = "53" Or goed2a.Visible = True And lbTel3.Text = "73" Or goed2a.Visible = True And lbTel3.Text = "93" Then
            ' Tens-route step 3 uses the values 13, 33, 53, 73 and 93. None of them occurs in the
            ' short-route lists above, so branch order does not change which one runs.
            Panel1b1.Visible = True
            Panel1b2.Visible = True
            afT.Visible = True
            afE.Visible = True
            afT.Text = "?"
            stok2.Visible = True
            panel2c2.Visible = True


            raad0b.Text = "Vul nu het volgende getal in."
        ElseIf goed1a.Visible = True And lbTel3.Text = "14" Or goed1a.Visible = True And lbTel3.Text = "34" Or goed1a.Visible = True And lbTel3.Text = "54" Or goed1a.Visible = True And lbTel3.Text = "74" Or goed1a.Visible = True And lbTel3.Text = "94" Then
            afE.Text = "?"
            raad0b.Text = "Dat is nog een 1 van 10."

        ElseIf goed2a.Visible = True And lbTel3.Text = "15" Or goed2a.Visible = True And lbTel3.Text = "35" Or goed2a.Visible = True And lbTel3.Text = "55" Or goed2a.Visible = True And lbTel3.Text = "75" Or goed2a.Visible = True And lbTel3.Text = "95" Then
            min1.Visible = True
            min2.Visible = True
            min4.Visible = True
            panel2c4.Visible = True
            tienT.Text = "?"
            raam1.Visible = True
            raam2.Visible = True
            raam3.Visible = True
            raam4.Visible = True
            stok3.Visible = True
            stok4.Visible = True
            stok5.Visible = True
            stok6.Visible = True
            raad0b.Text = "Hoeveel doe je eerst af ?"
        ElseIf goed1a.Visible = True And lbTel3.Text = "16" Or goed1a.Visible = True And lbTel3.Text = "36" Or goed1a.Visible = True And lbTel3.Text = "56" Or goed1a.Visible = True And lbTel3.Text = "76" Or goed1a.Visible = True And lbTel3.Text = "96" Then
            tienE.Text = "?"
            raad0b.Text = "Nu de eenheden nog."
        ElseIf goed2a.Visible = True And lbTel3.Text = "17" Or goed2a.Visible = True And lbTel3.Text = "37" Or goed2a.Visible = True And lbTel3.Text = "57" Or goed2a.Visible = True And lbTel3.Text = "77" Or goed2a.Visible = True And lbTel3.Text = "97" Then
            aftrektal.Visible = True
            aftrektal.Text = "?"
            Rood1.BackColor = Color.DeepSkyBlue
            Rood2.BackColor = Color.DeepSkyBlue
            Rood3.BackColor = Color.DeepSkyBlue
            Rood4.BackColor = Color.DeepSkyBlue
            Rood5.BackColor = Color.DeepSkyBlue
            Rood6.BackColor = Color.DeepSkyBlue
            Rood7.BackColor = Color.DeepSkyBlue
            Rood8.BackColor = Color.DeepSkyBlue
            Rood9.BackColor = Color.DeepSkyBlue
            Rood10.BackColor = Color.DeepSkyBlue
            Rood1.BorderStyle = BorderStyle.Fixed3D
            Rood2.BorderStyle = BorderStyle.Fixed3D
            Rood3.BorderStyle = BorderStyle.Fixed3D
            Rood4.BorderStyle = BorderStyle.Fixed3D
            Rood5.BorderStyle = BorderStyle.Fixed3D
            Rood6.BorderStyle = BorderStyle.Fixed3D
            Rood7.BorderStyle = BorderStyle.Fixed3D
            Rood8.BorderStyle = BorderStyle.Fixed3D
            Rood9.BorderStyle = BorderStyle.Fixed3D
            Rood10.BorderStyle = BorderStyle.Fixed3D
            blauw1.BorderStyle = BorderStyle.FixedSingle
            blauw2.BorderStyle = BorderStyle.FixedSingle
            blauw3.BorderStyle = BorderStyle.FixedSingle
            blauw4.BorderStyle = BorderStyle.FixedSingle
            blauw5.BorderStyle = BorderStyle.FixedSingle
            blauw6.BorderStyle = BorderStyle.FixedSingle
            blauw7.BorderStyle = BorderStyle.FixedSingle
            blauw8.BorderStyle = BorderStyle.FixedSingle
            blauw9.BorderStyle = BorderStyle.FixedSingle
            blauw10.BorderStyle = BorderStyle.FixedSingle
            raad0b.Text = "Hoeveel heb je nu nog ?"
        ElseIf goed1a.Visible = True And lbTel3.Text = "18" Or goed1a.Visible = True And lbTel3.Text = "38" Or goed1a.Visible = True And lbTel3.Text = "58" Or goed1a.Visible = True And lbTel3.Text = "78" Or goed1a.Visible = True And lbTel3.Text = "98" Then
            ' As in lbTel2, step 8 takes its hint from the first chain.
            E1.Visible = True
            E1.Text = "?"
            raam1.Visible = False
            raam2.Visible = False
            raam3.Visible = False
            raam4.Visible = False
        ElseIf goed2a.Visible = True And lbTel3.Text = "19" Or goed2a.Visible = True And lbTel3.Text = "39" Or goed2a.Visible = True And lbTel3.Text = "59" Or goed2a.Visible = True And lbTel3.Text = "79" Or goed2a.Visible = True And lbTel3.Text = "99" Then
            ' As in lbTel2, E2 follows E1 here, and min3 is shown with it.
            min3.Visible = True
            E2.Visible = True
            E2.Text = "?"
            raad0b.Text = "Hoeveel moet er nog af ?"

        ElseIf goed1a.Visible = True And lbTel3.Text = "20" Or goed1a.Visible = True And lbTel3.Text = "40" Or goed1a.Visible = True And lbTel3.Text = "60" Or goed1a.Visible = True And lbTel3.Text = "80" Or goed1a.Visible = True And lbTel3.Text = "100" Then
            ' Tens-route step 10 in lbTel3 reveals the same result controls as lbTel2 step 10.
            panel2c3.Visible = True
            is1.Visible = True
            verschil0.Visible = True
            verschil0.Text = "?"
            raam5.Visible = True
            raam6.Visible = True
            raam7.Visible = True
            raam8.Visible = True

        ElseIf goed3a.Visible = True And lbTel3.Text = "21" Or goed3a.Visible = True And lbTel3.Text = "41" Or goed3a.Visible = True And lbTel3.Text = "61" Or goed3a.Visible = True And lbTel3.Text = "81" Or goed3a.Visible = True And lbTel3.Text = "101" Then
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING."
            btOef.Visible = True
            Streep1.Visible = True
            Streep2.Visible = True

        ElseIf goed1b.Visible = True And lbTel4.Text = "2" Or goed1b.Visible = True And lbTel4.Text = "12" Or goed1b.Visible = True And lbTel4.Text = "22" Or goed1b.Visible = True And lbTel4.Text = "32" Or goed1b.Visible = True And lbTel4.Text = "42" Then
            ' lbTel4 and lbTel5 have five exercises each, so their counters stop at 51 instead of
            ' 101. Both series write into the same 2a fields (aftrektal2a, aftrekker2a,
            ' verschil2a1).
            splits2a1.Text = "?"
            ' lbTel4 has no split into two routes. Every exercise goes through steps 2 to 11 plus
            ' the extra "10-" step, and every step is tested against the b marks.
            raad0b.Text = "Vul de groene groep in."
        ElseIf goed2b.Visible = True And lbTel4.Text = "3" Or goed2b.Visible = True And lbTel4.Text = "13" Or goed2b.Visible = True And lbTel4.Text = "23" Or goed2b.Visible = True And lbTel4.Text = "33" Or goed2b.Visible = True And lbTel4.Text = "43" Then
            ' splits2a2 takes the "?" once splits2a1 has been answered at step 2.
            splits2a2.Text = "?"
            raad0b.Text = "Vul de andere groep in."
        ElseIf goed1b.Visible = True And lbTel4.Text = "4" Or goed1b.Visible = True And lbTel4.Text = "14" Or goed1b.Visible = True And lbTel4.Text = "24" Or goed1b.Visible = True And lbTel4.Text = "34" Or goed1b.Visible = True And lbTel4.Text = "44" Then
            ' aftrektal2a is also the field that lbTel5 fills at step 3.
            aftrektal2a.Text = "?"
            raad0b.Text = "Waarvan doe je af ?"
        ElseIf goed2b.Visible = True And lbTel4.Text = "5" Or goed2b.Visible = True And lbTel4.Text = "15" Or goed2b.Visible = True And lbTel4.Text = "25" Or goed2b.Visible = True And lbTel4.Text = "35" Or goed2b.Visible = True And lbTel4.Text = "45" Then
            aftrekker2a.Text = "?"
            raad0b.Text = "Hoeveel doe je af ?"
        ElseIf goed1b.Visible = True And lbTel4.Text = "6" Or goed1b.Visible = True And lbTel4.Text = "16" Or goed1b.Visible = True And lbTel4.Text = "26" Or goed1b.Visible = True And lbTel4.Text = "36" Or goed1b.Visible = True And lbTel4.Text = "46" Then
            ' verschil2a1 also gets the "?" at lbTel5 step 5.
            verschil2a1.Text = "?"
            raad0b.Text = "Hoeveel heb je nu nog ?"

        ElseIf goed2b.Visible = True And lbTel4.Text = "7" Or goed2b.Visible = True And lbTel4.Text = "17" Or goed2b.Visible = True And lbTel4.Text = "27" Or goed2b.Visible = True And lbTel4.Text = "37" Or goed2b.Visible = True And lbTel4.Text = "47" Then


        ElseIf goed1b.Visible = True And lbTel4.Text = "8" Or goed1b.Visible = True And lbTel4.Text = "18" Or goed1b.Visible = True And lbTel4.Text = "28" Or goed1b.Visible = True And lbTel4.Text = "38" Or goed1b.Visible = True And lbTel4.Text = "48" Then
            ' Step 8 follows the empty step-7 branch. By this tick the first chain has already
            ' filled aftrektal3a and aftrekker3a for step 7.
            verschilE2a.Text = "?"
            raad0b.Text = "Dat is al de tien."
        ElseIf goed2b.Visible = True And lbTel4.Text = "9" Or goed2b.Visible = True And lbTel4.Text = "19" Or goed2b.Visible = True And lbTel4.Text = "29" Or goed2b.Visible = True And lbTel4.Text = "39" Or goed2b.Visible = True And lbTel4.Text = "49" Then
            ' On this same tick the first chain, seeing "9", "19", and so on, has put the minuend
            ' into aftrektal4a, for example 18 for "9".
            aftrekkerT2a.Text = "?"
            raad0b.Text = "Maak nu een andere aftrekking met dezelfde getallen."
        ElseIf goed1b.Visible = True And lbTel4.Text = "10" Or goed1b.Visible = True And lbTel4.Text = "20" Or goed1b.Visible = True And lbTel4.Text = "30" Or goed1b.Visible = True And lbTel4.Text = "40" Or goed1b.Visible = True And lbTel4.Text = "50" Then
            ' Step 10 moves the "?" to aftrekkerE2a, after aftrekkerT2a at step 9.
            aftrekkerE2a.Text = "?"
            raad0b.Text = "Dat is al een goed begin."
        ElseIf goed2b.Visible = True And lbTel4.Text = "10-" Or goed2b.Visible = True And lbTel4.Text = "20-" Or goed2b.Visible = True And lbTel4.Text = "30-" Or goed2b.Visible = True And lbTel4.Text = "40-" Or goed2b.Visible = True And lbTel4.Text = "50-" Then
            ' "10-", "20-", ... is an extra step between 10 and 11 in lbTel4, kept apart from step
            ' 10 by the dash. It keeps goed1b and goed2b alternating, so that step 11 still falls
            ' on goed3b.
            verschil2a3.Text = "?"
            raad0b.Text = "Zie je de omwisseling ?"

        ElseIf goed3b.Visible = True And lbTel4.Text = "11" Or goed3b.Visible = True And lbTel4.Text = "21" Or goed3b.Visible = True And lbTel4.Text = "31" Or goed3b.Visible = True And lbTel4.Text = "41" Or goed3b.Visible = True And lbTel4.Text = "51" Then
            ' The final values of lbTel4 stop at "51", the same value the end-of-series block
            ' tests for this counter.
            btOef.Visible = True
            Streep1.Visible = True
            Streep2.Visible = True
            raad0b.Text = "Klik nu op   VOLGENDE OEFENING."

        ElseIf goed1b.Visible = True And lbTel5.Text = "2" Or goed1b.Visible = True And lbTel5.Text = "12" Or goed1b.Visible = True And lbTel5.Text = "22" Or goed1b.Visible = True And lbTel5.Text = "32" Or goed1b.Visible = True And lbTel5.Text = "42" Then
            ' lbTel5 starts with a verschil field at step 2, where lbTel4 starts with the two
            ' splits fields.
            verschil2b1.Text = "?"
            raad0b.Text = "Hoeveel heb je nu nog ?"
        ElseIf goed2b.Visible = True And lbTel5.Text = "3" Or goed2b.Visible = True And lbTel5.Text = "13" Or goed2b.Visible = True And lbTel5.Text = "23" Or goed2b.Visible = True And lbTel5.Text = "33" Or goed2b.Visible = True And lbTel5.Text = "43" Then
            ' aftrektal2a is shared with lbTel4, which asks for it at step 4.
            aftrektal2a.Text = "?"
            raad0b.Text = "Met welk getal ga je verder ?"

        ElseIf goed1b.Visible = True And lbTel5.Text = "4" Or goed1b.Visible = True And lbTel5.Text = "14" Or goed1b.Visible = True And lbTel5.Text = "24" Or goed1b.Visible = True And lbTel5.Text = "34" Or goed1b.Visible = True And lbTel5.Text = "44" Then
            ' aftrekker2a is also the field that lbTel4 asks for at step 5.
            aftrekker2a.Text = "?"
            raad0b.Text = "Hoeveel doe je nog af ?"
        ElseIf goed2b.Visible = True And lbTel5.Text = "5" Or goed2b.Visible = True And lbTel5.Text = "15" Or goed2b.Visible = True And lbTel5.Text = "25" Or goed2b.Visible = True And lbTel5.Text = "35" Or goed2b.Visible = True And lbTel5.Text = "45" Then
            verschil2a1.Text = "?"
            raad0b.Text = "Hoeveel heb je nu nog ?"

        ElseIf goed1b.Visible = True And lbTel5.Text = "6" Or goed1b.Visible = True And lbTel5.Text = "16" Or goed1b.Visible = True And lbTel5.Text = "26" Or goed1b.Visible = True And lbTel5.Text = "36" Or goed1b.Visible = True And lbTel5.Text = "46" Then
            ' No hint is set here, so the "Vul nu de uitkomst in bij ..." text that the first
            ' chain set for lbTel5 step 6 stays.
            verschil2b2.Text = "?"
        ElseIf goed2b.Visible = True And lbTel5.Text = "7" Or goed2b.Visible = True And lbTel5.Text = "17" Or goed2b.Visible = True And lbTel5.Text = "27" Or goed2b.Visible = True And lbTel5.Text = "37" Or goed2b.Visible = True And lbTel5.Text = "47" Then
            ' On this tick the first chain has put the minuend into aftrektal4a for "7", "17", and
            ' so on, for example 14.
            aftrekker2b1.Text = "?"
            raad0b.Text = "Maak nu een andere aftrekking met dezelfde getallen."
        ElseIf goed1b.Visible = True And lbTel5.Text = "8" Or goed1b.Visible = True And lbTel5.Text = "18" Or goed1b.Visible = True And lbTel5.Text = "28" Or goed1b.Visible = True And lbTel5.Text = "38" Or goed1b.Visible = True And lbTel5.Text = "48" Then
            verschilT2b1.Text = "?"
            raad0b.Text = "Zie je de omwisseling ?"
        ElseIf goed2b.Visible = True And lbTel5.Text = "9" Or goed2b.Visible = True And lbTel5.Text = "19" Or goed2b.Visible = True And lbTel5.Text = "29" Or goed2b.Visible = True And lbTel5.Text = "39" Or goed2b.Visible = True And lbTel5.Text = "49" Then
            ' lbTel5 has no branch for steps 10, 20, and so on. A tick at such a value reaches no
            ' step branch and only clears the mark; the next handled step is 11 with goed3b.
            verschilE2b1.Text = "?"
            raad0b.Text = "Dat is al de tien."
        ElseIf goed3b.Visible = True And lbTel5.Text = "11" Or goed3b.Visible = True And lbTel5.Text = "21" Or goed3b.Visible = True And lbTel5.Text = "31" Or goed3b.Visible = True And lbTel5.Text = "41" Or goed3b.Visible = True And lbTel5.Text = "51" Then

            raad0b.Text = "Klik nu op   VOLGENDE OEFENING."
            btOef.Visible = True
            Streep1.Visible = True
            Streep2.Visible = True

        End If
        ' Fires Timer1000 after the final step of the last exercise: 101 for the ten-exercise
        ' counters, 51 for lbTel4 and lbTel5. This must run before the block below hides goed3a
        ' and goed3b, or it would never match.
        If goed3a.Visible = True And lbTel1.Text = "101" Then
            ' Only Enabled is set here. Nothing else in this handler reacts to the end of a
            ' series.
            Timer1000.Enabled = True
        ElseIf goed3a.Visible = True And lbTel2.Text = "101" Then
            Timer1000.Enabled = True
        ElseIf goed3a.Visible = True And lbTel3.Text = "101" Then
            Timer1000.Enabled = True
        ElseIf goed3b.Visible = True And lbTel4.Text = "51" Then
            ' lbTel4 and lbTel5 end at "51" and are tested against goed3b rather than goed3a.
            Timer1000.Enabled = True
        ElseIf goed3b.Visible = True And lbTel5.Text = "51" Then
            Timer1000.Enabled = True
        End If
        ' Hiding the marks comes last because both chains above read them; run earlier, no step
        ' branch would match. Only one pair is cleared per tick, tested in the order 1, 2, 3.
        If goed1a.Visible = True Or goed1b.Visible = True Then
            ' Both marks of a pair are cleared whichever one was showing, so the next tick finds
            ' neither. This holds even though the step chain tests goed1a for lbTel1 to lbTel3 and
            ' goed1b for lbTel4 and lbTel5.
            goed1a.Visible = False
            goed1b.Visible = False
            ' raad1 and KlikX are hidden and raad0 is emptied here and in the goed2 branch. The
            ' goed3 branch below leaves all three as they are.
            raad1.Visible = False
            KlikX.Visible = False
            raad0.Text = ""
            ' info1 is shown after every step marked by goed1a or goed1b.
            info1.Visible = True
        ElseIf goed2a.Visible = True Or goed2b.Visible = True Then
            goed2a.Visible = False
            goed2b.Visible = False
            ' raad2 is the one control hidden only in the goed2 branch, much as raad1 is hidden
            ' only in the goed1 branch.
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = ""
        ElseIf goed3a.Visible = True Or goed3b.Visible = True Then
            ' The goed3 pair is tested last. If a goed1 or goed2 mark is still visible on this
            ' tick, the goed3 mark stays up until a later tick.
            goed3a.Visible = False
            goed3b.Visible = False
            ' After a final step the 2b answer fields are emptied.
            aftrektalT2b.Text = ""
            aftrektalE2b.Text = ""
            aftrekkerT2b.Text = ""
            aftrekkerE2b.Text = ""
            verschilT2b.Text = ""
            verschilE2b.Text = ""
        End If
    End Sub
End Class
