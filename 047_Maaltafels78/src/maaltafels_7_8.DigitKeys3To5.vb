' Three click handlers read the counter labels lbTel6 to lbTel10 in a fixed order. On the first
' counter whose text is a state that expects this digit, a handler writes into a numbered label,
' moves that counter to its next state and makes goedx and goed1 or goed2 visible. The counters
' are shared with the digit 6 to 10 handlers. A two-digit answer takes two presses: the first
' moves a counter from "N" to "N-", and the second, often in another handler, moves it from "N-"
' to the next number. A press that matches no state shows fout1 and foutx and returns early, so
' the sound at the end is set only after a match.
Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the digit 3. The ElseIf chain is checked in order and only the first matching
    ''' counter moves, so one press advances at most one step. If two counters ever matched at the
    ''' same time, the later one would wait for another press.
    ''' </summary>
    Private Sub Klik3_Click(sender As Object, e As EventArgs) Handles Klik3.Click
        ' lbTel6 and lbTel8 take the factor in one press and then write the full equation.
        ' Example: counter "5" plus a 3 writes "3 x 7 = 21" into lb5 and moves the counter to "6".
        If lbTel6.Text = "5" Then
            lbTel6.Text = "6"
            lb5.Text = "3 x 7 = 21"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            ' The label written has the same number as the counter's state before the press: "5"
            ' writes lb5 above and "14" writes lb14 here, so each lbTel6 state also picks the next
            ' label to fill.
            lbTel6.Text = "15"
            lb14.Text = "7 x 3 = 21"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" Then
            ' This writes only the first digit of a two-digit answer. lbTel7 moves from "5" to
            ' "5-" and lb5 shows "3" without colour; lb5 is coloured only when the 5 handler sees
            ' "5-" and rewrites it as "35".
            lbTel7.Text = "5-"
            lb5.Text = "3"
            goed1.Visible = True
        ElseIf lbTel7.Text = "16" Then
            lbTel7.Text = "16-"
            lb16.Text = "3"
            goed1.Visible = True
        ElseIf lbTel7.Text = "4-" Then
            ' This finishes a pair that the 6 handler started, which turned lbTel7 "4" into "4-"
            ' with lb4 showing "6". Here lb4 becomes "63", is coloured and the counter moves to
            ' "5". A further 3 then takes the lbTel7 "5" branch above, provided lbTel6 matches
            ' neither of its tests first.
            lbTel7.Text = "5"
            lb4.Text = "63"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9-" Then
            lbTel7.Text = "10"
            lb9.Text = "63"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "5" Then
            lbTel8.Text = "6"
            lb5.Text = "3 x 8 = 24"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14" Then
            lbTel8.Text = "15"
            lb14.Text = "8 x 3 = 24"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "8" Then
            ' lbTel9 is reached on a 3 only when lbTel6, lbTel7 and lbTel8 hold none of the values
            ' tested above, so a pending lbTel6 state such as "5" takes the press instead.
            lbTel9.Text = "8-"
            lb8.Text = "3"
            goed1.Visible = True
        ElseIf lbTel9.Text = "12" Then
            lbTel9.Text = "12-"
            lb12.Text = "3"
            goed1.Visible = True
        ElseIf lbTel9.Text = "19" Then
            lbTel9.Text = "19-"
            lb19.Text = "3"
            goed1.Visible = True
        ElseIf lbTel10.Text = "4" Then
            lbTel10.Text = "4-"
            lb4.Text = "3"
            goed1.Visible = True
        ElseIf lbTel10.Text = "17" Then
            lbTel10.Text = "17-"
            lb17.Text = "3"
            goed1.Visible = True
        ElseIf lbTel10.Text = "28" Then
            ' From "21" up, lbTel10 writes into the label twenty below its state: "28" puts the 3
            ' into lb8 and "40" puts it into lb20, so these states reuse lb1 to lb20.
            lbTel10.Text = "28-"
            lb8.Text = "3"
            goed1.Visible = True
        ElseIf lbTel10.Text = "40" Then
            lbTel10.Text = "40-"
            lb20.Text = "3"
            goed1.Visible = True
        ElseIf lbTel10.Text = "14-" Then
            ' This completes the pair that the 6 handler opens on lbTel10 "14", where lb14 first
            ' shows "6". Here lb14 becomes "63" and the counter moves to "15", which the 4 handler
            ' opens next.
            lbTel10.Text = "15"
            lb14.Text = "63"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "22-" Then
            lbTel10.Text = "23"
            ' The 6 handler turns "22" into "22-" with "6" in lb2. This 3 writes "63" into the
            ' same lb2 and moves on to "23", which a 6 then opens for lb3.
            lb2.Text = "63"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' A wrong press changes no counter or label, so the pending step still waits for the
            ' right digit. Exit Sub also keeps the sound below from being set.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' This runs after the whole chain for a right press only; a wrong press leaves before it. aan being
        ' visible serves as the sound-on switch. Setting URL hands the file to the player, which
        ' starts it with its default autoStart.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' Handles the digit 4. The branch order and the "N"/"N-" counter states follow the same rules
    ''' as the digit 3 handler.
    ''' </summary>
    Private Sub Klik4_Click(sender As Object, e As EventArgs) Handles Klik4.Click
        ' lbTel6 "10" becomes "11", the state the 10 button takes next, writing "10 x 7 = 70" into
        ' lb11.
        If lbTel6.Text = "10" Then
            lbTel6.Text = "11"
            lb10.Text = "4 x 7 = 28"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "17"
            lb16.Text = "7 x 4 = 28"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "1" Then
            ' This opens 49 in lb1: lbTel7 "1" goes to "1-" with "4" shown, and the 9 handler then
            ' writes "49" and moves the counter to "2".
            lbTel7.Text = "1-"
            lb1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "3" Then
            lbTel7.Text = "3-"
            lb3.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "10" Then
            lbTel7.Text = "10-"
            lb10.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "18-"
            lb18.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "2-" Then
            lbTel7.Text = "3"
            lb2.Text = "14"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8-" Then
            lbTel7.Text = "9"
            lb8.Text = "14"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "10" Then
            lbTel8.Text = "11"
            lb10.Text = "4 x 8 = 32"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "17" Then
            lbTel8.Text = "18"
            lb17.Text = "8 x 4 = 32"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "3" Then
            lbTel9.Text = "3-"
            lb3.Text = "4"
            goed1.Visible = True
        ElseIf lbTel9.Text = "5" Then
            lbTel9.Text = "5-"
            lb5.Text = "4"
            goed1.Visible = True
        ElseIf lbTel9.Text = "7" Then
            lbTel9.Text = "7-"
            lb7.Text = "4"
            goed1.Visible = True
        ElseIf lbTel9.Text = "15" Then
            lbTel9.Text = "15-"
            lb15.Text = "4"
            goed1.Visible = True
        ElseIf lbTel9.Text = "3" Then
            lbTel9.Text = "3-"
            lb3.Text = "4"
            goed1.Visible = True
        ElseIf lbTel9.Text = "17" Then
            lbTel9.Text = "17-"
            lb17.Text = "4"
            goed1.Visible = True
        ElseIf lbTel9.Text = "1-" Then
            ' This closes the pair the 6 handler opens on lbTel9 "1", turning the "6" in lb1 into
            ' "64" and moving the counter to "2".
            lbTel9.Text = "2"
            lb1.Text = "64"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "2-" Then
            lbTel9.Text = "3"
            lb2.Text = "24"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "6-" Then
            lbTel9.Text = "7"
            lb6.Text = "24"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "11-" Then
            ' The 6 handler sets "11-" and "16-" with "6" in lb11 and lb16; a 4 completes each of
            ' them as "64".
            lbTel9.Text = "12"
            lb11.Text = "64"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "16-" Then
            lbTel9.Text = "17"
            lb16.Text = "64"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "18-" Then
            lbTel9.Text = "19"
            lb18.Text = "24"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "5" Then
            lbTel10.Text = "5-"
            lb5.Text = "4"
            goed1.Visible = True
        ElseIf lbTel10.Text = "6" Then
            lbTel10.Text = "6-"
            lb6.Text = "4"
            goed1.Visible = True
        ElseIf lbTel10.Text = "7" Then
            lbTel10.Text = "7-"
            lb7.Text = "4"
            goed1.Visible = True
        ElseIf lbTel10.Text = "13" Then
            lbTel10.Text = "13-"
            lb13.Text = "4"
            goed1.Visible = True
        ElseIf lbTel10.Text = "15" Then
            lbTel10.Text = "15-"
            lb15.Text = "4"
            goed1.Visible = True
        ElseIf lbTel10.Text = "16" Then
            lbTel10.Text = "16-"
            lb16.Text = "4"
            goed1.Visible = True
        ElseIf lbTel10.Text = "29" Then
            ' lbTel10 "29" writes into lb9, twenty below, and the 9 handler closes it from "29-"
            ' with "49". The counter then reaches "30", which the next branch opens with another
            ' 4.
            lbTel10.Text = "29-"
            lb9.Text = "4"
            goed1.Visible = True
        ElseIf lbTel10.Text = "30" Then
            lbTel10.Text = "30-"
            lb10.Text = "4"
            goed1.Visible = True
        ElseIf lbTel10.Text = "32" Then
            lbTel10.Text = "32-"
            lb12.Text = "4"
            goed1.Visible = True
        ElseIf lbTel10.Text = "34" Then
            lbTel10.Text = "34-"
            lb14.Text = "4"
            goed1.Visible = True
        ElseIf lbTel10.Text = "38" Then
            lbTel10.Text = "38-"
            lb18.Text = "4"
            goed1.Visible = True
        ElseIf lbTel10.Text = "39" Then
            lbTel10.Text = "39-"
            lb19.Text = "4"
            goed1.Visible = True
        ElseIf lbTel10.Text = "3-" Then
            lbTel10.Text = "4"
            lb3.Text = "14"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "12-" Then
            lbTel10.Text = "13"
            lb12.Text = "14"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "19-" Then
            lbTel10.Text = "20"
            lb19.Text = "64"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "23-" Then
            lbTel10.Text = "24"
            ' The 6 handler's "23" step put "6" into lb3; this 4 makes it "64" and sets "24".
            lb3.Text = "64"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "26-" Then
            lbTel10.Text = "27"
            lb6.Text = "24"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "27-" Then
            lbTel10.Text = "28"
            lb7.Text = "64"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "35-" Then
            lbTel10.Text = "36"
            lb15.Text = "24"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "36-" Then
            lbTel10.Text = "37"
            lb16.Text = "64"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' Handles the digit 5. The branch order and counter states follow the same rules as the other
    ''' digit handlers.
    ''' </summary>
    Private Sub Klik5_Click(sender As Object, e As EventArgs) Handles Klik5.Click
        If lbTel6.Text = "8" Then
            lbTel6.Text = "9"
            lb8.Text = "5 x 7 = 35"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "20"
            lb19.Text = "7 x 5 = 35"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" Then
            lbTel7.Text = "6-"
            lb6.Text = "5"
            goed1.Visible = True
        ElseIf lbTel7.Text = "13" Then
            lbTel7.Text = "13-"
            lb13.Text = "5"
            goed1.Visible = True
        ElseIf lbTel7.Text = "5-" Then
            ' After this press lbTel7 holds "6", which the branch above takes on another 5. The
            ' presses 3, 5, 5, 6 therefore move lbTel7 from "5" through "5-", "6" and "6-" to "7",
            ' filling lb5 with "35" and lb6 with "56", as long as lbTel6 matches none of its tests
            ' at each step.
            lbTel7.Text = "6"
            lb5.Text = "35"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16-" Then
            lbTel7.Text = "17"
            lb16.Text = "35"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "8" Then
            lbTel8.Text = "9"
            lb8.Text = "5 x 8 = 40"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "19" Then
            lbTel8.Text = "20"
            lb19.Text = "8 x 5 = 40"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "10" Then
            ' lbTel9 "10" opens 56 in lb10. The 6 handler closes it at "11", a further 6 opens
            ' lb11, and a 4 finishes it as "64". So 5, 6, 6, 4 move lbTel9 from "10" to "12" when
            ' no earlier counter matches.
            lbTel9.Text = "10-"
            lb10.Text = "5"
            goed1.Visible = True
        ElseIf lbTel9.Text = "13" Then
            lbTel9.Text = "13-"
            lb13.Text = "5"
            goed1.Visible = True
        ElseIf lbTel9.Text = "20" Then
            ' The 6 handler completes this pair from "20-", writing "56" into lb20 and setting
            ' lbTel9 to "100".
            lbTel9.Text = "20-"
            lb20.Text = "5"
            goed1.Visible = True
        ElseIf lbTel10.Text = "2" Then
            lbTel10.Text = "2-"
            lb2.Text = "5"
            goed1.Visible = True
        ElseIf lbTel10.Text = "10" Then
            lbTel10.Text = "10-"
            lb10.Text = "5"
            goed1.Visible = True
        ElseIf lbTel10.Text = "18" Then
            lbTel10.Text = "18-"
            lb18.Text = "5"
            goed1.Visible = True
        ElseIf lbTel10.Text = "25" Then
            ' lbTel10 "25" writes into lb5, twenty below its state, and the 6 handler later makes
            ' that "56" and sets "26".
            lbTel10.Text = "25-"
            lb5.Text = "5"
            goed1.Visible = True
        ElseIf lbTel10.Text = "33" Then
            lbTel10.Text = "33-"
            lb13.Text = "5"
            goed1.Visible = True
        ElseIf lbTel10.Text = "37" Then
            ' This starts a run across the handlers. The presses 5, 6, 4, 8, 4, 9 take lbTel10
            ' from "37" through "38" and "39" to "40", filling lb17 with "56", lb18 with "48" and
            ' lb19 with "49". A 3 then opens lb20, provided no earlier counter takes any of these
            ' presses.
            lbTel10.Text = "37-"
            lb17.Text = "5"
            goed1.Visible = True
        ElseIf lbTel10.Text = "17-" Then
            ' This closes the pair the 3 handler opens on lbTel10 "17", turning the "3" in lb17
            ' into "35".
            lbTel10.Text = "18"
            lb17.Text = "35"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "28-" Then
            ' The 3 handler's "28" step put "3" into lb8; this press makes it "35" and sets "29",
            ' which the 4 and 9 handlers then take to "30".
            lbTel10.Text = "29"
            lb8.Text = "35"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' The sound file plays only after a right press.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

End Class
