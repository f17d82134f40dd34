' Runs the addition exercises through counter labels that hold text as state: a menu click writes
' "1+" on one of six counters, and the next Timer100 tick resets scores and marks, fills the tiles
' or answer boxes for that exercise and turns the counter into "1". On later ticks, the goedx and
' foutx signals and the goed marks become sound, feedback text and scores. A right answer also
' enables the step timer that belongs to the running exercise. The same tick rewrites the counter
' values "11" and "21" so the step timers can tell the second half and the end. The End statement
' behind both stop controls closes the program.
Partial Public Class plus_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Drives the screen by polling: it places the panels, opens an exercise when a counter reads
    ''' "1+", turns the goedx/foutx signals into sound and score, starts the step timer that a right
    ''' answer asks for, and moves the counters from "11" to the second half and from "21" to the end.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' Positions are set again on every tick, so any other placement of these panels lasts only
        ' until the next tick.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' While the name is empty, the box takes focus back on every tick, so no other control
        ' keeps the cursor.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' The reset runs only in the tick that sees "1+", which a menu click writes. It clears
        ' scores, marks and the lb1a to lb10a sum labels before a new set starts.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Then
            Panel1.Visible = True
            Panel2.Visible = False
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False

            ' The feedback texts take the name as it reads at this moment, so a later change in
            ' tbNaam appears only after the next reset.
            raad1.Text = "Bravo, " & tbNaam.Text & " !"
            raad2.Text = "Prachtig, " & tbNaam.Text & " !"
            raad3.Text = "Proficiat, " & tbNaam.Text & " !"
            raad4.Text = "Fout, " & tbNaam.Text & " !  Probeer opnieuw."
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = False

            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False : fout1.Visible = False
            goed1a.Visible = False : goed2a.Visible = False : goed3a.Visible = False : fout1a.Visible = False
            lb1a.Text = "" : lb2a.Text = "" : lb3a.Text = "" : lb4a.Text = "" : lb5a.Text = ""
            lb6a.Text = "" : lb7a.Text = "" : lb8a.Text = "" : lb9a.Text = "" : lb10a.Text = ""

            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            ' The fields are zeroed together with their labels, so the displayed and stored counts
            ' start the new set from the same 0.
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
        End If

        ' Only one exercise opens per tick; "1+" becomes "1", so the reset above runs once.
        If lbTel1.Text = "1+" Then
            ' Worked example: the first sum "10 + ? = 20" is answered by lb10, whose text is "10".
            lbTel1.Text = "1"
            raad0.Text = tbNaam.Text & ", klik op het getal dat op de plaats van het vraagteken hoort."
            lb1.Text = "1" : lb2.Text = "2" : lb3.Text = "3" : lb4.Text = "4" : lb5.Text = "5" : lb6.Text = "6" : lb7.Text = "7" : lb8.Text = "8"
            lb9.Text = "9" : lb10.Text = "10" : lb11.Text = "11" : lb12.Text = "12" : lb13.Text = "13" : lb14.Text = "14" : lb15.Text = "15" : lb16.Text = "16"
            lb1a.Text = "10 + ?   =    20"
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text & ", klik op de omgekeerde som."
            lb1.Text = " 1 + 18" : lb2.Text = " 2 + 13" : lb3.Text = " 2 + 14" : lb4.Text = " 4 + 15" : lb5.Text = " 4 + 16" : lb6.Text = " 6 +   9" : lb7.Text = " 6 + 13" : lb8.Text = " 7 +   6"
            lb9.Text = "  9 +   7" : lb10.Text = "12 +   7" : lb11.Text = "13 +   4" : lb12.Text = "14 +   6" : lb13.Text = "15 +   3" : lb14.Text = "15 +   5" : lb15.Text = "16 +   3" : lb16.Text = "18 +   1"
            ' The reverse of "14 + 2" is " 2 + 14", on lb3.
            lb1a.Text = "14 + 2"
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            raad0.Text = tbNaam.Text & ", klik op de passende stappen : eerst tot 10, daarna de rest."
            lb1.Text = "+1   +3" : lb2.Text = "+1   +4" : lb3.Text = "+1   +5" : lb4.Text = "+1   +6" : lb5.Text = "+2   +2" : lb6.Text = "+2   +3" : lb7.Text = "+2   +4" : lb8.Text = "+2   +5"
            lb9.Text = "+3   +1" : lb10.Text = "+3   +2" : lb11.Text = "+3   +3" : lb12.Text = "+3   +5" : lb13.Text = "+4   +1" : lb14.Text = "+4   +2" : lb15.Text = "+4   +3" : lb16.Text = "+4   +4"
            ' With "first to 10, then the rest", 8 + 4 becomes 8 + 2 = 10 and then + 2, so lb5 "+2
            ' +2" is the right tile.
            lb1a.Text = "8 + 4"
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            ' Panel1 is hidden again after the reset above showed it. Within this tick the order
            ' of the two blocks therefore decides which panel stays visible.
            Panel1.Visible = False
            Panel2.Visible = True
            raad0.Text = tbNaam.Text & ", vul telkens het gele vakje in."
            vb.Text = ""
            oef1.Text = "15 + 3"
            oef2.Text = "6 + 13"
            oef3.Text = "8 + 6"
            tb2a1.Text = "15" : tb2a2.Text = "3" : tb1b1.Text = "6" : tb1b2.Text = "13" : tb3b1.Text = "6" : tb3b2.Text = "13"
            tb1c1.Text = "8" : tb3c1.Text = "8" : tb3c2.Text = "6"
            ' LightYellow marks the boxes still to fill, and Timer80 gives focus only to
            ' LightYellow or LightSkyBlue boxes. tb1c1 is prefilled with "8" and coloured
            ' LemonChiffon, the colour a box takes after a right typed answer in the tests, so
            ' Timer80 never moves focus to it.
            tb1a1.BackColor = Color.LightYellow : tb1a2.BackColor = Color.LightYellow : tb1a3.BackColor = Color.LightYellow : tb2a3.BackColor = Color.LightYellow
            tb1b3.BackColor = Color.LightYellow : tb1b4.BackColor = Color.LightYellow : tb2b1.BackColor = Color.LightYellow : tb2b2.BackColor = Color.LightYellow
            tb2b3.BackColor = Color.LightYellow : tb3b3.BackColor = Color.LightYellow : tb1c1.BackColor = Color.LemonChiffon : tb1c2.BackColor = Color.LightYellow
            tb1c3.BackColor = Color.LightYellow : tb2c1.BackColor = Color.LightYellow : tb2c2.BackColor = Color.LightYellow : tb2c3.BackColor = Color.LightYellow
            tb3c3.BackColor = Color.LightYellow
            tb1a1.Text = "" : tb1a2.Text = "" : tb1a3.Text = "" : tb2a3.Text = "" : tb1b3.Text = "" : tb1b4.Text = "" : tb2b1.Text = "" : tb2b2.Text = ""
            tb2b3.Text = "" : tb3b3.Text = "" : tb1c2.Text = "" : tb1c3.Text = "" : tb2c1.Text = "" : tb2c2.Text = "" : tb2c3.Text = "" : tb3c3.Text = ""
            tb1a1.Focus()
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            raad0.Text = tbNaam.Text & ", klik op de uitkomst."
            lb1.Text = "5" : lb2.Text = "6" : lb3.Text = "7" : lb4.Text = "8" : lb5.Text = "9" : lb6.Text = "10" : lb7.Text = "11" : lb8.Text = "12"
            lb9.Text = "13" : lb10.Text = "14" : lb11.Text = "15" : lb12.Text = "16" : lb13.Text = "17" : lb14.Text = "18" : lb15.Text = "19" : lb16.Text = "20"
            ' 12 + 5 = 17, which sits on lb13.
            lb1a.Text = "12 + 5   =   ?"
        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            raad0.Text = tbNaam.Text & ", klik op de twee minsommen die bij de plussom horen."
            lb1.Text = "13 - 6" : lb2.Text = "15 - 7" : lb3.Text = "15 - 8" : lb4.Text = "16 - 4" : lb5.Text = "16 - 7" : lb6.Text = "17 - 3" : lb7.Text = "19 - 6" : lb8.Text = "19 - 7"
            lb9.Text = "16 - 12" : lb10.Text = "16 - 13" : lb11.Text = "17 - 11" : lb12.Text = "17 - 14" : lb13.Text = "19 - 12" : lb14.Text = "19 - 13" : lb15.Text = "20 - 12" : lb16.Text = "20 - 15"
            ' The two minus sums for 14 + 3 are "17 - 3" on lb6 and "17 - 14" on lb12.
            lb1a.Text = "14 + 3"
        End If

        ' The sound is chosen before the signals are taken down below.
        If goedx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If

        ' goedx and foutx are hidden here as soon as they are scored, so each answer is counted
        ' once. In the tests, one wrong answer and then one right answer give Goed 1, Fout 1, Tot
        ' 1 and Op 2.
        If goedx.Visible = True Then
            goedx.Visible = False
            ' A right answer also takes down the wrong mark and the retry message left by an
            ' earlier wrong press.
            fout1.Visible = False
            fout1a.Visible = False
            raad4.Visible = False
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad4.Visible = True
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        ' A right answer shows goed1, goed2 or goed3 (goed1a to goed3a in exercise 4); the timer of
        ' the running exercise then hides it and brings the next sum.
        If goed1.Visible = True Or goed1a.Visible = True Then raad1.Visible = True
        If goed2.Visible = True Or goed2a.Visible = True Then raad2.Visible = True
        If goed3.Visible = True Or goed3a.Visible = True Then raad3.Visible = True
        If goed1.Visible = True Or goed2.Visible = True Or goed3.Visible = True Then
            ' The step timer is chosen by counter, which works because a menu click sets every
            ' other counter to "0". Exercises 3, 5 and 6 share Timer4000.
            If lbTel1.Text <> "0" Then Timer2000.Enabled = True
            If lbTel2.Text <> "0" Then Timer3000.Enabled = True
            If lbTel3.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then Timer4000.Enabled = True
        End If
        ' Exercise 4 shows goed1a to goed3a instead of goed1 to goed3, and these enable Timer1000
        ' rather than one of the step timers above.
        If goed1a.Visible = True Or goed2a.Visible = True Or goed3a.Visible = True Then Timer1000.Enabled = True

        ' After ten sums the second half starts ("11-", in exercise 6 "11--"); after twenty the
        ' series ends ("22"), which the step timers pass on to the evaluation in Timer1000.
        If lbTel1.Text = "11" Then lbTel1.Text = "11-"
        If lbTel2.Text = "11" Then lbTel2.Text = "11-"
        If lbTel3.Text = "11" Then lbTel3.Text = "11-"
        If lbTel5.Text = "11" Then lbTel5.Text = "11-"
        ' In exercise 6 a counter already gains a "-" after the first of two minus sums; the tests
        ' show "1", then "1-", then "2". The half mark "11--" keeps apart from that in-between
        ' value "11-". lbTel4 is not rewritten here.
        If lbTel6.Text = "11" Then lbTel6.Text = "11--"
        ' A counter rewritten to "11-" above cannot also read "21", so at most one of the two
        ' rewrites applies to a counter in one tick.
        If lbTel1.Text = "21" Then lbTel1.Text = "22"
        If lbTel2.Text = "21" Then lbTel2.Text = "22"
        If lbTel3.Text = "21" Then lbTel3.Text = "22"
        If lbTel5.Text = "21" Then lbTel5.Text = "22"
        If lbTel6.Text = "21" Then lbTel6.Text = "22"
    End Sub

    ''' <summary>
    ''' Each menu choice puts "1+" on its own counter and "0" on the others; Timer100 then opens it.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        ' The "0" values matter because Timer100 picks the step timer by which counters do not
        ' read "0".
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
    End Sub

    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
    End Sub

    ''' <summary>
    ''' The End statement ends the whole program at once, not only this form.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' Behaves the same as the Stop menu item.
    ''' </summary>
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

End Class
