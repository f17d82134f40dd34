' Drives a division exercise form. Menu items pick one of five series by writing "1+" into that
' series' counter label. Timer100 then repeatedly lays out the panels, sets up the chosen series
' once, and turns the marker controls shown by the answer handlers into sounds, scores and
' feedback lines. All state lives in control properties: lbTel1 to lbTel5 hold each series'
' current step as text, and the visibility of markers such as goedx and foutx carries an answer
' from a click handler to the next tick. lb16_Click judges tile clicks in series 4 and 5,
' accepting a name in the name panel starts series 1, and the remaining handlers toggle sound,
' show the author and web panels, start the report process or end the program.
Partial Public Class deel_rest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each menu item marks its own series with "1+" and the other four with "0". Timer100 sets
    ''' up a series at "1+" once and turns it into "1".
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        ' Writing "0" into the other four counters keeps exactly one counter active. Timer100
        ' checks the counters from lbTel1 to lbTel5, and lb16_Click checks lbTel4 before lbTel5,
        ' so a step value left in an unused counter would win over the chosen series. "0" is
        ' listed in no branch of lb16_Click.
        lbTel1.Text = "1+" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0"
    End Sub
    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0" : lbTel2.Text = "1+" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0"
    End Sub
    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "1+" : lbTel4.Text = "0" : lbTel5.Text = "0"
    End Sub
    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "1+" : lbTel5.Text = "0"
    End Sub
    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the whole application at once; the form's closing events do not run.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

    ''' <summary>
    ''' Lays out the panels, sets up the chosen series once, and turns the markers goedx, foutx,
    ''' goed1..goed3, picG1, picG2, g1..g3, fout1, fout1b and f1 into sound, scores and raad lines.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' The panels are moved back to fixed places on every tick, not only at a series start, so
        ' any other change to their Location lasts at most one tick interval.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' Until a name is typed, every tick pulls focus back to tbNaam. Once it has text, focus
        ' stays where the pupil put it, which lets btOK move it to tbFam.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' Shared reset for all five series. It runs in the same tick as the series block below,
        ' and before it, because that block turns "1+" into "1". After that this test fails, and
        ' the reset does not repeat until a menu item or btSluit writes "1+" again.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Then
            raad1.Text = "Goed zo, " & tbNaam.Text & " !"
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !"
            raad3.Text = "Fout, " & tbNaam.Text & " !  Probeer opnieuw."
            ' Every new series starts with sound switched on, whatever the pupil chose before; the
            ' sound step further down tests aan.Visible.
            btAan.Visible = True : aan.Visible = True : btUit.Visible = False : uit.Visible = False
            auteurspanel.Visible = False
            Panel1.Visible = False : Panel2.Visible = False
            ' Panel1 ends where the raad lines begin (read from the layout, which Mono scales to its font).
            Panel1.Height = raad0.Top - Panel1.Top
            raad0.Visible = True : raad1.Visible = False : raad2.Visible = False : raad3.Visible = False
            raad0a.Visible = True : raad1a.Visible = False : raad2a.Visible = False : raad3a.Visible = False
            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False : picG1.Visible = False : picG2.Visible = False
            g1.Visible = False : g2.Visible = False : g3.Visible = False
            fout1.Visible = False : fout1b.Visible = False : f1.Visible = False : KlikX.Visible = False : Klik.Visible = True
            ' A wrong tile tints the right one LemonChiffon; a new start gives the tiles their own colour back.
            lb1.BackColor = Color.FromArgb(192, 255, 255) : lb2.BackColor = lb1.BackColor : lb3.BackColor = lb1.BackColor : lb4.BackColor = lb1.BackColor
            lb5.BackColor = lb1.BackColor : lb6.BackColor = lb1.BackColor : lb7.BackColor = lb1.BackColor : lb8.BackColor = lb1.BackColor
            lb9.BackColor = lb1.BackColor : lb10.BackColor = lb1.BackColor : lb11.BackColor = lb1.BackColor : lb12.BackColor = lb1.BackColor
            lb13.BackColor = lb1.BackColor : lb14.BackColor = lb1.BackColor : lb15.BackColor = lb1.BackColor : lb16.BackColor = lb1.BackColor
            ' Only lb1a through lb10a are cleared here; series 4 and 5 then put their first
            ' question into lb1a.
            lb1a.Text = "" : lb2a.Text = "" : lb3a.Text = "" : lb4a.Text = "" : lb5a.Text = "" : lb6a.Text = "" : lb7a.Text = "" : lb8a.Text = "" : lb9a.Text = "" : lb10a.Text = ""

            ' The shown scores and the fields Goed, Fout, Totaal and op are zeroed together, so
            ' labels and fields agree at the start of each series.
            lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0"
            Goed = 0 : Fout = 0 : Totaal = 0 : op = 0

            evaluatiepanel.Visible = False
            picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False
        End If

        ' At most one branch runs per tick, tested from series 1 to 5. Each branch turns its own
        ' "1+" into "1", the first step value the answer handlers match against.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            Panel1.Visible = True : Panel01.Visible = True : Panel1b.Visible = False
            titel.Text = "Zoek de nabije deeltafel."
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            ' Worked example for 32 : 5 under the digit handlers' last-digit rule for lbTel1: step
            ' 3 takes 6 into quot, step 4 takes 5 into fac1 and step 6 takes 6 into fac2. That
            ' gives 6 x 5 = 30, the largest multiple of 5 not above 32.
            oef.Text = "32 : 5  =  ? , rest ?"
            deler.Text = "5"
            t1.Text = "?" : e1.Text = "" : quot.Text = "" : fac1.Text = "" : maal1.Text = "" : fac2.Text = "" : t2.Text = "" : e2.Text = ""
            ' Series 1 and 2 share t1, e1 and quot and differ only in which helper fields are
            ' visible, so each branch must set both the fields it shows and those it hides.
            fac1.Visible = True : maal1.Visible = True : fac2.Visible = True : t2.Visible = True : e2.Visible = True
            t0.Visible = False : e0.Visible = False : min.Visible = False : t00.Visible = False : e00.Visible = False : verschil.Visible = False
            tip.Visible = False : lbStap3.Visible = False : gelijk3.Visible = False : Panel1a1.Visible = False : Panel1a2.Visible = False
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            Panel1.Visible = True : Panel01.Visible = True : Panel1b.Visible = False
            titel.Text = "Maak de deling in twee stappen."
            raad0.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            ' For 19 : 2 the step at lbTel2 "2" is e1, and Klik8 accepts 8 there. The step at "8"
            ' is e00 and also takes 8.
            oef.Text = "19 : 2"
            deler.Text = "2"
            tip.Text = "Welk getal van bijna 19 kun je wel delen door 2 zonder rest ?"
            t1.Text = "?" : e1.Text = "" : quot.Text = "" : t0.Text = "" : e0.Text = "" : min.Text = "" : t00.Text = "" : e00.Text = ""
            verschil.Text = "" : oef0.Text = "" : quot1.Text = "" : rest1.Text = ""
            fac1.Visible = False : maal1.Visible = False : fac2.Visible = False : t2.Visible = False : e2.Visible = False
            t0.Visible = True : e0.Visible = True : min.Visible = True : t00.Visible = True : e00.Visible = True : verschil.Visible = True
            tip.Visible = True : lbStap3.Visible = True : gelijk3.Visible = True : Panel1a1.Visible = True : Panel1a2.Visible = True
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            ' Panel1b reaches over the raad lines, so series 3 uses raad0a..raad3a.
            Panel1.Height = raad0.Bottom - Panel1.Top
            Panel1.Visible = True : Panel01.Visible = False : Panel1b.Visible = True
            titel.Text = "Los op zonder tussenstappen."
            raad0a.Text = "Vul in bij het vraagteken, " & tbNaam.Text & "."
            raad1a.Text = "Uitstekend, " & tbNaam.Text & " !"
            raad2a.Text = "Schitterend, " & tbNaam.Text & " !"
            raad3a.Text = "Fout, " & tbNaam.Text & " !  Probeer opnieuw."
            deeltal0.Text = "32" : deler0.Text = "5" : quot0x.Text = "?" : rest0y.Text = ""
            vb0a.Text = "" : vb1a.Text = "" : vb2a.Text = "" : vb3a.Text = ""
            ' The rows are the exercises of series 1 and then those of series 2, as Timer1500 asks them.
            deeltal1.Text = "32" : deler1.Text = "5" : deeltal2.Text = "32" : deler2.Text = "6" : deeltal3.Text = "58" : deler3.Text = "8"
            deeltal4.Text = "27" : deler4.Text = "6" : deeltal5.Text = "50" : deler5.Text = "7" : deeltal6.Text = "23" : deler6.Text = "5"
            deeltal7.Text = "64" : deler7.Text = "7" : deeltal8.Text = "48" : deler8.Text = "8" : deeltal9.Text = "51" : deler9.Text = "8"
            deeltal10.Text = "76" : deler10.Text = "9" : deeltal11.Text = "19" : deler11.Text = "2" : deeltal12.Text = "27" : deler12.Text = "4"
            deeltal13.Text = "70" : deler13.Text = "8" : deeltal14.Text = "40" : deler14.Text = "6" : deeltal15.Text = "13" : deler15.Text = "2"
            deeltal16.Text = "54" : deler16.Text = "9" : deeltal17.Text = "38" : deler17.Text = "4" : deeltal18.Text = "20" : deler18.Text = "3"
            deeltal19.Text = "46" : deler19.Text = "6" : deeltal20.Text = "48" : deler20.Text = "5"
            quot01.Text = "" : quot2.Text = "" : quot3.Text = "" : quot4.Text = "" : quot5.Text = "" : quot6.Text = "" : quot7.Text = "" : quot8.Text = "" : quot9.Text = "" : quot10.Text = ""
            quot11.Text = "" : quot12.Text = "" : quot13.Text = "" : quot14.Text = "" : quot15.Text = "" : quot16.Text = "" : quot17.Text = "" : quot18.Text = "" : quot19.Text = "" : quot20.Text = ""
            rest1b.Text = "" : rest2b.Text = "" : rest3b.Text = "" : rest4b.Text = "" : rest5b.Text = "" : rest6b.Text = "" : rest7b.Text = "" : rest8b.Text = "" : rest9b.Text = "" : rest10b.Text = ""
            rest11b.Text = "" : rest12b.Text = "" : rest13b.Text = "" : rest14b.Text = "" : rest15b.Text = "" : rest16b.Text = "" : rest17b.Text = "" : rest18b.Text = "" : rest19b.Text = "" : rest20b.Text = ""
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            ' Series 4 and 5 are answered with the tiles; the keys would stick out below Panel2.
            Panel2.Visible = True : Klik.Visible = False
            info.Text = "Klik op de oefening die bij de deling past."
            raad0.Text = "Klik op de passende oefening, " & tbNaam.Text & "."
            ' The first round; Timer5000 sets the second at "11-".
            lb1.Text = "7 x 9 + 1" : lb2.Text = "8 x 7 + 2" : lb3.Text = "8 x 6 + 3" : lb4.Text = "2 x 9 + 1" : lb5.Text = "5 x 6 + 2" : lb6.Text = "9 x 7 + 1" : lb7.Text = "8 x 6 + 0" : lb8.Text = "4 x 6 + 3"
            lb9.Text = "6 x 5 + 2" : lb10.Text = "9 x 8 + 4" : lb11.Text = "8 x 8 + 6" : lb12.Text = "6 x 6 + 4" : lb13.Text = "6 x 4 + 3" : lb14.Text = "5 x 4 + 3" : lb15.Text = "4 x 9 + 2" : lb16.Text = "7 x 7 + 1"
            ' lb1a carries the question being asked; this branch sets only the first one.
            lb1a.Text = "32 : 5"
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            Panel2.Visible = True : Klik.Visible = False
            info.Text = "Klik op de deling die bij de oefening past."
            raad0.Text = "Klik op de passende deling, " & tbNaam.Text & "."
            ' This is the reverse of series 4: the tiles hold divisions and lb1a holds the
            ' multiplication. lb16_Click treats each lbTel5 step exactly as the same lbTel4 step,
            ' value for value and tile for tile.
            lb1.Text = "64 : 7" : lb2.Text = "58 : 8" : lb3.Text = "51 : 8" : lb4.Text = "19 : 2" : lb5.Text = "32 : 5" : lb6.Text = "64 : 9" : lb7.Text = "48 : 8" : lb8.Text = "27 : 4"
            lb9.Text = "32 : 6" : lb10.Text = "76 : 9" : lb11.Text = "70 : 8" : lb12.Text = "40 : 6" : lb13.Text = "27 : 6" : lb14.Text = "23 : 5" : lb15.Text = "38 : 4" : lb16.Text = "50 : 7"
            lb1a.Text = "5 x 6 + 2"
        End If

        ' The sound is chosen while goedx or foutx is still visible; the next block hides them.
        If goedx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout3.wav"
        End If

        ' goedx and foutx are one-shot signals: an answer handler shows one, and this block counts
        ' it and hides it, so each answer is scored once. If both are visible in the same tick,
        ' only the goedx branch runs; foutx stays visible and is scored on the next tick. A
        ' correct answer also hides the error marks left by an earlier wrong one.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False : fout1b.Visible = False : f1.Visible = False : raad3.Visible = False : raad3a.Visible = False
            ' lbTot and lbOp are refreshed on both correct and wrong answers, while lbGoed and
            ' lbFout change only on their own kind.
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        ' goed1..goed3 and picG1, picG2 are cleared by Timer1500, g1..g3 by Timer5000. g3 also ends
        ' series 4 and 5, whose evaluation Timer1500 shows.
        If goed1.Visible = True Or g1.Visible = True Then
            raad1.Visible = True : raad2.Visible = False : raad3.Visible = False
        ElseIf goed2.Visible = True Or goed3.Visible = True Or g2.Visible = True Or g3.Visible = True Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False
        ElseIf picG1.Visible = True Then
            raad0a.Visible = False : raad1a.Visible = True : raad2a.Visible = False : raad3a.Visible = False
        ElseIf picG2.Visible = True Then
            raad0a.Visible = False : raad1a.Visible = False : raad2a.Visible = True : raad3a.Visible = False
        ElseIf fout1.Visible = True Or f1.Visible = True Then
            raad3.Visible = True
        ElseIf fout1b.Visible = True Then
            raad0a.Visible = False : raad3a.Visible = True
        End If
        ' Timer1500 is switched on while any correct mark of series 1 to 3 is visible, and KlikX
        ' is shown with it. Setting Enabled to True on a timer that is already running leaves it
        ' running without a restart.
        If goed1.Visible = True Or goed2.Visible = True Or goed3.Visible = True Or picG1.Visible = True Or picG2.Visible = True Then
            Timer1500.Enabled = True
            KlikX.Visible = True
        End If
        If g1.Visible = True Or g2.Visible = True Or g3.Visible = True Then Timer5000.Enabled = True
        If g3.Visible = True Then Timer1500.Enabled = True

        ' "11-" starts the second round of series 4 and 5 in Timer5000 and the tiles' handlers.
        If lbTel4.Text = "11" Then lbTel4.Text = "11-"
        If lbTel5.Text = "11" Then lbTel5.Text = "11-"
    End Sub

    ''' <summary>
    ''' Tile lb16 is right at steps 5 and 18 of series 4 and 5; another step tints its own tile,
    ''' as in the other tiles' handlers.
    ''' </summary>
    Private Sub lb16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb16.Click
        ' lbTel4 is tested first, so the lbTel5 branches are reached only when lbTel4 holds a
        ' value that none of its branches lists, such as "0" from the menu items. A correct step
        ' moves the counter on and shows g1 or g2 with goedx. A wrong step leaves the counter
        ' unchanged, so the same question stays open. For example, at "5" a click gives "6" and
        ' g1, while at "7" it tints lb1 and shows f1 and foutx.
        If lbTel4.Text = "5" Then
            lbTel4.Text = "6" : g1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "19" : g2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "7" Or lbTel4.Text = "14" Then
            lb1.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "3" Or lbTel4.Text = "20" Then
            lb2.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "9" Or lbTel4.Text = "16" Then
            lb3.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "1" Or lbTel4.Text = "12" Then
            lb5.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lb6.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lb7.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "11-" Then
            lb8.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lb10.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lb11.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lb12.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lb13.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "6" Or lbTel4.Text = "15" Then
            lb14.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6" : g1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "19" : g2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "7" Or lbTel5.Text = "14" Then
            lb1.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "3" Or lbTel5.Text = "20" Then
            lb2.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "9" Or lbTel5.Text = "16" Then
            lb3.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "1" Or lbTel5.Text = "12" Then
            lb5.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lb6.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "8" Then
            lb7.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "11-" Then
            lb8.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lb10.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lb11.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lb12.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lb13.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "6" Or lbTel5.Text = "15" Then
            lb14.BackColor = Color.LemonChiffon : f1.Visible = True : foutx.Visible = True
        End If
    End Sub

    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        ' The author panel stays until btSluiten is pressed or a new series starts, because
        ' Timer100 hides it in its reset.
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    ''' <summary>
    ''' Accepts the pupil's name only if it passes the word list and both name fields are filled in.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The name is refused when it is empty, when it equals one of the listed words, or when
        ' tbFam is empty. The comparison is exact, case-sensitive text. And does not
        ' short-circuit, so every comparison is evaluated on each click.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' Writing "1+" into lbTel1 starts series 1 on the next Timer100 tick.
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text & " !"
        Else
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to tbFam only when the first name is filled in. With an empty name, Timer100
        ' already moves focus to tbNaam on each tick.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click, webstek.Click
        ' The same handler serves the menu item and the webstek control. Navigate uses the address
        ' text box's contents at click time, so the page shown follows whatever that box holds.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' btAan ("sound on") turns the sound off and btUit turns it on again; aan shows while it is on.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' Only visibility changes here. Timer100 reads aan.Visible to decide whether to set a
        ' sound, so hiding aan is what silences the answers.
        btUit.Visible = True : btAan.Visible = False : uit.Visible = True : aan.Visible = False
    End Sub
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True : btUit.Visible = False : uit.Visible = False : aan.Visible = True
    End Sub

    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ' Start launches whatever the ProcessRapport component is configured with and returns
        ' without waiting for it.
        ProcessRapport.Start()
    End Sub

End Class
