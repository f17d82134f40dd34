' Drives digit-answer exercises on the dubbel form by treating the text of the counter labels
' lbTel1 to lbTel4 as step numbers. The Klik0 and Klik1 click handlers compare the current step
' text with the steps where their digit is the right answer. On a match they write the digit into
' an answer field, move the counter on and show a correct-answer mark; otherwise they show the
' fout1, f1 and foutx error marks. Timer3000 and Timer4000 each switch themselves off, hide the g2
' or g3 mark, clear t0 and e0, and use the odd step left by Klik0 to write the next exercise into
' one of the lb1a to lb10a labels. All state lives in control properties, so the exact text of
' each counter label is what ties these handlers together.
Partial Public Class dubbel
    Inherits System.Windows.Forms.Form

	Private Sub Timer3000_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer3000.Tick
		' Disabling the timer first makes each tick a one-shot run, so the cleanup and the next
		' exercise text happen once each time the timer is enabled.
		Timer3000.Enabled = False
		' Step 41 is what Klik0 writes after the answer at step 40; no branch below matches "41",
		' so this hand-off to Timer1500 is the only work besides the g3 cleanup.
		If lbTel2.Text = "41" Then Timer1500.Enabled = True
		' Only one of g2 and g3 is cleared per tick, checked in that order; Klik0 shows g3 instead
		' of g2 on the answers at steps 20 and 40.
		If g2.Visible = True Then
			g2.Visible = False
			raad2.Visible = False
			KlikX.Visible = False
			t0.Text = ""
			e0.Text = ""
		ElseIf g3.Visible = True Then
			g3.Visible = False
			raad2.Visible = False
			KlikX.Visible = False
			t0.Text = ""
			e0.Text = ""
		End If
		' The match is on the exact text "21-", so the "21" that Klik0 writes after step 20 does
		' not enter this block. When it runs, all thirty lbNaM labels are hidden and the list
		' restarts with only lb1a filled.
		If lbTel2.Text = "21-" Then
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
			lb1a.Text = "3 x 30"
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
		' Each odd step fills the next row. Klik0 turns even step n into n+1, so step 2 answered
		' with 0 becomes "3" and lb2a gets "4 x 20". Steps 3 to 19 fill lb2a to lb10a, and steps
		' 23 to 39 fill them again for the second round.
		If lbTel2.Text = "3" Then
			lb2a.Text = "4 x 20"
		ElseIf lbTel2.Text = "5" Then
			lb3a.Text = "2 x 20"
		ElseIf lbTel2.Text = "7" Then
			lb4a.Text = "2 x 50"
		ElseIf lbTel2.Text = "9" Then
			lb5a.Text = "3 x 20"
		ElseIf lbTel2.Text = "11" Then
			lb6a.Text = "30 x 2"
		ElseIf lbTel2.Text = "13" Then
			lb7a.Text = "20 x 4"
		ElseIf lbTel2.Text = "15" Then
			lb8a.Text = "20 x 2"
		ElseIf lbTel2.Text = "17" Then
			lb9a.Text = "50 x 2"
		ElseIf lbTel2.Text = "19" Then
			lb10a.Text = "20 x 3"
		ElseIf lbTel2.Text = "21-" Then
			lb1a.Text = "3 x 30"
		ElseIf lbTel2.Text = "23" Then
			lb2a.Text = "5 x 20"
		ElseIf lbTel2.Text = "25" Then
			lb3a.Text = "30 x 3"
		ElseIf lbTel2.Text = "27" Then
			lb4a.Text = "20 x 5"
		ElseIf lbTel2.Text = "29" Then
			lb5a.Text = "2 x 40"
		ElseIf lbTel2.Text = "31" Then
			lb6a.Text = "50 x 2"
		ElseIf lbTel2.Text = "33" Then
			lb7a.Text = "2 x 30"
		ElseIf lbTel2.Text = "35" Then
			lb8a.Text = "20 x 4"
		ElseIf lbTel2.Text = "37" Then
			lb9a.Text = "2 x 20"
		ElseIf lbTel2.Text = "39" Then
			lb10a.Text = "40 x 2"
		End If
	End Sub

	Private Sub Timer4000_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer4000.Tick
		' Same one-shot pattern as Timer3000, but keyed on lbTel4 and writing "het dubbel van"
		' (the double of) prompts instead of products.
		Timer4000.Enabled = False
		If lbTel4.Text = "41" Then Timer1500.Enabled = True
		If g2.Visible = True Then
			g2.Visible = False
			raad2.Visible = False
			KlikX.Visible = False
			t0.Text = ""
			e0.Text = ""
		ElseIf g3.Visible = True Then
			g3.Visible = False
			raad2.Visible = False
			KlikX.Visible = False
			t0.Text = ""
			e0.Text = ""
		End If
		' Of the shown handlers, Klik0 moves lbTel4 on only from 14 and 28, giving "15" (lb8a, the
		' double of 19) and "29" (lb5a, the double of 49).
		If lbTel4.Text = "3" Then
			lb2a.Text = "het dubbel van  28"
		ElseIf lbTel4.Text = "5" Then
			lb3a.Text = "het dubbel van  16"
		ElseIf lbTel4.Text = "7" Then
			lb4a.Text = "het dubbel van  32"
		ElseIf lbTel4.Text = "9" Then
			lb5a.Text = "het dubbel van  43"
		ElseIf lbTel4.Text = "11" Then
			lb6a.Text = "het dubbel van  23"
		ElseIf lbTel4.Text = "13" Then
			lb7a.Text = "het dubbel van  35"
		ElseIf lbTel4.Text = "15" Then
			lb8a.Text = "het dubbel van  19"
		ElseIf lbTel4.Text = "17" Then
			lb9a.Text = "het dubbel van  39"
		ElseIf lbTel4.Text = "19" Then
			lb10a.Text = "het dubbel van  26"
		ElseIf lbTel4.Text = "21-" Then
			lb1a.Text = "het dubbel van  24"
		ElseIf lbTel4.Text = "23" Then
			lb2a.Text = "het dubbel van  37"
		ElseIf lbTel4.Text = "25" Then
			lb3a.Text = "het dubbel van  14"
		ElseIf lbTel4.Text = "27" Then
			lb4a.Text = "het dubbel van  45"
		ElseIf lbTel4.Text = "29" Then
			lb5a.Text = "het dubbel van  49"
		ElseIf lbTel4.Text = "31" Then
			lb6a.Text = "het dubbel van  17"
		ElseIf lbTel4.Text = "33" Then
			lb7a.Text = "het dubbel van  44"
		ElseIf lbTel4.Text = "35" Then
			lb8a.Text = "het dubbel van  27"
		ElseIf lbTel4.Text = "37" Then
			lb9a.Text = "het dubbel van  33"
		ElseIf lbTel4.Text = "39" Then
			lb10a.Text = "het dubbel van  46"
		End If
		' Runs after the prompt table, so for step "21-" the clearing of lb2a to lb10a wins, while
		' lb1a gets the same prompt that the table above set.
		If lbTel4.Text = "21-" Then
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
			lb1a.Text = "het dubbel van  24"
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
	End Sub

	Private Sub Klik0_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Klik0.Click

		' The branches form one chain checked counter by counter: lbTel1 first, then lbTel3,
		' lbTel2 and lbTel4. Only the first counter holding an expected step advances on a click.
		' If none does, the Else shows the error marks and no counter changes.
		If lbTel1.Text = "5" Then
			' lbTel1 steps ending in 5 jump by 6 to the next step ending in 1, e.g. 5 becomes 11.
			' The last one, 195, goes to 200 instead of 201.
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
		ElseIf lbTel1.Text = "105" Then
			lbTel1.Text = "111"
			goed3.Visible = True
			goedx.Visible = True
		ElseIf lbTel1.Text = "115" Then
			lbTel1.Text = "121"
			goed3.Visible = True
			goedx.Visible = True
		ElseIf lbTel1.Text = "125" Then
			lbTel1.Text = "131"
			goed3.Visible = True
			goedx.Visible = True
		ElseIf lbTel1.Text = "135" Then
			lbTel1.Text = "141"
			goed3.Visible = True
			goedx.Visible = True
		ElseIf lbTel1.Text = "145" Then
			lbTel1.Text = "151"
			goed3.Visible = True
			goedx.Visible = True
		ElseIf lbTel1.Text = "155" Then
			lbTel1.Text = "161"
			goed3.Visible = True
			goedx.Visible = True
		ElseIf lbTel1.Text = "165" Then
			lbTel1.Text = "171"
			goed3.Visible = True
			goedx.Visible = True
		ElseIf lbTel1.Text = "175" Then
			lbTel1.Text = "181"
			goed3.Visible = True
			goedx.Visible = True
		ElseIf lbTel1.Text = "185" Then
			lbTel1.Text = "191"
			goed3.Visible = True
			goedx.Visible = True
		ElseIf lbTel1.Text = "195" Then
			lbTel1.Text = "200"
			goed3.Visible = True
			goedx.Visible = True

		ElseIf lbTel3.Text = "2" Then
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

		ElseIf lbTel3.Text = "87" Then
			lbTel3.Text = "88"
			prod2e.Text = "0"
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "89" Then
			lbTel3.Text = "91"
			prod3e.Text = "0"
			goed3.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "2" Then
			lbTel2.Text = "3"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "4" Then
			lbTel2.Text = "5"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "6" Then
			lbTel2.Text = "7"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "8" Then
			lbTel2.Text = "9"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "10" Then
			lbTel2.Text = "11"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "12" Then
			lbTel2.Text = "13"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "14" Then
			lbTel2.Text = "15"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "16" Then
			lbTel2.Text = "17"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "18" Then
			lbTel2.Text = "19"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "20" Then
			lbTel2.Text = "21"
			e0.Text = "0"
			g3.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "22" Then
			lbTel2.Text = "23"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "24" Then
			lbTel2.Text = "25"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "26" Then
			lbTel2.Text = "27"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "28" Then
			lbTel2.Text = "29"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "30" Then
			lbTel2.Text = "31"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "32" Then
			lbTel2.Text = "33"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "34" Then
			lbTel2.Text = "35"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "36" Then
			lbTel2.Text = "37"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "38" Then
			lbTel2.Text = "39"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel2.Text = "40" Then
			lbTel2.Text = "41"
			e0.Text = "0"
			g3.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "14" Then
			lbTel4.Text = "15"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		ElseIf lbTel4.Text = "28" Then
			lbTel4.Text = "29"
			e0.Text = "0"
			g2.Visible = True
			goedx.Visible = True
		Else
			' Reached for a 0 at any step that no counter expects. A second click on 0 right after
			' a correct answer lands here, because that counter now holds the following step,
			' which no branch lists.
			fout1.Visible = True
			f1.Visible = True
			foutx.Visible = True
		End If
	End Sub

	'	 Algemene sub KLIK 1
	Private Sub Klik1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Klik1.Click

		' Klik1 checks only lbTel3. Steps 5 and 45 take the 1 into fac4 and show goed1. Steps 56
		' to 96, in tens, take it into prod2t and show goed2. Each match moves the step on by one.
		If lbTel3.Text = "5" Then
			lbTel3.Text = "6"
			fac4.Text = "1"
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "45" Then
			lbTel3.Text = "46"
			fac4.Text = "1"
			goed1.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "56" Then
			lbTel3.Text = "57"
			prod2t.Text = "1"
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "66" Then
			lbTel3.Text = "67"
			prod2t.Text = "1"
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "76" Then
			lbTel3.Text = "77"
			prod2t.Text = "1"
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "86" Then
			lbTel3.Text = "87"
			prod2t.Text = "1"
			goed2.Visible = True
			goedx.Visible = True
		ElseIf lbTel3.Text = "96" Then
			lbTel3.Text = "97"
			prod2t.Text = "1"
			goed2.Visible = True
			goedx.Visible = True
		Else
			' Any other state counts as a wrong digit, including every lbTel1, lbTel2 or lbTel4
			' step, since this handler never reads those counters.
			fout1.Visible = True
			f1.Visible = True
			foutx.Visible = True
		End If
	End Sub

End Class
