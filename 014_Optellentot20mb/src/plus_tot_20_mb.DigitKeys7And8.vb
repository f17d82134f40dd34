' Handles presses of the 7 and 8 answer buttons in an addition-to-20 exercise, using the step
' counters lbTel1 to lbTel6 to decide which answer field is waiting for a digit. Each handler runs
' one ordered If chain and takes only the first branch that matches. On a right press it writes
' the digit into the waiting label, moves that counter to its next step and shows goed marks,
' sometimes also revealing or restyling the Geel panels. On a wrong press it shows fout marks or a
' hint in lbRaad5. The TellersStand value is read before the chain and compared after it, so the
' success sound depends only on whether a counter changed, not on which branch ran.
Partial Public Class plus_tot_20_mb
    Inherits Form

    ''' <summary>
    ''' The tests are ordered: lbTel1 values come before lbTel2, lbTel2 before lbTel3, and so on. If
    ''' two counters both hold a matching value, only the earlier test fires, and a click never
    ''' fills more than one field.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Klik7.Click
        ' Read before any branch can change a counter, so the comparison at the end tells whether
        ' this click advanced the exercise.
        Dim oudeTellers As String = TellersStand()
        If lbTel1.Text = "41" Then
            ' First-term step: 7 goes into lbTerm1 and Geel1 to Geel6 appear. Which Geel panels
            ' appear is fixed for each branch and is not computed from the digit.
            lbTel1.Text = "42"
            lbTerm1.Text = "7"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True

        ElseIf lbTel1.Text = "81" Then
            ' Works with the "82" branch below. From 81, one press writes 7 as the first term and
            ' sets the counter to 82. A second press of 7 then matches "82", writes 7 into lbTerm2
            ' and moves the counter to 83.
            lbTel1.Text = "82"
            lbTerm1.Text = "7"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True

        ElseIf lbTel1.Text = "12" Then
            ' Second-term steps (12, 62, 82) write into lbTerm2 and show only goed2a, with no Geel
            ' changes.
            lbTel1.Text = "13"
            lbTerm2.Text = "7"
            goed2a.Visible = True

        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            lbTerm2.Text = "7"
            goed2a.Visible = True

        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            lbTerm2.Text = "7"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "21" Then
            ' The lbTel2 branches write into the same lbTerm1, lbTerm2 and goed labels as the
            ' lbTel1 branches. Only the counter being tested tells these steps apart.
            lbTel2.Text = "22"
            lbTerm1.Text = "7"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True

        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            lbTerm1.Text = "7"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True
            Geel8.Visible = True

        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            lbTerm2.Text = "7"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "37" Then
            ' At step 37 the answer goes into lbSpl and goedx is also shown, unlike the plain term
            ' steps.
            lbTel2.Text = "38"
            lbSpl.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "38" Then
            ' Step 38 fills lbBij10 and turns Geel1 to Geel7 into flat SandyBrown blocks while
            ' hiding Geel8 and Geel9. Step 39 has no branch in this handler, so a press of 7 there
            ' falls through to the later tests.
            lbTel2.Text = "39"
            lbBij10.Text = "7"
            goed2a.Visible = True
            Geel1.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.SandyBrown
            Geel3.BackColor = Color.SandyBrown
            Geel4.BackColor = Color.SandyBrown
            Geel5.BackColor = Color.SandyBrown
            Geel6.BackColor = Color.SandyBrown
            Geel7.BackColor = Color.SandyBrown
            Geel1.BorderStyle = BorderStyle.None
            Geel2.BorderStyle = BorderStyle.None
            Geel3.BorderStyle = BorderStyle.None
            Geel4.BorderStyle = BorderStyle.None
            Geel5.BorderStyle = BorderStyle.None
            Geel6.BorderStyle = BorderStyle.None
            Geel7.BorderStyle = BorderStyle.None
            Geel8.Visible = False
            Geel9.Visible = False

        ElseIf lbTel2.Text = "40" Then
            lbTel2.Text = "41"
            lbSomE.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "31" Then
            ' The only lbTel3 step handled for 7: it fills Tot10 and shows goed1a with goedx.
            lbTel3.Text = "32"
            Tot10.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

            '---------fouten---------
        ElseIf lbTel4.Text = "2" And lTot10.Text = "?" Or
      lbTel4.Text = "12" And lTot10.Text = "?" Or
      lbTel4.Text = "22" And lTot10.Text = "?" Or
      lbTel4.Text = "32" And lTot10.Text = "?" Or
      lbTel4.Text = "42" And lTot10.Text = "?" Or
      lbTel4.Text = "52" And lTot10.Text = "?" Or
      lbTel4.Text = "62" And lTot10.Text = "?" Or
      lbTel4.Text = "72" And lTot10.Text = "?" Or
      lbTel4.Text = "82" And lTot10.Text = "?" Or
      lbTel4.Text = "92" And lTot10.Text = "?" Then
            ' VB's And binds tighter than Or, so each line pairs one lbTel4 value ending in 2 with
            ' lTot10 still showing "?". No counter changes here, so the hint appears and the sound
            ' check afterwards stays silent.
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ik doe bij tot 10 !"
            foutx.Visible = True

        ElseIf lbTel4.Text = "4" And lTiental2.Text = "?" Or
           lbTel4.Text = "14" And lTiental2.Text = "?" Or
           lbTel4.Text = "24" And lTiental2.Text = "?" Or
           lbTel4.Text = "34" And lTiental2.Text = "?" Or
           lbTel4.Text = "44" And lTiental2.Text = "?" Or
           lbTel4.Text = "54" And lTiental2.Text = "?" Or
           lbTel4.Text = "64" And lTiental2.Text = "?" Or
           lbTel4.Text = "74" And lTiental2.Text = "?" Or
           lbTel4.Text = "84" And lTiental2.Text = "?" Or
           lbTel4.Text = "94" And lTiental2.Text = "?" Then
            ' Same pattern for lbTel4 values ending in 4 while lTiental2 still shows "?". The hint
            ' text differs from the one above.
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ga verder met  10 !"
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" And lBij10.Text = "?" Then
            ' Each lbTel4 value ending in 5, while lBij10 still shows "?", gets its own prompt in
            ' lbRaad5. In this handler 55 is missing from that list, so at 55 the success branch
            ' further down is reached instead.
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  3  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "15" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  1  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "25" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "4  is  2  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "35" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  3  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "45" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  2  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "65" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "3  is  1  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "75" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "4  is  3  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "85" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  5  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "95" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  1  en  ?"
            foutx.Visible = True

            '----------------------
        ElseIf lbTel4.Text = "55" Then
            ' Reached only because the hint tests above skip 55. The 7 goes into lBij10 and the
            ' counter moves from 55 to 56.
            lbTel4.Text = "56"
            lBij10.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "57" Then
            ' Steps 57 and 59 fill lSomE1 and lSomE2 in turn. Step 58 has no branch here.
            lbTel4.Text = "58"
            lSomE1.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "59" Then
            ' The counter jumps from 59 straight to 61, skipping 60.
            lbTel4.Text = "61"
            lSomE2.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "97" Then
            ' Steps 97 and 142 both write 7 into lbStap4 but show different marks: goed1c for 97
            ' and goed2c for 142.
            lbTel5.Text = "98"
            lbStap4.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "142" Then
            lbTel5.Text = "143"
            lbStap4.Text = "7"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "99" Then
            ' Steps 99 and 144 both write 7 into lbSom3. Each also writes into its own label, E20
            ' for 99 and E29 for 144.
            lbTel5.Text = "100"
            lbSom3.Text = "7"
            E20.Text = "7"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "144" Then
            lbTel5.Text = "145"
            lbSom3.Text = "7"
            E29.Text = "7"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "20" Then
            ' lbTel6 answers are two digits long, yet a single press writes the whole value. At
            ' step 20, pressing 7 puts "17" into lbSom6 and Is20 and moves the counter to 21.
            lbTel6.Text = "21"
            lbSom6.Text = "17"
            Is20.Text = "17"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "29" Then
            lbTel6.Text = "30"
            lbSom6.Text = "17"
            Is29.Text = "17"
            goed1c.Visible = True
            goedx.Visible = True

            '-----------fouten-----------
        Else
            ' Reached when no step matched. Every fout mark is shown and no counter changes, so
            ' the exercise stays on the same step and the snapshot comparison below finds no
            ' change.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
        ' Runs only when a counter moved on, so only after a right answer. aan being visible is
        ' the sound-on switch. The path is absolute, so the file must be at that location on the
        ' machine.
        If aan.Visible = True AndAlso TellersStand() <> oudeTellers Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

    ''' <summary>
    ''' Follows the same ordered chain and sound rule as Klik7, but with the step values at which 8
    ''' is the expected digit.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Klik8.Click
        Dim oudeTellers As String = TellersStand()
        If lbTel1.Text = "1" Then
            ' First-term steps for 8 are lbTel1 1, 31 and 61. They reveal five, eight and seven
            ' Geel panels respectively.
            lbTel1.Text = "2"
            lbTerm1.Text = "8"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True

        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            lbTerm1.Text = "8"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True
            Geel8.Visible = True

        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            lbTerm1.Text = "8"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True

        ElseIf lbTel1.Text = "32" Then
            ' Comes after the "31" branch above, so two presses of 8 from step 31 fill lbTerm1 and
            ' then lbTerm2, leaving the counter at 33.
            lbTel1.Text = "33"
            lbTerm2.Text = "8"
            goed2a.Visible = True

        ElseIf lbTel1.Text = "56" Then
            lbTel1.Text = "57"
            ' lbTel1 56, 57 and 59 fill lbSpl, lbBij10 and lbSomE in turn. Step 58 has no branch
            ' here, so a press of 8 at 58 drops to the later tests.
            lbSpl.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "57" Then
            lbTel1.Text = "58"
            ' Unlike Klik7's step 38, only Geel2 is recoloured and only Geel9 is hidden.
            lbBij10.Text = "8"
            goed1a.Visible = True
            Geel2.BackColor = Color.SandyBrown
            Geel2.BorderStyle = BorderStyle.None
            Geel9.Visible = False

        ElseIf lbTel1.Text = "59" Then
            ' The counter jumps from 59 to 61, skipping 60.
            lbTel1.Text = "61"
            lbSomE.Text = "8"
            goed3a.Visible = True

            goedx.Visible = True

        ElseIf lbTel2.Text = "31" Then
            ' Step 31 of lbTel2 reveals all nine Geel panels, more than any other first-term step
            ' here.
            lbTel2.Text = "32"
            lbTerm1.Text = "8"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True
            Geel8.Visible = True
            Geel9.Visible = True

        ElseIf lbTel2.Text = "81" Then
            ' Shows Geel1 to Geel6 and at once restyles Geel2 the same way the lbBij10 steps do.
            lbTel2.Text = "82"
            lbTerm1.Text = "8"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel2.BackColor = Color.SandyBrown
            Geel2.BorderStyle = BorderStyle.None

        ElseIf lbTel2.Text = "2" Then
            ' Second-term steps 2, 52 and 62 write 8 into lbTerm2 and show goed2a only.
            lbTel2.Text = "3"
            lbTerm2.Text = "8"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            lbTerm2.Text = "8"
            goed2a.Visible = True

        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            lbTerm2.Text = "8"
            goed2a.Visible = True


        ElseIf lbTel3.Text = "84" Then
            ' lbTel3 84, 85 and 87 fill Spl, Bij10 and SomE in turn. Step 86 has no branch here,
            ' and 87 jumps straight to 91.
            lbTel3.Text = "85"
            Spl.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86"
            Bij10.Text = "8"
            goed1a.Visible = True

        ElseIf lbTel3.Text = "87" Then
            lbTel3.Text = "91"
            SomE.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True


            '----------fouten---------
        ElseIf lbTel4.Text = "2" And lTot10.Text = "?" Or
           lbTel4.Text = "12" And lTot10.Text = "?" Or
           lbTel4.Text = "22" And lTot10.Text = "?" Or
           lbTel4.Text = "32" And lTot10.Text = "?" Or
           lbTel4.Text = "42" And lTot10.Text = "?" Or
           lbTel4.Text = "52" And lTot10.Text = "?" Or
           lbTel4.Text = "62" And lTot10.Text = "?" Or
           lbTel4.Text = "72" And lTot10.Text = "?" Or
           lbTel4.Text = "82" And lTot10.Text = "?" Or
           lbTel4.Text = "92" And lTot10.Text = "?" Then
            ' These hint tests come before the lbTel5 and lbTel6 tests, so a hint at these lbTel4
            ' values takes priority over any step those counters are on.
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ik doe bij tot 10 !"
            foutx.Visible = True


        ElseIf lbTel4.Text = "4" And lTiental2.Text = "?" Or
          lbTel4.Text = "14" And lTiental2.Text = "?" Or
          lbTel4.Text = "24" And lTiental2.Text = "?" Or
          lbTel4.Text = "34" And lTiental2.Text = "?" Or
          lbTel4.Text = "44" And lTiental2.Text = "?" Or
          lbTel4.Text = "54" And lTiental2.Text = "?" Or
          lbTel4.Text = "64" And lTiental2.Text = "?" Or
          lbTel4.Text = "74" And lTiental2.Text = "?" Or
          lbTel4.Text = "84" And lTiental2.Text = "?" Or
          lbTel4.Text = "94" And lTiental2.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ga verder met  10 !"
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  3  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "15" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  1  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "25" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "4  is  2  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "35" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  3  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "45" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  2  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "55" And lBij10.Text = "?" Then
            ' Unlike Klik7, 55 is in this hint list. At step 55 with lBij10 still showing "?",
            ' pressing 8 gives a prompt. No lbTel4 branch in this handler ever advances the
            ' counter.
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "9  is  2  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "65" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "3  is  1  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "75" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "4  is  3  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "85" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  5  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "95" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  1  en  ?"
            foutx.Visible = True

            '----------------------
        ElseIf lbTel5.Text = "52" Then
            ' Steps 52 and 54 of lbTel5 are handled for 8. Step 53 has no branch, so a press of 8
            ' there falls through to the lbTel6 test or the final Else.
            lbTel5.Text = "53"
            lbStap4.Text = "8"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "54" Then
            ' Writes 8 into both lbSom3 and E11, the label tied to this step.
            lbTel5.Text = "55"
            lbSom3.Text = "8"
            E11.Text = "8"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "11" Then
            ' At step 11, one press writes the two-digit "18" into lbSom6 and Is11 and moves the
            ' counter to 12.
            lbTel6.Text = "12"
            lbSom6.Text = "18"
            Is11.Text = "18"
            goed1c.Visible = True
            goedx.Visible = True

        Else
            ' Same outcome as Klik7's final branch: all fout marks are shown, the step is
            ' unchanged and no sound plays.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
        ' Same sound rule as in Klik7. It plays after a right press while sound is on.
        If aan.Visible = True AndAlso TellersStand() <> oudeTellers Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

End Class
