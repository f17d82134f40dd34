' Runs two timed drills on one form: division sums counted in lbTel2 and halving sums counted in
' lbTel4. It also holds the 0 and 1 digit buttons, which the lbTel1 and lbTel3 exercises share
' with those drills. Each counter is a text state: the leading digits count the finished sums and
' the last digit is the step within the current sum. A right digit writes itself into a field,
' advances that state and shows a tick picture. A wrong digit shows fout1, f1 and foutx and leaves
' every state as it was. Timer3000 and Timer4000 then hide the tick, wipe the typed answer and
' write the sum text that the state reached by the clicks asks for.
Partial Public Class helft
    Inherits System.Windows.Forms.Form

#Region "3sec"
    ''' <summary>
    ''' Shows the next division sum. The sum is chosen by the state text in lbTel2, where "N1" means
    ''' the sum in row N+1 is due. For example, "11" fills lb2a.
    ''' </summary>
    Private Sub Timer3000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3000.Tick
        ' Switching the timer off first makes each tick fire once, giving exactly one pause per
        ' answered sum.
        Timer3000.Enabled = False
        ' "201" is reached after twenty sums, two rounds of ten. Only at that point is Timer1500
        ' started.
        If lbTel2.Text = "201" Then Timer1500.Enabled = True

        ' Clears whichever right picture the last click showed. g3 marks the last sum of a round,
        ' g2 every other sum. The digits typed into t0 and e0 are wiped for the next sum.
        If g2.Visible Then
            ' Hiding raad2 and KlikX with g2 restores the board for input. t0 and e0 are the tens
            ' and ones fields that Klik1 and Klik0 fill. g2 is tested first, so if g2 and g3 were
            ' both visible, only g2 would be hidden on this tick.
            g2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            t0.Text = ""
            e0.Text = ""
        ElseIf g3.Visible Then
            ' Klik0 sets g3 when its 0 moves lbTel2 from "92" to "101", closing the tenth sum of a
            ' round.
            g3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            t0.Text = ""
            e0.Text = ""
        End If

        ' The start of the second round. All thirty per-row marks are hidden and the ten sum texts
        ' are blanked. This block must stay above the chain below: the chain then writes lb1a
        ' again, and in the other order it would be wiped straight away.
        If lbTel2.Text = "101-" Then
            ' The test is for "101-", not the "101" that Klik0 writes after the tenth sum, so this
            ' reset waits until lbTel2 holds the dashed text.
            lb1a1.Visible = False
            lb1a2.Visible = False
            lb1a3.Visible = False
            lb2a1.Visible = False
            lb2a2.Visible = False
            lb2a3.Visible = False
            lb3a1.Visible = False
            lb3a2.Visible = False
            lb3a3.Visible = False
            lb4a1.Visible = False
            lb4a2.Visible = False
            lb4a3.Visible = False
            lb5a1.Visible = False
            lb5a2.Visible = False
            lb5a3.Visible = False
            lb6a1.Visible = False
            lb6a2.Visible = False
            lb6a3.Visible = False
            lb7a1.Visible = False
            lb7a2.Visible = False
            lb7a3.Visible = False
            lb8a1.Visible = False
            lb8a2.Visible = False
            lb8a3.Visible = False
            lb9a1.Visible = False
            lb9a2.Visible = False
            lb9a3.Visible = False
            lb10a1.Visible = False
            lb10a2.Visible = False
            lb10a3.Visible = False
            ' With the texts blanked, round two fills the sheet again one row per tick, as round
            ' one did.
            lb1a.Text = ""
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""
        End If
        ' Each state writes one row's text and leaves the earlier rows standing, so the sheet
        ' fills up row by row.
        If lbTel2.Text = "11" Then
            ' Trace: Klik0 at "2" writes e0 "0" and sets "11", so this tick shows 80 : 2 in row 2.
            ' Its answer 40 needs the state to reach "12" before Klik0 accepts the ones digit 0
            ' and sets "21".
            lb2a.Text = "80 : 2"
        ElseIf lbTel2.Text = "21" Then
            lb3a.Text = "40 : 2"
        ElseIf lbTel2.Text = "31" Then
            lb4a.Text = "100 : 5"
        ElseIf lbTel2.Text = "41" Then
            lb5a.Text = "60 : 2"
        ElseIf lbTel2.Text = "51" Then
            lb6a.Text = "90 : 3"
        ElseIf lbTel2.Text = "61" Then
            lb7a.Text = "80 : 4"
        ElseIf lbTel2.Text = "71" Then
            ' 70 : 7 and 90 : 9 are the only sums here with the two-digit answer 10. Klik10 is
            ' blanked when such a sum appears. It gets "10" once the state has reached "x2", after
            ' the tens digit.
            lb8a.Text = "70 : 7"
            Klik10.Text = ""
        ElseIf lbTel2.Text = "72" Then
            ' At "72" no row text changes; 70 : 7, written at "71", stays on the sheet while the
            ' ones digit is still due.
            Klik10.Text = "10"
        ElseIf lbTel2.Text = "81" Then
            lb9a.Text = "100 : 2"
        ElseIf lbTel2.Text = "91" Then
            lb10a.Text = "90 : 9"
            Klik10.Text = ""
        ElseIf lbTel2.Text = "92" Then
            Klik10.Text = "10"
        ElseIf lbTel2.Text = "101-" Then
            ' The dashed state both triggers the reset above and starts round two in row 1. These
            ' quotients are single digits (80 : 20 gives 4, 90 : 10 gives 9), so Klik0 and Klik1
            ' hold no lbTel2 branches for "111" or later.
            lb1a.Text = "80 : 20"
        ElseIf lbTel2.Text = "111" Then
            lb2a.Text = "100 : 50"
        ElseIf lbTel2.Text = "121" Then
            lb3a.Text = "90 : 30"
        ElseIf lbTel2.Text = "131" Then
            lb4a.Text = "100 : 20"
        ElseIf lbTel2.Text = "141" Then
            lb5a.Text = "60 : 30"
        ElseIf lbTel2.Text = "151" Then
            lb6a.Text = "100 : 50"
        ElseIf lbTel2.Text = "161" Then
            lb7a.Text = "80 : 40"
        ElseIf lbTel2.Text = "171" Then
            lb8a.Text = "40 : 20"
        ElseIf lbTel2.Text = "181" Then
            lb9a.Text = "90 : 10"
        ElseIf lbTel2.Text = "191" Then
            ' Last sum text of the drill. The tick that sees "201" only starts Timer1500 and,
            ' matching no branch here, writes no text.
            lb10a.Text = "60 : 20"
        End If
    End Sub
#End Region

#Region "4sec"
    ''' <summary>
    ''' Same sequence as Timer3000, but for the halving exercise counted in lbTel4. The state "N1"
    ''' shows "de helft van" a number in row N+1.
    ''' </summary>
    Private Sub Timer4000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4000.Tick
        ' One-shot, as in Timer3000.
        Timer4000.Enabled = False
        If lbTel4.Text = "201" Then Timer1500.Enabled = True

        ' Both drills share these feedback pictures and answer fields, so whichever timer ticks
        ' clears what the last click left.
        If g2.Visible Then
            g2.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            t0.Text = ""
            e0.Text = ""
        ElseIf g3.Visible Then
            g3.Visible = False
            raad2.Visible = False
            KlikX.Visible = False
            t0.Text = ""
            e0.Text = ""
        End If

        ' This reset must also stay above the chain, because the "101-" branch then refills lb1a.
        If lbTel4.Text = "101-" Then
            lb1a1.Visible = False
            lb1a2.Visible = False
            lb1a3.Visible = False
            lb2a1.Visible = False
            lb2a2.Visible = False
            lb2a3.Visible = False
            lb3a1.Visible = False
            lb3a2.Visible = False
            lb3a3.Visible = False
            lb4a1.Visible = False
            lb4a2.Visible = False
            lb4a3.Visible = False
            lb5a1.Visible = False
            lb5a2.Visible = False
            lb5a3.Visible = False
            lb6a1.Visible = False
            lb6a2.Visible = False
            lb6a3.Visible = False
            lb7a1.Visible = False
            lb7a2.Visible = False
            lb7a3.Visible = False
            lb8a1.Visible = False
            lb8a2.Visible = False
            lb8a3.Visible = False
            lb9a1.Visible = False
            lb9a2.Visible = False
            lb9a3.Visible = False
            lb10a1.Visible = False
            lb10a2.Visible = False
            lb10a3.Visible = False
            lb1a.Text = ""
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""
        End If
        ' Halving example: "de helft van 86" is 43, so the state must pass through the tens and
        ' ones steps, "11" to "12" to "21", before row 3 appears.
        If lbTel4.Text = "11" Then
            lb2a.Text = "de helft van 86"
        ElseIf lbTel4.Text = "21" Then
            lb3a.Text = "de helft van 68"
        ElseIf lbTel4.Text = "31" Then
            lb4a.Text = "de helft van 44"
        ElseIf lbTel4.Text = "41" Then
            ' 62 halves to 31. Its ones digit 1 is why Klik1 accepts lbTel4 "42" and moves it to
            ' "51".
            lb5a.Text = "de helft van 62"
        ElseIf lbTel4.Text = "51" Then
            lb6a.Text = "de helft van 48"
        ElseIf lbTel4.Text = "61" Then
            lb7a.Text = "de helft van 66"
        ElseIf lbTel4.Text = "71" Then
            lb8a.Text = "de helft van 84"
        ElseIf lbTel4.Text = "81" Then
            ' 26 halves to 13, and in round two 34, 32 and 36 give 17, 16 and 18. Klik1 holds the
            ' matching "81", "131", "161" and "181" branches that write the tens digit 1 into t0.
            lb9a.Text = "de helft van 26"
        ElseIf lbTel4.Text = "91" Then
            lb10a.Text = "de helft van 88"
        ElseIf lbTel4.Text = "101-" Then
            lb1a.Text = "de helft van 72"
        ElseIf lbTel4.Text = "111" Then
            lb2a.Text = "de helft van 58"
        ElseIf lbTel4.Text = "121" Then
            lb3a.Text = "de helft van 94"
        ElseIf lbTel4.Text = "131" Then
            lb4a.Text = "de helft van 34"
        ElseIf lbTel4.Text = "141" Then
            lb5a.Text = "de helft van 76"
        ElseIf lbTel4.Text = "151" Then
            lb6a.Text = "de helft van 50"
        ElseIf lbTel4.Text = "161" Then
            lb7a.Text = "de helft van 32"
        ElseIf lbTel4.Text = "171" Then
            lb8a.Text = "de helft van 98"
        ElseIf lbTel4.Text = "181" Then
            lb9a.Text = "de helft van 36"
        ElseIf lbTel4.Text = "191" Then
            lb10a.Text = "de helft van 90"
        End If

    End Sub
#End Region

#Region "goed"
    ''' <summary>
    ''' Handles the digit 0 button. The counters are tested in a fixed order: lbTel1, then lbTel3,
    ''' then lbTel2. The first one that matches takes the click. Counters that are not in use must
    ''' therefore hold text that none of these branches test, or a click would score the wrong
    ''' exercise.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        ' "x5" is the last step of a sum in this exercise. The 0 closes it and moves on to
        ' "(x+1)1". At "95" the result is "101" and goed3 is shown instead of goed2.
        If lbTel1.Text = "5" Then
            ' All ten lbTel1 branches show goed3 with goedx, whatever the row, so the close of
            ' every lbTel1 sum looks the same.
            lbTel1.Text = "11"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "31"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "41"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "51"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "55" Then
            lbTel1.Text = "61"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "65" Then
            lbTel1.Text = "71"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "75" Then
            lbTel1.Text = "81"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "85" Then
            lbTel1.Text = "91"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "95" Then
            lbTel1.Text = "101"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then
            ' For lbTel3 the 0 is accepted at two steps of each row. Step 2 only advances the
            ' state; step 4 also writes 0 into prod1e.
            lbTel3.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "53"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "73"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "82" Then
            ' Trace for this row: "82" takes 0 to "83", Klik1 at "83" writes prod1t, the 0 at "84"
            ' writes prod1e, and Klik1 at "85" writes deel2t.
            lbTel3.Text = "83"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "84" Then
            lbTel3.Text = "85"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "92" Then
            lbTel3.Text = "93"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "94" Then
            lbTel3.Text = "95"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            ' Every first-round division answer for rows 2 to 10 (40, 20, 20, 30, 30, 20, 10, 50,
            ' 10) ends in 0, so this chain takes the ones digit of each. The click writes e0 and
            ' moves to step 1 of the next row, which Timer3000 then displays.
            lbTel2.Text = "11"
            e0.Text = "0"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "21"
            e0.Text = "0"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "31"
            e0.Text = "0"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "41"
            e0.Text = "0"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "51"
            e0.Text = "0"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "61"
            e0.Text = "0"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "71"
            e0.Text = "0"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "81"
            e0.Text = "0"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "91"
            e0.Text = "0"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" Then
            ' The tenth sum ends with g3 instead of g2 and a state of "101", which Timer3000 does
            ' not test, so that tick writes no new sum text.
            lbTel2.Text = "101"
            e0.Text = "0"
            g3.Visible = True
            goedx.Visible = True
        Else
            ' A wrong digit changes no counter, so the same step stays due and the digit can be
            ' tried again.
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Handles the digit 1 button. The order of precedence is lbTel1, lbTel3, lbTel2, then lbTel4,
    ''' so a matching lbTel1 hides every later test.
    ''' </summary>
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        ' At "182" the 1 goes into fac2 and shows goed2, not goed3, so the sum stays open after
        ' this step.
        If lbTel1.Text = "182" Then
            lbTel1.Text = "183"
            fac2.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "73" Then
            ' Trace for row 8 of lbTel1: "73" takes a 1 into prod1t, "74" takes a 1 into prod3t,
            ' then Klik0 turns "75" into "81". Because this is an ElseIf chain, the "74" test
            ' cannot also fire on the click that set "74", so each click advances one step.
            lbTel1.Text = "74"
            prod1t.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "75"
            prod3t.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94"
            prod1t.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "94" Then
            lbTel1.Text = "95"
            prod3t.Text = "1"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "6" Then
            ' The order among these lbTel3 tests has no effect, since each compares the whole text
            ' and one value can match only one of them.
            lbTel3.Text = "7"
            prod2e.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            ' Step 8 closes the row: the 1 goes into prod3e, goed3 is shown, and the state jumps
            ' to "11" rather than "9". In the same way, "48" jumps to "51".
            lbTel3.Text = "11"
            prod3e.Text = "1"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            prod1t.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56"
            deel2t.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            deel2t.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "75" Then
            lbTel3.Text = "76"
            deel2t.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86"
            deel2t.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "95" Then
            lbTel3.Text = "96"
            deel2t.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            prod2e.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48" Then
            lbTel3.Text = "51"
            prod3e.Text = "1"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "88" Then
            lbTel3.Text = "89"
            prod3t.Text = "1"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "71" Then
            ' This is the tens digit of 10, the answer to 70 : 7 (state "71") and 90 : 9 (state
            ' "91"). t0 keeps this 1 while the ones digit is typed, because the timer ticks wipe
            ' t0 only in their g2 and g3 branches.
            lbTel2.Text = "72"
            t0.Text = "1"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            t0.Text = "1"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "81" Then
            ' Example: "de helft van 26", shown at "81", is 13, so this 1 is its tens digit. t0
            ' gets it and the state moves to "82" for the ones digit.
            lbTel4.Text = "82"
            t0.Text = "1"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "131" Then
            lbTel4.Text = "132"
            t0.Text = "1"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "161" Then
            lbTel4.Text = "162"
            t0.Text = "1"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "181" Then
            lbTel4.Text = "182"
            t0.Text = "1"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            ' "2" is the ones step of the first halving sum. The 1 writes e0, shows g2 and moves
            ' to "11", for which Timer4000 shows "de helft van 86".
            lbTel4.Text = "11"
            e0.Text = "1"
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "51"
            e0.Text = "1"
            g2.Visible = True
            goedx.Visible = True
        Else
            ' Any 1 clicked while none of the states above is current lands here, for example
            ' lbTel2 at "72", where the ones digit 0 of 10 is due.
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True
        End If

    End Sub
#End Region
End Class
