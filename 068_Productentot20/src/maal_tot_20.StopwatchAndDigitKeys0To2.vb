' Runs a stopwatch and handles the answer buttons for the digits 0, 1 and 2 in a form of
' step-by-step sum exercises. The step counters lbTel1 to lbTel5 hold the current step as text.
' They are read and written by all three digit handlers, so a press of one digit changes the state
' that the next press of any digit is checked against. A press that matches a step moves its
' counter on, may write the digit into an answer label, and shows right-answer pictures and the
' sound. A press that matches no step shows the wrong pictures and returns. The tick handler
' counts Chrono up only while p1 reads "2" and lbTel5 already holds a step, so the clock depends
' on the counter that lbTel5's button steps move.
Partial Class maal_tot_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick adds one to Chrono while exercise 2 is running, so the label shows elapsed seconds
    ''' at the timer's interval. Nothing counts while either condition below fails.
    ''' </summary>
    Private Sub tChrono_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tChrono.Tick
        ' This is a string comparison, not a numeric one. Any text that sorts after "0" passes,
        ' such as "1", "9" or "10". Empty text or "0" itself fails, so the clock stays stopped
        ' until lbTel5 holds a step value.
        If lbTel5.Text > "0" And p1.Text = "2" Then
            lbTijd1.Visible = True
            ' Both labels are made visible on each counting tick, so showing the clock needs no
            ' separate start step, and ticks that fail the test leave them as they were.
            lbSec.Visible = True
            lbTijd1.Text = Chrono
            ' Chrono is never reset in this handler, so when counting stops and resumes, the count
            ' goes on from the value it had reached.
            Chrono = Chrono + 1
            ' The label ends each tick holding the count after the increment. The assignment just
            ' above is replaced within the same tick.
            lbTijd1.Text = Chrono
            ' Hidden again on every counting tick, so info1a cannot reappear while the clock runs.
            info1a.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' This handles the answer digit 0. The step counters lbTel1 to lbTel5 hold the current step as
    ''' text. The ElseIf chain lets exactly one branch fire per press, so at most one counter moves
    ''' one step. If a counter's text matches an earlier branch, the later counters are not looked
    ''' at. Changing the order of branches can therefore change which exercise a press belongs to.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        ' A 0 that completes a units digit jumps the counter to the next ten plus one (35 to 41,
        ' 55 to 61). The 0 is written into prod1e and the goed3 picture is shown.
        If lbTel1.Text = "35" Then
            ' A worked step: at "35" a press of 0 sets "41", so lbTel1 goes from 35 straight to
            ' 41, and no press of 0 can leave it at 36 to 40.
            lbTel1.Text = "41"
            prod1e.Text = "0"
            goed3.Visible = True
            ' goedx is shown together with the step-specific picture in each of these branches, so
            ' it marks any right answer regardless of which goed picture appears.
            goedx.Visible = True
        ElseIf lbTel1.Text = "55" Then
            lbTel1.Text = "61"
            prod1e.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            ' Reached only when lbTel1 is neither "35" nor "55"; lbTel2 then moves from 17 to 21
            ' and the 0 goes into prod1ae instead of prod1e.
            lbTel2.Text = "21"
            prod1ae.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            ' lbTel3 has two 0 steps, 16 and 36, and both write into the same label prod1be, so
            ' the second write replaces the first digit.
            lbTel3.Text = "21"
            prod1be.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "41"
            prod1be.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "72" Then
            ' The lbTel4 steps for 0 write no digit into any label; they only move the counter to
            ' the next ten plus one (72 to 81) and show goed2 and goedx.
            lbTel4.Text = "81"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "91" Then
            lbTel4.Text = "101"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "182" Then
            lbTel4.Text = "191"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "202" Then
            lbTel4.Text = "211"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "342" Then
            lbTel4.Text = "351"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "362" Then
            lbTel4.Text = "371"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "382" Then
            lbTel4.Text = "391"
            goed2.Visible = True
            goedx.Visible = True
            'CORRECTIE AFTREKKEN GROEP 3
        ElseIf lbTel5.Text = "81" Then
            ' This lbTel5 step adds a full ten (81 to 91), while the later lbTel5 steps from 202
            ' onward go to the next ten plus one (202 to 211).
            lbTel5.Text = "91"
            verschil2c.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "141" Then
            lbTel5.Text = "151"
            verschil2c.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "202" Then
            lbTel5.Text = "211"
            verschil2c.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "282" Then
            lbTel5.Text = "291"
            verschil2c.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "332" Then
            lbTel5.Text = "341"
            verschil2c.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "352" Then
            lbTel5.Text = "361"
            verschil2c.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "382" Then
            lbTel5.Text = "391"
            verschil2c.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "392" Then
            lbTel5.Text = "401"
            verschil2c.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        Else
            ' The counters are left unchanged, so the next press of any digit is checked against
            ' the same step again, and Exit Sub skips the sound below.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' The sound is chosen after the right/wrong decision and plays only for a right answer. It
        ' only plays while the aan picture is visible. The path is absolute, so the file must be at
        ' that location on the machine.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    ''' <summary>
    ''' This handles the answer digit 1, with the same single-step ElseIf rule as the other digit
    ''' buttons. A tens step adds one to the counter (4 to 5, 46 to 47) and writes 1 into the
    ''' matching tens label.
    ''' </summary>
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        'TIEN_TALLIG_AFTREKKEN
        If lbTel1.Text = "4" Then
            ' A worked tens step: lbTel1 at "4" becomes "5" and prod1t gets "1"; the same happens
            ' at 14, 24, 34 and 44, each moving one step within its ten.
            lbTel1.Text = "5"
            prod1t.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            prod1t.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            prod1t.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            prod1t.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            prod1t.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            ' lbTel2 tens steps at 6, 16, 26 and so on up to 66 all write into prod1at, each
            ' adding one to the counter.
            lbTel2.Text = "7"
            prod1at.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            prod1at.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            prod1at.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "37"
            prod1at.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            prod1at.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "56" Then
            lbTel2.Text = "57"
            prod1at.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "66" Then
            lbTel2.Text = "67"
            prod1at.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            prod1bt.Text = "1"
            ' The lbTel3 tens steps show goed1, unlike the lbTel1 and lbTel2 tens steps above,
            ' which show goed2.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            prod1bt.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            prod1bt.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            prod1bt.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            ' Each lbTel4 step for 1 writes into its own lb label, such as 21 to lb3 and 41 to
            ' lb5; the step at 201 writes lb1 again, replacing the digit written at step 1.
            lbTel4.Text = "2"
            lb1.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            lb3.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            lb5.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "101" Then
            lbTel4.Text = "102"
            lb11.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "111" Then
            lbTel4.Text = "112"
            lb12.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "121" Then
            lbTel4.Text = "122"
            lb13.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "131" Then
            lbTel4.Text = "132"
            lb14.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "141" Then
            lbTel4.Text = "142"
            lb15.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "161" Then
            lbTel4.Text = "162"
            lb17.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "181" Then
            lbTel4.Text = "182"
            lb19.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "201" Then
            lbTel4.Text = "202"
            lb1.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "271" Then
            lbTel4.Text = "272"
            lb8.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "281" Then
            lbTel4.Text = "282"
            lb9.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "301" Then
            lbTel4.Text = "302"
            lb11.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "331" Then
            lbTel4.Text = "332"
            lb14.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "391" Then
            lbTel4.Text = "392"
            lb20.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
            'DERTIG_TALLIG_AFTREKKEN
        ElseIf lbTel4.Text = "102" Then
            ' These lbTel4 steps write no digit and jump to the next ten plus one, such as 102 to
            ' 111, and show goed2 instead of goed1.
            lbTel4.Text = "111"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "122" Then
            lbTel4.Text = "131"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "221" Then
            lbTel4.Text = "231"
            goed2.Visible = True
            goedx.Visible = True
            'HONDERT_TALLIG_AFTREKKEN
        ElseIf lbTel5.Text = "51" Then
            ' lbTel5 at "51" goes to "61" and writes into verschil2c with goed3; the steps from
            ' 201 onward write into verschil1c instead.
            lbTel5.Text = "61"
            verschil2c.Text = "1"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "201" Then
            lbTel5.Text = "202"
            ' The lbTel5 steps from here to the end of the chain show goed1 but leave goedx as it
            ' was.
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "211" Then
            lbTel5.Text = "212"
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "221" Then
            lbTel5.Text = "222"
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "231" Then
            lbTel5.Text = "232"
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "241" Then
            lbTel5.Text = "242"
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "251" Then
            lbTel5.Text = "252"
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "261" Then
            lbTel5.Text = "262"
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "271" Then
            lbTel5.Text = "272"
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "291" Then
            lbTel5.Text = "292"
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "301" Then
            lbTel5.Text = "302"
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "311" Then
            lbTel5.Text = "312"
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "321" Then
            lbTel5.Text = "322"
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "341" Then
            lbTel5.Text = "342"
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "361" Then
            lbTel5.Text = "362"
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "371" Then
            lbTel5.Text = "372"
            verschil1c.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "391" Then
            lbTel5.Text = "392"
            verschil1c.Text = "1"
            goed1.Visible = True
        Else
            ' As with the 0 button, a miss changes no counter and returns before the sound is
            ' chosen.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            ' Reached only after one of the branches above has matched, because the Else branch
            ' leaves the method first.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    ''' <summary>
    ''' This handles the answer digit 2, with the same single-step ElseIf rule. Some steps only add
    ''' one and show goed1 without writing any digit (1 to 2, 31 to 32).
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click
        '   TIEN TALLIG OPTELLEN
        If lbTel1.Text = "1" Then
            ' Some 2 steps only add one to the counter and show goed1 without writing a digit,
            ' such as 1 to 2 here.
            lbTel1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            ' At step 3 the 2 goes into fac2 rather than into a product label, so the answer
            ' labels for 2 differ by step.
            fac2.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            ' lbTel1 at "25" becomes "31" and prod1e gets "2". The branch for "31" below does not
            ' fire in the same press, because only one ElseIf branch runs, so the next press of 2
            ' is needed to move 31 to 32.
            lbTel1.Text = "31"
            prod1e.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            fac2.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            prod1t.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            ' lbTel2 at "7" jumps to "11" with prod1ae set to "2"; a second press of 2 at 11 then
            ' moves it to 12 and writes fac1a.
            lbTel2.Text = "11"
            prod1ae.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            fac1a.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            fac3a.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            fac1a.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            fac3a.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            fac2a.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            fac4a.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "51"
            prod1ae.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            ' Two presses of 2 in a row move lbTel3 from 12 to 13 and then to 14, filling fac2b
            ' and then fac3b.
            lbTel3.Text = "13"
            fac2b.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            fac3b.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            ' The "35" branch is listed before "26", but since each branch tests a different text,
            ' this order does not change which branch fires.
            lbTel3.Text = "36"
            prod1bt.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "31"
            prod1be.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "72"
            lb8.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "341" Then
            lbTel4.Text = "342"
            lb15.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "361" Then
            lbTel4.Text = "362"
            lb17.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "381" Then
            lbTel4.Text = "382"
            lb19.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "272" Then
            ' These lbTel4 steps write no digit and go to the next ten plus one, such as 272 to
            ' 281, showing goed2.
            lbTel4.Text = "281"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "282" Then
            lbTel4.Text = "291"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "302" Then
            lbTel4.Text = "311"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "332" Then
            lbTel4.Text = "341"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "231" Then
            lbTel4.Text = "241"
            goed2.Visible = True
            goedx.Visible = True
            'CORRECTIE OPTELLEN GROEP 3
        ElseIf lbTel5.Text = "1" Then
            ' At "1", lbTel5 moves to "11" with verschil2c set to "2". Both texts sort after "0",
            ' so the tick handler's test on lbTel5 passes before and after this step.
            lbTel5.Text = "11"
            verschil2c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "212" Then
            lbTel5.Text = "221"
            verschil2c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "232" Then
            lbTel5.Text = "241"
            verschil2c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "322" Then
            lbTel5.Text = "331"
            verschil2c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "372" Then
            lbTel5.Text = "381"
            verschil2c.Text = "2"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "281" Then
            ' These lbTel5 steps add one, write into verschil1c and show goed1 only; goedx keeps
            ' whatever visibility it had.
            lbTel5.Text = "282"
            verschil1c.Text = "2"
            goed1.Visible = True
        ElseIf lbTel5.Text = "331" Then
            lbTel5.Text = "332"
            verschil1c.Text = "2"
            goed1.Visible = True
        ElseIf lbTel5.Text = "351" Then
            lbTel5.Text = "352"
            verschil1c.Text = "2"
            goed1.Visible = True
        ElseIf lbTel5.Text = "381" Then
            lbTel5.Text = "382"
            verschil1c.Text = "2"
            goed1.Visible = True
        Else
            ' A wrong 2 shows fout1 and foutx and returns with every counter unchanged.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            ' The same sound file is used for right answers to 0, 1 and 2, and it plays only while
            ' aan is visible.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

End Class
