' Advances a multiplication-table drill by one step each time Timer1500 ticks, using step counters
' kept as label text in lbTel1 to lbTel10. For the two worked-product exercises counted by lbTel3
' and lbTel6, it focuses the next input box, may pre-fill fac7 and fac8, clears the boxes at each
' round boundary and loads the next exercise into oef. For the other counters, it writes the next
' question into one of the labels lb1 to lb20. When a counter reaches its end value, it shows the
' evaluation panel, sets the pass mark, stores one result through resultaat_invoegen and picks the
' feedback picture and messages.
Partial Public Class maaltafels_4_5_6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every decision compares label Text values as strings, so a counter matches only its exact
    ''' digits: "07" or " 7" would fall through every branch. The blocks run top to bottom in a
    ''' fixed order. The focus chain reads goed1a and goed2a before they are hidden near the end,
    ''' and the input reset runs before the next round is loaded. Moving blocks around therefore
    ''' changes which branches fire.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick

        ' Disabling the timer first means each enabling produces a single pass through this
        ' handler. Nothing in this handler turns it back on, so it only runs again when the timer
        ' is enabled anew.
        Timer1500.Enabled = False

        '*******   ANTWOORD TEL MOMENTEEL GEVRAAGD   +   Focus van de  InputBox aanpassen  *********************************************

        If lbTel3.Text = "52" And goed1a.Visible Or lbTel3.Text = "62" And goed1a.Visible Or lbTel3.Text = "72" And goed1a.Visible Or lbTel3.Text = "82" And goed1a.Visible Or lbTel6.Text = "42" And goed1a.Visible Or lbTel6.Text = "52" And goed1a.Visible Or lbTel6.Text = "62" And goed1a.Visible Then
            ' Focus chain for the two counted exercises. An even count with goed1a shown, or an
            ' odd count with goed2a shown, names the box for the next step. VB's And binds tighter
            ' than Or, so each "count = n And goed1a.Visible" pair is one alternative. Counts 52
            ' to 82 for lbTel3 and 42 to 62 for lbTel6 belong to rounds that start at fac3. Their
            ' first step lands on fac4, and the rest of their chain sits two counts later: lbTel3
            ' "54" goes to T1 just as "12" does.
            fac4.Focus()

        ElseIf lbTel3.Text = "2" And goed1a.Visible Or lbTel3.Text = "12" And goed1a.Visible Or lbTel3.Text = "22" And goed1a.Visible Or lbTel3.Text = "32" And goed1a.Visible Or lbTel3.Text = "42" And goed1a.Visible Or lbTel3.Text = "54" And goed1a.Visible Or lbTel3.Text = "64" And goed1a.Visible Or lbTel3.Text = "74" And goed1a.Visible Or lbTel3.Text = "84" And goed1a.Visible _
                      Or lbTel6.Text = "2" And goed1a.Visible Or lbTel6.Text = "12" And goed1a.Visible Or lbTel6.Text = "22" And goed1a.Visible Or lbTel6.Text = "32" And goed1a.Visible Or lbTel6.Text = "44" And goed1a.Visible Or lbTel6.Text = "54" And goed1a.Visible Or lbTel6.Text = "64" And goed1a.Visible Then
            ' T1 is the next even step. It is reached at counts ending in 2 in the rounds that
            ' start at fac5, and at counts ending in 4 in the rounds that start at fac3, e.g.
            ' lbTel6 "22" and "54".
            T1.Focus()

        ElseIf lbTel3.Text = "4" And goed1a.Visible Or lbTel3.Text = "14" And goed1a.Visible Or lbTel3.Text = "24" And goed1a.Visible Or lbTel3.Text = "34" And goed1a.Visible Or lbTel3.Text = "44" And goed1a.Visible Or lbTel3.Text = "56" And goed1a.Visible Or lbTel3.Text = "66" And goed1a.Visible Or lbTel3.Text = "76" And goed1a.Visible Or lbTel3.Text = "86" And goed1a.Visible _
                      Or lbTel6.Text = "4" And goed1a.Visible Or lbTel6.Text = "14" And goed1a.Visible Or lbTel6.Text = "24" And goed1a.Visible Or lbTel6.Text = "34" And goed1a.Visible Or lbTel6.Text = "46" And goed1a.Visible Or lbTel6.Text = "56" And goed1a.Visible Or lbTel6.Text = "66" And goed1a.Visible Then
            ' teken gets focus one even step after T1. That is counts ending in 4 in the unshifted
            ' rounds and in 6 in the shifted ones, so lbTel3 "24" and "56" both land here.
            teken.Focus()

        ElseIf lbTel3.Text = "6" And goed1a.Visible Or lbTel3.Text = "16" And goed1a.Visible Or lbTel3.Text = "26" And goed1a.Visible Or lbTel3.Text = "36" And goed1a.Visible Or lbTel3.Text = "46" And goed1a.Visible Or lbTel3.Text = "58" And goed1a.Visible Or lbTel3.Text = "68" And goed1a.Visible Or lbTel3.Text = "78" And goed1a.Visible Or lbTel3.Text = "88" And goed1a.Visible _
                      Or lbTel6.Text = "6" And goed1a.Visible Or lbTel6.Text = "16" And goed1a.Visible Or lbTel6.Text = "26" And goed1a.Visible Or lbTel6.Text = "36" And goed1a.Visible Or lbTel6.Text = "48" And goed1a.Visible Or lbTel6.Text = "58" And goed1a.Visible Or lbTel6.Text = "68" And goed1a.Visible Then
            ' T3 follows at counts ending in 6, or 8 in the shifted rounds. It is the last box the
            ' goed1a half of the chain reaches in each round.
            T3.Focus()

        ElseIf lbTel3.Text = "53" And goed2a.Visible Or lbTel3.Text = "63" And goed2a.Visible Or lbTel3.Text = "73" And goed2a.Visible Or lbTel3.Text = "83" And goed2a.Visible Or lbTel6.Text = "43" And goed2a.Visible Or lbTel6.Text = "53" And goed2a.Visible Or lbTel6.Text = "63" And goed2a.Visible Then
            ' Odd counts test goed2a instead of goed1a. In the shifted rounds the first odd step
            ' goes to fac5: lbTel3 53 to 83 and lbTel6 43 to 63.
            fac5.Focus()

        ElseIf lbTel3.Text = "3" And goed2a.Visible Or lbTel3.Text = "13" And goed2a.Visible Or lbTel3.Text = "23" And goed2a.Visible Or lbTel3.Text = "33" And goed2a.Visible Or lbTel3.Text = "43" And goed2a.Visible Or lbTel3.Text = "55" And goed2a.Visible Or lbTel3.Text = "65" And goed2a.Visible Or lbTel3.Text = "75" And goed2a.Visible Or lbTel3.Text = "85" And goed2a.Visible _
                     Or lbTel6.Text = "3" And goed2a.Visible Or lbTel6.Text = "13" And goed2a.Visible Or lbTel6.Text = "23" And goed2a.Visible Or lbTel6.Text = "33" And goed2a.Visible Or lbTel6.Text = "45" And goed2a.Visible Or lbTel6.Text = "55" And goed2a.Visible Or lbTel6.Text = "65" And goed2a.Visible Then
            ' T2 takes the next odd step: counts ending in 3 in the unshifted rounds and in 5 in
            ' the shifted ones, for example lbTel6 "13" and "45".
            T2.Focus()

        ElseIf lbTel3.Text = "5" And goed2a.Visible Or lbTel3.Text = "15" And goed2a.Visible Or lbTel3.Text = "25" And goed2a.Visible Or lbTel3.Text = "35" And goed2a.Visible Or lbTel3.Text = "45" And goed2a.Visible Or lbTel3.Text = "57" And goed2a.Visible Or lbTel3.Text = "67" And goed2a.Visible Or lbTel3.Text = "77" And goed2a.Visible Or lbTel3.Text = "87" And goed2a.Visible _
                      Or lbTel6.Text = "5" And goed2a.Visible Or lbTel6.Text = "15" And goed2a.Visible Or lbTel6.Text = "25" And goed2a.Visible Or lbTel6.Text = "35" And goed2a.Visible Or lbTel6.Text = "47" And goed2a.Visible Or lbTel6.Text = "57" And goed2a.Visible Or lbTel6.Text = "67" And goed2a.Visible Then
            ' groep takes the odd step after T2, at counts ending in 5, or 7 when shifted. After
            ' it the only step left in a round is the T4 step, where the branches below also
            ' pre-fill the factors.
            groep.Focus()

        ElseIf lbTel3.Text = "7" And goed2a.Visible Then
            ' From here each branch handles one exact count. It focuses T4 and fills fac7 and fac8
            ' with the two factors of the round's exercise. For lbTel3 the pair matches what the
            ' advance block further down writes into oef: count "21" loads "6 x 8", and count "27"
            ' here fills 6 and 8.
            T4.Focus()
            fac7.Text = "6"
            fac8.Text = "4"

        ElseIf lbTel3.Text = "17" And goed2a.Visible Then
            ' The round loaded at count 11 is "6 x 6", hence 6 and 6.
            T4.Focus()
            fac7.Text = "6"
            fac8.Text = "6"

        ElseIf lbTel3.Text = "27" And goed2a.Visible Then
            ' Matches "6 x 8", loaded at count 21.
            T4.Focus()
            fac7.Text = "6"
            fac8.Text = "8"

        ElseIf lbTel3.Text = "37" And goed2a.Visible Then
            ' Matches "6 x 7", loaded at count 31.
            T4.Focus()
            fac7.Text = "6"
            fac8.Text = "7"

        ElseIf lbTel3.Text = "47" And goed2a.Visible Then
            ' Matches "6 x 3", loaded at count 41.
            T4.Focus()
            fac7.Text = "6"
            fac8.Text = "3"

        ElseIf lbTel3.Text = "59" And goed2a.Visible Then
            ' From count 51 the rounds put the 6 second ("4 x 6"), and the pre-filled order
            ' follows, so fac7 gets 4 and fac8 gets 6. The T4 step now falls on counts ending in
            ' 9, because these rounds have two extra steps at fac3 and fac4.
            T4.Focus()
            fac7.Text = "4"
            fac8.Text = "6"

        ElseIf lbTel3.Text = "69" And goed2a.Visible Then
            ' Matches "7 x 6", loaded at count 61.
            T4.Focus()
            fac7.Text = "7"
            fac8.Text = "6"

        ElseIf lbTel3.Text = "79" And goed2a.Visible Then
            ' Matches "3 x 6", loaded at count 71.
            T4.Focus()
            fac7.Text = "3"
            fac8.Text = "6"

        ElseIf lbTel3.Text = "90" And T3.Text = "48" Then
            ' The last lbTel3 round is matched on count "90" together with T3 holding "48", which
            ' is 8 x 6, the exercise loaded at count 81. It is not matched on goed2a, and this
            ' branch also writes "48" into T4. Count 90 is also the end value that the evaluation
            ' blocks further down test for.
            T4.Focus()
            fac7.Text = "8"
            fac8.Text = "6"
            T4.Text = "48"

            '++++++  Tip, deel van het product ingevuld als zijnde de factor 6, 
            '        door kleinste getal in te vullen (2,3,4)  in  de 1ste of 2de inputbox   ++++++++++++++++++++++++++++++++++++++++++++++++
            '          ofwel  in inputbox 1  factor 4 vormen   ofwel  in inputbox 2 groepje factor 6 vormen

        ElseIf lbTel6.Text = "7" And goed2a.Visible Then
            ' The same pre-fill for the lbTel6 exercise, whose rounds keep 4 as one factor. Count
            ' "7" fills 4 and 3, and count "17" fills 4 and 7 to match "4 x 7", loaded at count
            ' 11.
            T4.Focus()
            fac7.Text = "4"
            fac8.Text = "3"

        ElseIf lbTel6.Text = "17" And goed2a.Visible Then
            ' Matches "4 x 7", loaded at count 11.
            T4.Focus()
            fac7.Text = "4"
            fac8.Text = "7"

        ElseIf lbTel6.Text = "27" And goed2a.Visible Then
            ' Matches "4 x 4", loaded at count 21.
            T4.Focus()
            fac7.Text = "4"
            fac8.Text = "4"

        ElseIf lbTel6.Text = "37" And goed2a.Visible Then
            ' Matches "4 x 8", loaded at count 31.
            T4.Focus()
            fac7.Text = "4"
            fac8.Text = "8"

        ElseIf lbTel6.Text = "49" And T3.Text = "32" Then
            ' In the shifted lbTel6 rounds the branch is chosen by the count together with T3's
            ' content instead of goed2a. Count 49 needs T3 = "32", the product of "8 x 4" loaded
            ' at count 41. If T3 holds anything else, this branch is skipped and nothing is
            ' pre-filled.
            T4.Focus()
            fac7.Text = "8"
            fac8.Text = "4"

        ElseIf lbTel6.Text = "59" And T3.Text = "12" Then
            ' Count 59 pairs with T3 = "12", the product of "3 x 4" loaded at count 51.
            T4.Focus()
            fac7.Text = "3"
            fac8.Text = "4"

        ElseIf lbTel6.Text = "69" And T3.Text = "28" Then
            ' Count 69 pairs with T3 = "28", the product of "7 x 4" loaded at count 61.
            T4.Focus()
            fac7.Text = "7"
            fac8.Text = "4"

        End If

        '*********************************************************************************************************************************

        '* Kleurwijzigingen van de inputbox ingevuld -- bevestiging van juiste uitvoering bij tel 10, wordt nu bij tel 10 weergegeven, 
        '  deze kleurwijzigingen terug veranderen bij verhogen van tel ! 

        If T4.Text <> "" And lbTel3.Text = "10" Or T4.Text <> "" And lbTel3.Text = "20" Or T4.Text <> "" And
           lbTel3.Text = "30" Or T4.Text <> "" And lbTel3.Text = "40" Or T4.Text <> "" And lbTel3.Text = "50" Or
           T4.Text <> "" And lbTel3.Text = "60" Or T4.Text <> "" And lbTel3.Text = "70" Or T4.Text <> "" And
           lbTel3.Text = "80" Or T4.Text <> "" And lbTel3.Text = "90" Then
            ' Round boundary for lbTel3. A count of 10, 20 and so on up to 90, with T4 filled in,
            ' sets the box colours (teken to Gold, the others LightYellow) and empties every box.
            ' Because the test needs a non-empty T4, a round whose T4 is still empty keeps its
            ' entries. The counter advance below does not look at T4.
            fac5.BackColor = Color.LightYellow : T1.BackColor = Color.LightYellow : T2.BackColor = Color.LightYellow
            T3.BackColor = Color.LightYellow : T4.BackColor = Color.LightYellow : teken.BackColor = Color.Gold : groep.BackColor = Color.LightYellow

            ' This reset runs before the advance block below writes the next round's fac6, or fac1
            ' and fac2. Running the two in the other order would wipe the factors just loaded.
            fac3.Text = "" : fac4.Text = "" : fac5.Text = "" : fac6.Text = "" : fac7.Text = "" : fac8.Text = ""
            T1.Text = "" : T2.Text = "" : T3.Text = "" : T4.Text = "" : teken.Text = "" : groep.Text = ""

        End If

        ' The same reset for lbTel6, whose rounds end at 70 instead of 90. The two blocks are
        ' separate If statements, so both run if both counters sit on a boundary in the same tick.
        If T4.Text <> "" And lbTel6.Text = "10" Or T4.Text <> "" And lbTel6.Text = "20" Or T4.Text <> "" And
           lbTel6.Text = "30" Or T4.Text <> "" And lbTel6.Text = "40" Or T4.Text <> "" And lbTel6.Text = "50" Or
           T4.Text <> "" And lbTel6.Text = "60" Or T4.Text <> "" And lbTel6.Text = "70" Then
            fac5.BackColor = Color.LightYellow : T1.BackColor = Color.LightYellow : T2.BackColor = Color.LightYellow
            T3.BackColor = Color.LightYellow : T4.BackColor = Color.LightYellow : teken.BackColor = Color.Gold : groep.BackColor = Color.LightYellow

            fac3.Text = "" : fac4.Text = "" : fac5.Text = "" : fac6.Text = "" : fac7.Text = "" : fac8.Text = ""
            T1.Text = "" : T2.Text = "" : T3.Text = "" : T4.Text = "" : teken.Text = "" : groep.Text = ""

        End If

        '*** Bevestiging 1ste uitvoering juist, vermenigvuldigen en snel verwijderd i.v.m. herhalingen   -   Eigenschappen van de inputbox terug veranderd  ****

        If lbTel3.Text = "10" Then
            ' At a boundary the counter is moved past it at once, for example 10 to 11, so the
            ' boundary value lasts only for this tick. 90 has no branch here and stays as the end
            ' value. Rounds started at 10 to 40 keep 6 as the first factor, put the other factor
            ' in fac6 and begin at fac5. That is why the focus chain above begins at fac5 for
            ' those counts.
            lbTel3.Text = "11"
            ' oef is the visible exercise text. It must agree with fac6 and with the pair the T4
            ' branch above writes at count 17.
            oef.Text = "6 x 6"
            fac6.Text = "6"
            fac5.Focus()

        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            oef.Text = "6 x 8"
            fac6.Text = "8"
            fac5.Focus()

        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            oef.Text = "6 x 7"
            fac6.Text = "7"
            fac5.Focus()

        ElseIf lbTel3.Text = "40" Then
            lbTel3.Text = "41"
            oef.Text = "6 x 3"
            fac6.Text = "3"
            fac5.Focus()

        ElseIf lbTel3.Text = "50" Then
            ' Count 50 switches to the second layout. Both factors go into fac1 and fac2, weet,
            ' is1, Panel2a1 and Panel2a4 are made visible, raad1x gets the swapped-order text, and
            ' input starts at fac3. This start at fac3 is what shifts the focus chain by two
            ' counts for 51 and later.
            lbTel3.Text = "51"
            raad1x.Text = "8 x 6   =  6 x 8  =  ?"
            oef.Text = "4 x 6"
            fac1.Text = "4"
            fac2.Text = "6"
            weet.Visible = True
            is1.Visible = True
            Panel2a1.Visible = True
            Panel2a4.Visible = True
            fac3.Focus()

        ElseIf lbTel3.Text = "60" Then
            ' Later rounds in this layout only change oef and the two preset factors. The controls
            ' made visible at count 50 are not hidden again in this handler.
            lbTel3.Text = "61"
            oef.Text = "7 x 6"
            fac1.Text = "7"
            fac2.Text = "6"
            fac3.Focus()

        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            oef.Text = "3 x 6"
            fac1.Text = "3"
            fac2.Text = "6"
            fac3.Focus()

        ElseIf lbTel3.Text = "80" Then
            lbTel3.Text = "81"
            oef.Text = "8 x 6"
            fac1.Text = "8"
            fac2.Text = "6"
            fac3.Focus()
        End If

        ' lbTel6 follows the same scheme with 4 as the fixed factor. Its layout switch is at 40
        ' and its last advance at 60, leaving 70 as the end value.
        If lbTel6.Text = "10" Then
            lbTel6.Text = "11"
            oef.Text = "4 x 7"
            fac6.Text = "7"
            fac5.Focus()

        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "21"
            oef.Text = "4 x 4"
            fac6.Text = "4"
            fac5.Focus()

        ElseIf lbTel6.Text = "30" Then
            lbTel6.Text = "31"
            oef.Text = "4 x 8"
            fac6.Text = "8"
            fac5.Focus()

        ElseIf lbTel6.Text = "40" Then
            lbTel6.Text = "41"
            ' Like count 50 for lbTel3, this shows the extra controls and moves the first input to
            ' fac3 for the remaining lbTel6 rounds.
            raad1x.Text = "8 x 4   =  4 x 8  =  ?"
            oef.Text = "8 x 4"
            fac1.Text = "8"
            fac2.Text = "4"
            weet.Visible = True
            is1.Visible = True
            Panel2a1.Visible = True
            Panel2a4.Visible = True
            fac3.Focus()

        ElseIf lbTel6.Text = "50" Then
            lbTel6.Text = "51"
            oef.Text = "3 x 4"
            fac1.Text = "3"
            fac2.Text = "4"
            fac3.Focus()

        ElseIf lbTel6.Text = "60" Then
            lbTel6.Text = "61"
            oef.Text = "7 x 4"
            fac1.Text = "7"
            fac2.Text = "4"
            fac3.Focus()
        End If

        '*******   ANTWOORDEN TON KIEZEN   ***************************************************************

        If lbTel1.Text = "2" Then lb2.Text = "6 x 5"
        ' Question lists for the click exercises. When a counter holds n from 2 to 20, label lb n
        ' gets the n-th question: for example, lbTel1 "5" puts "3 x 5" in lb5. These lists never
        ' set lb1 for the counts 2 to 20.
        If lbTel1.Text = "3" Then lb3.Text = "2 x 5"
        If lbTel1.Text = "4" Then lb4.Text = "7 x 5"
        If lbTel1.Text = "5" Then lb5.Text = "3 x 5"
        If lbTel1.Text = "6" Then lb6.Text = "8 x 5"
        If lbTel1.Text = "7" Then lb7.Text = "0 x 5"
        If lbTel1.Text = "8" Then lb8.Text = "5 x 5"
        If lbTel1.Text = "9" Then lb9.Text = "1 x 5"
        If lbTel1.Text = "10" Then lb10.Text = "4 x 5"
        If lbTel1.Text = "11" Then lb11.Text = "10 x 5"
        If lbTel1.Text = "12" Then lb12.Text = "5 x 6"
        If lbTel1.Text = "13" Then lb13.Text = "5 x 9"
        If lbTel1.Text = "14" Then lb14.Text = "5 x 3"
        If lbTel1.Text = "15" Then lb15.Text = "5 x 7"
        If lbTel1.Text = "16" Then lb16.Text = "5 x 4"
        If lbTel1.Text = "17" Then lb17.Text = "5 x 8"
        If lbTel1.Text = "18" Then lb18.Text = "5 x 2"
        If lbTel1.Text = "19" Then lb19.Text = "5 x 10"
        If lbTel1.Text = "20" Then lb20.Text = "5 x 0"

        ' lbTel2 fills the same labels with its own order of factor-5 questions. All the lists
        ' write into the same lb2 to lb20, so if two counters hold a matching value in one tick,
        ' the list further down wins.
        If lbTel2.Text = "2" Then lb2.Text = "3 x 5"
        If lbTel2.Text = "3" Then lb3.Text = "6 x 5"
        If lbTel2.Text = "4" Then lb4.Text = "9 x 5"
        If lbTel2.Text = "5" Then lb5.Text = "5 x 5"
        If lbTel2.Text = "6" Then lb6.Text = "5 x 8"
        If lbTel2.Text = "7" Then lb7.Text = "5 x 4"
        If lbTel2.Text = "8" Then lb8.Text = "5 x 2"
        If lbTel2.Text = "9" Then lb9.Text = "5 x 9"
        If lbTel2.Text = "10" Then lb10.Text = "5 x 7"
        If lbTel2.Text = "11" Then lb11.Text = "2 x 5"
        If lbTel2.Text = "12" Then lb12.Text = "4 x 5"
        If lbTel2.Text = "13" Then lb13.Text = "8 x 5"
        If lbTel2.Text = "14" Then lb14.Text = "3 x 5"
        If lbTel2.Text = "15" Then lb15.Text = "7 x 5"
        If lbTel2.Text = "16" Then lb16.Text = "5 x 3"
        If lbTel2.Text = "17" Then lb17.Text = "5 x 7"
        If lbTel2.Text = "18" Then lb18.Text = "5 x 5"
        If lbTel2.Text = "19" Then lb19.Text = "5 x 9"
        If lbTel2.Text = "20" Then lb20.Text = "5 x 6"

        ' lbTel4 and lbTel5 use the same slot layout with factor 6 questions.
        If lbTel4.Text = "2" Then lb2.Text = "6 x 6"
        If lbTel4.Text = "3" Then lb3.Text = "2 x 6"
        If lbTel4.Text = "4" Then lb4.Text = "7 x 6"
        If lbTel4.Text = "5" Then lb5.Text = "3 x 6"
        If lbTel4.Text = "6" Then lb6.Text = "8 x 6"
        If lbTel4.Text = "7" Then lb7.Text = "0 x 6"
        If lbTel4.Text = "8" Then lb8.Text = "5 x 6"
        If lbTel4.Text = "9" Then lb9.Text = "1 x 6"
        If lbTel4.Text = "10" Then lb10.Text = "4 x 6"
        If lbTel4.Text = "11" Then lb11.Text = "10 x 6"
        If lbTel4.Text = "12" Then lb12.Text = "6 x 6"
        If lbTel4.Text = "13" Then lb13.Text = "6 x 9"
        If lbTel4.Text = "14" Then lb14.Text = "6 x 3"
        If lbTel4.Text = "15" Then lb15.Text = "6 x 7"
        If lbTel4.Text = "16" Then lb16.Text = "6 x 4"
        If lbTel4.Text = "17" Then lb17.Text = "6 x 8"
        If lbTel4.Text = "18" Then lb18.Text = "6 x 2"
        If lbTel4.Text = "19" Then lb19.Text = "6 x 5"
        If lbTel4.Text = "20" Then lb20.Text = "6 x 0"

        If lbTel5.Text = "2" Then lb2.Text = "3 x 6"
        If lbTel5.Text = "3" Then lb3.Text = "6 x 6"
        If lbTel5.Text = "4" Then lb4.Text = "9 x 6"
        If lbTel5.Text = "5" Then lb5.Text = "5 x 6"
        If lbTel5.Text = "6" Then lb6.Text = "6 x 8"
        If lbTel5.Text = "7" Then lb7.Text = "6 x 4"
        If lbTel5.Text = "8" Then lb8.Text = "6 x 2"
        If lbTel5.Text = "9" Then lb9.Text = "6 x 9"
        If lbTel5.Text = "10" Then lb10.Text = "6 x 7"
        If lbTel5.Text = "11" Then lb11.Text = "2 x 6"
        If lbTel5.Text = "12" Then lb12.Text = "4 x 6"
        If lbTel5.Text = "13" Then lb13.Text = "8 x 6"
        If lbTel5.Text = "14" Then lb14.Text = "3 x 6"
        If lbTel5.Text = "15" Then lb15.Text = "7 x 6"
        If lbTel5.Text = "16" Then lb16.Text = "6 x 3"
        If lbTel5.Text = "17" Then lb17.Text = "6 x 7"
        If lbTel5.Text = "18" Then lb18.Text = "6 x 5"
        If lbTel5.Text = "19" Then lb19.Text = "6 x 9"
        If lbTel5.Text = "20" Then lb20.Text = "6 x 6"

        ' lbTel7 and lbTel8 use the same slot layout with factor 4 questions.
        If lbTel7.Text = "2" Then lb2.Text = "6 x 4"
        If lbTel7.Text = "3" Then lb3.Text = "2 x 4"
        If lbTel7.Text = "4" Then lb4.Text = "7 x 4"
        If lbTel7.Text = "5" Then lb5.Text = "3 x 4"
        If lbTel7.Text = "6" Then lb6.Text = "8 x 4"
        If lbTel7.Text = "7" Then lb7.Text = "0 x 4"
        If lbTel7.Text = "8" Then lb8.Text = "5 x 4"
        If lbTel7.Text = "9" Then lb9.Text = "1 x 4"
        If lbTel7.Text = "10" Then lb10.Text = "4 x 4"
        If lbTel7.Text = "11" Then lb11.Text = "10 x 4"
        If lbTel7.Text = "12" Then lb12.Text = "4 x 6"
        If lbTel7.Text = "13" Then lb13.Text = "4 x 9"
        If lbTel7.Text = "14" Then lb14.Text = "4 x 3"
        If lbTel7.Text = "15" Then lb15.Text = "4 x 7"
        If lbTel7.Text = "16" Then lb16.Text = "4 x 4"
        If lbTel7.Text = "17" Then lb17.Text = "4 x 8"
        If lbTel7.Text = "18" Then lb18.Text = "4 x 2"
        If lbTel7.Text = "19" Then lb19.Text = "4 x 5"
        If lbTel7.Text = "20" Then lb20.Text = "4 x 0"

        If lbTel8.Text = "2" Then lb2.Text = "3 x 4"
        If lbTel8.Text = "3" Then lb3.Text = "6 x 4"
        If lbTel8.Text = "4" Then lb4.Text = "9 x 4"
        If lbTel8.Text = "5" Then lb5.Text = "5 x 4"
        If lbTel8.Text = "6" Then lb6.Text = "4 x 8"
        If lbTel8.Text = "7" Then lb7.Text = "4 x 4"
        If lbTel8.Text = "8" Then lb8.Text = "4 x 8"
        If lbTel8.Text = "9" Then lb9.Text = "4 x 9"
        If lbTel8.Text = "10" Then lb10.Text = "4 x 7"
        If lbTel8.Text = "11" Then lb11.Text = "9 x 4"
        If lbTel8.Text = "12" Then lb12.Text = "4 x 4"
        If lbTel8.Text = "13" Then lb13.Text = "8 x 4"
        If lbTel8.Text = "14" Then lb14.Text = "3 x 4"
        If lbTel8.Text = "15" Then lb15.Text = "7 x 4"
        If lbTel8.Text = "16" Then lb16.Text = "4 x 3"
        If lbTel8.Text = "17" Then lb17.Text = "4 x 7"
        If lbTel8.Text = "18" Then lb18.Text = "4 x 5"
        If lbTel8.Text = "19" Then lb19.Text = "4 x 9"
        If lbTel8.Text = "20" Then lb20.Text = "4 x 6"

        ' lbTel9 runs to 40 and mixes factors 4, 5 and 6. Counts 2 to 20 fill lb2 to lb20, and
        ' counts 21 to 40 wrap round to label lb(n − 20): for example, "33" writes "6 x 4" into
        ' lb13.
        If lbTel9.Text = "2" Then lb2.Text = "4 x 4"
        If lbTel9.Text = "3" Then lb3.Text = "7 x 6"
        If lbTel9.Text = "4" Then lb4.Text = "5 x 6"
        If lbTel9.Text = "5" Then lb5.Text = "7 x 4"
        If lbTel9.Text = "6" Then lb6.Text = "3 x 6"
        If lbTel9.Text = "7" Then lb7.Text = "7 x 5"
        If lbTel9.Text = "8" Then lb8.Text = "4 x 5"
        If lbTel9.Text = "9" Then lb9.Text = "8 x 5"
        If lbTel9.Text = "10" Then lb10.Text = "3 x 4"
        If lbTel9.Text = "11" Then lb11.Text = "8 x 6"
        If lbTel9.Text = "12" Then lb12.Text = "4 x 6"
        If lbTel9.Text = "13" Then lb13.Text = "9 x 5"
        If lbTel9.Text = "14" Then lb14.Text = "5 x 5"
        If lbTel9.Text = "15" Then lb15.Text = "8 x 4"
        If lbTel9.Text = "16" Then lb16.Text = "9 x 6"
        If lbTel9.Text = "17" Then lb17.Text = "5 x 4"
        If lbTel9.Text = "18" Then lb18.Text = "4 x 3"
        If lbTel9.Text = "19" Then lb19.Text = "6 x 6"
        If lbTel9.Text = "20" Then lb20.Text = "9 x 4"
        ' Count 21 starts the second pass by filling lb1. The block after the lbTel10 list then
        ' clears the other labels in the same tick.
        If lbTel9.Text = "21" Then lb1.Text = "5 x 3"
        If lbTel9.Text = "22" Then lb2.Text = "6 x 4"
        If lbTel9.Text = "23" Then lb3.Text = "4 x 4"
        If lbTel9.Text = "24" Then lb4.Text = "6 x 6"
        If lbTel9.Text = "25" Then lb5.Text = "6 x 5"
        If lbTel9.Text = "26" Then lb6.Text = "7 x 4"
        If lbTel9.Text = "27" Then lb7.Text = "4 x 5"
        If lbTel9.Text = "28" Then lb8.Text = "6 x 3"
        If lbTel9.Text = "29" Then lb9.Text = "5 x 6"
        If lbTel9.Text = "30" Then lb10.Text = "5 x 4"
        If lbTel9.Text = "31" Then lb11.Text = "4 x 7"
        If lbTel9.Text = "32" Then lb12.Text = "6 x 7"
        If lbTel9.Text = "33" Then lb13.Text = "6 x 4"
        If lbTel9.Text = "34" Then lb14.Text = "5 x 7"
        If lbTel9.Text = "35" Then lb15.Text = "5 x 5"
        If lbTel9.Text = "36" Then lb16.Text = "4 x 8"
        If lbTel9.Text = "37" Then lb17.Text = "4 x 6"
        If lbTel9.Text = "38" Then lb18.Text = "6 x 8"
        If lbTel9.Text = "39" Then lb19.Text = "5 x 8"
        If lbTel9.Text = "40" Then lb20.Text = "6 x 9"

        ' lbTel10 shows missing-factor questions: the product, then one known factor with ? in
        ' place of the other, as in "16 = ? x 4". Its slot mapping is the same as lbTel9's,
        ' including the wrap to lb1 at 21.
        If lbTel10.Text = "2" Then lb2.Text = "16  =  ? x 4"
        If lbTel10.Text = "3" Then lb3.Text = "42  =  ? x 6"
        If lbTel10.Text = "4" Then lb4.Text = "30  =  ? x 6"
        If lbTel10.Text = "5" Then lb5.Text = "28  =  ? x 4"
        If lbTel10.Text = "6" Then lb6.Text = "18  =  ? x 6"
        If lbTel10.Text = "7" Then lb7.Text = "35  =  ? x 5"
        If lbTel10.Text = "8" Then lb8.Text = "20  =  ? x 5"
        If lbTel10.Text = "9" Then lb9.Text = "40  =  ? x 5"
        If lbTel10.Text = "10" Then lb10.Text = "12  =  ? x 4"
        If lbTel10.Text = "11" Then lb11.Text = "48  =  8 x ?"
        If lbTel10.Text = "12" Then lb12.Text = "24  =  4 x ?"
        If lbTel10.Text = "13" Then lb13.Text = "45  =  9 x ?"
        If lbTel10.Text = "14" Then lb14.Text = "25  =  5 x ?"
        If lbTel10.Text = "15" Then lb15.Text = "32  =  8 x ?"
        If lbTel10.Text = "16" Then lb16.Text = "54  =  9 x ?"
        If lbTel10.Text = "17" Then lb17.Text = "20  =  5 x ?"
        If lbTel10.Text = "18" Then lb18.Text = "12  =  4 x ?"
        If lbTel10.Text = "19" Then lb19.Text = "36  =  6 x ?"
        If lbTel10.Text = "20" Then lb20.Text = "36  =  9 x ?"

        If lbTel10.Text = "21" Then lb1.Text = "15  =  ? x 3"
        If lbTel10.Text = "22" Then lb2.Text = "24  =  ? x 4"
        If lbTel10.Text = "23" Then lb3.Text = "16  =  ? x 4"
        If lbTel10.Text = "24" Then lb4.Text = "36  =  ? x 6"
        If lbTel10.Text = "25" Then lb5.Text = "30  =  ? x 5"
        If lbTel10.Text = "26" Then lb6.Text = "28  =  7 x ?"
        If lbTel10.Text = "27" Then lb7.Text = "20  =  4 x ?"
        If lbTel10.Text = "28" Then lb8.Text = "18  =  6 x ?"
        If lbTel10.Text = "29" Then lb9.Text = "30  =  5 x ?"
        If lbTel10.Text = "30" Then lb10.Text = "20  =  5 x ?"
        If lbTel10.Text = "31" Then lb11.Text = "28  =  ? x 7"
        If lbTel10.Text = "32" Then lb12.Text = "42  =  6 x ?"
        If lbTel10.Text = "33" Then lb13.Text = "24  =  ? x 4"
        If lbTel10.Text = "34" Then lb14.Text = "35  =  5 x ?"
        If lbTel10.Text = "35" Then lb15.Text = "25  =  ? x 5"
        If lbTel10.Text = "36" Then lb16.Text = "32  =  4 x ?"
        If lbTel10.Text = "37" Then lb17.Text = "24  =  ? x 6"
        If lbTel10.Text = "38" Then lb18.Text = "48  =  6 x ?"
        If lbTel10.Text = "39" Then lb19.Text = "40  =  ? x 8"
        If lbTel10.Text = "40" Then lb20.Text = "54  =  6 x ?"

        ' Start of the second pass for lbTel9 or lbTel10. This block runs after the lists have
        ' written lb1 and clears only lb2 to lb20, so the freshly set lb1 keeps its text while the
        ' first pass's questions disappear.
        If lbTel9.Text = "21" Or lbTel10.Text = "21" Then
            lb2.Text = "" : lb3.Text = "" : lb4.Text = "" : lb5.Text = "" : lb6.Text = "" : lb7.Text = ""
            lb8.Text = "" : lb9.Text = "" : lb10.Text = "" : lb11.Text = "" : lb12.Text = "" : lb13.Text = ""
            lb14.Text = "" : lb15.Text = "" : lb16.Text = "" : lb17.Text = "" : lb18.Text = "" : lb19.Text = ""
            lb20.Text = ""

            ' All twenty labels, lb1 included, get a LemonChiffon background and blue text, so
            ' every label starts the second pass looking the same whatever colours it had before.
            lb1.BackColor = Color.LemonChiffon : lb2.BackColor = Color.LemonChiffon : lb3.BackColor = Color.LemonChiffon
            lb4.BackColor = Color.LemonChiffon : lb5.BackColor = Color.LemonChiffon : lb6.BackColor = Color.LemonChiffon
            lb7.BackColor = Color.LemonChiffon : lb8.BackColor = Color.LemonChiffon : lb9.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon : lb11.BackColor = Color.LemonChiffon : lb12.BackColor = Color.LemonChiffon
            lb13.BackColor = Color.LemonChiffon : lb14.BackColor = Color.LemonChiffon : lb15.BackColor = Color.LemonChiffon
            lb16.BackColor = Color.LemonChiffon : lb17.BackColor = Color.LemonChiffon : lb18.BackColor = Color.LemonChiffon
            lb19.BackColor = Color.LemonChiffon : lb20.BackColor = Color.LemonChiffon

            lb1.ForeColor = Color.Blue : lb2.ForeColor = Color.Blue : lb3.ForeColor = Color.Blue
            lb4.ForeColor = Color.Blue : lb5.ForeColor = Color.Blue : lb6.ForeColor = Color.Blue
            lb7.ForeColor = Color.Blue : lb8.ForeColor = Color.Blue : lb9.ForeColor = Color.Blue
            lb10.ForeColor = Color.Blue : lb11.ForeColor = Color.Blue : lb12.ForeColor = Color.Blue
            lb13.ForeColor = Color.Blue : lb14.ForeColor = Color.Blue : lb15.ForeColor = Color.Blue
            lb16.ForeColor = Color.Blue : lb17.ForeColor = Color.Blue : lb18.ForeColor = Color.Blue
            lb19.ForeColor = Color.Blue : lb20.ForeColor = Color.Blue

        End If

        '*******   Visible   ***************************************************************************************

        goed1.Visible = False
        ' These feedback controls are hidden on every tick, whatever the counters hold, so each
        ' tick ends with goed1, goed2, goed1a, goed2a, raad1 to raad3 and KlikX all invisible.
        goed2.Visible = False
        ' goed1a and goed2a are hidden only after the focus chain at the top has read them. Hiding
        ' them earlier would make every branch that tests their visibility fail.
        goed1a.Visible = False
        goed2a.Visible = False
        raad1.Visible = False
        raad2.Visible = False
        raad3.Visible = False

        KlikX.Visible = False

        '*******   Evaluatiemenu visible en resultaatverwerking  ************************************************

        If lbTel1.Text = "21" Or lbTel2.Text = "21" Or lbTel3.Text = "90" Or lbTel4.Text = "21" Or lbTel5.Text = "21" _
            Or lbTel6.Text = "70" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Or lbTel9.Text = "41" Or lbTel10.Text = "41" Then
            ' The end values are 21 for the 20-question lists, 41 for lbTel9 and lbTel10, 90 for
            ' lbTel3 and 70 for lbTel6. Reaching any of them replaces Panel1 and Panel2 with the
            ' evaluation panel.
            evaluatiepanel.Visible = True : Panel1.Visible = False : Panel2.Visible = False
        End If

        ' Mark test per exercise. Totaal must equal the exercise's expected value, and op must
        ' reach a threshold of Totaal + 3 for the 20-question exercises and Totaal + 5 for the
        ' others: 40 gives 45, 70 gives 75 and 55 gives 60. And binds tighter than Or, so each
        ' line is one complete alternative.
        If lbTel1.Text = "21" And Totaal = "20" And op >= 23 _
        Or lbTel2.Text = "21" And Totaal = "40" And op >= 45 _
        Or lbTel3.Text = "90" And Totaal = "70" And op >= 75 _
        Or lbTel4.Text = "21" And Totaal = "20" And op >= 23 _
        Or lbTel5.Text = "21" And Totaal = "40" And op >= 45 _
        Or lbTel6.Text = "70" And Totaal = "55" And op >= 60 _
        Or lbTel7.Text = "21" And Totaal = "20" And op >= 23 _
        Or lbTel8.Text = "21" And Totaal = "40" And op >= 45 _
        Or lbTel9.Text = "41" And Totaal = "40" And op >= 45 _
        Or lbTel10.Text = "41" And Totaal = "40" And op >= 45 Then
            ' This branch sets voldoende to "-", and the branch below sets it to "+". That text is
            ' the mark passed to resultaat_invoegen further down.
            voldoende.Text = "-"
            tempo.Text = "0" : tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"

        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "21" Or lbTel3.Text = "90" Or lbTel4.Text = "21" Or lbTel5.Text = "21" _
            Or lbTel6.Text = "70" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Or lbTel9.Text = "41" Or lbTel10.Text = "41" Then
            ' Reached when a counter is at its end value but no line of the test above held. This
            ' includes the case where Totaal does not equal the value paired with that counter.
            voldoende.Text = "+"
            tempo.Text = "0" : tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If


        ' Exactly one result is stored per tick. The ElseIf chain checks the counters from 1 to 10
        ' in order, so if two were at their end values only the lower-numbered exercise would be
        ' recorded. Each description starts with the exercise number, followed by tbFam and tbNaam
        ' texts, Goed, Fout, the mark, tijd as an Integer and tempo.
        If lbTel1.Text = "21" Then
            resultaat_invoegen("1-MAALTAFELS 4-5-6 -- bij 20 producten met factor 5 op de passende productgetallen klikken", tbFam.Text, tbNaam.Text, _
                                   Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)

        ElseIf lbTel2.Text = "21" Then
            resultaat_invoegen("2-MAALTAFELS 4-5-6 -- bij 20 producten met factor 5 de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, _
                                   Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)

        ElseIf lbTel3.Text = "90" Then
            resultaat_invoegen("3-MAALTAFELS 4-5-6 -- bij producten met factor 6 de productgetallen vinden via een groepje meer", tbFam.Text, tbNaam.Text, _
                                   Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)

        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4-MAALTAFELS 4-5-6 -- bij 20 producten met factor 6 op de passende productgetallen klikken", tbFam.Text, tbNaam.Text, _
                                   Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)

        ElseIf lbTel5.Text = "21" Then
            resultaat_invoegen("5-MAALTAFELS 4-5-6 -- bij 20 producten met factor 6 de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, _
                                   Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)

        ElseIf lbTel6.Text = "70" Then
            resultaat_invoegen("6-MAALTAFELS 4-5-6 -- bij producten met factor 4 de productgetallen vinden via een groepje minder", tbFam.Text, tbNaam.Text, _
                                   Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)

        ElseIf lbTel7.Text = "21" Then
            resultaat_invoegen("7-MAALTAFELS 4-5-6 -- bij 20 producten met factor 4 op de passende productgetallen klikken", tbFam.Text, tbNaam.Text, _
                                   Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)

        ElseIf lbTel8.Text = "21" Then
            resultaat_invoegen("8-MAALTAFELS 4-5-6 -- bij 20 producten met factor 4 de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, _
                                   Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)

        ElseIf lbTel9.Text = "41" Then
            resultaat_invoegen("9-MAALTAFELS 4-5-6 -- bij 40 producten met factor 4-5-6 de productgetallen vormen door te klikken", tbFam.Text, tbNaam.Text, _
                                   Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)

        ElseIf lbTel10.Text = "41" Then
            resultaat_invoegen("10-MAALTAFELS 4-5-6 -- bij 40 producten met factor 4-5-6 de ontbrekende factor aanklikken", tbFam.Text, tbNaam.Text, _
                                   Goed, Fout, voldoende.Text, CInt(tijd.Text), tempo.Text)

        End If

        '*******   Product Evaluatie en verdere Keuze in menu *****************************************************************

        If lbTel1.Text = "21" And Totaal = "20" And op = "20" Then
            ' Feedback mirrors the mark test. With Totaal at its expected value, op equal to
            ' Totaal shows picBlij with the all-correct text, and each step above Totaal selects
            ' the next message. At the threshold or above, picSip is shown and lbEv3 points back
            ' to the same menu number. Otherwise lbEv3 names the next one, exercise n pointing to
            ' n + 1.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "21" Then
            ' For the 20-question exercises one or two steps above Totaal already show picFier.
            ' The longer exercises keep picBlij for one step and use picFier for two to four
            ' steps.
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "21" And Totaal = "40" And op = "40" Then
            ' Exercise 2 allows up to four steps above Totaal "40" before the too-many message at
            ' 45.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "21" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "21" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "21" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "21" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "21" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "90" And Totaal = "70" And op = "70" Then
            ' Exercise 3 is checked against Totaal "70", with messages for 70 to 74 and the
            ' too-many message from 75.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "90" And Totaal = "70" And op = "71" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "90" And Totaal = "70" And op = "72" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "90" And Totaal = "70" And op = "73" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "90" And Totaal = "70" And op = "74" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "90" And Totaal = "70" And op >= "75" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."

        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."

        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."

        ElseIf lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        ElseIf lbTel5.Text = "21" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."

        ElseIf lbTel5.Text = "21" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."

        ElseIf lbTel5.Text = "21" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."

        ElseIf lbTel5.Text = "21" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."

        ElseIf lbTel5.Text = "21" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."

        ElseIf lbTel5.Text = "21" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf lbTel6.Text = "70" And Totaal = "55" And op = "55" Then
            ' Exercise 6 uses Totaal "55", so its messages run from 55 to 59 and the too-many
            ' message starts at 60.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."

        ElseIf lbTel6.Text = "70" And Totaal = "55" And op = "56" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."

        ElseIf lbTel6.Text = "70" And Totaal = "55" And op = "57" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."

        ElseIf lbTel6.Text = "70" And Totaal = "55" And op = "58" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."

        ElseIf lbTel6.Text = "70" And Totaal = "55" And op = "59" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."

        ElseIf lbTel6.Text = "70" And Totaal = "55" And op >= "60" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."

        ElseIf lbTel7.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."

        ElseIf lbTel7.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."

        ElseIf lbTel7.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."

        ElseIf lbTel7.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."

        ElseIf lbTel8.Text = "21" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."

        ElseIf lbTel8.Text = "21" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."

        ElseIf lbTel8.Text = "21" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."

        ElseIf lbTel8.Text = "21" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."

        ElseIf lbTel8.Text = "21" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."

        ElseIf lbTel8.Text = "21" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8."

        ElseIf lbTel9.Text = "41" And Totaal = "40" And op = "40" Then
            ' Exercise 9 uses the same 40 to 45 scale as exercises 2, 5 and 8 and points on to
            ' menu number 10.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."

        ElseIf lbTel9.Text = "41" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."

        ElseIf lbTel9.Text = "41" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."

        ElseIf lbTel9.Text = "41" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."

        ElseIf lbTel9.Text = "41" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 10."

        ElseIf lbTel9.Text = "41" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 9."

        ElseIf lbTel10.Text = "41" And Totaal = "40" And op = "40" Then
            ' The last exercise has no next menu number, so its passing messages say the user may
            ' stop.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel10.Text = "41" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel10.Text = "41" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel10.Text = "41" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel10.Text = "41" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel10.Text = "41" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' Only the too-many outcome of exercise 10 sends the user back to a menu number, the
            ' same number 10.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 10."

        End If

    End Sub
End Class
