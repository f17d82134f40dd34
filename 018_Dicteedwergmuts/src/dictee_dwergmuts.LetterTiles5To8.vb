' Four click handlers, one for each letter tile puz5 to puz8, move a spelling exercise forward
' through three text counters: lbTel1, lbTel2 and lbTel3. On each click the handler finds the
' first counter whose exact text has a branch for this tile. It writes that branch's letter into
' one slot label, from puz1a to puz12a, and then moves the counter on, usually by one but
' sometimes to a value ending in 1 or to a dash state such as "29-". The puz2 to puz4 handlers use
' the same counters, so one counter's run passes across several tiles. For example, lbTel2 goes
' from 29 to 29- to 30 on puz5, then from 30 to 31 on puz7 and from 31 to 32 on puz6. A click that
' matches no branch shows fout1 and foutx and changes no counter.
Partial Public Class dictee_dwergmuts
    Inherits System.Windows.Forms.Form

#Region " puzzel5 - 20"
    ''' <summary>
    ''' Handler for tile puz5. Each branch pairs one exact counter text with the slot label it
    ''' fills and the letter written there, then moves that counter on. Counters are compared as
    ''' text, so "39" and "39-" are different states, and so are "9" and "09".
    ''' </summary>
    Private Sub puz5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz5.Click
        ' Branch order decides which step runs. lbTel1 is tested first, then lbTel2, then
        ' lbTel3, and the first match wins. If two counters hold listed values at once, only
        ' the earlier counter's step runs and the other counter stays where it was.
        If lbTel1.Text = ("3") Then
            ' This is the last step of a three-step key 1 run. puz4_Click turns "1" into "2" and
            ' fills puz1a, puz2_Click turns "2" into "3" and fills puz2a, and this branch fills
            ' puz3a, so in this run each slot number equals the counter value.
            lbTel1.Text = ("4")
            puz3a.Text = ("l")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("6") Then
            lbTel1.Text = ("7")
            puz6a.Text = ("l")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("11") Then
            ' Counter values ending in 1 start a new run at puz1a in every handler that tests
            ' them. "11" comes from the puz6_Click jump out of "8". After that, "12" on
            ' puz3_Click, "13" on puz8_Click and "14" on puz4_Click fill puz2a, puz3a and puz4a.
            lbTel1.Text = ("12")
            puz1a.Text = ("d")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("28") Then
            ' Key 1 positions 24 to 29 are spread over five tiles: puz6 for 24, puz8 for 25 with
            ' goed1, puz3 for 26, puz7 for 27, this branch for 28, and puz3 again for 29, which
            ' jumps on to "31".
            lbTel1.Text = ("29")
            puz8a.Text = ("m")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("34") Then
            lbTel1.Text = ("35")
            puz4a.Text = ("i")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("43") Then
            ' From "43" the run continues on puz2 (44), puz6 (45, with goed1), puz8 (46), puz3
            ' (47), puz7 (48) and puz6 (49), and that last step jumps to "51" with goed2.
            lbTel1.Text = ("44")
            puz3a.Text = ("c")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("52") Then
            lbTel1.Text = ("53")
            puz2a.Text = ("w")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("64") Then
            ' This right-answer branch shows goed1 but leaves fout1 and raad3 as they are, so a
            ' mark from an earlier miss at this position is not cleared.
            lbTel1.Text = ("65")
            puz4a.Text = ("f")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = ("75") Then
            lbTel1.Text = ("76")
            puz5a.Text = ("s")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("82") Then
            lbTel1.Text = ("83")
            puz2a.Text = ("l")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("92-") Then
            ' The dash text lets one number cover two clicks. At "92-" a puz5 click fills puz4a
            ' and moves to "93". A second puz5 click matches the next branch, fills puz5a and sets
            ' "93-", which puz2_Click then turns into "94" while filling puz6a.
            lbTel1.Text = ("93")
            puz4a.Text = ("o")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("93") Then
            lbTel1.Text = ("93-")
            puz5a.Text = ("o")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("5") Then
            ' Key 2 runs from 5 to 11 in this order: this branch (puz5a, goed1), then puz3 for 6,
            ' puz7 for 7, puz6 for 8, puz4 for 9 and puz5 again for 10. Each of these steps fills
            ' the slot whose number matches the counter.
            lbTel2.Text = ("6")
            puz5a.Text = ("t")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = ("10") Then
            ' Every branch in this file that shows goed2 moves its counter to a value ending in 1
            ' or to "100". Here puz7_Click handles "11" next and fills puz1a.
            lbTel2.Text = ("11")
            puz10a.Text = ("t")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = ("14") Then
            lbTel2.Text = ("15")
            puz4a.Text = ("f")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("29") Then
            ' This shows how a dash state shifts the slots. "29" fills puz9a and "29-" fills
            ' puz10a, so "30" on puz7_Click fills puz11a instead of puz10a, and "31" on puz6_Click
            ' goes back to puz1a.
            lbTel2.Text = ("29-")
            puz9a.Text = ("e")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("29-") Then
            ' Only the branch just above writes "29-" to lbTel2, so this step needs a later puz5
            ' click on which no lbTel1 branch matches.
            lbTel2.Text = ("30")
            puz10a.Text = ("e")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("38") Then
            lbTel2.Text = ("39")
            puz8a.Text = ("l")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("44") Then
            ' Key 2 runs from 44 to 51. This goed1 step fills puz4a, then puz2 (45), puz6 (46),
            ' puz7 (47) and puz3 (48) fill puz5a to puz8a, and puz3 jumps to "51".
            lbTel2.Text = ("45")
            puz4a.Text = ("t")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = ("54") Then
            ' Here the plain step comes first and the goed1 step follows it: puz2_Click shows
            ' goed1 when lbTel2 reaches "55".
            lbTel2.Text = ("55")
            puz5a.Text = ("t")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("64") Then
            lbTel2.Text = ("65")
            puz4a.Text = ("h")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("76") Then
            lbTel2.Text = ("77")
            puz7a.Text = ("d")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("85") Then
            ' This right-answer step sits in the middle of a run. After it, puz4 (86), puz3 (87)
            ' and puz7 (88) fill puz6a, puz7a and puz8a.
            lbTel2.Text = ("86")
            puz5a.Text = ("f")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = ("92") Then
            lbTel2.Text = ("93")
            puz2a.Text = ("p")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("7") Then
            ' Key 3 runs from 6 to 13. puz6 fills puz6a at "6" and this branch fills puz7a.
            ' puz7_Click then jumps "8" to "11" with goed2, and puz4 and puz6 fill puz1a and puz2a
            ' at "11" and "12".
            lbTel3.Text = ("8")
            puz7a.Text = ("d")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("18") Then
            lbTel3.Text = ("19")
            puz8a.Text = ("i")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("21") Then
            lbTel3.Text = ("22")
            puz1a.Text = ("f")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("37") Then
            lbTel3.Text = ("38")
            puz7a.Text = ("p")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("43") Then
            lbTel3.Text = ("44")
            puz3a.Text = ("n")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("52") Then
            lbTel3.Text = ("53")
            puz2a.Text = ("e")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("57") Then
            ' The jump from "57" to "61" skips 58 to 60, and puz4_Click handles "61", filling
            ' puz1a. This goed2 branch writes puz7a, a lower slot than any other goed2 branch in
            ' this file uses.
            lbTel3.Text = ("61")
            puz7a.Text = ("e")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = ("66") Then
            lbTel3.Text = ("67")
            puz6a.Text = ("a")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("72") Then
            lbTel3.Text = ("73")
            puz2a.Text = ("u")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("82") Then
            lbTel3.Text = ("83")
            puz2a.Text = ("l")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("94") Then
            ' Two puz5 clicks in a row handle this pair. "94" fills puz4a and shows goed1, then
            ' "95" fills puz5a and clears fout1. puz7 (96), puz2 (97) and puz6 (98, which goes to
            ' "100") finish the run.
            lbTel3.Text = ("95")
            puz4a.Text = ("d")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = ("95") Then
            lbTel3.Text = ("96")
            puz5a.Text = ("d")
            fout1.Visible = False
            raad3.Visible = False

        Else
            ' No branch in puz2 to puz8 hides foutx, so after the first miss it stays visible
            ' through every later right click.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' This test comes after End If and a wrong click leaves the Sub above, so the sound is set
        ' on every right click, as long as aan is visible. The visibility of aan acts as the audio switch. The path is
        ' absolute, so the file has to exist at exactly that location.
        If aan.Visible = True Then
            audio1.URL = ("C:\Cyrono-cd\Geluiden\Media\goed1.wav")
        End If

    End Sub


    ''' <summary>
    ''' Handler for tile puz6. It uses the same layout and the same lbTel1, lbTel2, lbTel3 order
    ''' as puz5_Click.
    ''' </summary>
    Private Sub puz6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz6.Click
        ' "8" jumps straight to "11", skipping "9" and "10".
        If lbTel1.Text = ("8") Then
            ' puz5_Click matches "11" next and fills puz1a.
            lbTel1.Text = ("11")
            puz8a.Text = ("s")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = ("17") Then
            lbTel1.Text = ("18")
            puz7a.Text = ("u")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("24") Then
            lbTel1.Text = ("25")
            puz4a.Text = ("t")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("32") Then
            lbTel1.Text = ("33")
            puz2a.Text = ("r")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("45") Then
            lbTel1.Text = ("46")
            puz5a.Text = ("t")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = ("49") Then
            ' "49" is reached from puz7_Click at "48". After the jump, puz7_Click also handles
            ' "51" and fills puz1a.
            lbTel1.Text = ("51")
            puz9a.Text = ("t")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = ("56") Then
            lbTel1.Text = ("57")
            puz6a.Text = ("r")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("67") Then
            lbTel1.Text = ("68")
            puz7a.Text = ("a")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("78") Then
            lbTel1.Text = ("79")
            puz8a.Text = ("f")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("84") Then
            lbTel1.Text = ("85")
            puz4a.Text = ("t")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("90") Then
            ' After this, "91" passes through a dash state on two other tiles. puz4_Click fills
            ' puz1a and sets "91-", then puz7_Click fills puz2a and sets "92".
            lbTel1.Text = ("91")
            puz10a.Text = ("t")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = ("96") Then
            lbTel1.Text = ("97")
            ' "96" fills puz10a rather than puz6a because each earlier dash state in this run took
            ' a slot: "93" fills puz5a, "93-" puz6a, "94" puz7a and "94-" puz8a.
            puz10a.Text = ("r")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("3") Then
            lbTel2.Text = ("4")
            puz3a.Text = ("r")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("8") Then
            lbTel2.Text = ("9")
            puz8a.Text = ("r")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("19") Then
            lbTel2.Text = ("20")
            puz9a.Text = ("o")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("22") Then
            lbTel2.Text = ("23")
            puz2a.Text = ("o")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("31") Then
            lbTel2.Text = ("32")
            puz1a.Text = ("s")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("46") Then
            lbTel2.Text = ("47")
            puz6a.Text = ("l")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("56") Then
            lbTel2.Text = ("57")
            puz7a.Text = ("d")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("69") Then
            ' Two puz6 clicks in a row fill puz9a and puz10a. puz4_Click then takes "70" to "71"
            ' at puz11a with goed2, and puz3_Click fills puz1a at "71".
            lbTel2.Text = ("69-")
            puz9a.Text = ("a")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("69-") Then
            lbTel2.Text = ("70")
            puz10a.Text = ("a")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("72") Then
            lbTel2.Text = ("73")
            puz2a.Text = ("t")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("75") Then
            lbTel2.Text = ("76")
            puz6a.Text = ("t")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = ("80") Then
            lbTel2.Text = ("81")
            ' puz12a is the highest slot that any of these handlers writes. It is reached here
            ' because "79" (puz8_Click, puz10a) and "79-" (puz3_Click, puz11a) came first.
            puz12a.Text = ("t")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = ("83") Then
            lbTel2.Text = ("84")
            puz3a.Text = ("r")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("95") Then
            lbTel2.Text = ("96")
            puz6a.Text = ("k")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = ("6") Then
            lbTel3.Text = ("7")
            puz6a.Text = ("i")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("12") Then
            lbTel3.Text = ("13")
            puz2a.Text = ("n")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("27") Then
            lbTel3.Text = ("28")
            puz7a.Text = ("a")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("28") Then
            ' "27" and "28" are both on this tile, so two puz6 clicks fill puz7a and puz8a.
            ' puz3_Click (29) and puz2_Click (30, with goed2) finish the run.
            lbTel3.Text = ("29")
            puz8a.Text = ("a")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("35") Then
            lbTel3.Text = ("36")
            ' This is an adjacent pair on one tile. "35" shows goed1 and "36" clears the error
            ' mark, and each takes its own puz6 click. puz5_Click then takes "37".
            puz5a.Text = ("s")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = ("36") Then
            lbTel3.Text = ("37")
            puz6a.Text = ("s")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("47") Then
            lbTel3.Text = ("48")
            puz7a.Text = ("e")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("68") Then
            lbTel3.Text = ("71")
            puz8a.Text = ("g")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = ("78") Then
            lbTel3.Text = ("81")
            puz8a.Text = ("l")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = ("89") Then
            lbTel3.Text = ("91")
            puz9a.Text = ("n")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = ("98") Then
            ' None of the puz2 to puz8 handlers tests lbTel3 "100", so after this step a click can
            ' match only a key 1 or key 2 branch.
            lbTel3.Text = ("100")
            puz8a.Text = ("k")
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio1.URL = ("C:\Cyrono-cd\Geluiden\Media\goed1.wav")
        End If

    End Sub

    ''' <summary>
    ''' Handler for tile puz7, with the same layout and branch order as puz5_Click.
    ''' </summary>
    Private Sub puz7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz7.Click
        ' This is the only branch in these handlers that hides goed1 while it shows goed2.
        If lbTel1.Text = ("19") Then
            ' "19" comes from puz2_Click at "18", and puz2_Click also takes "21", filling puz1a.
            lbTel1.Text = ("21")
            puz9a.Text = ("s")
            goed1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = ("27") Then
            lbTel1.Text = ("28")
            puz7a.Text = ("o")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("40") Then
            ' "40" follows two puz8 clicks that fill puz9a at "39" and puz10a at "39-", so this
            ' letter lands in puz11a.
            lbTel1.Text = ("41")
            puz11a.Text = ("l")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = ("48") Then
            lbTel1.Text = ("49")
            puz8a.Text = ("s")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("51") Then
            lbTel1.Text = ("52")
            puz1a.Text = ("z")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("62") Then
            lbTel1.Text = ("63")
            puz2a.Text = ("e")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("87") Then
            lbTel1.Text = ("88")
            puz7a.Text = ("r")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("91-") Then
            ' puz4_Click writes the key 1 dash states ("91" to "91-", "94" to "94-"), and only
            ' this handler reads them, so the two halves of each such position fall on different
            ' tiles.
            lbTel1.Text = ("92")
            puz2a.Text = ("c")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("94-") Then
            lbTel1.Text = ("95")
            puz8a.Text = ("c")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("7") Then
            lbTel2.Text = ("8")
            puz7a.Text = ("a")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("11") Then
            lbTel2.Text = ("12")
            puz1a.Text = ("h")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("30") Then
            lbTel2.Text = ("31")
            puz11a.Text = ("k")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = ("36") Then
            lbTel2.Text = ("37")
            puz6a.Text = ("g")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = ("47") Then
            lbTel2.Text = ("48")
            puz7a.Text = ("e")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("51") Then
            lbTel2.Text = ("52")
            puz1a.Text = ("k")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("66") Then
            lbTel2.Text = ("67")
            puz6a.Text = ("s")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("78") Then
            lbTel2.Text = ("79")
            puz9a.Text = ("e")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("88") Then
            lbTel2.Text = ("89")
            puz8a.Text = ("h")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("91") Then
            lbTel2.Text = ("92")
            puz1a.Text = ("s")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("99") Then
            ' This step follows puz8_Click at "98", which fills puz9a. None of the puz2 to puz8
            ' handlers tests lbTel2 "99-".
            lbTel2.Text = ("99-")
            puz10a.Text = ("s")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("8") Then
            ' Each of the four lbTel3 jumps in this handler lands on a value ending in 1.
            ' puz4_Click ("11", "41"), puz5_Click ("21") or puz3_Click ("51") then turns that
            ' value into a puz1a letter.
            lbTel3.Text = ("11")
            puz8a.Text = ("s")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = ("19") Then
            lbTel3.Text = ("21")
            puz9a.Text = ("t")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = ("39") Then
            lbTel3.Text = ("41")
            puz9a.Text = ("n")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = ("48") Then
            lbTel3.Text = ("51")
            puz8a.Text = ("k")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = ("85") Then
            ' "85" (with goed1) and "86" are both on this tile. puz4_Click then fills puz7a and
            ' puz8a at "87" and "88", and puz6_Click jumps "89" to "91".
            lbTel3.Text = ("86")
            puz5a.Text = ("t")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = ("86") Then
            lbTel3.Text = ("87")
            puz6a.Text = ("t")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel3.Text = ("96") Then
            lbTel3.Text = ("97")
            puz6a.Text = ("r")
            fout1.Visible = False
            raad3.Visible = False

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio1.URL = ("C:\Cyrono-cd\Geluiden\Media\goed1.wav")
        End If

    End Sub

    ''' <summary>
    ''' Handler for tile puz8. It has no lbTel3 branches, so while lbTel1 and lbTel2 match
    ''' nothing here, a click on this tile always ends in the Else branch.
    ''' </summary>
    Private Sub puz8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz8.Click
        If lbTel1.Text = ("13") Then
            lbTel1.Text = ("14")
            puz3a.Text = ("e")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("25") Then
            lbTel1.Text = ("26")
            puz5a.Text = ("s")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = ("39") Then
            ' Two puz8 clicks in a row fill puz9a at "39" and puz10a at "39-", and puz7_Click then
            ' handles "40".
            lbTel1.Text = ("39-")
            puz9a.Text = ("a")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("39-") Then
            lbTel1.Text = ("40")
            puz10a.Text = ("a")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("46") Then
            lbTel1.Text = ("47")
            puz6a.Text = ("r")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("54") Then
            ' Like the "64" step in puz5_Click, this branch shows goed1 without clearing fout1 or
            ' raad3. puz2_Click continues at "55".
            lbTel1.Text = ("55")
            puz4a.Text = ("m")
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = ("68") Then
            lbTel1.Text = ("69")
            puz8a.Text = ("s")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("88") Then
            ' "88" and "89" are consecutive on this tile, so two puz8 clicks fill puz8a and puz9a
            ' before puz6_Click takes "90".
            lbTel1.Text = ("89")
            puz8a.Text = ("a")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("89") Then
            lbTel1.Text = ("90")
            puz9a.Text = ("a")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel1.Text = ("98") Then
            ' This branch writes puz12a. Before it, "96" on puz6 and "97" on puz3 fill puz10a and
            ' puz11a. None of the puz2 to puz8 handlers tests lbTel1 "99".
            lbTel1.Text = ("99")
            puz12a.Text = ("f")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("20-") Then
            lbTel2.Text = ("21")
            puz11a.Text = ("m")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = ("39") Then
            lbTel2.Text = ("40")
            puz9a.Text = ("a")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("68") Then
            lbTel2.Text = ("69")
            puz8a.Text = ("r")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("79") Then
            ' puz3_Click then matches "79-", fills puz11a and sets "80".
            lbTel2.Text = ("79-")
            puz10a.Text = ("n")
            fout1.Visible = False
            raad3.Visible = False

        ElseIf lbTel2.Text = ("90") Then
            lbTel2.Text = ("91")
            puz10a.Text = ("p")
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = ("98") Then
            lbTel2.Text = ("99")
            puz9a.Text = ("g")
            fout1.Visible = False
            raad3.Visible = False

        Else
            ' Right-answer branches never hide foutx, and this branch never hides goedx, so goedx
            ' and foutx can both be visible at the same time.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio1.URL = ("C:\Cyrono-cd\Geluiden\Media\goed1.wav")
        End If


    End Sub

#End Region
End Class
