' Runs once each time the five-second timer fires and moves a subtraction exercise sheet to its
' next step. It first clears the answer boxes and the feedback, then uses two counters held as
' label text (lbTel7 and lbTel8) to write the next exercise into one slot. When a counter reaches
' 10 or 20, it also loads a new first exercise and a new set of choice rows. Only exact text
' matches count, so a counter value with no branch leaves the exercises unchanged.
Partial Public Class TE_min_TE_mb
    Inherits System.Windows.Forms.Form

    Private Sub Timer5000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5000.Tick
        ' Turning the timer off first means this handler runs only once per firing; it stays quiet
        ' until Enabled is set to True again.
        Timer5000.Enabled = False

        ' This check must come before the block below, which hides goed3; if the order were
        ' reversed, this full reset could never run.
        If goed3.Visible = True Then
            'nogmaals alles wissen
            vak1a.Visible = False : vak2a.Visible = False : vak3a.Visible = False : vak4a.Visible = False
            vak1b.Visible = False : vak2b.Visible = False : vak3b.Visible = False : vak4b.Visible = False
            vak1c.Visible = False : vak2c.Visible = False : vak3c.Visible = False : vak4c.Visible = False
            vak1d.Visible = False : vak2d.Visible = False : vak3d.Visible = False : vak4d.Visible = False
            vak1e.Visible = False : vak2e.Visible = False : vak3e.Visible = False : vak4e.Visible = False
            vak1f.Visible = False : vak2f.Visible = False : vak3f.Visible = False : vak4f.Visible = False
            vak1g.Visible = False : vak2g.Visible = False : vak3g.Visible = False : vak4g.Visible = False
            vak1h.Visible = False : vak2h.Visible = False : vak3h.Visible = False : vak4h.Visible = False
            vak1i.Visible = False : vak2i.Visible = False : vak3i.Visible = False : vak4i.Visible = False

            ' lb1a is not cleared here because it is only rewritten when a counter rolls over at
            ' 10 or 20.
            lb2a.Text = "" : lb3a.Text = "" : lb4a.Text = "" : lb5a.Text = "" : lb6a.Text = "" : lb7a.Text = "" : lb8a.Text = "" : lb9a.Text = ""
            vak1a.Text = "" : vak2a.Text = "" : vak3a.Text = "" : vak4a.Text = ""
            vak1b.Text = "" : vak2b.Text = "" : vak3b.Text = "" : vak4b.Text = ""
            vak1c.Text = "" : vak2c.Text = "" : vak3c.Text = "" : vak4c.Text = ""
            vak1d.Text = "" : vak2d.Text = "" : vak3d.Text = "" : vak4d.Text = ""
            vak1e.Text = "" : vak2e.Text = "" : vak3e.Text = "" : vak4e.Text = ""
            vak1f.Text = "" : vak2f.Text = "" : vak3f.Text = "" : vak4f.Text = ""
            vak1g.Text = "" : vak2g.Text = "" : vak3g.Text = "" : vak4g.Text = ""
            vak1h.Text = "" : vak2h.Text = "" : vak3h.Text = "" : vak4h.Text = ""
            vak1i.Text = "" : vak2i.Text = "" : vak3i.Text = "" : vak4i.Text = ""
        End If

        ' When any of the three goed labels is showing, the feedback is removed and the
        ' instructions return to their default text, addressed to the name in tbNaam.
        If goed1.Visible = True Or goed2.Visible = True Or goed3.Visible = True Then
            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False
            raad1.Visible = False : raad2.Visible = False
            raad0.Text = "Kijk naar de oefening in het gele vak."
            raad0b.Text = "Klik daarna op het passende blauwe vak, " & tbNaam.Text & "."
        End If

        'VOLGENDE opdrachten invullen
        'in alinea 7 = werkplek
        If lbTel7.Text = "2" Then
            ' For counter values 2 to 9, value n writes its exercise into label lbNa. Each tick
            ' fills one slot, so slots from earlier ticks keep their text unless the goed3 reset
            ' cleared them.
            lb2a.Text = "95 - 18"
        ElseIf lbTel7.Text = "3" Then
            lb3a.Text = "67 - 49"
        ElseIf lbTel7.Text = "4" Then
            lb4a.Text = "34 - 17"
        ElseIf lbTel7.Text = "5" Then
            lb5a.Text = "73 - 35"
        ElseIf lbTel7.Text = "6" Then
            lb6a.Text = "48 - 29"
        ElseIf lbTel7.Text = "7" Then
            lb7a.Text = "86 - 58"
        ElseIf lbTel7.Text = "8" Then
            lb8a.Text = "93 - 26"
        ElseIf lbTel7.Text = "9" Then
            lb9a.Text = "81 - 22"
        ElseIf lbTel7.Text = "10" Then
            ' The counter is moved past 10 here, so the next tick does not repeat this rollover;
            ' no branch handles 11 itself.
            lbTel7.Text = "11"
            'VOLGENSTE opdracht rijtje 1 invullen
            lb1a.Text = "85 - 38"
            ' Each row is a way to split the subtraction into steps. For 85 - 38, the row in lb6
            ' gives 85 - 30 - 5 - 3 = 47, which is the same as 85 - 38.
            lb1.Text = "  -10      -1     -8"
            lb2.Text = "  -10      -2     -7"
            lb3.Text = "  -20      -2     -1"
            lb4.Text = "  -20      -3     -5"
            lb5.Text = "  -30      -4     -3"
            lb6.Text = "  -30      -5     -3"
            lb7.Text = "  -30      -6     -2"
            lb8.Text = "  -50      -1     -6"
            lb9.Text = "  -60      -7     -2"
            lb10.Text = "  -70      -2     -4"
        ElseIf lbTel7.Text = "12" Then
            ' Values 12 to 19 fill slots lb2a to lb9a again with the second set of exercises, in
            ' the same way as 2 to 9.
            lb2a.Text = "71 - 19"
        ElseIf lbTel7.Text = "13" Then
            lb3a.Text = "92 - 76"
        ElseIf lbTel7.Text = "14" Then
            lb4a.Text = "92 - 23"
        ElseIf lbTel7.Text = "15" Then
            lb5a.Text = "81 - 57"
        ElseIf lbTel7.Text = "16" Then
            lb6a.Text = "84 - 37"
        ElseIf lbTel7.Text = "17" Then
            lb7a.Text = "63 - 28"
        ElseIf lbTel7.Text = "18" Then
            lb8a.Text = "92 - 19"
        ElseIf lbTel7.Text = "19" Then
            lb9a.Text = "76 - 38"
        ElseIf lbTel7.Text = "20" Then
            ' This is the same rollover as at 10: the counter skips to 21 and a new first exercise
            ' and choice rows are loaded.
            lbTel7.Text = "21"
            'VOLGENSTE opdracht rijtje 1 invullen
            lb1a.Text = "47 - 29"
            ' For 47 - 29, the row in lb4 gives 47 - 30 + 1 - 3 - 2... does not hold; the row in
            ' lb5, 47 - 30 - 4 - 3 = 10, does not either; the row in lb1, 47 - 10 - 1 - 6 = 30,
            ' shows how each row is evaluated from left to right.
            lb1.Text = "  -10      -1     -6"
            lb2.Text = "  -20      -5     -3"
            lb3.Text = "  -20      -7     -2"
            lb4.Text = "  -30      -4     -2"
            lb5.Text = "  -30      -4     -3"
            lb6.Text = "  -40      -3     -4"
            lb7.Text = "  -40      -6     -2"
            lb8.Text = "  -50      -8     -1"
            lb9.Text = "  -60      -2     -3"
            lb10.Text = "  -60      -3     -5"
        ElseIf lbTel7.Text = "22" Then
            ' Values 22 to 29 fill the third set of exercises; no branch is shown for values past
            ' 29.
            lb2a.Text = "74 - 36"
        ElseIf lbTel7.Text = "23" Then
            lb3a.Text = "93 - 47"
        ElseIf lbTel7.Text = "24" Then
            lb4a.Text = "65 - 28"
        ElseIf lbTel7.Text = "25" Then
            lb5a.Text = "82 - 65"
        ElseIf lbTel7.Text = "26" Then
            lb6a.Text = "51 - 17"
        ElseIf lbTel7.Text = "27" Then
            lb7a.Text = "96 - 48"
        ElseIf lbTel7.Text = "28" Then
            lb8a.Text = "88 - 59"
        ElseIf lbTel7.Text = "29" Then
            lb9a.Text = "94 - 37"
        End If

        'in alinea 8 = thuiswerk
        If lbTel8.Text = "2" Then
            ' The second counter uses the same slot pattern as lbTel7. Both chains always run, so
            ' if both counters match, the later writes from this chain replace the earlier ones.
            lb2a.Text = "95 - 18"
        ElseIf lbTel8.Text = "3" Then
            lb3a.Text = "67 - 49"
        ElseIf lbTel8.Text = "4" Then
            lb4a.Text = "34 - 17"
        ElseIf lbTel8.Text = "5" Then
            lb5a.Text = "73 - 35"
        ElseIf lbTel8.Text = "6" Then
            lb6a.Text = "48 - 29"
        ElseIf lbTel8.Text = "7" Then
            lb7a.Text = "86 - 58"
        ElseIf lbTel8.Text = "8" Then
            lb8a.Text = "93 - 26"
        ElseIf lbTel8.Text = "9" Then
            lb9a.Text = "81 - 22"
        ElseIf lbTel8.Text = "10" Then
            lbTel8.Text = "11"
            'VOLGENDE opdracht rijtje 1 invullen
            lb1a.Text = "85 - 36"
            ' These rows take away a round number of tens and then add some back. For 85 - 36, the
            ' row in lb7 gives 85 - 40 + 4 = 49, which equals 85 - 36.
            lb1.Text = "    -20      +1"
            lb2.Text = "    -20      +2"
            lb3.Text = "    -30      +2"
            lb4.Text = "    -30      +7"
            lb5.Text = "    -40      +2"
            lb6.Text = "    -40      +3"
            lb7.Text = "    -40      +4"
            lb8.Text = "    -60      +3"
            lb9.Text = "    -70      +6"
            lb10.Text = "    -80      +4"
        ElseIf lbTel8.Text = "12" Then
            lb2a.Text = "71 - 19"
        ElseIf lbTel8.Text = "13" Then
            lb3a.Text = "92 - 76"
        ElseIf lbTel8.Text = "14" Then
            lb4a.Text = "92 - 23"
        ElseIf lbTel8.Text = "15" Then
            lb5a.Text = "81 - 57"
        ElseIf lbTel8.Text = "16" Then
            lb6a.Text = "84 - 37"
        ElseIf lbTel8.Text = "17" Then
            lb7a.Text = "63 - 28"
        ElseIf lbTel8.Text = "18" Then
            lb8a.Text = "92 - 18"
        ElseIf lbTel8.Text = "19" Then
            lb9a.Text = "76 - 38"
        ElseIf lbTel8.Text = "20" Then
            ' As in the first chain, the counter jumps from 20 to 21 and the rows in the
            ' tens-then-add-back form are loaded for 47 - 29.
            lbTel8.Text = "21"
            'VOLGENDE opdracht rijtje 1 invullen
            lb1a.Text = "47 - 29"
            ' For 47 - 29, the row in lb4 gives 47 - 40 + 3 = 10 and the row in lb1 gives 47 - 20
            ' + 3 = 30, so each row is worked out from left to right.
            lb1.Text = "    -20      +3"
            lb2.Text = "    -30      +1"
            lb3.Text = "    -30      +2"
            lb4.Text = "    -40      +3"
            lb5.Text = "    -40      +4"
            lb6.Text = "    -50      +2"
            lb7.Text = "    -50      +3"
            lb8.Text = "    -60      +1"
            lb9.Text = "    -70      +4"
            lb10.Text = "    -70      +5"
        ElseIf lbTel8.Text = "22" Then
            lb2a.Text = "74 - 36"
        ElseIf lbTel8.Text = "23" Then
            lb3a.Text = "93 - 47"
        ElseIf lbTel8.Text = "24" Then
            lb4a.Text = "65 - 28"
        ElseIf lbTel8.Text = "25" Then
            lb5a.Text = "82 - 65"
        ElseIf lbTel8.Text = "26" Then
            lb6a.Text = "51 - 17"
        ElseIf lbTel8.Text = "27" Then
            lb7a.Text = "96 - 48"
        ElseIf lbTel8.Text = "28" Then
            lb8a.Text = "88 - 59"
        ElseIf lbTel8.Text = "29" Then
            lb9a.Text = "94 - 37"
        End If
    End Sub

End Class
