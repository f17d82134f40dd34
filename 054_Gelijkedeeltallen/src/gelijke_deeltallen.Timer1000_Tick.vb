' Runs a division drill on this form, where one tick of Timer1000 moves each of three exercise
' sets one field forward. A tick works in a fixed order. It first hides whichever "goed" feedback
' is showing. It then clears the worksheets if any counter sits on the last field of an exercise.
' Only after that does it advance lbTel7, lbTel8 and lbTel9, each in its own If chain, where each
' branch writes the given numbers for a new row or exercise and moves focus to the next field to
' fill. In sets a and b every row of one exercise shares one dividend, shown again as the product,
' while set d has the pupil type dividend, divisor and quotient in rows 2 to 4.
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Advances the drill by one field per tick for three independent exercise sets. lbTel7 drives
    ''' set a, lbTel8 drives set b, and lbTel9 drives set d. Each counter's Text is the step state,
    ''' and the handler moves it one step forward. Each set advances only while its own fout label
    ''' is hidden. A step therefore repeats until the answer in the focused field no longer shows an
    ''' error.
    ''' </summary>
    Private Sub Timer1000_Tick(sender As Object, e As EventArgs) Handles Timer1000.Tick
        ' Disabling first makes the timer one-shot. This handler runs once per second of delay and
        ' then stays idle until Enabled is set to True again. Without this line it would keep
        ' advancing the counters every second, whatever the pupil types.
        Timer1000.Enabled = False
        ' Only one ElseIf branch runs per tick, and set 1 is tested first. If "correct" labels
        ' from two sets were visible at once, only set 1's would be hidden on this tick.
        If goed1a.Visible = True Or goed1b.Visible = True Or goed1d.Visible = True Then
            ' All three set-1 goed labels are hidden together, so the test above needs only one of
            ' them to be showing; sets 2 and 3 below work the same way.
            goed1a.Visible = False
            goed1b.Visible = False
            goed1d.Visible = False
            ' KlikX is hidden in every branch of this If, so it disappears whenever any goed
            ' feedback is removed.
            raad1.Visible = False
            KlikX.Visible = False
            ' Restores the standard prompt with the pupil's name from tbNaam after the "correct"
            ' feedback is hidden.
            raad0.Text = "Tik in bij de knipperende cursor, " & (tbNaam.Text) & " ?"
        ElseIf goed2a.Visible = True Or goed2b.Visible = True Or goed2d.Visible = True Then
            goed2a.Visible = False
            goed2b.Visible = False
            goed2d.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Tik in bij de knipperende cursor, " & (tbNaam.Text) & " ?"
        ElseIf goed3a.Visible = True Or goed3b.Visible = True Or goed3d.Visible = True Then
            goed3a.Visible = False
            goed3b.Visible = False
            goed3d.Visible = False
            ' Sets 2 and 3 share raad2, so both branches hide the same label.
            raad2.Visible = False
            KlikX.Visible = False
            raad0.Text = "Tik in bij de knipperende cursor, " & (tbNaam.Text) & " ?"
        ElseIf goed1.Visible = True Then
            ' The plain goed1 label has a branch of its own that hides raad1 and KlikX but, unlike
            ' the three branches above, leaves the text of raad0 as it was.
            goed1.Visible = False
            raad1.Visible = False
            KlikX.Visible = False
        End If
        ' The sheets are cleared while the counters still hold their pre-advance values. This must
        ' stay above the three counter chains. A value listed here marks the last field of an
        ' exercise. If the clearing ran after the advance, it would see the next state, for
        ' example "41" instead of "34", and never fire. If the advance ran first and the clearing
        ' still matched, it would wipe the newly given numbers. Any one counter reaching its end
        ' value clears all three sheets, not just its own. For sets a and b the end values are the
        ' fourth step of row 4 (34, 74, ..., 274) plus 304, which ends a three-row exercise. For
        ' set d they are the multiples of ten from 10 to 120.
        If lbTel7.Text = "34" Or lbTel7.Text = "74" Or lbTel7.Text = "114" Or lbTel7.Text = "154" Or lbTel7.Text = "194" Or lbTel7.Text = "234" Or lbTel7.Text = "274" Or lbTel7.Text = "304" Or lbTel8.Text = "34" Or lbTel8.Text = "74" Or lbTel8.Text = "114" Or lbTel8.Text = "154" Or lbTel8.Text = "194" Or lbTel8.Text = "234" Or lbTel8.Text = "274" Or lbTel8.Text = "304" Or
            lbTel9.Text = "10" Or lbTel9.Text = "20" Or lbTel9.Text = "30" Or lbTel9.Text = "40" Or lbTel9.Text = "50" Or lbTel9.Text = "60" Or lbTel9.Text = "70" Or lbTel9.Text = "80" Or lbTel9.Text = "90" Or lbTel9.Text = "100" Or lbTel9.Text = "110" Or lbTel9.Text = "120" Then
            ' The backgrounds are set back to LightYellow on every field that the steps below
            ' either focus or fill in. deeltal1a, prod1a, deeltal1d and deler1d get no reset here.
            ' Their text is always overwritten when the next exercise starts.
            deler1a.BackColor = Color.LightYellow
            ' The clearing test does not look at fout1a, fout1b or fout1d. A counter that stays on
            ' an end value because its error label is showing therefore clears the sheets again on
            ' every tick that reaches this point.
            deler2a.BackColor = Color.LightYellow
            deler3a.BackColor = Color.LightYellow
            deler4a.BackColor = Color.LightYellow
            ' The list in the If above must hold the state that ends each exercise. Adding or
            ' removing a row or an exercise changes those end states, and a new end state missing
            ' from the list leaves the old answers on the sheet.
            quot1a.BackColor = Color.LightYellow
            quot2a.BackColor = Color.LightYellow
            quot3a.BackColor = Color.LightYellow
            quot4a.BackColor = Color.LightYellow
            ' Both factor columns are reset because every row of set a focuses the fac…1 field and
            ' then the fac…2 field.
            fac1a1.BackColor = Color.LightYellow
            fac2a1.BackColor = Color.LightYellow
            fac3a1.BackColor = Color.LightYellow
            fac4a1.BackColor = Color.LightYellow
            fac1a2.BackColor = Color.LightYellow
            fac2a2.BackColor = Color.LightYellow
            fac3a2.BackColor = Color.LightYellow
            fac4a2.BackColor = Color.LightYellow

            deler1b.BackColor = Color.LightYellow
            deler2b.BackColor = Color.LightYellow
            deler3b.BackColor = Color.LightYellow
            deler4b.BackColor = Color.LightYellow
            quot1b.BackColor = Color.LightYellow
            quot2b.BackColor = Color.LightYellow
            quot3b.BackColor = Color.LightYellow
            quot4b.BackColor = Color.LightYellow
            fac1b1.BackColor = Color.LightYellow
            fac2b1.BackColor = Color.LightYellow
            fac3b1.BackColor = Color.LightYellow
            fac4b1.BackColor = Color.LightYellow
            fac1b2.BackColor = Color.LightYellow
            fac2b2.BackColor = Color.LightYellow
            fac3b2.BackColor = Color.LightYellow
            fac4b2.BackColor = Color.LightYellow

            ' Set d resets dividend and divisor in rows 2 to 4 because the pupil types them there.
            ' Sets a and b reset only the divisor in those rows, since their dividends are written
            ' by the code.
            deeltal2d.BackColor = Color.LightYellow
            deeltal3d.BackColor = Color.LightYellow
            deeltal4d.BackColor = Color.LightYellow
            deler2d.BackColor = Color.LightYellow
            deler3d.BackColor = Color.LightYellow
            deler4d.BackColor = Color.LightYellow
            quot1d.BackColor = Color.LightYellow
            quot2d.BackColor = Color.LightYellow
            quot3d.BackColor = Color.LightYellow
            quot4d.BackColor = Color.LightYellow

            ' Row 1's given values, deeltal1a, prod1a and deler1a, are not cleared here. The next
            ' exercise writes them before focusing quot1a.
            deeltal2a.Text = ""
            deeltal3a.Text = ""
            deeltal4a.Text = ""
            ' Every step that writes a dividend in rows 2 to 4 writes the same number into that
            ' row's prod field, so both are emptied together and a new exercise never shows an old
            ' product.
            prod2a.Text = ""
            prod3a.Text = ""
            prod4a.Text = ""
            deler2a.Text = ""
            deler3a.Text = ""
            deler4a.Text = ""
            ' quot1a is emptied even though the other row-1 values stay, because quot1a is the
            ' first field focused in each new exercise and must start blank.
            quot1a.Text = ""
            quot2a.Text = ""
            quot3a.Text = ""
            quot4a.Text = ""
            fac1a1.Text = ""
            fac2a1.Text = ""
            fac3a1.Text = ""
            fac4a1.Text = ""
            fac1a2.Text = ""
            fac2a2.Text = ""
            fac3a2.Text = ""
            fac4a2.Text = ""
            hulp1a.Text = ""

            deeltal2b.Text = ""
            deeltal3b.Text = ""
            deeltal4b.Text = ""
            ' In set b the row-2 product field is prod02b, and every row-2 step of set b writes to
            ' it.
            prod02b.Text = ""
            prod3b.Text = ""
            prod4b.Text = ""
            deler2b.Text = ""
            deler3b.Text = ""
            deler4b.Text = ""
            quot1b.Text = ""
            quot2b.Text = ""
            quot3b.Text = ""
            quot4b.Text = ""
            fac1b1.Text = ""
            fac2b1.Text = ""
            fac3b1.Text = ""
            fac4b1.Text = ""
            fac1b2.Text = ""
            fac2b2.Text = ""
            fac3b2.Text = ""
            fac4b2.Text = ""
            hulp1b.Text = ""

            ' All three columns of rows 2 to 4 are emptied for set d, because each of those fields
            ' is focused for typing.
            deeltal2d.Text = ""
            deeltal3d.Text = ""
            deeltal4d.Text = ""
            deler2d.Text = ""
            deler3d.Text = ""
            deler4d.Text = ""
            ' quot1d goes blank with the rest, since each new set-d exercise starts by focusing it
            ' beside the freshly written deeltal1d and deler1d.
            quot1d.Text = ""
            quot2d.Text = ""
            quot3d.Text = ""
            quot4d.Text = ""
        End If
        'Label in beheer nemen
        If lbTel7.Text = "1" And Not (fout1a.Visible) Then
            ' The starting state "1" has quot1a already answered, so the first step here moves on
            ' to the first factor of row 1.
            lbTel7.Text = "2"
            ' If fout1a is visible, no branch of this chain matches, so this handler leaves lbTel7
            ' unchanged and moves no focus for set a; the next tick tests the same state again.
            fac1a1.Focus()
        ElseIf lbTel7.Text = "2" And Not (fout1a.Visible) Then
            ' The units digit of a state is the step within a row. The tens give row and exercise:
            ' for the first seven exercises, tens = 4 × (exercise − 1) + (row − 1). For example,
            ' the branch that sets 152 has tens 15 = 4 × 3 + 3, which is exercise 4 (dividend 40),
            ' row 4, and its units 2 focus quot4a.
            lbTel7.Text = "3"
            fac1a2.Focus()
        ElseIf lbTel7.Text = "3" And Not (fout1a.Visible) Then
            ' Row 1 takes three states (x1 to x3) and rows 2 to 4 take four (x1 to x4), because
            ' only the later rows also ask for a divisor.
            lbTel7.Text = "11"
            ' Every row of one exercise gets the same dividend, and prod always equals deeltal.
            ' This exercise uses 10 in rows 2 to 4. The Integer 10 becomes the text "10" because
            ' Option Strict is off. Writing it as a string would not change the result.
            deeltal2a.Text = 10
            ' To change an exercise's dividend, the same number is needed on both the deeltal and
            ' prod lines in every row of that exercise, and in set b's matching branches as well.
            prod2a.Text = "10"
            ' Rows 2 to 4 begin at an empty deler field, so the pupil's own divisor for the shared
            ' dividend comes first, then the quotient and both factors.
            deler2a.Focus()
        ElseIf lbTel7.Text = "11" And Not (fout1a.Visible) Then
            lbTel7.Text = "12"
            quot2a.Focus()
        ElseIf lbTel7.Text = "12" And Not (fout1a.Visible) Then
            lbTel7.Text = "13"
            fac2a1.Focus()
        ElseIf lbTel7.Text = "13" And Not (fout1a.Visible) Then
            lbTel7.Text = "14"
            fac2a2.Focus()
        ElseIf lbTel7.Text = "14" And Not (fout1a.Visible) Then
            ' Going from 14 to 21 skips units 5 to 9; each new row starts at units 1 of the next
            ' ten.
            lbTel7.Text = "21"
            deeltal3a.Text = 10
            prod3a.Text = "10"
            deler3a.Focus()
        ElseIf lbTel7.Text = "21" And Not (fout1a.Visible) Then
            lbTel7.Text = "22"
            quot3a.Focus()
        ElseIf lbTel7.Text = "22" And Not (fout1a.Visible) Then
            lbTel7.Text = "23"
            fac3a1.Focus()
        ElseIf lbTel7.Text = "23" And Not (fout1a.Visible) Then
            lbTel7.Text = "24"
            fac3a2.Focus()
        ElseIf lbTel7.Text = "24" And Not (fout1a.Visible) Then
            lbTel7.Text = "31"
            deeltal4a.Text = 10
            prod4a.Text = "10"
            deler4a.Focus()
        ElseIf lbTel7.Text = "31" And Not (fout1a.Visible) Then
            lbTel7.Text = "32"
            quot4a.Focus()
        ElseIf lbTel7.Text = "32" And Not (fout1a.Visible) Then
            lbTel7.Text = "33"
            fac4a1.Focus()
        ElseIf lbTel7.Text = "33" And Not (fout1a.Visible) Then
            lbTel7.Text = "34"
            ' State 34 puts focus on fac4a2, the last field of the exercise. The next tick that
            ' finds 34 with fout1a hidden both clears the sheets and starts the 20 exercise.
            fac4a2.Focus()
        ElseIf lbTel7.Text = "34" And Not (fout1a.Visible) Then
            ' The end of row 4 starts the next exercise. The given values are written after the
            ' clearing above has already run on this same tick.
            lbTel7.Text = "41"
            ' Dividend order in sets a and b is 10, 20, 30, 40, 12, 18, 24, 16, 36. Each row-1
            ' divisor is written together with its dividend: 20 and 2, 30 and 3, 40 and 4, 12 and
            ' 2, 18 and 2, 24 and 4, 16 and 2, 36 and 4.
            deeltal1a.Text = 20
            prod1a.Text = "20"
            ' Row 1 is a given start. With 20 and 2 the pupil answers the quotient 10 and then two
            ' factors whose product prod1a shows as 20.
            deler1a.Text = "2"
            quot1a.Focus()
        ElseIf lbTel7.Text = "41" And Not (fout1a.Visible) Then
            lbTel7.Text = "42"
            fac1a1.Focus()
        ElseIf lbTel7.Text = "42" And Not (fout1a.Visible) Then
            lbTel7.Text = "43"
            fac1a2.Focus()
        ElseIf lbTel7.Text = "43" And Not (fout1a.Visible) Then
            lbTel7.Text = "51"
            deeltal2a.Text = 20
            prod2a.Text = "20"
            deler2a.Focus()
        ElseIf lbTel7.Text = "51" And Not (fout1a.Visible) Then
            lbTel7.Text = "52"
            quot2a.Focus()
        ElseIf lbTel7.Text = "52" And Not (fout1a.Visible) Then
            lbTel7.Text = "53"
            fac2a1.Focus()
        ElseIf lbTel7.Text = "53" And Not (fout1a.Visible) Then
            lbTel7.Text = "54"
            fac2a2.Focus()
        ElseIf lbTel7.Text = "54" And Not (fout1a.Visible) Then
            lbTel7.Text = "61"
            deeltal3a.Text = 20
            prod3a.Text = "20"
            deler3a.Focus()
        ElseIf lbTel7.Text = "61" And Not (fout1a.Visible) Then
            lbTel7.Text = "62"
            quot3a.Focus()
        ElseIf lbTel7.Text = "62" And Not (fout1a.Visible) Then
            lbTel7.Text = "63"
            fac3a1.Focus()
        ElseIf lbTel7.Text = "63" And Not (fout1a.Visible) Then
            lbTel7.Text = "64"
            fac3a2.Focus()
        ElseIf lbTel7.Text = "64" And Not (fout1a.Visible) Then
            lbTel7.Text = "71"
            deeltal4a.Text = 20
            prod4a.Text = "20"
            deler4a.Focus()
        ElseIf lbTel7.Text = "71" And Not (fout1a.Visible) Then
            lbTel7.Text = "72"
            quot4a.Focus()
        ElseIf lbTel7.Text = "72" And Not (fout1a.Visible) Then
            lbTel7.Text = "73"
            fac4a1.Focus()
        ElseIf lbTel7.Text = "73" And Not (fout1a.Visible) Then
            lbTel7.Text = "74"
            fac4a2.Focus()
        ElseIf lbTel7.Text = "74" And Not (fout1a.Visible) Then
            lbTel7.Text = "81"
            deeltal1a.Text = 30
            prod1a.Text = "30"
            ' 30 over 3 gives a row-1 quotient of 10, the same as 20 over 2 and 40 over 4.
            deler1a.Text = "3"
            quot1a.Focus()
        ElseIf lbTel7.Text = "81" And Not (fout1a.Visible) Then
            lbTel7.Text = "82"
            fac1a1.Focus()
        ElseIf lbTel7.Text = "82" And Not (fout1a.Visible) Then
            lbTel7.Text = "83"
            fac1a2.Focus()
        ElseIf lbTel7.Text = "83" And Not (fout1a.Visible) Then
            lbTel7.Text = "91"
            deeltal2a.Text = 30
            prod2a.Text = "30"
            deler2a.Focus()
        ElseIf lbTel7.Text = "91" And Not (fout1a.Visible) Then
            lbTel7.Text = "92"
            quot2a.Focus()
        ElseIf lbTel7.Text = "92" And Not (fout1a.Visible) Then
            lbTel7.Text = "93"
            fac2a1.Focus()
        ElseIf lbTel7.Text = "93" And Not (fout1a.Visible) Then
            lbTel7.Text = "94"
            fac2a2.Focus()
        ElseIf lbTel7.Text = "94" And Not (fout1a.Visible) Then
            lbTel7.Text = "101"
            deeltal3a.Text = 30
            prod3a.Text = "30"
            deler3a.Focus()
        ElseIf lbTel7.Text = "101" And Not (fout1a.Visible) Then
            lbTel7.Text = "102"
            quot3a.Focus()
        ElseIf lbTel7.Text = "102" And Not (fout1a.Visible) Then
            lbTel7.Text = "103"
            fac3a1.Focus()
        ElseIf lbTel7.Text = "103" And Not (fout1a.Visible) Then
            lbTel7.Text = "104"
            fac3a2.Focus()
        ElseIf lbTel7.Text = "104" And Not (fout1a.Visible) Then
            lbTel7.Text = "111"
            deeltal4a.Text = 30
            prod4a.Text = "30"
            deler4a.Focus()
        ElseIf lbTel7.Text = "111" And Not (fout1a.Visible) Then
            lbTel7.Text = "112"
            quot4a.Focus()
        ElseIf lbTel7.Text = "112" And Not (fout1a.Visible) Then
            lbTel7.Text = "113"
            fac4a1.Focus()
        ElseIf lbTel7.Text = "113" And Not (fout1a.Visible) Then
            lbTel7.Text = "114"
            fac4a2.Focus()
        ElseIf lbTel7.Text = "114" And Not (fout1a.Visible) Then
            lbTel7.Text = "121"
            deeltal1a.Text = 40
            prod1a.Text = "40"
            ' The state set here has tens 12 = 4 × 3 + 0, which is exercise 4, row 1, matching
            ' this 40 over 4 row; the quotient is again 10.
            deler1a.Text = "4"
            quot1a.Focus()
        ElseIf lbTel7.Text = "121" And Not (fout1a.Visible) Then
            lbTel7.Text = "122"
            fac1a1.Focus()
        ElseIf lbTel7.Text = "122" And Not (fout1a.Visible) Then
            lbTel7.Text = "123"
            fac1a2.Focus()
        ElseIf lbTel7.Text = "123" And Not (fout1a.Visible) Then
            lbTel7.Text = "131"
            deeltal2a.Text = 40
            prod2a.Text = "40"
            deler2a.Focus()
        ElseIf lbTel7.Text = "131" And Not (fout1a.Visible) Then
            lbTel7.Text = "132"
            quot2a.Focus()
        ElseIf lbTel7.Text = "132" And Not (fout1a.Visible) Then
            lbTel7.Text = "133"
            fac2a1.Focus()
        ElseIf lbTel7.Text = "133" And Not (fout1a.Visible) Then
            lbTel7.Text = "134"
            fac2a2.Focus()
        ElseIf lbTel7.Text = "134" And Not (fout1a.Visible) Then
            lbTel7.Text = "141"
            deeltal3a.Text = 40
            prod3a.Text = "40"
            deler3a.Focus()
        ElseIf lbTel7.Text = "141" And Not (fout1a.Visible) Then
            lbTel7.Text = "142"
            quot3a.Focus()
        ElseIf lbTel7.Text = "142" And Not (fout1a.Visible) Then
            lbTel7.Text = "143"
            fac3a1.Focus()
        ElseIf lbTel7.Text = "143" And Not (fout1a.Visible) Then
            lbTel7.Text = "144"
            fac3a2.Focus()
        ElseIf lbTel7.Text = "144" And Not (fout1a.Visible) Then
            lbTel7.Text = "151"
            deeltal4a.Text = 40
            prod4a.Text = "40"
            deler4a.Focus()
        ElseIf lbTel7.Text = "151" And Not (fout1a.Visible) Then
            lbTel7.Text = "152"
            quot4a.Focus()
        ElseIf lbTel7.Text = "152" And Not (fout1a.Visible) Then
            lbTel7.Text = "153"
            fac4a1.Focus()
        ElseIf lbTel7.Text = "153" And Not (fout1a.Visible) Then
            lbTel7.Text = "154"
            fac4a2.Focus()
        ElseIf lbTel7.Text = "154" And Not (fout1a.Visible) Then
            lbTel7.Text = "161"
            deeltal1a.Text = 12
            prod1a.Text = "12"
            ' 12 over 2 gives a row-1 quotient of 6; this is the first exercise whose dividend is
            ' not a multiple of ten.
            deler1a.Text = "2"
            quot1a.Focus()
        ElseIf lbTel7.Text = "161" And Not (fout1a.Visible) Then
            lbTel7.Text = "162"
            fac1a1.Focus()
        ElseIf lbTel7.Text = "162" And Not (fout1a.Visible) Then
            lbTel7.Text = "163"
            fac1a2.Focus()
        ElseIf lbTel7.Text = "163" And Not (fout1a.Visible) Then
            lbTel7.Text = "171"
            deeltal2a.Text = 12
            prod2a.Text = "12"
            deler2a.Focus()
        ElseIf lbTel7.Text = "171" And Not (fout1a.Visible) Then
            lbTel7.Text = "172"
            quot2a.Focus()
        ElseIf lbTel7.Text = "172" And Not (fout1a.Visible) Then
            lbTel7.Text = "173"
            fac2a1.Focus()
        ElseIf lbTel7.Text = "173" And Not (fout1a.Visible) Then
            lbTel7.Text = "174"
            fac2a2.Focus()
        ElseIf lbTel7.Text = "174" And Not (fout1a.Visible) Then
            lbTel7.Text = "181"
            deeltal3a.Text = 12
            prod3a.Text = "12"
            deler3a.Focus()
        ElseIf lbTel7.Text = "181" And Not (fout1a.Visible) Then
            lbTel7.Text = "182"
            quot3a.Focus()
        ElseIf lbTel7.Text = "182" And Not (fout1a.Visible) Then
            lbTel7.Text = "183"
            fac3a1.Focus()
        ElseIf lbTel7.Text = "183" And Not (fout1a.Visible) Then
            lbTel7.Text = "184"
            fac3a2.Focus()
        ElseIf lbTel7.Text = "184" And Not (fout1a.Visible) Then
            lbTel7.Text = "191"
            deeltal4a.Text = 12
            prod4a.Text = "12"
            deler4a.Focus()
        ElseIf lbTel7.Text = "191" And Not (fout1a.Visible) Then
            lbTel7.Text = "192"
            quot4a.Focus()
        ElseIf lbTel7.Text = "192" And Not (fout1a.Visible) Then
            lbTel7.Text = "193"
            fac4a1.Focus()
        ElseIf lbTel7.Text = "193" And Not (fout1a.Visible) Then
            lbTel7.Text = "194"
            fac4a2.Focus()
        ElseIf lbTel7.Text = "194" And Not (fout1a.Visible) Then
            lbTel7.Text = "201"
            deeltal1a.Text = 18
            prod1a.Text = "18"
            ' 18 over 2 gives a row-1 quotient of 9.
            deler1a.Text = "2"
            quot1a.Focus()
        ElseIf lbTel7.Text = "201" And Not (fout1a.Visible) Then
            lbTel7.Text = "202"
            fac1a1.Focus()
        ElseIf lbTel7.Text = "202" And Not (fout1a.Visible) Then
            lbTel7.Text = "203"
            fac1a2.Focus()
        ElseIf lbTel7.Text = "203" And Not (fout1a.Visible) Then
            lbTel7.Text = "211"
            deeltal2a.Text = 18
            prod2a.Text = "18"
            deler2a.Focus()
        ElseIf lbTel7.Text = "211" And Not (fout1a.Visible) Then
            lbTel7.Text = "212"
            quot2a.Focus()
        ElseIf lbTel7.Text = "212" And Not (fout1a.Visible) Then
            lbTel7.Text = "213"
            fac2a1.Focus()
        ElseIf lbTel7.Text = "213" And Not (fout1a.Visible) Then
            lbTel7.Text = "214"
            fac2a2.Focus()
        ElseIf lbTel7.Text = "214" And Not (fout1a.Visible) Then
            lbTel7.Text = "221"
            deeltal3a.Text = 18
            prod3a.Text = "18"
            deler3a.Focus()
        ElseIf lbTel7.Text = "221" And Not (fout1a.Visible) Then
            lbTel7.Text = "222"
            quot3a.Focus()
        ElseIf lbTel7.Text = "222" And Not (fout1a.Visible) Then
            lbTel7.Text = "223"
            fac3a1.Focus()
        ElseIf lbTel7.Text = "223" And Not (fout1a.Visible) Then
            lbTel7.Text = "224"
            fac3a2.Focus()
        ElseIf lbTel7.Text = "224" And Not (fout1a.Visible) Then
            lbTel7.Text = "231"
            deeltal4a.Text = 18
            prod4a.Text = "18"
            deler4a.Focus()
        ElseIf lbTel7.Text = "231" And Not (fout1a.Visible) Then
            lbTel7.Text = "232"
            quot4a.Focus()
        ElseIf lbTel7.Text = "232" And Not (fout1a.Visible) Then
            lbTel7.Text = "233"
            fac4a1.Focus()
        ElseIf lbTel7.Text = "233" And Not (fout1a.Visible) Then
            lbTel7.Text = "234"
            fac4a2.Focus()
        ElseIf lbTel7.Text = "234" And Not (fout1a.Visible) Then
            lbTel7.Text = "241"
            deeltal1a.Text = 24
            prod1a.Text = "24"
            ' 24 over 4 gives 6. This is the seventh exercise, and its last state 274 has tens 27
            ' = 4 × 6 + 3, row 4, which is why 274 is on the clearing list.
            deler1a.Text = "4"
            quot1a.Focus()
        ElseIf lbTel7.Text = "241" And Not (fout1a.Visible) Then
            lbTel7.Text = "242"
            fac1a1.Focus()
        ElseIf lbTel7.Text = "242" And Not (fout1a.Visible) Then
            lbTel7.Text = "243"
            fac1a2.Focus()
        ElseIf lbTel7.Text = "243" And Not (fout1a.Visible) Then
            lbTel7.Text = "251"
            deeltal2a.Text = 24
            prod2a.Text = "24"
            deler2a.Focus()
        ElseIf lbTel7.Text = "251" And Not (fout1a.Visible) Then
            lbTel7.Text = "252"
            quot2a.Focus()
        ElseIf lbTel7.Text = "252" And Not (fout1a.Visible) Then
            lbTel7.Text = "253"
            fac2a1.Focus()
        ElseIf lbTel7.Text = "253" And Not (fout1a.Visible) Then
            lbTel7.Text = "254"
            fac2a2.Focus()
        ElseIf lbTel7.Text = "254" And Not (fout1a.Visible) Then
            lbTel7.Text = "261"
            deeltal3a.Text = 24
            prod3a.Text = "24"
            deler3a.Focus()
        ElseIf lbTel7.Text = "261" And Not (fout1a.Visible) Then
            lbTel7.Text = "262"
            quot3a.Focus()
        ElseIf lbTel7.Text = "262" And Not (fout1a.Visible) Then
            lbTel7.Text = "263"
            fac3a1.Focus()
        ElseIf lbTel7.Text = "263" And Not (fout1a.Visible) Then
            lbTel7.Text = "264"
            fac3a2.Focus()
        ElseIf lbTel7.Text = "264" And Not (fout1a.Visible) Then
            lbTel7.Text = "271"
            deeltal4a.Text = 24
            prod4a.Text = "24"
            deler4a.Focus()
        ElseIf lbTel7.Text = "271" And Not (fout1a.Visible) Then
            lbTel7.Text = "272"
            quot4a.Focus()
        ElseIf lbTel7.Text = "272" And Not (fout1a.Visible) Then
            lbTel7.Text = "273"
            fac4a1.Focus()
        ElseIf lbTel7.Text = "273" And Not (fout1a.Visible) Then
            lbTel7.Text = "274"
            fac4a2.Focus()
        ElseIf lbTel7.Text = "274" And Not (fout1a.Visible) Then
            ' The dividend 16 exercise runs only rows 1 to 3, through states 281 to 304. The state
            ' "304" therefore goes straight to the next exercise and is included in the clearing
            ' list.
            lbTel7.Text = "281"
            deeltal1a.Text = 16
            prod1a.Text = "16"
            ' 16 over 2 gives a row-1 quotient of 8.
            deler1a.Text = "2"
            quot1a.Focus()
        ElseIf lbTel7.Text = "281" And Not (fout1a.Visible) Then
            lbTel7.Text = "282"
            fac1a1.Focus()
        ElseIf lbTel7.Text = "282" And Not (fout1a.Visible) Then
            lbTel7.Text = "283"
            fac1a2.Focus()
        ElseIf lbTel7.Text = "283" And Not (fout1a.Visible) Then
            lbTel7.Text = "291"
            deeltal2a.Text = 16
            prod2a.Text = "16"
            deler2a.Focus()
        ElseIf lbTel7.Text = "291" And Not (fout1a.Visible) Then
            lbTel7.Text = "292"
            quot2a.Focus()
        ElseIf lbTel7.Text = "292" And Not (fout1a.Visible) Then
            lbTel7.Text = "293"
            fac2a1.Focus()
        ElseIf lbTel7.Text = "293" And Not (fout1a.Visible) Then
            lbTel7.Text = "294"
            fac2a2.Focus()
        ElseIf lbTel7.Text = "294" And Not (fout1a.Visible) Then
            lbTel7.Text = "301"
            ' Row 3 is the last row of the 16 exercise, so deeltal4a and prod4a are not written
            ' again and keep the empty text left by the clearing at state 274.
            deeltal3a.Text = 16
            prod3a.Text = "16"
            deler3a.Focus()
        ElseIf lbTel7.Text = "301" And Not (fout1a.Visible) Then
            lbTel7.Text = "302"
            quot3a.Focus()
        ElseIf lbTel7.Text = "302" And Not (fout1a.Visible) Then
            lbTel7.Text = "303"
            fac3a1.Focus()
        ElseIf lbTel7.Text = "303" And Not (fout1a.Visible) Then
            lbTel7.Text = "304"
            fac3a2.Focus()
        ElseIf lbTel7.Text = "304" And Not (fout1a.Visible) Then
            ' The last exercise is 36 divided by 4, with rows 1 to 3, and it ends at state 334. No
            ' branch matches 334, so later ticks leave lbTel7 unchanged, and 334 does not clear
            ' the sheets.
            lbTel7.Text = "311"
            ' From here the tens no longer follow 4 × (exercise − 1) + (row − 1). The 36 exercise
            ' is the ninth, but it starts at 311, where that formula would give row 4 of exercise
            ' 8, because the 16 exercise has only three rows.
            deeltal1a.Text = 36
            prod1a.Text = "36"
            ' 36 over 4 gives a row-1 quotient of 9.
            deler1a.Text = "4"
            quot1a.Focus()
        ElseIf lbTel7.Text = "311" And Not (fout1a.Visible) Then
            lbTel7.Text = "312"
            fac1a1.Focus()
        ElseIf lbTel7.Text = "312" And Not (fout1a.Visible) Then
            lbTel7.Text = "313"
            fac1a2.Focus()
        ElseIf lbTel7.Text = "313" And Not (fout1a.Visible) Then
            lbTel7.Text = "321"
            deeltal2a.Text = 36
            prod2a.Text = "36"
            deler2a.Focus()
        ElseIf lbTel7.Text = "321" And Not (fout1a.Visible) Then
            lbTel7.Text = "322"
            quot2a.Focus()
        ElseIf lbTel7.Text = "322" And Not (fout1a.Visible) Then
            lbTel7.Text = "323"
            fac2a1.Focus()
        ElseIf lbTel7.Text = "323" And Not (fout1a.Visible) Then
            lbTel7.Text = "324"
            fac2a2.Focus()
        ElseIf lbTel7.Text = "324" And Not (fout1a.Visible) Then
            lbTel7.Text = "331"
            ' Row 3 is also the last written row for 36, so row 4 stays empty from the clearing at
            ' state 304.
            deeltal3a.Text = 36
            prod3a.Text = "36"
            deler3a.Focus()
        ElseIf lbTel7.Text = "331" And Not (fout1a.Visible) Then
            lbTel7.Text = "332"
            quot3a.Focus()
        ElseIf lbTel7.Text = "332" And Not (fout1a.Visible) Then
            lbTel7.Text = "333"
            fac3a1.Focus()
        ElseIf lbTel7.Text = "333" And Not (fout1a.Visible) Then
            lbTel7.Text = "334"
            fac3a2.Focus()
        End If

        'Label in beheer nemen
        If lbTel8.Text = "1" And Not (fout1b.Visible) Then
            ' Set b uses the same state numbers, dividends and row-1 divisors as set a, but it
            ' tests fout1b and fills only b fields, so lbTel8 can stand at a different state from
            ' lbTel7.
            lbTel8.Text = "2"
            ' When more than one chain advances on one tick, their Focus calls run in the order a,
            ' b, d, so a later successful call takes focus away from an earlier one.
            fac1b1.Focus()
        ElseIf lbTel8.Text = "2" And Not (fout1b.Visible) Then
            lbTel8.Text = "3"
            fac1b2.Focus()
        ElseIf lbTel8.Text = "3" And Not (fout1b.Visible) Then
            lbTel8.Text = "11"
            ' The Integer 10 becomes "10" by the same implicit conversion used for set a.
            deeltal2b.Text = 10
            prod02b.Text = "10"
            deler2b.Focus()
        ElseIf lbTel8.Text = "11" And Not (fout1b.Visible) Then
            lbTel8.Text = "12"
            quot2b.Focus()
        ElseIf lbTel8.Text = "12" And Not (fout1b.Visible) Then
            lbTel8.Text = "13"
            fac2b1.Focus()
        ElseIf lbTel8.Text = "13" And Not (fout1b.Visible) Then
            lbTel8.Text = "14"
            fac2b2.Focus()
        ElseIf lbTel8.Text = "14" And Not (fout1b.Visible) Then
            lbTel8.Text = "21"
            deeltal3b.Text = 10
            prod3b.Text = "10"
            deler3b.Focus()
        ElseIf lbTel8.Text = "21" And Not (fout1b.Visible) Then
            lbTel8.Text = "22"
            quot3b.Focus()
        ElseIf lbTel8.Text = "22" And Not (fout1b.Visible) Then
            lbTel8.Text = "23"
            fac3b1.Focus()
        ElseIf lbTel8.Text = "23" And Not (fout1b.Visible) Then
            lbTel8.Text = "24"
            fac3b2.Focus()
        ElseIf lbTel8.Text = "24" And Not (fout1b.Visible) Then
            lbTel8.Text = "31"
            deeltal4b.Text = 10
            prod4b.Text = "10"
            deler4b.Focus()
        ElseIf lbTel8.Text = "31" And Not (fout1b.Visible) Then
            lbTel8.Text = "32"
            quot4b.Focus()
        ElseIf lbTel8.Text = "32" And Not (fout1b.Visible) Then
            lbTel8.Text = "33"
            fac4b1.Focus()
        ElseIf lbTel8.Text = "33" And Not (fout1b.Visible) Then
            lbTel8.Text = "34"
            fac4b2.Focus()
        ElseIf lbTel8.Text = "34" And Not (fout1b.Visible) Then
            lbTel8.Text = "41"
            deeltal1b.Text = 20
            prod1b.Text = "20"
            deler1b.Text = "2"
            quot1b.Focus()
        ElseIf lbTel8.Text = "41" And Not (fout1b.Visible) Then
            lbTel8.Text = "42"
            fac1b1.Focus()
        ElseIf lbTel8.Text = "42" And Not (fout1b.Visible) Then
            lbTel8.Text = "43"
            fac1b2.Focus()
        ElseIf lbTel8.Text = "43" And Not (fout1b.Visible) Then
            lbTel8.Text = "51"
            deeltal2b.Text = 20
            prod02b.Text = "20"
            deler2b.Focus()
        ElseIf lbTel8.Text = "51" And Not (fout1b.Visible) Then
            lbTel8.Text = "52"
            quot2b.Focus()
        ElseIf lbTel8.Text = "52" And Not (fout1b.Visible) Then
            lbTel8.Text = "53"
            fac2b1.Focus()
        ElseIf lbTel8.Text = "53" And Not (fout1b.Visible) Then
            lbTel8.Text = "54"
            fac2b2.Focus()
        ElseIf lbTel8.Text = "54" And Not (fout1b.Visible) Then
            lbTel8.Text = "61"
            deeltal3b.Text = 20
            prod3b.Text = "20"
            deler3b.Focus()
        ElseIf lbTel8.Text = "61" And Not (fout1b.Visible) Then
            lbTel8.Text = "62"
            quot3b.Focus()
        ElseIf lbTel8.Text = "62" And Not (fout1b.Visible) Then
            lbTel8.Text = "63"
            fac3b1.Focus()
        ElseIf lbTel8.Text = "63" And Not (fout1b.Visible) Then
            lbTel8.Text = "64"
            fac3b2.Focus()
        ElseIf lbTel8.Text = "64" And Not (fout1b.Visible) Then
            lbTel8.Text = "71"
            deeltal4b.Text = 20
            prod4b.Text = "20"
            deler4b.Focus()
        ElseIf lbTel8.Text = "71" And Not (fout1b.Visible) Then
            lbTel8.Text = "72"
            quot4b.Focus()
        ElseIf lbTel8.Text = "72" And Not (fout1b.Visible) Then
            lbTel8.Text = "73"
            fac4b1.Focus()
        ElseIf lbTel8.Text = "73" And Not (fout1b.Visible) Then
            lbTel8.Text = "74"
            fac4b2.Focus()
        ElseIf lbTel8.Text = "74" And Not (fout1b.Visible) Then
            lbTel8.Text = "81"
            deeltal1b.Text = 30
            prod1b.Text = "30"
            deler1b.Text = "3"
            quot1b.Focus()
        ElseIf lbTel8.Text = "81" And Not (fout1b.Visible) Then
            lbTel8.Text = "82"
            fac1b1.Focus()
        ElseIf lbTel8.Text = "82" And Not (fout1b.Visible) Then
            lbTel8.Text = "83"
            fac1b2.Focus()
        ElseIf lbTel8.Text = "83" And Not (fout1b.Visible) Then
            lbTel8.Text = "91"
            deeltal2b.Text = 30
            prod02b.Text = "30"
            deler2b.Focus()
        ElseIf lbTel8.Text = "91" And Not (fout1b.Visible) Then
            lbTel8.Text = "92"
            quot2b.Focus()
        ElseIf lbTel8.Text = "92" And Not (fout1b.Visible) Then
            lbTel8.Text = "93"
            fac2b1.Focus()
        ElseIf lbTel8.Text = "93" And Not (fout1b.Visible) Then
            lbTel8.Text = "94"
            fac2b2.Focus()
        ElseIf lbTel8.Text = "94" And Not (fout1b.Visible) Then
            lbTel8.Text = "101"
            deeltal3b.Text = 30
            prod3b.Text = "30"
            deler3b.Focus()
        ElseIf lbTel8.Text = "101" And Not (fout1b.Visible) Then
            lbTel8.Text = "102"
            quot3b.Focus()
        ElseIf lbTel8.Text = "102" And Not (fout1b.Visible) Then
            lbTel8.Text = "103"
            fac3b1.Focus()
        ElseIf lbTel8.Text = "103" And Not (fout1b.Visible) Then
            lbTel8.Text = "104"
            fac3b2.Focus()
        ElseIf lbTel8.Text = "104" And Not (fout1b.Visible) Then
            lbTel8.Text = "111"
            deeltal4b.Text = 30
            prod4b.Text = "30"
            deler4b.Focus()
        ElseIf lbTel8.Text = "111" And Not (fout1b.Visible) Then
            lbTel8.Text = "112"
            quot4b.Focus()
        ElseIf lbTel8.Text = "112" And Not (fout1b.Visible) Then
            lbTel8.Text = "113"
            fac4b1.Focus()
        ElseIf lbTel8.Text = "113" And Not (fout1b.Visible) Then
            lbTel8.Text = "114"
            fac4b2.Focus()
        ElseIf lbTel8.Text = "114" And Not (fout1b.Visible) Then
            lbTel8.Text = "121"
            deeltal1b.Text = 40
            prod1b.Text = "40"
            deler1b.Text = "4"
            quot1b.Focus()
        ElseIf lbTel8.Text = "121" And Not (fout1b.Visible) Then
            lbTel8.Text = "122"
            fac1b1.Focus()
        ElseIf lbTel8.Text = "122" And Not (fout1b.Visible) Then
            lbTel8.Text = "123"
            fac1b2.Focus()
        ElseIf lbTel8.Text = "123" And Not (fout1b.Visible) Then
            lbTel8.Text = "131"
            deeltal2b.Text = 40
            prod02b.Text = "40"
            deler2b.Focus()
        ElseIf lbTel8.Text = "131" And Not (fout1b.Visible) Then
            lbTel8.Text = "132"
            quot2b.Focus()
        ElseIf lbTel8.Text = "132" And Not (fout1b.Visible) Then
            lbTel8.Text = "133"
            fac2b1.Focus()
        ElseIf lbTel8.Text = "133" And Not (fout1b.Visible) Then
            lbTel8.Text = "134"
            fac2b2.Focus()
        ElseIf lbTel8.Text = "134" And Not (fout1b.Visible) Then
            lbTel8.Text = "141"
            deeltal3b.Text = 40
            prod3b.Text = "40"
            deler3b.Focus()
        ElseIf lbTel8.Text = "141" And Not (fout1b.Visible) Then
            lbTel8.Text = "142"
            quot3b.Focus()
        ElseIf lbTel8.Text = "142" And Not (fout1b.Visible) Then
            lbTel8.Text = "143"
            fac3b1.Focus()
        ElseIf lbTel8.Text = "143" And Not (fout1b.Visible) Then
            lbTel8.Text = "144"
            fac3b2.Focus()
        ElseIf lbTel8.Text = "144" And Not (fout1b.Visible) Then
            lbTel8.Text = "151"
            deeltal4b.Text = 40
            prod4b.Text = "40"
            deler4b.Focus()
        ElseIf lbTel8.Text = "151" And Not (fout1b.Visible) Then
            lbTel8.Text = "152"
            quot4b.Focus()
        ElseIf lbTel8.Text = "152" And Not (fout1b.Visible) Then
            lbTel8.Text = "153"
            fac4b1.Focus()
        ElseIf lbTel8.Text = "153" And Not (fout1b.Visible) Then
            lbTel8.Text = "154"
            fac4b2.Focus()
        ElseIf lbTel8.Text = "154" And Not (fout1b.Visible) Then
            lbTel8.Text = "161"
            deeltal1b.Text = 12
            prod1b.Text = "12"
            deler1b.Text = "2"
            quot1b.Focus()
        ElseIf lbTel8.Text = "161" And Not (fout1b.Visible) Then
            lbTel8.Text = "162"
            fac1b1.Focus()
        ElseIf lbTel8.Text = "162" And Not (fout1b.Visible) Then
            lbTel8.Text = "163"
            fac1b2.Focus()
        ElseIf lbTel8.Text = "163" And Not (fout1b.Visible) Then
            lbTel8.Text = "171"
            deeltal2b.Text = 12
            prod02b.Text = "12"
            deler2b.Focus()
        ElseIf lbTel8.Text = "171" And Not (fout1b.Visible) Then
            lbTel8.Text = "172"
            quot2b.Focus()
        ElseIf lbTel8.Text = "172" And Not (fout1b.Visible) Then
            lbTel8.Text = "173"
            fac2b1.Focus()
        ElseIf lbTel8.Text = "173" And Not (fout1b.Visible) Then
            lbTel8.Text = "174"
            fac2b2.Focus()
        ElseIf lbTel8.Text = "174" And Not (fout1b.Visible) Then
            lbTel8.Text = "181"
            deeltal3b.Text = 12
            prod3b.Text = "12"
            deler3b.Focus()
        ElseIf lbTel8.Text = "181" And Not (fout1b.Visible) Then
            lbTel8.Text = "182"
            quot3b.Focus()
        ElseIf lbTel8.Text = "182" And Not (fout1b.Visible) Then
            lbTel8.Text = "183"
            fac3b1.Focus()
        ElseIf lbTel8.Text = "183" And Not (fout1b.Visible) Then
            lbTel8.Text = "184"
            fac3b2.Focus()
        ElseIf lbTel8.Text = "184" And Not (fout1b.Visible) Then
            lbTel8.Text = "191"
            deeltal4b.Text = 12
            prod4b.Text = "12"
            deler4b.Focus()
        ElseIf lbTel8.Text = "191" And Not (fout1b.Visible) Then
            lbTel8.Text = "192"
            quot4b.Focus()
        ElseIf lbTel8.Text = "192" And Not (fout1b.Visible) Then
            lbTel8.Text = "193"
            fac4b1.Focus()
        ElseIf lbTel8.Text = "193" And Not (fout1b.Visible) Then
            lbTel8.Text = "194"
            fac4b2.Focus()
        ElseIf lbTel8.Text = "194" And Not (fout1b.Visible) Then
            lbTel8.Text = "201"
            deeltal1b.Text = 18
            prod1b.Text = "18"
            deler1b.Text = "2"
            quot1b.Focus()
        ElseIf lbTel8.Text = "201" And Not (fout1b.Visible) Then
            lbTel8.Text = "202"
            fac1b1.Focus()
        ElseIf lbTel8.Text = "202" And Not (fout1b.Visible) Then
            lbTel8.Text = "203"
            fac1b2.Focus()
        ElseIf lbTel8.Text = "203" And Not (fout1b.Visible) Then
            lbTel8.Text = "211"
            deeltal2b.Text = 18
            prod02b.Text = "18"
            deler2b.Focus()
        ElseIf lbTel8.Text = "211" And Not (fout1b.Visible) Then
            lbTel8.Text = "212"
            quot2b.Focus()
        ElseIf lbTel8.Text = "212" And Not (fout1b.Visible) Then
            lbTel8.Text = "213"
            fac2b1.Focus()
        ElseIf lbTel8.Text = "213" And Not (fout1b.Visible) Then
            lbTel8.Text = "214"
            fac2b2.Focus()
        ElseIf lbTel8.Text = "214" And Not (fout1b.Visible) Then
            lbTel8.Text = "221"
            deeltal3b.Text = 18
            prod3b.Text = "18"
            deler3b.Focus()
        ElseIf lbTel8.Text = "221" And Not (fout1b.Visible) Then
            lbTel8.Text = "222"
            quot3b.Focus()
        ElseIf lbTel8.Text = "222" And Not (fout1b.Visible) Then
            lbTel8.Text = "223"
            fac3b1.Focus()
        ElseIf lbTel8.Text = "223" And Not (fout1b.Visible) Then
            lbTel8.Text = "224"
            fac3b2.Focus()
        ElseIf lbTel8.Text = "224" And Not (fout1b.Visible) Then
            lbTel8.Text = "231"
            deeltal4b.Text = 18
            prod4b.Text = "18"
            deler4b.Focus()
        ElseIf lbTel8.Text = "231" And Not (fout1b.Visible) Then
            lbTel8.Text = "232"
            quot4b.Focus()
        ElseIf lbTel8.Text = "232" And Not (fout1b.Visible) Then
            lbTel8.Text = "233"
            fac4b1.Focus()
        ElseIf lbTel8.Text = "233" And Not (fout1b.Visible) Then
            lbTel8.Text = "234"
            fac4b2.Focus()
        ElseIf lbTel8.Text = "234" And Not (fout1b.Visible) Then
            lbTel8.Text = "241"
            deeltal1b.Text = 24
            prod1b.Text = "24"
            deler1b.Text = "4"
            quot1b.Focus()
        ElseIf lbTel8.Text = "241" And Not (fout1b.Visible) Then
            lbTel8.Text = "242"
            fac1b1.Focus()
        ElseIf lbTel8.Text = "242" And Not (fout1b.Visible) Then
            lbTel8.Text = "243"
            fac1b2.Focus()
        ElseIf lbTel8.Text = "243" And Not (fout1b.Visible) Then
            lbTel8.Text = "251"
            deeltal2b.Text = 24
            prod02b.Text = "24"
            deler2b.Focus()
        ElseIf lbTel8.Text = "251" And Not (fout1b.Visible) Then
            lbTel8.Text = "252"
            quot2b.Focus()
        ElseIf lbTel8.Text = "252" And Not (fout1b.Visible) Then
            lbTel8.Text = "253"
            fac2b1.Focus()
        ElseIf lbTel8.Text = "253" And Not (fout1b.Visible) Then
            lbTel8.Text = "254"
            fac2b2.Focus()
        ElseIf lbTel8.Text = "254" And Not (fout1b.Visible) Then
            lbTel8.Text = "261"
            deeltal3b.Text = 24
            prod3b.Text = "24"
            deler3b.Focus()
        ElseIf lbTel8.Text = "261" And Not (fout1b.Visible) Then
            lbTel8.Text = "262"
            quot3b.Focus()
        ElseIf lbTel8.Text = "262" And Not (fout1b.Visible) Then
            lbTel8.Text = "263"
            fac3b1.Focus()
        ElseIf lbTel8.Text = "263" And Not (fout1b.Visible) Then
            lbTel8.Text = "264"
            fac3b2.Focus()
        ElseIf lbTel8.Text = "264" And Not (fout1b.Visible) Then
            lbTel8.Text = "271"
            deeltal4b.Text = 24
            prod4b.Text = "24"
            deler4b.Focus()
        ElseIf lbTel8.Text = "271" And Not (fout1b.Visible) Then
            lbTel8.Text = "272"
            quot4b.Focus()
        ElseIf lbTel8.Text = "272" And Not (fout1b.Visible) Then
            lbTel8.Text = "273"
            fac4b1.Focus()
        ElseIf lbTel8.Text = "273" And Not (fout1b.Visible) Then
            lbTel8.Text = "274"
            fac4b2.Focus()
        ElseIf lbTel8.Text = "274" And Not (fout1b.Visible) Then
            lbTel8.Text = "281"
            ' As in set a, the 16 exercise stops after row 3. The tick at 304 then starts 36 while
            ' row 4 of the b sheet is still empty from the clearing at 274.
            deeltal1b.Text = 16
            prod1b.Text = "16"
            deler1b.Text = "2"
            quot1b.Focus()
        ElseIf lbTel8.Text = "281" And Not (fout1b.Visible) Then
            lbTel8.Text = "282"
            fac1b1.Focus()
        ElseIf lbTel8.Text = "282" And Not (fout1b.Visible) Then
            lbTel8.Text = "283"
            fac1b2.Focus()
        ElseIf lbTel8.Text = "283" And Not (fout1b.Visible) Then
            lbTel8.Text = "291"
            deeltal2b.Text = 16
            prod02b.Text = "16"
            deler2b.Focus()
        ElseIf lbTel8.Text = "291" And Not (fout1b.Visible) Then
            lbTel8.Text = "292"
            quot2b.Focus()
        ElseIf lbTel8.Text = "292" And Not (fout1b.Visible) Then
            lbTel8.Text = "293"
            fac2b1.Focus()
        ElseIf lbTel8.Text = "293" And Not (fout1b.Visible) Then
            lbTel8.Text = "294"
            fac2b2.Focus()
        ElseIf lbTel8.Text = "294" And Not (fout1b.Visible) Then
            lbTel8.Text = "301"
            deeltal3b.Text = 16
            prod3b.Text = "16"
            deler3b.Focus()
        ElseIf lbTel8.Text = "301" And Not (fout1b.Visible) Then
            lbTel8.Text = "302"
            quot3b.Focus()
        ElseIf lbTel8.Text = "302" And Not (fout1b.Visible) Then
            lbTel8.Text = "303"
            fac3b1.Focus()
        ElseIf lbTel8.Text = "303" And Not (fout1b.Visible) Then
            lbTel8.Text = "304"
            fac3b2.Focus()
        ElseIf lbTel8.Text = "304" And Not (fout1b.Visible) Then
            lbTel8.Text = "311"
            deeltal1b.Text = 36
            prod1b.Text = "36"
            ' Set b gives 36 the divisor 4, as set a does, so row 1's quotient is 9.
            deler1b.Text = "4"
            quot1b.Focus()
        ElseIf lbTel8.Text = "311" And Not (fout1b.Visible) Then
            lbTel8.Text = "312"
            fac1b1.Focus()
        ElseIf lbTel8.Text = "312" And Not (fout1b.Visible) Then
            lbTel8.Text = "313"
            fac1b2.Focus()
        ElseIf lbTel8.Text = "313" And Not (fout1b.Visible) Then
            lbTel8.Text = "321"
            deeltal2b.Text = 36
            prod02b.Text = "36"
            deler2b.Focus()
        ElseIf lbTel8.Text = "321" And Not (fout1b.Visible) Then
            lbTel8.Text = "322"
            quot2b.Focus()
        ElseIf lbTel8.Text = "322" And Not (fout1b.Visible) Then
            lbTel8.Text = "323"
            fac2b1.Focus()
        ElseIf lbTel8.Text = "323" And Not (fout1b.Visible) Then
            lbTel8.Text = "324"
            fac2b2.Focus()
        ElseIf lbTel8.Text = "324" And Not (fout1b.Visible) Then
            lbTel8.Text = "331"
            deeltal3b.Text = 36
            prod3b.Text = "36"
            deler3b.Focus()
        ElseIf lbTel8.Text = "331" And Not (fout1b.Visible) Then
            lbTel8.Text = "332"
            quot3b.Focus()
        ElseIf lbTel8.Text = "332" And Not (fout1b.Visible) Then
            lbTel8.Text = "333"
            fac3b1.Focus()
        ElseIf lbTel8.Text = "333" And Not (fout1b.Visible) Then
            ' Set b's chain also stops at 334. lbTel8 keeps that value on later ticks, and because
            ' 334 is not a clearing value the last b sheet stays filled.
            lbTel8.Text = "334"
            fac3b2.Focus()
        End If

        'Label in beheer nemen
        If lbTel9.Text = "1" And Not (fout1d.Visible) Then
            ' Unlike sets a and b, nothing is filled into rows 2 to 4 here. Those fields stay
            ' empty for the pupil to type in.
            lbTel9.Text = "2"
            deeltal2d.Focus()
        ElseIf lbTel9.Text = "2" And Not (fout1d.Visible) Then
            lbTel9.Text = "3"
            ' Each set-d row takes three states: dividend, divisor and quotient. A four-row
            ' exercise therefore uses units 1 to 9 plus the next multiple of ten, where units 1 is
            ' quot1d and the multiple of ten is quot4d.
            deler2d.Focus()
        ElseIf lbTel9.Text = "3" And Not (fout1d.Visible) Then
            lbTel9.Text = "4"
            quot2d.Focus()
        ElseIf lbTel9.Text = "4" And Not (fout1d.Visible) Then
            lbTel9.Text = "5"
            deeltal3d.Focus()
        ElseIf lbTel9.Text = "5" And Not (fout1d.Visible) Then
            lbTel9.Text = "6"
            deler3d.Focus()
        ElseIf lbTel9.Text = "6" And Not (fout1d.Visible) Then
            lbTel9.Text = "7"
            quot3d.Focus()
        ElseIf lbTel9.Text = "7" And Not (fout1d.Visible) Then
            lbTel9.Text = "8"
            deeltal4d.Focus()
        ElseIf lbTel9.Text = "8" And Not (fout1d.Visible) Then
            lbTel9.Text = "9"
            deler4d.Focus()
        ElseIf lbTel9.Text = "9" And Not (fout1d.Visible) Then
            lbTel9.Text = "10"
            quot4d.Focus()
        ElseIf lbTel9.Text = "10" And Not (fout1d.Visible) Then
            ' State 10 closes the first exercise. The multiples of ten are the clearing points
            ' listed above, so the sheet is already empty when row 1 is written here.
            lbTel9.Text = "11"
            ' Row-1 pairs for set d, in order, are 20 and 2, 30 and 3, 40 and 4, 12 and 2, 18 and
            ' 2, 24 and 4, 16 and 2, 36 and 9, 9 and 1, 4 and 1, 6 and 1, 8 and 1.
            deeltal1d.Text = 20
            ' Set d writes no product field, only dividend and divisor, and quot1d is the first
            ' field the pupil answers in each exercise.
            deler1d.Text = "2"
            quot1d.Focus()
        ElseIf lbTel9.Text = "11" And Not (fout1d.Visible) Then
            lbTel9.Text = "12"
            deeltal2d.Focus()
        ElseIf lbTel9.Text = "12" And Not (fout1d.Visible) Then
            lbTel9.Text = "13"
            deler2d.Focus()
        ElseIf lbTel9.Text = "13" And Not (fout1d.Visible) Then
            lbTel9.Text = "14"
            quot2d.Focus()
        ElseIf lbTel9.Text = "14" And Not (fout1d.Visible) Then
            lbTel9.Text = "15"
            deeltal3d.Focus()
        ElseIf lbTel9.Text = "15" And Not (fout1d.Visible) Then
            lbTel9.Text = "16"
            deler3d.Focus()
        ElseIf lbTel9.Text = "16" And Not (fout1d.Visible) Then
            lbTel9.Text = "17"
            quot3d.Focus()
        ElseIf lbTel9.Text = "17" And Not (fout1d.Visible) Then
            lbTel9.Text = "18"
            deeltal4d.Focus()
        ElseIf lbTel9.Text = "18" And Not (fout1d.Visible) Then
            lbTel9.Text = "19"
            deler4d.Focus()
        ElseIf lbTel9.Text = "19" And Not (fout1d.Visible) Then
            lbTel9.Text = "20"
            quot4d.Focus()
        ElseIf lbTel9.Text = "20" And Not (fout1d.Visible) Then
            lbTel9.Text = "21"
            deeltal1d.Text = 30
            deler1d.Text = "3"
            quot1d.Focus()
        ElseIf lbTel9.Text = "21" And Not (fout1d.Visible) Then
            lbTel9.Text = "22"
            deeltal2d.Focus()
        ElseIf lbTel9.Text = "22" And Not (fout1d.Visible) Then
            lbTel9.Text = "23"
            deler2d.Focus()
        ElseIf lbTel9.Text = "23" And Not (fout1d.Visible) Then
            lbTel9.Text = "24"
            quot2d.Focus()
        ElseIf lbTel9.Text = "24" And Not (fout1d.Visible) Then
            lbTel9.Text = "25"
            deeltal3d.Focus()
        ElseIf lbTel9.Text = "25" And Not (fout1d.Visible) Then
            lbTel9.Text = "26"
            deler3d.Focus()
        ElseIf lbTel9.Text = "26" And Not (fout1d.Visible) Then
            lbTel9.Text = "27"
            quot3d.Focus()
        ElseIf lbTel9.Text = "27" And Not (fout1d.Visible) Then
            lbTel9.Text = "28"
            deeltal4d.Focus()
        ElseIf lbTel9.Text = "28" And Not (fout1d.Visible) Then
            lbTel9.Text = "29"
            deler4d.Focus()
        ElseIf lbTel9.Text = "29" And Not (fout1d.Visible) Then
            lbTel9.Text = "30"
            quot4d.Focus()
        ElseIf lbTel9.Text = "30" And Not (fout1d.Visible) Then
            lbTel9.Text = "31"
            deeltal1d.Text = 40
            deler1d.Text = "4"
            quot1d.Focus()
        ElseIf lbTel9.Text = "31" And Not (fout1d.Visible) Then
            lbTel9.Text = "32"
            deeltal2d.Focus()
        ElseIf lbTel9.Text = "32" And Not (fout1d.Visible) Then
            lbTel9.Text = "33"
            deler2d.Focus()
        ElseIf lbTel9.Text = "33" And Not (fout1d.Visible) Then
            lbTel9.Text = "34"
            quot2d.Focus()
        ElseIf lbTel9.Text = "34" And Not (fout1d.Visible) Then
            lbTel9.Text = "35"
            deeltal3d.Focus()
        ElseIf lbTel9.Text = "35" And Not (fout1d.Visible) Then
            lbTel9.Text = "36"
            deler3d.Focus()
        ElseIf lbTel9.Text = "36" And Not (fout1d.Visible) Then
            lbTel9.Text = "37"
            quot3d.Focus()
        ElseIf lbTel9.Text = "37" And Not (fout1d.Visible) Then
            lbTel9.Text = "38"
            deeltal4d.Focus()
        ElseIf lbTel9.Text = "38" And Not (fout1d.Visible) Then
            lbTel9.Text = "39"
            deler4d.Focus()
        ElseIf lbTel9.Text = "39" And Not (fout1d.Visible) Then
            lbTel9.Text = "40"
            quot4d.Focus()
        ElseIf lbTel9.Text = "40" And Not (fout1d.Visible) Then
            lbTel9.Text = "41"
            deeltal1d.Text = 12
            deler1d.Text = "2"
            ' 12 over 2 gives 6 in row 1 of set d, the same as in sets a and b.
            quot1d.Focus()
        ElseIf lbTel9.Text = "41" And Not (fout1d.Visible) Then
            lbTel9.Text = "42"
            deeltal2d.Focus()
        ElseIf lbTel9.Text = "42" And Not (fout1d.Visible) Then
            lbTel9.Text = "43"
            deler2d.Focus()
        ElseIf lbTel9.Text = "43" And Not (fout1d.Visible) Then
            lbTel9.Text = "44"
            quot2d.Focus()
        ElseIf lbTel9.Text = "44" And Not (fout1d.Visible) Then
            lbTel9.Text = "45"
            deeltal3d.Focus()
        ElseIf lbTel9.Text = "45" And Not (fout1d.Visible) Then
            lbTel9.Text = "46"
            deler3d.Focus()
        ElseIf lbTel9.Text = "46" And Not (fout1d.Visible) Then
            lbTel9.Text = "47"
            quot3d.Focus()
        ElseIf lbTel9.Text = "47" And Not (fout1d.Visible) Then
            lbTel9.Text = "48"
            deeltal4d.Focus()
        ElseIf lbTel9.Text = "48" And Not (fout1d.Visible) Then
            lbTel9.Text = "49"
            deler4d.Focus()
        ElseIf lbTel9.Text = "49" And Not (fout1d.Visible) Then
            lbTel9.Text = "50"
            quot4d.Focus()
        ElseIf lbTel9.Text = "50" And Not (fout1d.Visible) Then
            lbTel9.Text = "51"
            deeltal1d.Text = 18
            deler1d.Text = "2"
            ' 18 over 2 gives a row-1 quotient of 9.
            quot1d.Focus()
        ElseIf lbTel9.Text = "51" And Not (fout1d.Visible) Then
            lbTel9.Text = "52"
            deeltal2d.Focus()
        ElseIf lbTel9.Text = "52" And Not (fout1d.Visible) Then
            lbTel9.Text = "53"
            deler2d.Focus()
        ElseIf lbTel9.Text = "53" And Not (fout1d.Visible) Then
            lbTel9.Text = "54"
            quot2d.Focus()
        ElseIf lbTel9.Text = "54" And Not (fout1d.Visible) Then
            lbTel9.Text = "55"
            deeltal3d.Focus()
        ElseIf lbTel9.Text = "55" And Not (fout1d.Visible) Then
            lbTel9.Text = "56"
            deler3d.Focus()
        ElseIf lbTel9.Text = "56" And Not (fout1d.Visible) Then
            ' Worked example: state 57 lies in 51 to 60, the 18 exercise, and units 7 is the step
            ' that focuses quot3d.
            lbTel9.Text = "57"
            quot3d.Focus()
        ElseIf lbTel9.Text = "57" And Not (fout1d.Visible) Then
            lbTel9.Text = "58"
            deeltal4d.Focus()
        ElseIf lbTel9.Text = "58" And Not (fout1d.Visible) Then
            lbTel9.Text = "59"
            deler4d.Focus()
        ElseIf lbTel9.Text = "59" And Not (fout1d.Visible) Then
            lbTel9.Text = "60"
            quot4d.Focus()
        ElseIf lbTel9.Text = "60" And Not (fout1d.Visible) Then
            lbTel9.Text = "61"
            deeltal1d.Text = 24
            deler1d.Text = "4"
            ' 24 over 4 gives a row-1 quotient of 6.
            quot1d.Focus()
        ElseIf lbTel9.Text = "61" And Not (fout1d.Visible) Then
            lbTel9.Text = "62"
            deeltal2d.Focus()
        ElseIf lbTel9.Text = "62" And Not (fout1d.Visible) Then
            lbTel9.Text = "63"
            deler2d.Focus()
        ElseIf lbTel9.Text = "63" And Not (fout1d.Visible) Then
            lbTel9.Text = "64"
            quot2d.Focus()
        ElseIf lbTel9.Text = "64" And Not (fout1d.Visible) Then
            lbTel9.Text = "65"
            deeltal3d.Focus()
        ElseIf lbTel9.Text = "65" And Not (fout1d.Visible) Then
            lbTel9.Text = "66"
            deler3d.Focus()
        ElseIf lbTel9.Text = "66" And Not (fout1d.Visible) Then
            lbTel9.Text = "67"
            quot3d.Focus()
        ElseIf lbTel9.Text = "67" And Not (fout1d.Visible) Then
            lbTel9.Text = "68"
            deeltal4d.Focus()
        ElseIf lbTel9.Text = "68" And Not (fout1d.Visible) Then
            lbTel9.Text = "69"
            deler4d.Focus()
        ElseIf lbTel9.Text = "69" And Not (fout1d.Visible) Then
            lbTel9.Text = "70"
            quot4d.Focus()
        ElseIf lbTel9.Text = "70" And Not (fout1d.Visible) Then
            lbTel9.Text = "71"
            deeltal1d.Text = 16
            deler1d.Text = "2"
            ' 16 over 2 gives a row-1 quotient of 8.
            quot1d.Focus()
        ElseIf lbTel9.Text = "71" And Not (fout1d.Visible) Then
            lbTel9.Text = "72"
            deeltal2d.Focus()
        ElseIf lbTel9.Text = "72" And Not (fout1d.Visible) Then
            lbTel9.Text = "73"
            deler2d.Focus()
        ElseIf lbTel9.Text = "73" And Not (fout1d.Visible) Then
            lbTel9.Text = "74"
            quot2d.Focus()
        ElseIf lbTel9.Text = "74" And Not (fout1d.Visible) Then
            lbTel9.Text = "75"
            deeltal3d.Focus()
        ElseIf lbTel9.Text = "75" And Not (fout1d.Visible) Then
            lbTel9.Text = "76"
            deler3d.Focus()
        ElseIf lbTel9.Text = "76" And Not (fout1d.Visible) Then
            ' The dividend 16 exercise uses only rows 1 to 3. After row 3's quotient the state
            ' jumps from 76 to 80, which is a multiple of ten, so the clearing still fires and the
            ' next exercise starts at 81.
            lbTel9.Text = "80"
            ' Because state 80 is set while quot3d has focus, the tick that accepts row 3's
            ' quotient is the one that clears the sheet, and the row-4 states 77 to 79 are never
            ' entered in this exercise.
            quot3d.Focus()
        ElseIf lbTel9.Text = "80" And Not (fout1d.Visible) Then
            ' 36 divided by 9 is the only divisor 9 in the sequence. Row 1's quotient here is 4.
            lbTel9.Text = "81"
            deeltal1d.Text = 36
            ' Sets a and b give dividend 36 the divisor 4, while set d gives it 9 here.
            deler1d.Text = "9"
            quot1d.Focus()
        ElseIf lbTel9.Text = "81" And Not (fout1d.Visible) Then
            lbTel9.Text = "82"
            deeltal2d.Focus()
        ElseIf lbTel9.Text = "82" And Not (fout1d.Visible) Then
            lbTel9.Text = "83"
            deler2d.Focus()
        ElseIf lbTel9.Text = "83" And Not (fout1d.Visible) Then
            lbTel9.Text = "84"
            quot2d.Focus()
        ElseIf lbTel9.Text = "84" And Not (fout1d.Visible) Then
            lbTel9.Text = "85"
            deeltal3d.Focus()
        ElseIf lbTel9.Text = "85" And Not (fout1d.Visible) Then
            lbTel9.Text = "86"
            deler3d.Focus()
        ElseIf lbTel9.Text = "86" And Not (fout1d.Visible) Then
            ' This is the same three-row jump as at state 76: 86 goes to 90.
            lbTel9.Text = "90"
            quot3d.Focus()
        ElseIf lbTel9.Text = "90" And Not (fout1d.Visible) Then
            lbTel9.Text = "91"
            ' From here on the divisor is 1, so row 1's quotient equals its dividend. For example,
            ' 9 divided by 1 gives 9.
            deeltal1d.Text = 9
            deler1d.Text = "1"
            quot1d.Focus()
        ElseIf lbTel9.Text = "91" And Not (fout1d.Visible) Then
            lbTel9.Text = "92"
            deeltal2d.Focus()
        ElseIf lbTel9.Text = "92" And Not (fout1d.Visible) Then
            lbTel9.Text = "93"
            deler2d.Focus()
        ElseIf lbTel9.Text = "93" And Not (fout1d.Visible) Then
            lbTel9.Text = "94"
            quot2d.Focus()
        ElseIf lbTel9.Text = "94" And Not (fout1d.Visible) Then
            lbTel9.Text = "95"
            deeltal3d.Focus()
        ElseIf lbTel9.Text = "95" And Not (fout1d.Visible) Then
            lbTel9.Text = "96"
            deler3d.Focus()
        ElseIf lbTel9.Text = "96" And Not (fout1d.Visible) Then
            ' This is a three-row exercise, 96 goes to 100.
            lbTel9.Text = "100"
            quot3d.Focus()
        ElseIf lbTel9.Text = "100" And Not (fout1d.Visible) Then
            lbTel9.Text = "101"
            deeltal1d.Text = 4
            ' 4 over 1 gives a row-1 quotient of 4.
            deler1d.Text = "1"
            quot1d.Focus()
        ElseIf lbTel9.Text = "101" And Not (fout1d.Visible) Then
            lbTel9.Text = "102"
            deeltal2d.Focus()
        ElseIf lbTel9.Text = "102" And Not (fout1d.Visible) Then
            lbTel9.Text = "103"
            deler2d.Focus()
        ElseIf lbTel9.Text = "103" And Not (fout1d.Visible) Then
            lbTel9.Text = "104"
            quot2d.Focus()
        ElseIf lbTel9.Text = "104" And Not (fout1d.Visible) Then
            lbTel9.Text = "105"
            deeltal3d.Focus()
        ElseIf lbTel9.Text = "105" And Not (fout1d.Visible) Then
            lbTel9.Text = "106"
            deler3d.Focus()
        ElseIf lbTel9.Text = "106" And Not (fout1d.Visible) Then
            ' This is a three-row exercise, 106 goes to 110.
            lbTel9.Text = "110"
            quot3d.Focus()
        ElseIf lbTel9.Text = "110" And Not (fout1d.Visible) Then
            lbTel9.Text = "111"
            deeltal1d.Text = 6
            deler1d.Text = "1"
            ' 6 over 1 gives a row-1 quotient of 6.
            quot1d.Focus()
        ElseIf lbTel9.Text = "111" And Not (fout1d.Visible) Then
            lbTel9.Text = "112"
            deeltal2d.Focus()
        ElseIf lbTel9.Text = "112" And Not (fout1d.Visible) Then
            lbTel9.Text = "113"
            deler2d.Focus()
        ElseIf lbTel9.Text = "113" And Not (fout1d.Visible) Then
            lbTel9.Text = "114"
            quot2d.Focus()
        ElseIf lbTel9.Text = "114" And Not (fout1d.Visible) Then
            lbTel9.Text = "115"
            deeltal3d.Focus()
        ElseIf lbTel9.Text = "115" And Not (fout1d.Visible) Then
            lbTel9.Text = "116"
            deler3d.Focus()
        ElseIf lbTel9.Text = "116" And Not (fout1d.Visible) Then
            ' The 6 divided by 1 exercise uses all four rows, so it continues to row 4 through 117
            ' to 120 instead of jumping.
            lbTel9.Text = "117"
            quot3d.Focus()
        ElseIf lbTel9.Text = "117" And Not (fout1d.Visible) Then
            lbTel9.Text = "118"
            deeltal4d.Focus()
        ElseIf lbTel9.Text = "118" And Not (fout1d.Visible) Then
            lbTel9.Text = "119"
            deler4d.Focus()
        ElseIf lbTel9.Text = "119" And Not (fout1d.Visible) Then
            lbTel9.Text = "120"
            ' State 120 is the last value on the set-d clearing list, so the 8 exercise written on
            ' the next tick starts on a cleared sheet.
            quot4d.Focus()
        ElseIf lbTel9.Text = "120" And Not (fout1d.Visible) Then
            lbTel9.Text = "121"
            deeltal1d.Text = 8
            deler1d.Text = "1"
            ' 8 over 1 gives a row-1 quotient of 8, and this exercise uses all four rows, through
            ' states 121 to 130.
            quot1d.Focus()
        ElseIf lbTel9.Text = "121" And Not (fout1d.Visible) Then
            lbTel9.Text = "122"
            deeltal2d.Focus()
        ElseIf lbTel9.Text = "122" And Not (fout1d.Visible) Then
            lbTel9.Text = "123"
            deler2d.Focus()
        ElseIf lbTel9.Text = "123" And Not (fout1d.Visible) Then
            lbTel9.Text = "124"
            quot2d.Focus()
        ElseIf lbTel9.Text = "124" And Not (fout1d.Visible) Then
            lbTel9.Text = "125"
            deeltal3d.Focus()
        ElseIf lbTel9.Text = "125" And Not (fout1d.Visible) Then
            lbTel9.Text = "126"
            deler3d.Focus()
        ElseIf lbTel9.Text = "126" And Not (fout1d.Visible) Then
            lbTel9.Text = "127"
            quot3d.Focus()
        ElseIf lbTel9.Text = "127" And Not (fout1d.Visible) Then
            lbTel9.Text = "128"
            deeltal4d.Focus()
        ElseIf lbTel9.Text = "128" And Not (fout1d.Visible) Then
            lbTel9.Text = "129"
            deler4d.Focus()
        ElseIf lbTel9.Text = "129" And Not (fout1d.Visible) Then
            ' The last exercise, 8 divided by 1, ends at state 130. No branch matches 130, so
            ' lbTel9 stops there, and 130 is not a clearing value.
            lbTel9.Text = "130"
            quot4d.Focus()
        End If
    End Sub

End Class
