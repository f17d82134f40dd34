' Runs one step of a times-table exercise form each time the one-shot timer Timer1500 fires after
' an answer. It reads the step counters held as label text (lbTel1 to lbTel10, one per exercise)
' and whether the marks goed1a and goed2a are visible. From these it moves focus to the next input
' box, clears the finished item and loads the next one, reveals the next prompt label, and then
' hides the answer marks. When a counter reaches its final value, it shows the evaluation panel,
' scores the run from the fields Totaal and op, records it through resultaat_invoegen, and shows a
' picture and message. Every decision is a string comparison on control text, so the order of the
' blocks below matters: later blocks change the values that earlier ones test.
Partial Public Class maaltafels_1_2_9
    Inherits System.Windows.Forms.Form

#Region "Timer1500"
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' The timer is switched off before anything else, so one start of Timer1500 gives one pass
        ' through this handler, and every block below sees the counters as they stood when the
        ' tick fired.
        Timer1500.Enabled = False


        'MAALTAFEL 2a
        If (lbTel3.Text = "52" And goed1a.Visible = True) Or (lbTel3.Text = "62" And goed1a.Visible = True) Or (lbTel3.Text = "72" And goed1a.Visible = True) Or (lbTel3.Text = "82" And goed1a.Visible = True) Or (lbTel6.Text = "42" And goed1a.Visible = True) Or (lbTel6.Text = "52" And goed1a.Visible = True) Or (lbTel6.Text = "62" And goed1a.Visible = True) Then

            ' For lbTel3 and lbTel6 the tens digit picks the item and the last digit is the step
            ' within it. goed1a gates the even steps and goed2a the odd ones. Items from lbTel3 51
            ' and lbTel6 41 begin with two extra steps (fac3, fac4), so each later step sits two
            ' counts higher. This branch handles step 2 of those longer items: for example, lbTel3
            ' = 62 with goed1a shown sends focus to fac4.
            fac4.Focus()

            'MAALTAFEL 2b
        ElseIf (lbTel3.Text = "2" And goed1a.Visible = True) Or (lbTel3.Text = "12" And goed1a.Visible = True) Or (lbTel3.Text = "22" And goed1a.Visible = True) Or (lbTel3.Text = "32" And goed1a.Visible = True) Or (lbTel3.Text = "42" And goed1a.Visible = True) Or (lbTel3.Text = "54" And goed1a.Visible = True) Or (lbTel3.Text = "64" And goed1a.Visible = True) Or (lbTel3.Text = "74" And goed1a.Visible = True) Or (lbTel3.Text = "84" And goed1a.Visible = True) Or _
            (lbTel6.Text = "2" And goed1a.Visible = True) Or (lbTel6.Text = "12" And goed1a.Visible = True) Or (lbTel6.Text = "22" And goed1a.Visible = True) Or (lbTel6.Text = "32" And goed1a.Visible = True) Or (lbTel6.Text = "44" And goed1a.Visible = True) Or (lbTel6.Text = "54" And goed1a.Visible = True) Or (lbTel6.Text = "64" And goed1a.Visible = True) Then
            ' T1 follows step 2 of a short item (x2) or step 4 of a long one (lbTel3 54 to 84,
            ' lbTel6 44 to 64). Both 22 and 54 land here.
            T1.Focus()
        ElseIf (lbTel3.Text = "4" And goed1a.Visible = True) Or (lbTel3.Text = "14" And goed1a.Visible = True) Or (lbTel3.Text = "24" And goed1a.Visible = True) Or (lbTel3.Text = "34" And goed1a.Visible = True) Or (lbTel3.Text = "44" And goed1a.Visible = True) Or (lbTel3.Text = "56" And goed1a.Visible = True) Or (lbTel3.Text = "66" And goed1a.Visible = True) Or (lbTel3.Text = "76" And goed1a.Visible = True) Or (lbTel3.Text = "86" And goed1a.Visible = True) Or _
            (lbTel6.Text = "4" And goed1a.Visible = True) Or (lbTel6.Text = "14" And goed1a.Visible = True) Or (lbTel6.Text = "24" And goed1a.Visible = True) Or (lbTel6.Text = "34" And goed1a.Visible = True) Or (lbTel6.Text = "46" And goed1a.Visible = True) Or (lbTel6.Text = "56" And goed1a.Visible = True) Or (lbTel6.Text = "66" And goed1a.Visible = True) Then
            ' teken follows step 4 of a short item or step 6 of a long one, for example lbTel3 =
            ' 14 or lbTel3 = 76 with goed1a shown.
            teken.Focus()
        ElseIf (lbTel3.Text = "6" And goed1a.Visible = True) Or (lbTel3.Text = "16" And goed1a.Visible = True) Or (lbTel3.Text = "26" And goed1a.Visible = True) Or (lbTel3.Text = "36" And goed1a.Visible = True) Or (lbTel3.Text = "46" And goed1a.Visible = True) Or (lbTel3.Text = "58" And goed1a.Visible = True) Or (lbTel3.Text = "68" And goed1a.Visible = True) Or (lbTel3.Text = "78" And goed1a.Visible = True) Or (lbTel3.Text = "88" And goed1a.Visible = True) Or _
            (lbTel6.Text = "6" And goed1a.Visible = True) Or (lbTel6.Text = "16" And goed1a.Visible = True) Or (lbTel6.Text = "26" And goed1a.Visible = True) Or (lbTel6.Text = "36" And goed1a.Visible = True) Or (lbTel6.Text = "48" And goed1a.Visible = True) Or (lbTel6.Text = "58" And goed1a.Visible = True) Or (lbTel6.Text = "68" And goed1a.Visible = True) Then
            ' T3 follows step 6 of a short item or step 8 of a long one; the x6/x8 values here all
            ' need goed1a.
            T3.Focus()

            'MAALTAFEL 3a
        ElseIf (lbTel3.Text = "53" And goed2a.Visible = True) Or (lbTel3.Text = "63" And goed2a.Visible = True) Or (lbTel3.Text = "73" And goed2a.Visible = True) Or (lbTel3.Text = "83" And goed2a.Visible = True) Or (lbTel6.Text = "43" And goed2a.Visible = True) Or (lbTel6.Text = "53" And goed2a.Visible = True) Or (lbTel6.Text = "63" And goed2a.Visible = True) Then
            ' From here on the branches need goed2a, the mark for odd steps. fac5 follows step 3
            ' only in long items; short items get focus on fac5 directly from the advance block
            ' further down.
            fac5.Focus()
        ElseIf (lbTel3.Text = "3" And goed2a.Visible = True) Or (lbTel3.Text = "13" And goed2a.Visible = True) Or (lbTel3.Text = "23" And goed2a.Visible = True) Or (lbTel3.Text = "33" And goed2a.Visible = True) Or (lbTel3.Text = "43" And goed2a.Visible = True) Or (lbTel3.Text = "55" And goed2a.Visible = True) Or (lbTel3.Text = "65" And goed2a.Visible = True) Or (lbTel3.Text = "75" And goed2a.Visible = True) Or (lbTel3.Text = "85" And goed2a.Visible = True) Or _
            (lbTel6.Text = "3" And goed2a.Visible = True) Or (lbTel6.Text = "13" And goed2a.Visible = True) Or (lbTel6.Text = "23" And goed2a.Visible = True) Or (lbTel6.Text = "33" And goed2a.Visible = True) Or (lbTel6.Text = "45" And goed2a.Visible = True) Or (lbTel6.Text = "55" And goed2a.Visible = True) Or (lbTel6.Text = "65" And goed2a.Visible = True) Then
            ' T2 follows step 3 of a short item or step 5 of a long one, for example lbTel3 = 13
            ' or lbTel6 = 45 with goed2a shown.
            T2.Focus()
        ElseIf (lbTel3.Text = "5" And goed2a.Visible = True) Or (lbTel3.Text = "15" And goed2a.Visible = True) Or (lbTel3.Text = "25" And goed2a.Visible = True) Or (lbTel3.Text = "35" And goed2a.Visible = True) Or (lbTel3.Text = "45" And goed2a.Visible = True) Or (lbTel3.Text = "57" And goed2a.Visible = True) Or (lbTel3.Text = "67" And goed2a.Visible = True) Or (lbTel3.Text = "77" And goed2a.Visible = True) Or (lbTel3.Text = "87" And goed2a.Visible = True) Or _
            (lbTel6.Text = "5" And goed2a.Visible = True) Or (lbTel6.Text = "15" And goed2a.Visible = True) Or (lbTel6.Text = "25" And goed2a.Visible = True) Or (lbTel6.Text = "35" And goed2a.Visible = True) Or (lbTel6.Text = "47" And goed2a.Visible = True) Or (lbTel6.Text = "57" And goed2a.Visible = True) Or (lbTel6.Text = "67" And goed2a.Visible = True) Then
            ' groep follows step 5 of a short item or step 7 of a long one.
            groep.Focus()
        ElseIf (lbTel3.Text = "7" And goed2a.Visible = True) Then
            ' The last step of each lbTel3 item (x7 for short items, x9 for long ones) moves to
            ' T4. It also writes the item's two factors into fac7 and fac8, matching the oef text
            ' loaded at x1. Example: lbTel3 = 21 loads "3 x 8", so at 27 fac7 and fac8 become 3
            ' and 8.
            T4.Focus()
            fac7.Text = "3"
            fac8.Text = "5"
        ElseIf (lbTel3.Text = "17" And goed2a.Visible = True) Then
            T4.Focus()
            fac7.Text = "3"
            fac8.Text = "6"
        ElseIf (lbTel3.Text = "27" And goed2a.Visible = True) Then
            T4.Focus()
            fac7.Text = "3"
            fac8.Text = "8"
        ElseIf (lbTel3.Text = "37" And goed2a.Visible = True) Then
            T4.Focus()
            fac7.Text = "3"
            fac8.Text = "7"
        ElseIf (lbTel3.Text = "47" And goed2a.Visible = True) Then
            T4.Focus()
            fac7.Text = "3"
            fac8.Text = "3"
        ElseIf (lbTel3.Text = "59" And goed2a.Visible = True) Then
            ' First long item: lbTel3 = 51 loads "4 x 3", so step 9 (59) fills in 4 and 3. The
            ' order is the same as in oef, factor 3 second.
            T4.Focus()
            fac7.Text = "4"
            fac8.Text = "3"
        ElseIf (lbTel3.Text = "69" And goed2a.Visible = True) Then
            T4.Focus()
            fac7.Text = "7"
            fac8.Text = "3"
        ElseIf (lbTel3.Text = "79" And goed2a.Visible = True) Then
            T4.Focus()
            fac7.Text = "5"
            fac8.Text = "3"
        ElseIf (lbTel3.Text = "90") And (T3.Text = "48") Then
            ' The final lbTel3 step tests the content of T3 rather than goed2a. The values written
            ' are consistent with that test: fac7 × fac8 = 8 × 6 = 48, the T3 value required.
            T4.Focus()
            fac7.Text = "8"
            fac8.Text = "6"
            ' Filling T4 makes the T4 <> "" test of the reset block just below true. With lbTel3
            ' at 90 that block then blanks every box again, T4 included, before the evaluation
            ' runs.
            T4.Text = "48"

            'MAALTAFEL 4a
        ElseIf (lbTel6.Text = "7" And goed2a.Visible = True) Then
            ' lbTel6 items put 9 first. At step 7 of a short item fac7 gets 9 and fac8 the other
            ' factor of the item. Example: lbTel6 = 11 loads "9 x 7", so at 17 fac7 = 9 and fac8 =
            ' 7.
            T4.Focus()
            fac7.Text = "9"
            fac8.Text = "3"
        ElseIf (lbTel6.Text = "17" And goed2a.Visible = True) Then
            T4.Focus()
            fac7.Text = "9"
            fac8.Text = "7"
        ElseIf (lbTel6.Text = "27" And goed2a.Visible = True) Then
            T4.Focus()
            fac7.Text = "9"
            fac8.Text = "4"
        ElseIf (lbTel6.Text = "37" And goed2a.Visible = True) Then
            T4.Focus()
            fac7.Text = "9"
            fac8.Text = "8"
        ElseIf (lbTel6.Text = "49") And (T3.Text = "72") Then
            ' Long lbTel6 items end at x9, and this step is gated by T3 holding the product
            ' instead of by goed2a. lbTel6 = 41 loads "8 x 9", so 49 needs T3 = "72", which is 8 ×
            ' 9.
            T4.Focus()
            fac7.Text = "8"
            fac8.Text = "9"

        ElseIf (lbTel6.Text = "59") And (T3.Text = "27") Then
            ' lbTel6 = 51 loaded "3 x 9", so step 59 needs T3 = "27", which is 3 × 9.
            T4.Focus()
            fac7.Text = "3"
            fac8.Text = "9"

            'Dit is de uitzondering voor mogelijke combinatie als 3 x 9 = 27. Enkel
            'bij zo'n mogelijkheid van 27 in vraag is dit ook een geldige oplossing
            'naast de reële oplossing 27 x 9. Voorbeeld in werkblad: 9-3.

        ElseIf (lbTel6.Text = "69") And (T3.Text = "63") Then
            T4.Focus()
            fac7.Text = "7"
            fac8.Text = "9"

            'Dit is de uitzondering voor mogelijke combinatie als 9 x 7 = 63. Enkel
            'bij zo'n mogelijkheid van 63 in vraag is dit ook een geldige oplossing
            'naast de voor vraag reële oplossing 63 x 9. Voorbeeld in werkblad: 9-3.

        End If

        ' This cleanup runs only at an item boundary, meaning lbTel3 at a multiple of ten from 10
        ' to 90, and only when T4 has content. It must come before the advance block further down.
        ' That block moves the counter off x0 and writes fac6, fac1 and fac2. If the order were
        ' swapped, this test would miss the boundary, or the new item's factors would be wiped.
        If (T4.Text <> "") And (lbTel3.Text = "10" Or lbTel3.Text = "20" Or lbTel3.Text = "30" Or lbTel3.Text = "40" Or lbTel3.Text = "50" Or lbTel3.Text = "60" Or lbTel3.Text = "70" Or lbTel3.Text = "80" Or lbTel3.Text = "90") Then

            'Hier kleurvoorwaarde omkeren om afgeraden kleurwijziging bij aanklikken te vermijden

            fac5.BackColor = Color.LightYellow
            T1.BackColor = Color.LightYellow
            T2.BackColor = Color.LightYellow
            T3.BackColor = Color.LightYellow
            T4.BackColor = Color.LightYellow
            ' Only these seven boxes get their colour reset. teken becomes Gold and the rest
            ' LightYellow; fac3, fac4 and fac6 to fac8 keep whatever colour they had.
            teken.BackColor = Color.Gold
            groep.BackColor = Color.LightYellow


            'Bij groene invulling verdwijnt de gekleurdheid op de factorvakken zodat schoonheid verzekerd is.

            'ALLE FACTORS TERUGKEREN
            fac3.Text = ""
            ' Every step box and fac3 to fac8 are emptied. fac1 and fac2 are left as they are,
            ' because the advance block overwrites them for the long items that use them.
            fac4.Text = ""
            fac5.Text = ""
            fac6.Text = ""
            fac7.Text = ""
            fac8.Text = ""
            T1.Text = ""
            T2.Text = ""
            T3.Text = ""
            T4.Text = ""
            teken.Text = ""
            groep.Text = ""
        End If

        ' Same cleanup for lbTel6, whose item boundaries run from 10 to 70. 70 is also its final
        ' value, so the last item is cleared here before evaluation.
        If (T4.Text <> "") And (lbTel6.Text = "10" Or lbTel6.Text = "20" Or lbTel6.Text = "30" Or lbTel6.Text = "40" Or lbTel6.Text = "50" Or lbTel6.Text = "60" Or lbTel6.Text = "70") Then

            'Hier kleurvoorwaarde omkeren om afgeraden kleurwijziging bij aanklikken te vermijden

            fac5.BackColor = Color.LightYellow
            T1.BackColor = Color.LightYellow
            T2.BackColor = Color.LightYellow
            T3.BackColor = Color.LightYellow
            T4.BackColor = Color.LightYellow
            teken.BackColor = Color.Gold
            groep.BackColor = Color.LightYellow


            'Bij groene invulling verdwijnt de gekleurdheid op de factorvakken zodat schoonheid verzekerd is.

            'ALLE FACTORS TERUGKEREN
            fac3.Text = ""
            fac4.Text = ""
            fac5.Text = ""
            fac6.Text = ""
            fac7.Text = ""
            fac8.Text = ""
            T1.Text = ""
            T2.Text = ""
            T3.Text = ""
            T4.Text = ""
            teken.Text = ""
            groep.Text = ""
        End If

        ' Moves lbTel3 from a boundary x0 to x1 and loads the next item. oef shows the item, fac6
        ' gets its second factor and focus goes to fac5, the first step of a short item. There is
        ' no branch for 90, so the counter stays at its final value for the evaluation below.
        If lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            oef.Text = "3 x 6"
            fac6.Text = "6"
            fac5.Focus()
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            oef.Text = "3 x 8"
            fac6.Text = "8"
            fac5.Focus()
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            oef.Text = "3 x 7"
            fac6.Text = "7"
            fac5.Focus()
        ElseIf lbTel3.Text = "40" Then
            lbTel3.Text = "41"
            oef.Text = "3 x 3"
            fac6.Text = "3"
            fac5.Focus()
        ElseIf lbTel3.Text = "50" Then
            ' At 50 the item form changes. Both factors go into fac1 and fac2, raad1x shows a
            ' hint, and weet, is1 and the two panels become visible. Focus starts at fac3, which
            ' is why the focus chain above counts two higher for 52 to 89.
            lbTel3.Text = "51"
            raad1x.Text = "8 x 3   =  3 x 8  =  ?"
            oef.Text = "4 x 3"
            fac1.Text = "4"
            fac2.Text = "3"
            weet.Visible = True
            is1.Visible = True
            Panel2a1.Visible = True
            Panel2a4.Visible = True
            fac3.Focus()
        ElseIf lbTel3.Text = "60" Then
            ' Later long items set only oef, fac1 and fac2 and start again at fac3. They rely on
            ' the controls made visible at 50.
            lbTel3.Text = "61"
            oef.Text = "7 x 3"
            fac1.Text = "7"
            fac2.Text = "3"
            fac3.Focus()
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            oef.Text = "5 x 3"
            fac1.Text = "5"
            fac2.Text = "3"
            fac3.Focus()
        ElseIf lbTel3.Text = "80" Then
            lbTel3.Text = "81"
            oef.Text = "8 x 3"
            fac1.Text = "8"
            fac2.Text = "3"
            fac3.Focus()
        End If

        ' Same advance for lbTel6. Short items load at 10 to 30, the long form starts at 40, and
        ' 70 gets no branch so that exercise can be evaluated.
        If lbTel6.Text = "10" Then
            lbTel6.Text = "11"
            oef.Text = "9 x 7"
            fac6.Text = "7"
            fac5.Focus()
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "21"
            oef.Text = "9 x 4"
            fac6.Text = "4"
            fac5.Focus()
        ElseIf lbTel6.Text = "30" Then
            lbTel6.Text = "31"
            oef.Text = "9 x 8"
            fac6.Text = "8"
            fac5.Focus()
        ElseIf lbTel6.Text = "40" Then
            ' The first long lbTel6 item shows the hint and the extra controls, just as lbTel3
            ' does at 50.
            lbTel6.Text = "41"
            raad1x.Text = "8 x 9   =  9 x 8  =  ?"
            oef.Text = "8 x 9"
            fac1.Text = "8"
            fac2.Text = "9"
            weet.Visible = True
            is1.Visible = True
            Panel2a1.Visible = True
            Panel2a4.Visible = True
            fac3.Focus()
        ElseIf lbTel6.Text = "50" Then
            lbTel6.Text = "51"
            oef.Text = "3 x 9"
            fac1.Text = "3"
            fac2.Text = "9"
            fac3.Focus()
        ElseIf lbTel6.Text = "60" Then
            lbTel6.Text = "61"
            oef.Text = "7 x 9"
            fac1.Text = "7"
            fac2.Text = "9"
            fac3.Focus()
        End If

        ' Reveals the next prompt. For lbTel1 to lbTel8 a counter value N from 2 to 20 writes that
        ' exercise's N-th prompt into label lbN, and lb1 is not written by these blocks. Example:
        ' lbTel1 = 5 puts "3 x 2" into lb5. Each counter has its own separate If chain, so all ten
        ' chains are checked on every tick.
        If lbTel1.Text = "2" Then
            lb2.Text = "6 x 2"
        ElseIf lbTel1.Text = "3" Then
            lb3.Text = "2 x 2"
        ElseIf lbTel1.Text = "4" Then
            lb4.Text = "7 x 2"
        ElseIf lbTel1.Text = "5" Then
            lb5.Text = "3 x 2"
        ElseIf lbTel1.Text = "6" Then
            lb6.Text = "8 x 2"
        ElseIf lbTel1.Text = "7" Then
            lb7.Text = "0 x 2"
        ElseIf lbTel1.Text = "8" Then
            lb8.Text = "5 x 2"
        ElseIf lbTel1.Text = "9" Then
            lb9.Text = "1 x 2"
        ElseIf lbTel1.Text = "10" Then
            lb10.Text = "4 x 2"
        ElseIf lbTel1.Text = "11" Then
            lb11.Text = "10 x 2"
        ElseIf lbTel1.Text = "12" Then
            lb12.Text = "2 x 6"
        ElseIf lbTel1.Text = "13" Then
            lb13.Text = "2 x 9"
        ElseIf lbTel1.Text = "14" Then
            lb14.Text = "2 x 3"
        ElseIf lbTel1.Text = "15" Then
            lb15.Text = "2 x 7"
        ElseIf lbTel1.Text = "16" Then
            lb16.Text = "2 x 4"
        ElseIf lbTel1.Text = "17" Then
            lb17.Text = "2 x 8"
        ElseIf lbTel1.Text = "18" Then
            lb18.Text = "2 x 5"
        ElseIf lbTel1.Text = "19" Then
            lb19.Text = "2 x 10"
        ElseIf lbTel1.Text = "20" Then
            lb20.Text = "2 x 0"
        End If

        ' lbTel2 uses the same labels with its own order of products with factor 2.
        If lbTel2.Text = "2" Then
            lb2.Text = "3 x 2"
        ElseIf lbTel2.Text = "3" Then
            lb3.Text = "6 x 2"
        ElseIf lbTel2.Text = "4" Then
            lb4.Text = "9 x 2"
        ElseIf lbTel2.Text = "5" Then
            lb5.Text = "5 x 2"
        ElseIf lbTel2.Text = "6" Then
            lb6.Text = "2 x 8"
        ElseIf lbTel2.Text = "7" Then
            lb7.Text = "2 x 4"
        ElseIf lbTel2.Text = "8" Then
            lb8.Text = "2 x 2"
        ElseIf lbTel2.Text = "9" Then
            lb9.Text = "2 x 9"
        ElseIf lbTel2.Text = "10" Then
            lb10.Text = "2 x 7"
        ElseIf lbTel2.Text = "11" Then
            lb11.Text = "2 x 10"
        ElseIf lbTel2.Text = "12" Then
            lb12.Text = "4 x 2"
        ElseIf lbTel2.Text = "13" Then
            lb13.Text = "8 x 2"
        ElseIf lbTel2.Text = "14" Then
            lb14.Text = "3 x 2"
        ElseIf lbTel2.Text = "15" Then
            lb15.Text = "7 x 2"
        ElseIf lbTel2.Text = "16" Then
            lb16.Text = "2 x 3"
        ElseIf lbTel2.Text = "17" Then
            lb17.Text = "2 x 7"
        ElseIf lbTel2.Text = "18" Then
            lb18.Text = "2 x 5"
        ElseIf lbTel2.Text = "19" Then
            lb19.Text = "2 x 9"
        ElseIf lbTel2.Text = "20" Then
            lb20.Text = "2 x 6"
        End If

        ' lbTel4 gives products with factor 3, placed in the same order as lbTel1's list.
        If lbTel4.Text = "2" Then
            lb2.Text = "6 x 3"
        ElseIf lbTel4.Text = "3" Then
            lb3.Text = "2 x 3"
        ElseIf lbTel4.Text = "4" Then
            lb4.Text = "7 x 3"
        ElseIf lbTel4.Text = "5" Then
            lb5.Text = "3 x 3"
        ElseIf lbTel4.Text = "6" Then
            lb6.Text = "8 x 3"
        ElseIf lbTel4.Text = "7" Then
            lb7.Text = "0 x 3"
        ElseIf lbTel4.Text = "8" Then
            lb8.Text = "5 x 3"
        ElseIf lbTel4.Text = "9" Then
            lb9.Text = "1 x 3"
        ElseIf lbTel4.Text = "10" Then
            lb10.Text = "4 x 3"
        ElseIf lbTel4.Text = "11" Then
            lb11.Text = "10 x 3"
        ElseIf lbTel4.Text = "12" Then
            lb12.Text = "3 x 6"
        ElseIf lbTel4.Text = "13" Then
            lb13.Text = "3 x 9"
        ElseIf lbTel4.Text = "14" Then
            lb14.Text = "3 x 3"
        ElseIf lbTel4.Text = "15" Then
            lb15.Text = "3 x 7"
        ElseIf lbTel4.Text = "16" Then
            lb16.Text = "3 x 4"
        ElseIf lbTel4.Text = "17" Then
            lb17.Text = "3 x 8"
        ElseIf lbTel4.Text = "18" Then
            lb18.Text = "3 x 2"
        ElseIf lbTel4.Text = "19" Then
            lb19.Text = "3 x 5"
        ElseIf lbTel4.Text = "20" Then
            lb20.Text = "3 x 0"
        End If

        ' lbTel5 gives its own order of products with factor 3.
        If lbTel5.Text = "2" Then
            lb2.Text = "2 x 3"
        ElseIf lbTel5.Text = "3" Then
            lb3.Text = "6 x 3"
        ElseIf lbTel5.Text = "4" Then
            lb4.Text = "9 x 3"
        ElseIf lbTel5.Text = "5" Then
            lb5.Text = "5 x 3"
        ElseIf lbTel5.Text = "6" Then
            lb6.Text = "3 x 8"
        ElseIf lbTel5.Text = "7" Then
            lb7.Text = "3 x 4"
        ElseIf lbTel5.Text = "8" Then
            lb8.Text = "3 x 2"
        ElseIf lbTel5.Text = "9" Then
            lb9.Text = "3 x 9"
        ElseIf lbTel5.Text = "10" Then
            lb10.Text = "3 x 7"
        ElseIf lbTel5.Text = "11" Then
            lb11.Text = "3 x 3"
        ElseIf lbTel5.Text = "12" Then
            lb12.Text = "4 x 3"
        ElseIf lbTel5.Text = "13" Then
            lb13.Text = "8 x 3"
        ElseIf lbTel5.Text = "14" Then
            lb14.Text = "3 x 3"
        ElseIf lbTel5.Text = "15" Then
            lb15.Text = "7 x 3"
        ElseIf lbTel5.Text = "16" Then
            lb16.Text = "3 x 4"
        ElseIf lbTel5.Text = "17" Then
            lb17.Text = "3 x 7"
        ElseIf lbTel5.Text = "18" Then
            lb18.Text = "3 x 5"
        ElseIf lbTel5.Text = "19" Then
            lb19.Text = "3 x 9"
        ElseIf lbTel5.Text = "20" Then
            lb20.Text = "3 x 6"
        End If

        ' lbTel7 gives products with factor 9, placed in the same order as lbTel1's list.
        If lbTel7.Text = "2" Then
            lb2.Text = "6 x 9"
        ElseIf lbTel7.Text = "3" Then
            lb3.Text = "2 x 9"
        ElseIf lbTel7.Text = "4" Then
            lb4.Text = "7 x 9"
        ElseIf lbTel7.Text = "5" Then
            lb5.Text = "3 x 9"
        ElseIf lbTel7.Text = "6" Then
            lb6.Text = "8 x 9"
        ElseIf lbTel7.Text = "7" Then
            lb7.Text = "0 x 9"
        ElseIf lbTel7.Text = "8" Then
            lb8.Text = "5 x 9"
        ElseIf lbTel7.Text = "9" Then
            lb9.Text = "1 x 9"
        ElseIf lbTel7.Text = "10" Then
            lb10.Text = "4 x 9"
        ElseIf lbTel7.Text = "11" Then
            lb11.Text = "10 x 9"
        ElseIf lbTel7.Text = "12" Then
            lb12.Text = "9 x 6"
        ElseIf lbTel7.Text = "13" Then
            lb13.Text = "9 x 9"
        ElseIf lbTel7.Text = "14" Then
            lb14.Text = "9 x 3"
        ElseIf lbTel7.Text = "15" Then
            lb15.Text = "9 x 7"
        ElseIf lbTel7.Text = "16" Then
            lb16.Text = "9 x 8"
        ElseIf lbTel7.Text = "17" Then
            lb17.Text = "9 x 4"
        ElseIf lbTel7.Text = "18" Then
            lb18.Text = "9 x 2"
        ElseIf lbTel7.Text = "19" Then
            lb19.Text = "9 x 5"
        ElseIf lbTel7.Text = "20" Then
            lb20.Text = "9 x 0"
        End If

        ' lbTel8 gives its own order of products with factor 9.
        If lbTel8.Text = "2" Then
            lb2.Text = "3 x 9"
        ElseIf lbTel8.Text = "3" Then
            lb3.Text = "6 x 9"
        ElseIf lbTel8.Text = "4" Then
            lb4.Text = "9 x 9"
        ElseIf lbTel8.Text = "5" Then
            lb5.Text = "5 x 9"
        ElseIf lbTel8.Text = "6" Then
            lb6.Text = "9 x 8"
        ElseIf lbTel8.Text = "7" Then
            lb7.Text = "9 x 4"
        ElseIf lbTel8.Text = "8" Then
            lb8.Text = "9 x 6"
        ElseIf lbTel8.Text = "9" Then
            lb9.Text = "9 x 9"
        ElseIf lbTel8.Text = "10" Then
            lb10.Text = "9 x 7"
        ElseIf lbTel8.Text = "11" Then
            lb11.Text = "8 x 9"
        ElseIf lbTel8.Text = "12" Then
            lb12.Text = "4 x 9"
        ElseIf lbTel8.Text = "13" Then
            lb13.Text = "8 x 9"
        ElseIf lbTel8.Text = "14" Then
            lb14.Text = "3 x 9"
        ElseIf lbTel8.Text = "15" Then
            lb15.Text = "7 x 9"
        ElseIf lbTel8.Text = "16" Then
            lb16.Text = "9 x 3"
        ElseIf lbTel8.Text = "17" Then
            lb17.Text = "9 x 7"
        ElseIf lbTel8.Text = "18" Then
            lb18.Text = "9 x 5"
        ElseIf lbTel8.Text = "19" Then
            lb19.Text = "6 x 9"
        ElseIf lbTel8.Text = "20" Then
            lb20.Text = "9 x 6"
        End If

        ' lbTel9 runs to 40 and mixes factors 2, 3 and 9. Values 2 to 20 fill lb2 to lb20. Values
        ' 21 to 40 reuse lb1 to lb20 at the counter minus 20, for example 23 puts "9 x 3" into
        ' lb3.
        If lbTel9.Text = "2" Then
            lb2.Text = "5 x 3"
        ElseIf lbTel9.Text = "3" Then
            lb3.Text = "6 x 9"
        ElseIf lbTel9.Text = "4" Then
            lb4.Text = "3 x 4"
        ElseIf lbTel9.Text = "5" Then
            lb5.Text = "9 x 9"
        ElseIf lbTel9.Text = "6" Then
            lb6.Text = "4 x 2"
        ElseIf lbTel9.Text = "7" Then
            lb7.Text = "3 x 6"
        ElseIf lbTel9.Text = "8" Then
            lb8.Text = "9 x 4"
        ElseIf lbTel9.Text = "9" Then
            lb9.Text = "2 x 9"
        ElseIf lbTel9.Text = "10" Then
            lb10.Text = "7 x 9"
        ElseIf lbTel9.Text = "11" Then
            lb11.Text = "6 x 3"
        ElseIf lbTel9.Text = "12" Then
            lb12.Text = "2 x 4"
        ElseIf lbTel9.Text = "13" Then
            lb13.Text = "8 x 9"
        ElseIf lbTel9.Text = "14" Then
            lb14.Text = "7 x 3"
        ElseIf lbTel9.Text = "15" Then
            lb15.Text = "3 x 2"
        ElseIf lbTel9.Text = "16" Then
            lb16.Text = "2 x 8"
        ElseIf lbTel9.Text = "17" Then
            lb17.Text = "3 x 7"
        ElseIf lbTel9.Text = "18" Then
            lb18.Text = "3 x 5"
        ElseIf lbTel9.Text = "19" Then
            lb19.Text = "9 x 5"
        ElseIf lbTel9.Text = "20" Then
            lb20.Text = "5 x 2"

        ElseIf lbTel9.Text = "21" Then
            ' At 21 the second half starts in lb1. The block after the lbTel10 chain then blanks
            ' lb2 to lb20 in this same tick, so only this new prompt is left showing.
            lb1.Text = "2 x 2"
        ElseIf lbTel9.Text = "22" Then
            lb2.Text = "3 x 3"
        ElseIf lbTel9.Text = "23" Then
            lb3.Text = "9 x 3"
        ElseIf lbTel9.Text = "24" Then
            lb4.Text = "9 x 6"
        ElseIf lbTel9.Text = "25" Then
            lb5.Text = "2 x 6"
        ElseIf lbTel9.Text = "26" Then
            lb6.Text = "2 x 3"
        ElseIf lbTel9.Text = "27" Then
            lb7.Text = "3 x 8"
        ElseIf lbTel9.Text = "28" Then
            lb8.Text = "6 x 2"
        ElseIf lbTel9.Text = "29" Then
            lb9.Text = "5 x 9"
        ElseIf lbTel9.Text = "30" Then
            lb10.Text = "4 x 3"
        ElseIf lbTel9.Text = "31" Then
            lb11.Text = "9 x 7"
        ElseIf lbTel9.Text = "32" Then
            lb12.Text = "2 x 7"
        ElseIf lbTel9.Text = "33" Then
            lb13.Text = "9 x 8"
        ElseIf lbTel9.Text = "34" Then
            lb14.Text = "3 x 9"
        ElseIf lbTel9.Text = "35" Then
            lb15.Text = "7 x 2"
        ElseIf lbTel9.Text = "36" Then
            lb16.Text = "4 x 9"
        ElseIf lbTel9.Text = "37" Then
            lb17.Text = "8 x 3"
        ElseIf lbTel9.Text = "38" Then
            lb18.Text = "2 x 5"
        ElseIf lbTel9.Text = "39" Then
            lb19.Text = "9 x 9"
        ElseIf lbTel9.Text = "40" Then
            lb20.Text = "8 x 2"
        End If

        ' lbTel10 uses the same 2 to 40 mapping, but its prompts give the product and one factor
        ' with a question mark for the missing one, as in "15  =  ? x 3".
        If lbTel10.Text = "2" Then
            lb2.Text = "15  =  ? x 3"
        ElseIf lbTel10.Text = "3" Then
            lb3.Text = "54  =  ? x 9"
        ElseIf lbTel10.Text = "4" Then
            lb4.Text = "12  =  ? x 4"
        ElseIf lbTel10.Text = "5" Then
            lb5.Text = "81  =  ? x 9"
        ElseIf lbTel10.Text = "6" Then
            lb6.Text = " 8  =  ? x 2"
        ElseIf lbTel10.Text = "7" Then
            lb7.Text = "18  =  ? x 6"
        ElseIf lbTel10.Text = "8" Then
            lb8.Text = "36  =  ? x 4"
        ElseIf lbTel10.Text = "9" Then
            lb9.Text = "18  =  ? x 9"
        ElseIf lbTel10.Text = "10" Then
            lb10.Text = "63  =  ? x 9"
        ElseIf lbTel10.Text = "11" Then
            lb11.Text = "18  =  6 x ?"
        ElseIf lbTel10.Text = "12" Then
            lb12.Text = " 8  =  2 x ?"
        ElseIf lbTel10.Text = "13" Then
            lb13.Text = "72  =  8 x ?"
        ElseIf lbTel10.Text = "14" Then
            lb14.Text = "21  =  7 x ?"
        ElseIf lbTel10.Text = "15" Then
            lb15.Text = " 6  =  3 x ?"
        ElseIf lbTel10.Text = "16" Then
            lb16.Text = "16  =  2 x ?"
        ElseIf lbTel10.Text = "17" Then
            lb17.Text = "21  =  3 x ?"
        ElseIf lbTel10.Text = "18" Then
            lb18.Text = "15  =  3 x ?"
        ElseIf lbTel10.Text = "19" Then
            lb19.Text = "45  =  9 x ?"
        ElseIf lbTel10.Text = "20" Then
            lb20.Text = "10  =  5 x ?"

            'MAALTAFEL 10 DEEL 2

        ElseIf lbTel10.Text = "21" Then
            ' Second half of lbTel10, again starting in lb1 at 21.
            lb1.Text = " 4  =  ? x 2"
        ElseIf lbTel10.Text = "22" Then
            lb2.Text = " 9  =  ? x 3"
        ElseIf lbTel10.Text = "23" Then
            lb3.Text = "27  =  ? x 3"
        ElseIf lbTel10.Text = "24" Then
            lb4.Text = "54  =  ? x 6"
        ElseIf lbTel10.Text = "25" Then
            lb5.Text = "12  =  ? x 6"
        ElseIf lbTel10.Text = "26" Then
            lb6.Text = " 6  =  2 x ?"
        ElseIf lbTel10.Text = "27" Then
            lb7.Text = "24  =  3 x ?"
        ElseIf lbTel10.Text = "28" Then
            lb8.Text = "12  =  6 x ?"
        ElseIf lbTel10.Text = "29" Then
            lb9.Text = "45  =  5 x ?"
        ElseIf lbTel10.Text = "30" Then
            lb10.Text = "12  =  4 x ?"
        ElseIf lbTel10.Text = "31" Then
            lb11.Text = "63  =  ? x 7"
        ElseIf lbTel10.Text = "32" Then
            lb12.Text = "14  =  2 x ?"
        ElseIf lbTel10.Text = "33" Then
            lb13.Text = "72  =  ? x 8"
        ElseIf lbTel10.Text = "34" Then
            lb14.Text = "27  =  3 x ?"
        ElseIf lbTel10.Text = "35" Then
            lb15.Text = "14  =  ? x 2"
        ElseIf lbTel10.Text = "36" Then
            lb16.Text = "36  =  4 x ?"
        ElseIf lbTel10.Text = "37" Then
            lb17.Text = "24  =  ? x 3"
        ElseIf lbTel10.Text = "38" Then
            lb18.Text = "10  =  2 x ?"
        ElseIf lbTel10.Text = "39" Then
            lb19.Text = "81  =  ? x 9"
        ElseIf lbTel10.Text = "40" Then
            lb20.Text = "16  =  8 x ?"
        End If


        ' Runs after the label chains, so lb1's new prompt at 21 stays while lb2 to lb20 are
        ' blanked. The test is for exactly 21, so this happens once per run. All twenty labels are
        ' set back to LemonChiffon on Blue, replacing any colours set while answering the first
        ' half.
        If lbTel9.Text = "21" Or lbTel10.Text = "21" Then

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

        ' The marks are hidden only after the focus chain at the top has read goed1a and goed2a.
        ' Hiding them earlier would make every mark-gated branch fail, and focus would not move
        ' on.
        goed1.Visible = False
        goed2.Visible = False
        goed1a.Visible = False
        goed2a.Visible = False
        raad1.Visible = False
        raad2.Visible = False
        raad3.Visible = False
        KlikX.Visible = False

        'Planning zoeken tot evalmoment:
        If lbTel1.Text = "21" Or lbTel2.Text = "21" Or lbTel3.Text = "90" Or lbTel4.Text = "21" Or lbTel5.Text = "21" Or lbTel6.Text = "70" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Or lbTel9.Text = "41" Or lbTel10.Text = "41" Then
            ' These are the end values: 21 for the twenty-item exercises, 41 for lbTel9 and
            ' lbTel10, 90 for lbTel3 and 70 for lbTel6. Reaching one swaps both work panels for
            ' the evaluation panel.
            evaluatiepanel.Visible = True
            Panel1.Visible = False
            Panel2.Visible = False
        End If

        ' In Visual Basic And binds tighter than Or, so each exercise's clause is counter And
        ' Totaal And op. The messages further down show that op minus Totaal is the error count.
        ' Exercises 1, 4 and 7 fail at three errors (23 against 20), 2, 5 and 8 at four, and 3, 6,
        ' 9 and 10 at five (75/70, 60/55, 45/40).
        If lbTel1.Text = "21" And Totaal = 20 And op >= 23 Or lbTel2.Text = "21" And Totaal = 20 And op >= 24 Or lbTel3.Text = "90" And Totaal = 70 And op >= 75 Or lbTel4.Text = "21" And Totaal = 20 And op >= 23 Or lbTel5.Text = "21" And Totaal = 20 And op >= 24 Or lbTel6.Text = "70" And Totaal = 55 And op >= 60 Or lbTel7.Text = "21" And Totaal = 20 And op >= 23 Or lbTel8.Text = "21" And Totaal = 20 And op >= 24 Or lbTel9.Text = "41" And Totaal = 40 And op >= 45 Or lbTel10.Text = "41" And Totaal = 40 And op >= 45 Then

            'Geluiden regeling
            voldoende.Text = "-"
            ' tempo and tijd are set to "0" here and passed unchanged to resultaat_invoegen below,
            ' so the record always carries "0" for both. voldoende "-" marks the run as failed and
            ' goes into the record too. A sound file is assigned to audio.
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"

        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "21" Or lbTel3.Text = "90" Or lbTel4.Text = "21" Or lbTel5.Text = "21" Or lbTel6.Text = "70" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Or lbTel9.Text = "41" Or lbTel10.Text = "41" Then

            'Geluiden regeling
            voldoende.Text = "+"
            ' Any finished exercise not caught by the failure test comes here. That includes one
            ' whose Totaal differs from the value listed for it, which is then scored "+".
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"

        End If


        'Hier wordt het resultaat ingevoegd in de databank
        If lbTel1.Text = "21" Then
            ' ElseIf means one record per tick: the first finished counter in the order 1 to 10 is
            ' written. The first argument is the exercise description, followed by the two name
            ' boxes, the fields Goed and Fout, and the three texts set just above.
            resultaat_invoegen("1-MAALTAFELS 1-2-3-9 -- bij 20 producten met factor 2 op de passende productgetallen klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel2.Text = "21" Then
            resultaat_invoegen("2-MAALTAFELS 1-2-3-9 -- bij 20 producten met factor 2 de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel3.Text = "90" Then
            resultaat_invoegen("3-MAALTAFELS 1-2-3-9 -- bij producten met factor 3 de producten vinden via een groepje meer", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4-MAALTAFELS 1-2-3-9 -- bij 20 producten met factor 3 op de passende productgetallen klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel5.Text = "21" Then
            resultaat_invoegen("5-MAALTAFELS 1-2-3-9 -- bij 20 producten met factor 3 de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel6.Text = "70" Then
            resultaat_invoegen("6-MAALTAFELS 1-2-3-9 -- bij producten met factor 9 de producten vinden via een groepje minder", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel7.Text = "21" Then
            resultaat_invoegen("7-MAALTAFELS 1-2-3-9 -- bij 20 producten met factor 9 op de passende productgetallen klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel8.Text = "21" Then
            resultaat_invoegen("8-MAALTAFELS 1-2-3-9 -- bij 20 producten met factor 9 de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel9.Text = "41" Then
            resultaat_invoegen("9-MAALTAFELS 1-2-3-9 -– bij producten met factor 2-3-9 de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel10.Text = "41" Then
            resultaat_invoegen("10-MAALTAFELS 1-2-3-9 -- bij 40 producten met factor 2-3-9 de ontbrekende factor aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If
        'Hier wordt de plaatjesweergave en de evaluatietekst voor de evaluatiemogelijkheden geplaatst
        If lbTel1.Text = "21" And Totaal = 20 And op = 20 Then
            ' Picture and message are chosen by comparing op exactly against Totaal plus 0, 1, 2
            ' and so on. A pass points to the next menu number and a failure to the same number
            ' again. If op is below Totaal, or Totaal is not the listed value, no branch matches
            ' and nothing is shown.
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = 20 And op = 21 Then
            ' In exercises 1, 4 and 7 one error already gives picFier, while the other exercises
            ' still give picBlij for one error.
            picFier.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = 20 And op = 22 Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = 20 And op >= 23 Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "21" And Totaal = 20 And op = 20 Then
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = 20 And op = 21 Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = 20 And op = 22 Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = 20 And op = 23 Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = 20 And op >= 24 Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "90" And Totaal = 70 And op = 70 Then
            ' Exercise 3 compares against Totaal 70 and accepts up to four errors (op 74) before
            ' failing.
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "90" And Totaal = 70 And op = 71 Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "90" And Totaal = 70 And op = 72 Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "90" And Totaal = 70 And op = 73 Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "90" And Totaal = 70 And op = 74 Then
            picFier.Visible = True : lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "90" And Totaal = 70 And op >= 75 Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "21" And Totaal = 20 And op = 20 Then
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = 20 And op = 21 Then
            picFier.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = 20 And op = 22 Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = 20 And op >= 23 Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        ElseIf lbTel5.Text = "21" And Totaal = 20 And op = 20 Then
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = 20 And op = 21 Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = 20 And op = 22 Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = 20 And op = 23 Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = 20 And op >= 24 Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf lbTel6.Text = "70" And Totaal = 55 And op = 55 Then
            ' Exercise 6 compares against Totaal 55, with the same five-step scale as exercise 3.
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "70" And Totaal = 55 And op = 56 Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "70" And Totaal = 55 And op = 57 Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "70" And Totaal = 55 And op = 58 Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "70" And Totaal = 55 And op = 59 Then
            picFier.Visible = True : lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "70" And Totaal = 55 And op >= 60 Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."

        ElseIf lbTel7.Text = "21" And Totaal = 20 And op = 20 Then
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = 20 And op = 21 Then
            picFier.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = 20 And op = 22 Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = 20 And op >= 23 Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."

        ElseIf lbTel8.Text = "21" And Totaal = 20 And op = 20 Then
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "21" And Totaal = 20 And op = 21 Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "21" And Totaal = 20 And op = 22 Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "21" And Totaal = 20 And op = 23 Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "21" And Totaal = 20 And op >= 24 Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8."

        ElseIf lbTel9.Text = "41" And Totaal = 40 And op = 40 Then
            ' Exercise 9 compares against Totaal 40 and also fails from five errors (op 45).
            picBlij.Visible = True : lbEv1.Text = "Alles   juist ! Bravo," : lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "41" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "41" And Totaal = 40 And op = 42 Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "41" And Totaal = 40 And op = 43 Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "41" And Totaal = 40 And op = 44 Then
            picFier.Visible = True : lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt," : lbEv3.Text = "Kies nu in het menu  nummer 10."
        ElseIf lbTel9.Text = "41" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 9."

        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 40 Then
            ' Exercise 10 is the last one, so passing messages say the pupil may stop instead of
            ' naming a next menu number. A failure still sends them back to number 10.
            picBlij.Visible = True : lbEv1.Text = "Alles juist ! Bravo," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 41 Then
            picBlij.Visible = True : lbEv1.Text = "Maar één fout ! Flink zo," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 42 Then
            picFier.Visible = True : lbEv1.Text = "Twee fouten ! Goed gewerkt," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 43 Then
            picFier.Visible = True : lbEv1.Text = "Drie   fouten ! Toch goed gewerkt," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op = 44 Then
            picFier.Visible = True : lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt," : lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel10.Text = "41" And Totaal = 40 And op >= 45 Then
            picSip.Visible = True : lbEv1.Text = "Te veel fouten ! Goed nadenken," : lbEv3.Text = "Kies nu in het menu opnieuw  nummer 10."

        End If

    End Sub
#End Region

End Class
