' For each of the number keys 4 to 7, a click handler decides whether that digit is the expected
' next entry by testing a chain of step counters held as label text (lbTel1 to lbTel6). The first
' counter whose text equals a listed value wins: its target label receives the digit, the counter
' moves to its next step value, and the goed indicators are shown. When nothing matches, the
' handler shows fout1 and foutx and returns without changing any counter. All state is shared
' through the form's labels, so the order of the ElseIf tests and the exact counter strings decide
' which step a press serves. On success, audio.URL is set only while aan is visible.
Partial Public Class min_tot_10
    Inherits System.Windows.Forms.Form

#Region "Klik op  waarde  &  vergelijk getal "

    ''' <summary>
    ''' Key 4 tests the counters in the order lbTel1, lbTel3, lbTel4, lbTel5, lbTel6 and never reads
    ''' lbTel2. If two counters held matching values at the same time, only the first one in that
    ''' order would advance. Comparisons are exact string matches, so a counter holding "04" or " 4"
    ''' matches nothing and falls to the error branch.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik4.Click

        ' som- deel en ( of )  - trekken opmerken !! Het aftrektal is soms anders geplaatst !! 

        If lbTel1.Text = "4" Then        ' som- deel klopt !! 
            ' Each branch rewrites its counter first, so the next press is judged against the new
            ' step. Here the counter goes from 4 to 5, and the step at 5 is served by the key 6
            ' handler, which fills aftrektal2. Worked sequence from step 4: keys 4, 6, 4 fill
            ' verschil1, aftrektal2 and aftrekker2, leaving the counter at 7.
            lbTel1.Text = "5"
            verschil1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            aftrekker2.Text = "4"     'je MOET  hier  (  aftrekker2.Text ) !! laten staan !! 
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            term1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "14" Then
            ' The 14/16/18 group repeats the 4/6/8 pattern ten steps later: verschil1, then
            ' aftrekker2, then term1 each receive 4.
            lbTel1.Text = "15"
            verschil1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            aftrekker2.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            term1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "31" Then
            ' Steps 31 and 32 chain within this key. Pressing 4 at 31 sets the counter to 32, so a
            ' second 4 matches the next branch, fills aftrektal1 and ends at 33.
            lbTel1.Text = "32"
            som1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            aftrektal1.Text = "4"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "34" Then
            ' This step skips a value: 34 jumps straight to 36. Because 36 is also listed for this
            ' key, the following press of 4 fills aftrekker2 and moves on to 37.
            lbTel1.Text = "36"
            verschil1.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            aftrekker2.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "38" Then
            lbTel1.Text = "39"
            term1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "43" Then
            ' From 43, two presses of 4 fill aftrekker1 and then verschil1 (the 44 branch further
            ' down), ending at 45.
            lbTel1.Text = "44"
            aftrekker1.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            verschil2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "49" Then
            lbTel1.Text = "50"
            term2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "44" Then
            ' The 44 branch sits after 47 and 49 in the chain. That position is harmless because
            ' each lbTel1 value appears only once in this handler.
            lbTel1.Text = "45"
            verschil1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "46" Then
            ' Steps 46 to 49 form a run: four successive presses of 4 fill aftrekker2, verschil2,
            ' term1 and term2 in that order, leaving lbTel1 at 50.
            lbTel1.Text = "47"
            aftrekker2.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "48" Then
            lbTel1.Text = "49"
            term1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            lbAftrekker1.Text = "4"
            ' This lbTel3 branch shows goed2 but leaves goedx as it is. The other lbAftrekker1 and
            ' lbAftrektal1 steps on lbTel3 and lbTel4 in these handlers do the same.
            goed2.Visible = True

        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            lbVerschil2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            lbSpl4.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            lbVerschil1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            lbAftrekker2.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "48"
            lbSpl2.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "49" Then
            lbTel3.Text = "50"
            lbSpl3.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "43" Then
            ' lbTel3 at 43 writes the same label and is tested earlier. When both counters hold
            ' "43", only lbTel3 advances.
            lbTel4.Text = "44"
            lbVerschil1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "44" Then
            ' From lbTel4 at 43, two presses of 4 fill lbVerschil1 and then lbAftrektal2, ending
            ' at 45. At 45 the key 6 handler fills lbAftrekker2.
            lbTel4.Text = "45"
            lbAftrektal2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "49"
            aftrekker1b.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            term2b.Text = "4"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "42" Then
            lbTel5.Text = "43"
            spl3.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "47" Then
            ' The counter jumps from 47 to 50, skipping the values in between.
            lbTel5.Text = "50"
            soom2.Text = "4"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "2" Then
            ' Each lbTel6 branch writes the digit into somy and into the E label whose number
            ' equals the counter value being matched (E2 at step 2, E15 at 15), then advances the
            ' counter by one. goed0 is shown only by lbTel6 branches.
            lbTel6.Text = "3"
            somy.Text = "4"
            E2.Text = "4"
            goed0.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "16"
            somy.Text = "4"
            E15.Text = "4"
            goed0.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "22"
            somy.Text = "4"
            E21.Text = "4"
            goed0.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "22" Then
            ' Steps 21 and 22 chain: two presses of 4 fill E21 and then E22. somy holds "4" after
            ' each.
            lbTel6.Text = "23"
            somy.Text = "4"
            E22.Text = "4"
            goed0.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "34"
            somy.Text = "4"
            E33.Text = "4"
            goed0.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "39" Then
            lbTel6.Text = "40"
            somy.Text = "4"
            E39.Text = "4"
            goed0.Visible = True
            goedx.Visible = True

        Else
            ' The counters are left unchanged, so the same step waits for another try. Exit Sub
            ' returns before the sound block, so a wrong key never sets audio.URL.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' Reached only after a matching branch. The player is pointed at a fixed absolute path,
        ' and only while aan is visible.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If

    End Sub

    ''' <summary>
    ''' Key 5 tests lbTel2 first, then lbTel3, lbTel4, lbTel5 and lbTel6, and never reads lbTel1.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik5.Click

        If lbTel2.Text = "5" Then
            ' The counter jumps from 5 straight to 10.
            lbTel2.Text = "10"
            verschil.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            get2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            get4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "41" Then
            ' Steps 41 to 44 chain within this key. Four successive presses of 5 fill get1, get2,
            ' get3 and get4 and leave lbTel2 at 45. The branches are not in numeric order, which
            ' is harmless since each value appears once.
            lbTel2.Text = "42"
            get1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            get3.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "51" Then
            ' At 52 and 54 this key has no lbTel2 branch. A press of 5 at those steps reaches the
            ' error branch unless another counter matches.
            lbTel2.Text = "52"
            get1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            get3.Text = "5"   'getal 5 :  Is Niet ZO TRIVIAAL ! goed plaatsen
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            get2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            get4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "55" Then
            ' The counter jumps from 55 straight to 60.
            lbTel2.Text = "60"
            verschil.Text = "5"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "2" Then
            ' On lbTel3 the steps come in blocks of twenty. At offsets 2, 6 and 10 of a block
            ' (2/6/10, 22/26/30, 42/46/50, 62/66/70, 82/86/90), lbAftrekker1, lbVerschil2 and
            ' lbSpl4 are filled. At offsets 1, 4 and 8, lbAftrektal1, lbAftrektal2 and lbSom2 are
            ' filled. The digit for each step is split across the key handlers.
            lbTel3.Text = "3"
            lbAftrekker1.Text = "5"      'staat vast ! 
            goed2.Visible = True

        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            lbVerschil2.Text = "5"   ' staat vast ! 
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            lbSpl4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            lbAftrektal1.Text = "5"
            ' After this step lbTel3 is 22, where the key 4 handler fills lbAftrekker1.
            goed1.Visible = True

        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            lbAftrektal2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29"
            lbSom2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "62" Then      ' is 5 ! 
            lbTel3.Text = "63"
            lbAftrekker1.Text = "5"    ' staat vast ! 
            goed2.Visible = True

        ElseIf lbTel3.Text = "66" Then        ' is 5 ! 
            lbTel3.Text = "67"
            lbVerschil2.Text = "5"       'staat vast ! 
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            lbSpl4.Text = "5"      ' staat vast ! 
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "21" Then
            ' lbTel3 at 21 is tested earlier and writes the same label. When both counters hold
            ' "21", lbTel4 does not advance.
            lbTel4.Text = "22"
            lbAftrektal1.Text = "5"
            goed1.Visible = True

        ElseIf lbTel4.Text = "26" Then    ' is 5
            lbTel4.Text = "27"
            lbVerschil2.Text = "5"        '  staat vast ! 
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            aftrektal1b.Text = "5"              '(kind) invoer moet zijn : aftrektal1b
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "32" Then              ' is 5 (kind) deel invoer moet zijn :   = som1b        
            ' The counter jumps from 32 straight to 40.
            lbTel4.Text = "40"
            som1b.Text = "5"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            spl3.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "7" Then
            ' The counter jumps from 7 straight to 10.
            lbTel5.Text = "10"
            soom2.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "51" Then
            lbTel5.Text = "52"
            spl1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "52" Then         ' 5's in het midden zijn wat moeilijker te merken !! 
            ' From lbTel5 at 51, two presses of 5 fill spl1 and then soom1, ending at 53. 53 is
            ' not listed for this key.
            lbTel5.Text = "53"
            soom1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "54" Then
            ' Steps 54 and 55 chain: presses of 5 fill term4 and then soom2, and the second press
            ' jumps the counter to 60.
            lbTel5.Text = "55"
            term4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "55" Then
            lbTel5.Text = "60"
            soom2.Text = "5"      'is echte aftrektal
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "15" Then
            ' The 15 branch follows the 5x branches. The order is harmless because each lbTel5
            ' value appears once.
            lbTel5.Text = "16"
            term3.Text = "5"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "16" Then
            ' The key 4 handler leaves lbTel6 at 16 after filling E15. So keys 4, 5, 5 from step
            ' 15 fill E15, E16 and E17 and end at 18.
            lbTel6.Text = "17"
            somy.Text = "5"
            E16.Text = "5"
            goed0.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "17" Then      ' is 5
            lbTel6.Text = "18"
            somy.Text = "5"
            E17.Text = "5"
            goed0.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "27" Then
            lbTel6.Text = "28"
            somy.Text = "5"
            E27.Text = "5"
            goed0.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "30" Then
            ' Keys 5, 6, 6, 4 from lbTel6 step 30 fill E30 to E33 across three handlers, leaving
            ' the counter at 34.
            lbTel6.Text = "31"
            somy.Text = "5"
            E30.Text = "5"
            goed0.Visible = True
            goedx.Visible = True

        Else
            ' As in the other handlers: no counter moves and no sound is set.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If

    End Sub

    ''' <summary>
    ''' Key 6 is the only one of these handlers that tests all six counters, in the order lbTel1 to
    ''' lbTel6.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik6.Click

        If lbTel1.Text = "1" Then        ' som- deel klopt !! 
            ' This step writes the same digit into two labels at once and jumps the counter from 1
            ' to 3.
            lbTel1.Text = "3"
            som1.Text = "6"
            aftrektal1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            aftrektal2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            get2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75"
            get4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "65" Then
            ' The counter jumps from 65 straight to 70.
            lbTel2.Text = "70"
            verschil.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "81" Then
            ' Steps 81 and 82 chain: two presses of 6 fill lbAftrektal1 and then lbAftrekker1,
            ' ending at 83.
            lbTel3.Text = "82"
            lbAftrektal1.Text = "6"
            goed1.Visible = True

        ElseIf lbTel3.Text = "84" Then
            lbTel3.Text = "85"
            lbAftrektal2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "88" Then
            lbTel3.Text = "89"
            lbSom2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            lbAftrekker1.Text = "6"
            goed2.Visible = True

        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            lbVerschil2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            lbSpl4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "82" Then
            lbTel3.Text = "83"
            lbAftrekker1.Text = "6"
            goed2.Visible = True

        ElseIf lbTel3.Text = "86" Then
            lbTel3.Text = "87"
            lbVerschil2.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "90" Then
            lbTel3.Text = "91"
            lbSpl4.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "42" Then
            ' From lbTel4 at 42, keys 6, 4, 4, 6 fill lbAftrekker1, lbVerschil1, lbAftrektal2 and
            ' lbAftrekker2 in turn, ending at 46. This holds as long as lbTel3 is not also at 43
            ' or 44.
            lbTel4.Text = "43"
            lbAftrekker1.Text = "6"
            goed2.Visible = True

        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "46"
            lbAftrekker2.Text = "6"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "49" Then
            ' The key 4 handler moves lbTel4 from 48 to 49. So keys 4, 6, 6, 4 from 48 fill
            ' aftrekker1b, verschil1b, term1b and term2b, ending at 52.
            lbTel4.Text = "50"
            verschil1b.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "50" Then
            lbTel4.Text = "51"
            term1b.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            spl3.Text = "6"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "27" Then
            ' The counter jumps from 27 straight to 30.
            lbTel5.Text = "30"
            soom2.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "46"
            term3.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "8" Then
            ' The lbTel6 steps for 6 are 8, 11, 31 and 32. The last two chain, so two presses of 6
            ' from 31 fill E31 and E32.
            lbTel6.Text = "9"
            somy.Text = "6"
            E8.Text = "6"
            goed0.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "12"
            somy.Text = "6"
            E11.Text = "6"
            goed0.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "32"
            somy.Text = "6"
            E31.Text = "6"
            goed0.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "33"
            somy.Text = "6"
            E32.Text = "6"
            goed0.Visible = True
            goedx.Visible = True

        Else
            ' Same failure handling as the other keys: counters unchanged, no sound.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If

    End Sub

    ''' <summary>
    ''' Key 7 tests lbTel1, lbTel3, lbTel4, lbTel5 and lbTel6, and never reads lbTel2.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik7.Click

        If lbTel1.Text = "11" Then        ' som- deel klopt !! 
            ' This mirrors the key 6 step at 1: two labels receive the digit and the counter jumps
            ' from 11 to 13.
            lbTel1.Text = "13"
            som1.Text = "7"
            aftrektal1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            aftrektal2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "24" Then
            ' 24 jumps to 26, and 26 is also listed for this key. So a second 7 fills aftrekker2
            ' at 27, and at 28 a third fills term1 to reach 29 only after another key has handled
            ' step 27.
            lbTel1.Text = "26"
            verschil1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "26" Then      ' is 7
            lbTel1.Text = "27"
            aftrekker2.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "29"
            term1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            lbAftrektal1.Text = "7"
            goed1.Visible = True

        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            lbAftrektal2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "68" Then
            lbTel3.Text = "69"
            lbSom2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            lbAftrekker1.Text = "7"
            goed2.Visible = True

        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            lbAftrekker2.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "9" Then
            ' Steps 9 and 10 chain: two presses of 7 fill verschil1b and then term1b, ending at
            ' 11. The 69/70 pair below does the same forty steps later.
            lbTel4.Text = "10"
            verschil1b.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            term1b.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "62" Then
            lbTel4.Text = "63"
            lbAftrekker1.Text = "7"
            goed2.Visible = True

        ElseIf lbTel4.Text = "65" Then
            lbTel4.Text = "66"
            lbAftrekker2.Text = "7"
            ' Alongside the digit this branch resets lbVerschil2 to "?". It is the only branch in
            ' these handlers that writes a value other than the pressed digit.
            lbVerschil2.Text = "?"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "69" Then
            lbTel4.Text = "70"
            verschil1b.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "70" Then
            lbTel4.Text = "71"
            term1b.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            term3.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "31" Then
            ' On lbTel5, key 7 fills spl1 at 31, then spl4 and soom1 at 33 and 34 (two presses in
            ' a row), and term4 at 36. Step 32 is not listed here.
            lbTel5.Text = "32"
            spl1.Text = "7"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            spl4.Text = "7"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            soom1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "37"
            term4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "14" Then
            ' The key 4 and key 5 handlers continue this lbTel6 run. Keys 7, 4, 5, 5 from step 14
            ' fill E14 to E17 and leave the counter at 18.
            lbTel6.Text = "15"
            somy.Text = "7"
            E14.Text = "7"
            goed0.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "26" Then
            ' At 27 the key 5 handler fills E27, so keys 7, 5 from step 26 end at 28.
            lbTel6.Text = "27"
            somy.Text = "7"
            E26.Text = "7"
            goed0.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' Reached only after a match. The wrong-key branch above exits first.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If

    End Sub

#End Region

End Class
