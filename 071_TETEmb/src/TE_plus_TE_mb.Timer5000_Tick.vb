' A one-shot timer tick moves an addition drill on this form forward after a pause. It hides the
' success images and hint labels, restores the instructions, and clears the whole answer grid only
' when the last exercise was solved. Two text counters, lbTel7 and lbTel8, pick the exercise text
' to show next. Values 2 to 9, 12 to 19 and 22 to 29 each fill one of lb2a to lb9a, while 10 and
' 20 move the counter on by one and load a new first exercise into lb1a and a fresh set of step
' hints into lb1 to lb10. The counters are compared as strings, so only exact texts such as "12"
' match.
Partial Public Class TE_plus_TE_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Raised by Timer5000. Sender and e are not used, so the result depends only on whether goed1
    ''' to goed3 are visible and on the texts of lbTel7, lbTel8 and tbNaam.
    ''' </summary>
    Private Sub Timer5000_Tick(sender As Object, e As EventArgs) Handles Timer5000.Tick
        ' Disabling the timer first makes each tick a single run after one pause; the timer has to
        ' be enabled again before this handler fires a second time.
        Timer5000.Enabled = False
        ' Hiding and clearing all 36 boxes and lb2a to lb9a happens only when goed3 is showing;
        ' after goed1 or goed2 the grid keeps its contents.
        If goed3.Visible = True Then ' als juiste laatste oefening gemaakt is
            vak1a.Visible = False
            vak2a.Visible = False
            vak3a.Visible = False
            vak4a.Visible = False
            vak1b.Visible = False
            vak2b.Visible = False
            vak3b.Visible = False
            vak4b.Visible = False
            vak1c.Visible = False
            vak2c.Visible = False
            vak3c.Visible = False
            vak4c.Visible = False
            vak1d.Visible = False
            vak2d.Visible = False
            vak3d.Visible = False
            vak4d.Visible = False
            vak1e.Visible = False
            vak2e.Visible = False
            vak3e.Visible = False
            vak4e.Visible = False
            vak1f.Visible = False
            vak2f.Visible = False
            vak3f.Visible = False
            vak4f.Visible = False
            vak1g.Visible = False
            vak2g.Visible = False
            vak3g.Visible = False
            vak4g.Visible = False
            vak1h.Visible = False
            vak2h.Visible = False
            vak3h.Visible = False
            vak4h.Visible = False
            vak1i.Visible = False
            vak2i.Visible = False
            vak3i.Visible = False
            vak4i.Visible = False
            ' Emptying lb2a to lb9a leaves lb1a as the only exercise label that still holds text;
            ' the counter blocks below then refill one label per tick.
            lb2a.Text = "" ' originele tafel verbergen
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            ' The box texts are cleared as well as hidden, so no old number appears if a box is
            ' made visible again.
            vak1a.Text = "" ' gele getal verbergen in vak 1
            vak2a.Text = ""
            vak3a.Text = ""
            vak4a.Text = ""
            vak1b.Text = "" ' gele getal verbergen in vak 2
            vak2b.Text = ""
            vak3b.Text = ""
            vak4b.Text = ""
            vak1c.Text = "" ' gele getal verbergen in vak 3
            vak2c.Text = ""
            vak3c.Text = ""
            vak4c.Text = ""
            vak1d.Text = "" ' gele getal verbergen in vak 4
            vak2d.Text = ""
            vak3d.Text = ""
            vak4d.Text = ""
            vak1e.Text = "" ' gele getal verbergen in vak 5
            vak2e.Text = ""
            vak3e.Text = ""
            vak4e.Text = ""
            vak1f.Text = "" ' gele getal verbergen in vak 6
            vak2f.Text = ""
            vak3f.Text = ""
            vak4f.Text = ""
            vak1g.Text = "" ' gele getal verbergen in vak 7
            vak2g.Text = ""
            vak3g.Text = ""
            vak4g.Text = ""
            vak1h.Text = "" ' gele getal verbergen in vak 8
            vak2h.Text = ""
            vak3h.Text = ""
            vak4h.Text = ""
            vak1i.Text = "" ' gele getal verbergen in vak 9
            vak2i.Text = ""
            vak3i.Text = ""
            vak4i.Text = ""
        End If
        ' This runs after any of the three success images, including right after the clearing
        ' above when goed3 triggered it; with none visible the images and instructions are left
        ' untouched.
        If goed1.Visible = True Or goed2.Visible = True Or goed3.Visible = True Then
            ' na treffer verdwijnen plaatjes en raad-labels
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad0.Text = "Kijk naar de oefening in het gele vak."
            ' The pupil's name is read from tbNaam on each tick, so a change to that box shows in
            ' the next instruction.
            raad0b.Text = "Klik daarna op het passende blauwe vak, " + tbNaam.Text + "."
        End If

        ' Only one branch runs per tick. Values 2 to 9 fill lb2a to lb9a, so with lbTel7 at 5,
        ' lb5a gets "25 + 67". Values such as 1, 11 or 21, and anything not listed, match nothing
        ' and change no exercise text.
        If lbTel7.Text = "2" Then ' Huidige wissel-oefening +8
            lb2a.Text = "54 + 28"
        ElseIf lbTel7.Text = "3" Then
            lb3a.Text = "55 + 38"
        ElseIf lbTel7.Text = "4" Then
            lb4a.Text = "48 + 24"
        ElseIf lbTel7.Text = "5" Then
            lb5a.Text = "25 + 67"
        ElseIf lbTel7.Text = "6" Then
            lb6a.Text = "14 + 58"
        ElseIf lbTel7.Text = "7" Then
            lb7a.Text = "16 + 79"
        ElseIf lbTel7.Text = "8" Then
            lb8a.Text = "45 + 46"
        ElseIf lbTel7.Text = "9" Then
            lb9a.Text = "27 + 54"
        ElseIf lbTel7.Text = "10" Then  ' Begin onder de +10 oefenreeks
            ' Moving the counter from 10 to 11 means a later tick with the counter unchanged no
            ' longer matches 10, so the series is loaded once; 11 itself has no branch.
            lbTel7.Text = "11"
            lb1a.Text = "23 + 69"
            ' All ten hint lines are replaced together, so none of the earlier series' steps stay
            ' on screen.
            lb1.Text = "    +10      +6     +1"
            lb2.Text = "    +20      +1     +4"
            lb3.Text = "    +20      +3     +5"
            lb4.Text = "    +20      +7     +1"
            lb5.Text = "    +30      +3     +6"
            lb6.Text = "    +30      +4     +3"
            lb7.Text = "    +30      +5     +4"
            lb8.Text = "    +40      +4     +5"
            lb9.Text = "    +50      +8     +1"
            lb10.Text = "    +60      +7     +2"
        ElseIf lbTel7.Text = "12" Then
            lb2a.Text = "34 + 17"
        ElseIf lbTel7.Text = "13" Then
            lb3a.Text = "57 + 39"
        ElseIf lbTel7.Text = "14" Then
            lb4a.Text = "47 + 28"
        ElseIf lbTel7.Text = "15" Then
            lb5a.Text = "45 + 39"
        ElseIf lbTel7.Text = "16" Then
            lb6a.Text = "19 + 25"
        ElseIf lbTel7.Text = "17" Then
            lb7a.Text = "53 + 28"
        ElseIf lbTel7.Text = "18" Then
            lb8a.Text = "36 + 49"
        ElseIf lbTel7.Text = "19" Then
            lb9a.Text = "26 + 37"
        ElseIf lbTel7.Text = "20" Then ' Begin onder de +20 oefenreeks
            ' As at 10, the counter jumps to 21 so this series reset fires once, and lb1a restarts
            ' with "27 + 27".
            lbTel7.Text = "21"
            lb1a.Text = "27 + 27"
            lb1.Text = "    +20      +3     +4"
            lb2.Text = "    +20      +4     +2"
            lb3.Text = "    +20      +5     +2"
            lb4.Text = "    +20      +7     +2"
            lb5.Text = "    +30      +5     +1"
            lb6.Text = "    +30      +5     +4"
            lb7.Text = "    +30      +6     +3"
            lb8.Text = "    +40      +2     +6"
            lb9.Text = "    +50      +4     +3"
            lb10.Text = "    +60      +4     +4"
        ElseIf lbTel7.Text = "22" Then
            lb2a.Text = "48 + 48"
        ElseIf lbTel7.Text = "23" Then
            lb3a.Text = "43 + 29"
        ElseIf lbTel7.Text = "24" Then
            lb4a.Text = "66 + 26"
        ElseIf lbTel7.Text = "25" Then
            lb5a.Text = "25 + 36"
        ElseIf lbTel7.Text = "26" Then
            lb6a.Text = "45 + 27"
        ElseIf lbTel7.Text = "27" Then
            lb7a.Text = "26 + 68"
        ElseIf lbTel7.Text = "28" Then
            lb8a.Text = "45 + 39"
        ElseIf lbTel7.Text = "29" Then
            lb9a.Text = "54 + 39"
        End If

        ' Checked independently of lbTel7. When both counters hold a matched value, these texts
        ' overwrite the ones just set. For example, both at 4 leaves lb4a as "44 + 27" instead of
        ' "48 + 24".
        If lbTel8.Text = "2" Then ' Huidige wissel-oefening -8
            lb2a.Text = "54 + 28"
        ElseIf lbTel8.Text = "3" Then
            lb3a.Text = "55 + 38"
        ElseIf lbTel8.Text = "4" Then
            lb4a.Text = "44 + 27"
        ElseIf lbTel8.Text = "5" Then
            lb5a.Text = "25 + 67"
        ElseIf lbTel8.Text = "6" Then
            lb6a.Text = "14 + 58"
        ElseIf lbTel8.Text = "7" Then
            lb7a.Text = "16 + 79"
        ElseIf lbTel8.Text = "8" Then
            lb8a.Text = "45 + 46"
        ElseIf lbTel8.Text = "9" Then
            lb9a.Text = "27 + 54"
        ElseIf lbTel8.Text = "10" Then  ' Begin onder de -10 oefenreeks
            ' Same single-shot step as for lbTel7: 10 becomes 11, and the hints switch to two
            ' steps, a tens jump followed by a small subtraction.
            lbTel8.Text = "11"
            lb1a.Text = "23 + 69"
            lb1.Text = "    +20      -2"
            lb2.Text = "    +20      -3"
            lb3.Text = "    +30      -2"
            lb4.Text = "    +30      -5"
            lb5.Text = "    +40      -1"
            lb6.Text = "    +40      -3"
            lb7.Text = "    +40      -4"
            lb8.Text = "    +50      -1"
            lb9.Text = "    +60      -5"
            lb10.Text = "    +70      -1"
        ElseIf lbTel8.Text = "12" Then
            lb2a.Text = "34 + 17"
        ElseIf lbTel8.Text = "13" Then
            lb3a.Text = "57 + 39"
        ElseIf lbTel8.Text = "14" Then
            lb4a.Text = "47 + 28"
        ElseIf lbTel8.Text = "15" Then
            lb5a.Text = "45 + 36"
        ElseIf lbTel8.Text = "16" Then
            lb6a.Text = "49 + 25"
        ElseIf lbTel8.Text = "17" Then
            lb7a.Text = "53 + 18"
        ElseIf lbTel8.Text = "18" Then
            lb8a.Text = "36 + 49"
        ElseIf lbTel8.Text = "19" Then
            lb9a.Text = "26 + 37"
        ElseIf lbTel8.Text = "20" Then ' Begin onder de -20 oefenreeks
            lbTel8.Text = "21"
            lb1a.Text = "27 + 27"
            lb1.Text = "    +30      -1"
            lb2.Text = "    +30      -2"
            lb3.Text = "    +30      -3"
            lb4.Text = "    +30      -4"
            lb5.Text = "    +40      -1"
            lb6.Text = "    +40      -3"
            lb7.Text = "    +40      -4"
            lb8.Text = "    +50      -2"
            lb9.Text = "    +60      -5"
            lb10.Text = "    +70      -5"
        ElseIf lbTel8.Text = "22" Then
            lb2a.Text = "48 + 48"
        ElseIf lbTel8.Text = "23" Then
            lb3a.Text = "43 + 29"
        ElseIf lbTel8.Text = "24" Then
            lb4a.Text = "66 + 26"
        ElseIf lbTel8.Text = "25" Then
            lb5a.Text = "25 + 36"
        ElseIf lbTel8.Text = "26" Then
            lb6a.Text = "45 + 28"
        ElseIf lbTel8.Text = "27" Then
            lb7a.Text = "26 + 65"
        ElseIf lbTel8.Text = "28" Then
            lb8a.Text = "45 + 39"
        ElseIf lbTel8.Text = "29" Then
            ' Values above 29 match no branch in either block, so past that point the tick only
            ' does the hiding, clearing and instruction reset above.
            lb9a.Text = "54 + 37"
        End If
    End Sub

End Class
