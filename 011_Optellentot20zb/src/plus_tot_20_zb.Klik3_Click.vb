' Handles a press of the on-screen key 3 in an addition exercise and checks whether 3 is the digit
' the current step expects. The step is held as text in the labels lbTel1 to lbTel6, and the
' handler reads them without setting them first. They are tested in a fixed order, and only the
' first matching step acts. A match writes "3" into that step's answer label, usually moves the
' counter on one step and shows a goed marker; after that a sound is queued when aan is visible. A
' press that matches no step shows the fout markers and returns without a sound.
Imports System.Data.SqlServerCe
Imports System.Drawing.Color

Partial Public Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The If/ElseIf chain depends on its order: lbTel1 is tested first and lbTel6 last. A value
    ''' found on an earlier counter wins even when a later counter also holds a listed value. A new
    ''' step for a counter belongs among that counter's own branches.
    ''' </summary>
    Private Sub Klik3_Click(sender As Object, e As EventArgs) Handles Klik3.Click
        '*******************************************************
        'Procedure voor de klik op een keyboardknop !!
        'Mogelijke antwoorden op de gestelde vraag ?
        'Ben je juist ? Groep 3
        '*******************************************************
        If lbTel1.Text = "3" Then  'op 3 komen
            ' Moving the counter on makes the next key press be judged against the next digit. For
            ' example, at step 3 a press fills term1a2 and sets the counter to 4. Another press of
            ' 3 then reaches the step-4 branch below, not this one.
            lbTel1.Text = "4"
            term1a2.Text = "3"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "4" Then  'op 4 komen
            ' At step 4 a 3 is accepted as another way to reach the sum, but the counter stays at
            ' 4 and nothing is filled in. goed2a and raad4 are hidden, and raad0 shows a message
            ' that includes the name typed in tbNaam. The same digit pressed again gives the same
            ' message.
            goed2a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel1.Text = "5" Then  'op 5 komen
            ' Step 5 fills the second term, term1b2, and moves the counter to 6.
            lbTel1.Text = "6"
            term1b2.Text = "3"
            goed1a.Visible = True
            ' Three Geel labels are shown and turned magenta while paars1 to paars3 are hidden.
            ' Which Geel labels are used depends on the exercise: 8, 7 and 6 here, 9, 8 and 7 at
            ' step 55, and 5, 4 and 3 at step 75. Code that resets the form has to restore both
            ' the visibility and the colour.
            Geel8.Visible = True
            Geel7.Visible = True
            Geel6.Visible = True
            Geel8.BackColor = Color.Magenta
            Geel7.BackColor = Color.Magenta
            Geel6.BackColor = Color.Magenta
            paars1.Visible = False
            paars2.Visible = False
            paars3.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "62" Then  'op 62 komen
            ' Step 62 writes into termE1a1 rather than term1a2 and shows paars1 to paars4 again,
            ' where step 5 hid three of them.
            lbTel1.Text = "63"
            termE1a1.Text = "3"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
        ElseIf lbTel1.Text = "64" Then  'op 64 komen
            ' At step 64 the digit goes into term1b1, and goedx is shown along with goed2a.
            lbTel1.Text = "65"
            term1b1.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then  'op 53 komen
            ' Steps 53, 54 and 55 follow the same pattern as steps 3, 4 and 5, with the counter
            ' values fifty higher.
            lbTel1.Text = "54"
            term1a2.Text = "3"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "54" Then  'op 54 komen
            ' This is the same non-advancing message as at step 4; lbTel1 stays at 54.
            goed2a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel1.Text = "55" Then  'op 55 komen
            lbTel1.Text = "56"
            term1b2.Text = "3"
            goed1a.Visible = True
            Geel9.Visible = True
            Geel8.Visible = True
            Geel7.Visible = True
            Geel9.BackColor = Color.Magenta
            Geel8.BackColor = Color.Magenta
            Geel7.BackColor = Color.Magenta
            paars1.Visible = False
            paars2.Visible = False
            paars3.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "73" Then  'op 73 komen
            ' Steps 73, 74 and 75 repeat the pattern once more; only the Geel labels used at step
            ' 75 differ.
            lbTel1.Text = "74"
            term1a2.Text = "3"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "74" Then  'op 74 komen
            goed2a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel1.Text = "75" Then  'op 75 komen
            lbTel1.Text = "76"
            term1b2.Text = "3"
            goed1a.Visible = True
            Geel5.Visible = True
            Geel4.Visible = True
            Geel3.Visible = True
            Geel5.BackColor = Color.Magenta
            Geel4.BackColor = Color.Magenta
            Geel3.BackColor = Color.Magenta
            paars1.Visible = False
            paars2.Visible = False
            paars3.Visible = False
            goedx.Visible = True

            '''''''''''''''''''''''''''''''''''''''''''''''''''tweede positie
        ElseIf lbTel2.Text = "3" Then  'op 3 komen
            ' This branch is reached only when lbTel1 held none of the values listed above. From
            ' here on, lbTel2 decides the step.
            lbTel2.Text = "4"
            termE1a1.Text = "3"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "5" Then  'op 5 komen
            lbTel2.Text = "6"
            ' At step 5 of lbTel2 the digit fills term1b1. Unlike step 5 of lbTel1, no Geel or
            ' paars labels change.
            term1b1.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then  'op 51 komen
            lbTel2.Text = "52"
            term1a2.Text = "3"
            goed1a.Visible = True
            ' All six paars labels are made visible here, more than any lbTel1 branch shows.
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
            paars5.Visible = True
            paars6.Visible = True
        ElseIf lbTel2.Text = "55" Then  'op 55 komen
            ' This is the non-advancing message for lbTel2 step 55. The counter stays at 55, so
            ' the 56 branch below is not reached by pressing 3.
            goed2a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel2.Text = "56" Then  'op 56 komen
            lbTel2.Text = "57"
            term1b2.Text = "3"
            ' At step 56 the marker used is goed2a, not goed1a. paars labels are left as they are,
            ' while step 55 of lbTel1 hides them.
            goed2a.Visible = True
            Geel9.Visible = True
            Geel8.Visible = True
            Geel7.Visible = True
            Geel9.BackColor = Color.Magenta
            Geel8.BackColor = Color.Magenta
            Geel7.BackColor = Color.Magenta
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then  'op 71 komen
            lbTel2.Text = "72"
            term1a2.Text = "3"
            goed1a.Visible = True
            ' Step 71 shows only paars1 and paars2, whereas step 81 below shows three.
            paars1.Visible = True
            paars2.Visible = True
        ElseIf lbTel2.Text = "75" Then  'op 75 komen
            goed2a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel2.Text = "76" Then  'op 76 komen
            lbTel2.Text = "77"
            term1b2.Text = "3"
            goed2a.Visible = True
            Geel5.Visible = True
            Geel4.Visible = True
            Geel3.Visible = True
            Geel5.BackColor = Color.Magenta
            Geel4.BackColor = Color.Magenta
            Geel3.BackColor = Color.Magenta
            goedx.Visible = True
        ElseIf lbTel2.Text = "81" Then  'op 81 komen
            lbTel2.Text = "82"
            term1a2.Text = "3"
            goed1a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
        ElseIf lbTel2.Text = "86" Then  'op 86 komen
            lbTel2.Text = "87"
            term1b2.Text = "3"
            goed2a.Visible = True
            Geel5.Visible = True
            Geel4.Visible = True
            Geel3.Visible = True
            ' Step 86 colours four Geel labels, 5 down to 2, one more than the other steps that
            ' recolour Geel labels.
            Geel2.Visible = True
            Geel5.BackColor = Color.Magenta
            Geel4.BackColor = Color.Magenta
            Geel3.BackColor = Color.Magenta
            Geel2.BackColor = Color.Magenta
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then  'op 62 komen
            ' The value 62 on lbTel2 is separate from lbTel1's 62 above. This branch runs only
            ' when lbTel1 matched nothing.
            lbTel2.Text = "63"
            termE1a1.Text = "3"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
        ElseIf lbTel2.Text = "65" Then  'op 65 komen
            lbTel2.Text = "66"
            term1b1.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
            '''''''''''''''''''''''''''''''''''traptallen b-traptallen  '''''''''''''''''''
        ElseIf lbTel3.Text = "3" Then  'op 3 komen
            ' lbTel3 is consulted only after lbTel1 and lbTel2 have matched nothing. Its steps
            ' write into the splits and term labels of the second block and use the goed markers
            ' ending in b.
            lbTel3.Text = "4"
            splits2a2.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then  'op 4 komen
            ' This is the non-advancing message for lbTel3 step 4. Here goed2b is hidden, not
            ' goed2a, and the counter stays at 4.
            goed2b.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel3.Text = "5" Then  'op 5 komen
            lbTel3.Text = "6"
            term2a2.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then  'op 9 komen
            ' The counter becomes the text "10-", not a number. Steps are compared as text, so
            ' only a test for exactly "10-" matches it, and no branch in this handler does.
            lbTel3.Text = "10-"
            term2a5.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then  'op 32 komen
            lbTel3.Text = "33"
            splits2a1.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then  'op 34 komen
            lbTel3.Text = "35"
            term2a1.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "40" Then  'op 40 komen
            lbTel3.Text = "41"
            ' At step 40 the third marker of this block, goed3b, is shown.
            termE2a1.Text = "3"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "24" Then  'op 24 komen
            ' lbTel4 step 24 gives the non-advancing message. Because this branch comes before the
            ' step-23 branch, a press at 23 moves the counter to 24. A second press of 3 then
            ' lands here and leaves the counter at 24.
            goed2b.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel4.Text = "12" Then  'op 12 komen
            lbTel4.Text = "13"
            termE2b1.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then  'op 14 komen
            lbTel4.Text = "15"
            term2a1.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20-" Then  'op 20- komen
            ' The text "20-" becomes "20", a different string, so a repeated press of 3 matches
            ' neither this branch nor any other lbTel4 branch. It then falls through to lbTel5,
            ' lbTel6 or the fout branch.
            lbTel4.Text = "20"
            termE2b2.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" Then  'op 23 komen
            lbTel4.Text = "24"
            term2b3.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" Then  'op 25 komen
            lbTel4.Text = "26"
            term2a2.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "30" Then  'op 30 komen
            lbTel4.Text = "31"
            term2b4.Text = "3"
            goed3b.Visible = True
            goedx.Visible = True

            'Dertal ?

        ElseIf lbTel5.Text = "11" Then  'op 11 komen
            ' In the first-digit steps of lbTel5, a counter ending in 1 moves to the same value
            ' ending in 2, and term3a1 receives "3". For example, 41 becomes 42.
            lbTel5.Text = "12"
            term3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "41" Then  'op 41 komen
            lbTel5.Text = "42"
            term3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "51" Then  'op 51 komen
            lbTel5.Text = "52"
            term3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "71" Then  'op 71 komen
            lbTel5.Text = "72"
            term3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "111" Then  'op 111 komen
            lbTel5.Text = "112"
            term3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "121" Then  'op 121 komen
            lbTel5.Text = "122"
            term3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "131" Then  'op 131 komen
            lbTel5.Text = "132"
            term3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "141" Then  'op 141 komen
            lbTel5.Text = "142"
            term3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "191" Then  'op 191 komen
            lbTel5.Text = "192"
            term3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "271" Then  'op 271 komen
            lbTel5.Text = "272"
            term3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "321" Then  'op 321 komen
            lbTel5.Text = "322"
            term3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "331" Then  'op 331 komen
            lbTel5.Text = "332"
            term3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "341" Then  'op 341 komen
            lbTel5.Text = "342"
            term3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "361" Then  'op 361 komen
            lbTel5.Text = "362"
            term3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "371" Then  'op 371 komen
            lbTel5.Text = "372"
            term3a1.Text = "3"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "12" And term3a1.Text = "4" Then  'op 12 komen
            ' The second-digit steps also require term3a1 to hold a particular digit, and that
            ' digit differs per step. With And, both tests are evaluated and both must be true. If
            ' term3a1 holds something else, such as the "3" written by the step-11 branch above,
            ' the chain goes on. There is no other match for 12, so it ends in the fout branch
            ' unless lbTel6 is at "19-".
            lbTel5.Text = "13"
            term3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "42" And term3a1.Text = "4" Then  'op 42 komen
            lbTel5.Text = "43"
            term3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "52" And term3a1.Text = "1" Then  'op 52 komen
            ' Step 52 expects term3a1 to be "1", while steps 12, 42 and 112 expect "4". Each step
            ' in this group is tied to its own digit.
            lbTel5.Text = "53"
            term3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "112" And term3a1.Text = "4" Then  'op 112 komen
            lbTel5.Text = "113"
            term3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "122" And term3a1.Text = "2" Then  'op 122 komen
            lbTel5.Text = "123"
            term3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "132" And term3a1.Text = "2" Then  'op 132 komen
            lbTel5.Text = "133"
            term3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "142" And term3a1.Text = "2" Then  'op 142 komen
            lbTel5.Text = "143"
            term3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "192" And term3a1.Text = "6" Then  'op 192 komen
            lbTel5.Text = "193"
            term3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "272" And term3a1.Text = "5" Then  'op 272 komen
            lbTel5.Text = "273"
            term3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "322" And term3a1.Text = "2" Then  'op 322 komen
            lbTel5.Text = "323"
            term3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "332" And term3a1.Text = "6" Then  'op 332 komen
            lbTel5.Text = "333"
            term3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "342" And term3a1.Text = "2" Then  'op 342 komen
            lbTel5.Text = "343"
            term3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "362" And term3a1.Text = "5" Then  'op 362 komen
            lbTel5.Text = "363"
            term3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "372" And term3a1.Text = "5" Then  'op 372 komen
            lbTel5.Text = "373"
            term3a2.Text = "3"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "183" Then  'op 183 komen
            lbTel5.Text = "184"
            ' Step 183 fills som3a1 and also shows goedx.
            som3a1.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "188" Then  'op 188 komen
            ' The counter jumps from 188 straight to 191, skipping 189 and 190, and v19 is set to
            ' "13". At 191 the next press of 3 is judged by the step-191 branch above, which fills
            ' term3a1 and moves on to 192.
            lbTel5.Text = "191"
            somE3a1.Text = "3"
            v19.Text = "13"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then  'op 15 komen
            lbTel5.Text = "16"
            ' In these steps a counter ending in 5 moves to the same value ending in 6, and the
            ' digit goes into termE3a1.
            termE3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "45" Then  'op 45 komen
            lbTel5.Text = "46"
            termE3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "75" Then  'op 75 komen
            lbTel5.Text = "76"
            termE3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "125" Then  'op 125 komen
            lbTel5.Text = "126"
            termE3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "145" Then  'op 145 komen
            lbTel5.Text = "146"
            termE3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "195" Then  'op 195 komen
            lbTel5.Text = "196"
            termE3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "325" Then  'op 325 komen
            lbTel5.Text = "326"
            termE3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "345" Then  'op 345 komen
            lbTel5.Text = "346"
            termE3a1.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "365" Then  'op 365 komen
            lbTel5.Text = "366"
            termE3a1.Text = "3"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "56" Then  'op 56 komen
            ' These steps move a counter ending in 6 to the same value ending in 7 and fill
            ' termE3a2. None of them checks term3a1.
            lbTel5.Text = "57"
            termE3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "76" Then  'op 76 komen
            lbTel5.Text = "77"
            termE3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "116" Then  'op 116 komen
            lbTel5.Text = "117"
            termE3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "136" Then  'op 136 komen
            lbTel5.Text = "137"
            termE3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "276" Then  'op 276 komen
            lbTel5.Text = "277"
            termE3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "336" Then  'op 336 komen
            lbTel5.Text = "337"
            termE3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "376" Then  'op 376 komen
            lbTel5.Text = "377"
            termE3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "72" Then  'op 72 komen
            ' Step 72 has no term3a1 condition, unlike the other second-digit steps. So after the
            ' step-71 branch sets the counter to 72, a second press of 3 lands here, fills term3a2
            ' and moves to 73.
            lbTel5.Text = "73"
            term3a2.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "19-" Then  'op 19 - komen
            ' This is the only lbTel6 step. Like step 188, it sets v19 to "13", and it turns the
            ' text "19-" into "20".
            lbTel6.Text = "20"
            somE3b1.Text = "3"
            v19.Text = "13"
            goed2c.Visible = True
            goedx.Visible = True

        Else
            ' No counter matched, so the press counts as wrong. All fout markers are shown
            ' whichever exercise is active, and no counter or answer label changes.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
            ' Leaving here skips the sound step that follows, so a wrong press never sets
            ' audio.URL.
            Exit Sub
        End If
        ' This line runs after every branch except the error branch, so goed2.wav is set
        ' whenever a code matched and aan is visible. The visibility of aan is the only switch for sound here. The
        ' path is fixed and absolute.
        If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
    End Sub
End Class
