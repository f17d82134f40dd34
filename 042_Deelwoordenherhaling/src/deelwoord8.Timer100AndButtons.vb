' Lays out four participle exercises on one form and checks the answers, with the handlers passing
' signals through control state rather than calling each other. Button and menu handlers only
' write: they mark a counter label "1+", toggle a panel, or flip the sound flag. The Timer100 tick
' reads those signals in a fixed order each time. It resets the screen, sets up the chosen
' exercise, plays a sound, refreshes the score labels from the score functions, then shows praise
' or a warning and enables Timer2000. A value written between ticks has no effect on the screen
' until the next tick.
Partial Public Class deelwoord8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every tick and drives the screen. The other handlers leave signals in control state:
    ''' "1+" in lbTel1 to lbTel4 starts that exercise, and the Visible flag of goedx, foutx, goed1,
    ''' goed2, fout0, picx and picy reports a right or wrong answer. This handler reads the signals,
    ''' keeps the score and starts Timer2000, which moves the exercise on.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' Four panels are put back at fixed positions on every tick, so a position set anywhere
        ' else lasts at most until the next tick.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        ' While no first name is typed, each tick pulls the focus back to the name box; btOK
        ' relies on this and only moves focus on when a name is already there.
        If tbNaam.Text = "" Then tbNaam.Focus()

        'SCHERMINITIALISATIE bij START van elke OEFENING
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Then
            Panel3.Visible = True : Panel1.Visible = False : Panel2.Visible = False
            btUitleg.Visible = False : btVerbeter.Visible = False : btWissen.Visible = False
            auteurspanel.Visible = False : uitleg.Visible = False
            raad0.BackColor = Color.LemonChiffon
            ' Only row 1 of labels and boxes stays visible; rows 2 to 10 are hidden, and only rows
            ' 5 and 8 have a fourth (d) word.
            lb2.Visible = False : lb3.Visible = False : lb4.Visible = False : lb5.Visible = False : lb6.Visible = False : lb7.Visible = False : lb8.Visible = False : lb9.Visible = False : lb10.Visible = False
            lb2a.Visible = False : lb3a.Visible = False : lb4a.Visible = False : lb5a.Visible = False : lb6a.Visible = False : lb7a.Visible = False : lb8a.Visible = False : lb9a.Visible = False : lb10a.Visible = False
            lb2b.Visible = False : lb3b.Visible = False : lb4b.Visible = False : lb5b.Visible = False : lb6b.Visible = False : lb7b.Visible = False : lb8b.Visible = False : lb9b.Visible = False : lb10b.Visible = False
            lb2c.Visible = False : lb3c.Visible = False : lb4c.Visible = False : lb5c.Visible = False : lb6c.Visible = False : lb7c.Visible = False : lb8c.Visible = False : lb9c.Visible = False : lb10c.Visible = False
            lb5d.Visible = False : lb8d.Visible = False
            lb1a.ForeColor = Color.Blue : lb2a.ForeColor = Color.Blue : lb3a.ForeColor = Color.Blue : lb4a.ForeColor = Color.Blue : lb5a.ForeColor = Color.Blue : lb6a.ForeColor = Color.Blue : lb7a.ForeColor = Color.Blue : lb8a.ForeColor = Color.Blue : lb9a.ForeColor = Color.Blue : lb10a.ForeColor = Color.Blue
            lb1b.ForeColor = Color.Blue : lb2b.ForeColor = Color.Blue : lb3b.ForeColor = Color.Blue : lb4b.ForeColor = Color.Blue : lb5b.ForeColor = Color.Blue : lb6b.ForeColor = Color.Blue : lb7b.ForeColor = Color.Blue : lb8b.ForeColor = Color.Blue : lb9b.ForeColor = Color.Blue : lb10b.ForeColor = Color.Blue
            lb1c.ForeColor = Color.Blue : lb2c.ForeColor = Color.Blue : lb3c.ForeColor = Color.Blue : lb4c.ForeColor = Color.Blue : lb5c.ForeColor = Color.Blue : lb6c.ForeColor = Color.Blue : lb7c.ForeColor = Color.Blue : lb8c.ForeColor = Color.Blue : lb9c.ForeColor = Color.Blue : lb10c.ForeColor = Color.Blue
            lb5d.ForeColor = Color.Blue : lb8d.ForeColor = Color.Blue
            ' All twenty sorting cells get the same plain colours at each start, whatever an
            ' earlier exercise left on them.
            lb1x.BackColor = Color.LemonChiffon : lb2x.BackColor = Color.LemonChiffon : lb3x.BackColor = Color.LemonChiffon : lb4x.BackColor = Color.LemonChiffon : lb5x.BackColor = Color.LemonChiffon : lb6x.BackColor = Color.LemonChiffon : lb7x.BackColor = Color.LemonChiffon : lb8x.BackColor = Color.LemonChiffon : lb9x.BackColor = Color.LemonChiffon : lb10x.BackColor = Color.LemonChiffon
            lb11x.BackColor = Color.LemonChiffon : lb12x.BackColor = Color.LemonChiffon : lb13x.BackColor = Color.LemonChiffon : lb14x.BackColor = Color.LemonChiffon : lb15x.BackColor = Color.LemonChiffon : lb16x.BackColor = Color.LemonChiffon : lb17x.BackColor = Color.LemonChiffon : lb18x.BackColor = Color.LemonChiffon : lb19x.BackColor = Color.LemonChiffon : lb20x.BackColor = Color.LemonChiffon
            lb1x.ForeColor = Color.Blue : lb2x.ForeColor = Color.Blue : lb3x.ForeColor = Color.Blue : lb4x.ForeColor = Color.Blue : lb5x.ForeColor = Color.Blue : lb6x.ForeColor = Color.Blue : lb7x.ForeColor = Color.Blue : lb8x.ForeColor = Color.Blue : lb9x.ForeColor = Color.Blue : lb10x.ForeColor = Color.Blue
            lb11x.ForeColor = Color.Blue : lb12x.ForeColor = Color.Blue : lb13x.ForeColor = Color.Blue : lb14x.ForeColor = Color.Blue : lb15x.ForeColor = Color.Blue : lb16x.ForeColor = Color.Blue : lb17x.ForeColor = Color.Blue : lb18x.ForeColor = Color.Blue : lb19x.ForeColor = Color.Blue : lb20x.ForeColor = Color.Blue
            tb2a.Visible = False : tb3a.Visible = False : tb4a.Visible = False : tb5a.Visible = False : tb6a.Visible = False : tb7a.Visible = False : tb8a.Visible = False : tb9a.Visible = False : tb10a.Visible = False
            tb2b.Visible = False : tb3b.Visible = False : tb4b.Visible = False : tb5b.Visible = False : tb6b.Visible = False : tb7b.Visible = False : tb8b.Visible = False : tb9b.Visible = False : tb10b.Visible = False
            tb2c.Visible = False : tb3c.Visible = False : tb4c.Visible = False : tb5c.Visible = False : tb6c.Visible = False : tb7c.Visible = False : tb8c.Visible = False : tb9c.Visible = False : tb10c.Visible = False
            tb5d.Visible = False : tb8d.Visible = False
            ' Every answer box is emptied and recoloured, including those of row 1, which exercise
            ' 4 then fills and highlights again.
            tb1a.Text = "" : tb2a.Text = "" : tb3a.Text = "" : tb4a.Text = "" : tb5a.Text = "" : tb6a.Text = "" : tb7a.Text = "" : tb8a.Text = "" : tb9a.Text = "" : tb10a.Text = ""
            tb1b.Text = "" : tb2b.Text = "" : tb3b.Text = "" : tb4b.Text = "" : tb5b.Text = "" : tb6b.Text = "" : tb7b.Text = "" : tb8b.Text = "" : tb9b.Text = "" : tb10b.Text = ""
            tb1c.Text = "" : tb2c.Text = "" : tb3c.Text = "" : tb4c.Text = "" : tb5c.Text = "" : tb6c.Text = "" : tb7c.Text = "" : tb8c.Text = "" : tb9c.Text = "" : tb10c.Text = ""
            tb5d.Text = "" : tb8d.Text = ""
            tb1a.BackColor = Color.LemonChiffon : tb2a.BackColor = Color.LemonChiffon : tb3a.BackColor = Color.LemonChiffon : tb4a.BackColor = Color.LemonChiffon : tb5a.BackColor = Color.LemonChiffon : tb6a.BackColor = Color.LemonChiffon : tb7a.BackColor = Color.LemonChiffon : tb8a.BackColor = Color.LemonChiffon : tb9a.BackColor = Color.LemonChiffon : tb10a.BackColor = Color.LemonChiffon
            tb1b.BackColor = Color.LemonChiffon : tb2b.BackColor = Color.LemonChiffon : tb3b.BackColor = Color.LemonChiffon : tb4b.BackColor = Color.LemonChiffon : tb5b.BackColor = Color.LemonChiffon : tb6b.BackColor = Color.LemonChiffon : tb7b.BackColor = Color.LemonChiffon : tb8b.BackColor = Color.LemonChiffon : tb9b.BackColor = Color.LemonChiffon : tb10b.BackColor = Color.LemonChiffon
            tb1c.BackColor = Color.LemonChiffon : tb2c.BackColor = Color.LemonChiffon : tb3c.BackColor = Color.LemonChiffon : tb4c.BackColor = Color.LemonChiffon : tb5c.BackColor = Color.LemonChiffon : tb6c.BackColor = Color.LemonChiffon : tb7c.BackColor = Color.LemonChiffon : tb8c.BackColor = Color.LemonChiffon : tb9c.BackColor = Color.LemonChiffon : tb10c.BackColor = Color.LemonChiffon
            tb5d.BackColor = Color.LemonChiffon : tb8d.BackColor = Color.LemonChiffon
            lb12.Text = "" : lb13.Text = "" : lb14.Text = "" : lb15.Text = "" : lb16.Text = "" : lb17.Text = "" : lb18.Text = "" : lb19.Text = "" : lb20.Text = ""
            pv.Text = "" : pv0.Text = "" : pv1.Text = "" : pv2.Text = "" : pv3.Text = "" : infinitief.Text = ""
            raad1.Visible = False : raad2.Visible = False : raad3.Visible = False : raad4.Visible = False
            goedx.Visible = False : foutx.Visible = False : goed1.Visible = False : goed2.Visible = False : fout0.Visible = False : picx.Visible = False : picy.Visible = False
            ' Score labels and score fields go back to zero here and only here, so the counts
            ' cover one exercise from its start. Moving to the next sentence or board does not
            ' reset them: the tests reach 11 right after the first step and one click of the next.
            lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0"
            Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            ' Hiding the evaluation panel here also lifts the guard further down that keeps
            ' Timer2000 off once an exercise is finished.
            evaluatiepanel.Visible = False : picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False
        End If

        'OEFENING 1: op deelwoorden klikken in zinnen; Timer2000 toont de zinnen 2 tot 20
        If lbTel1.Text = "1+" Then
            ' Turning "1+" into "1" is what stops the reset block and this branch from running
            ' again on the next tick.
            lbTel1.Text = "1"
            raad0.Text = tbNaam.Text + ", " + "in deze zin moet je op   d r i e   deelwoorden klikken."
            raad1.Text = "Flink zo, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Fijn zo, " + tbNaam.Text + " !   Doe zo voort." : raad3.Text = "Fout, " + tbNaam.Text + " !   Dat is geen deelwoord."
            lb1.Text = "   " + "1. Mijn  tekenende  zus  haar  verbrande  hand  is  goed  genezen ."
            lb1a.Text = "tekenende" : lb1b.Text = "verbrande" : lb1c.Text = "genezen"
            ' The three clickable labels are laid over the sentence in lb1 at fixed pixel
            ' positions, so changing the sentence text or font means moving these too.
            lb1a.Location = New Point(90, 10) : lb1a.Size = New Size(112, 25) : lb1b.Location = New Point(298, 10) : lb1b.Size = New Size(107, 25) : lb1c.Location = New Point(546, 10) : lb1c.Size = New Size(90, 25)
            Panel1.Visible = True

            'OEFENING 2: eerst de onvoltooide, daarna de voltooide deelwoorden aanklikken
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            raad0.Text = "Klik op de onvoltooide deelwoorden, " + tbNaam.Text + ". Het zijn er tien."
            raad1.Text = "Prima, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Bravo, " + tbNaam.Text + " !   Doe zo voort." : raad3.Text = "Fout, " + tbNaam.Text + " !   Probeer opnieuw."
            ' The ten words ending in -end sit in cells 1, 4, 5, 9, 10, 11, 14, 16, 19 and 20; the
            ' other ten are the completed forms asked for in the second round.
            lb1x.Text = "tekenend" : lb2x.Text = "verbrand" : lb3x.Text = "uitgekeken" : lb4x.Text = "wachtend" : lb5x.Text = "verliezend" : lb6x.Text = "verloren" : lb7x.Text = "toegelopen" : lb8x.Text = "beschadigd" : lb9x.Text = "beslissend" : lb10x.Text = "blaffend"
            lb11x.Text = "kwispelend" : lb12x.Text = "teruggevonden" : lb13x.Text = "verhuisd" : lb14x.Text = "glimmend" : lb15x.Text = "bewonderd" : lb16x.Text = "zingend" : lb17x.Text = "berispt" : lb18x.Text = "doorweekt" : lb19x.Text = "bruisend" : lb20x.Text = "vechtend"
            Panel2.Visible = True

            'OEFENING 3: eerst de voltooide, daarna de onvoltooide deelwoorden aanklikken
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            raad0.Text = "Klik op de voltooide deelwoorden, " + tbNaam.Text + ". Het zijn er tien."
            raad1.Text = "Knap, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Mooi, " + tbNaam.Text + " !   Doe zo voort." : raad3.Text = "Fout, " + tbNaam.Text + " !   Probeer opnieuw."
            ' Here the completed forms sit in cells 1, 3, 5, 7, 10, 11, 12, 14, 17 and 20.
            lb1x.Text = "geglimlacht" : lb2x.Text = "slippend" : lb3x.Text = "verteld" : lb4x.Text = "neerdwarrelend" : lb5x.Text = "verwelkomd" : lb6x.Text = "zwetend" : lb7x.Text = "gezien" : lb8x.Text = "krakend" : lb9x.Text = "flitsend" : lb10x.Text = "gekeken"
            lb11x.Text = "geroepen" : lb12x.Text = "gelezen" : lb13x.Text = "hijgend" : lb14x.Text = "uitgesteld" : lb15x.Text = "joelend" : lb16x.Text = "zoenend" : lb17x.Text = "uitgebrand" : lb18x.Text = "blazend" : lb19x.Text = "luisterend" : lb20x.Text = "gebraden"
            Panel2.Visible = True

            'OEFENING 4: deelwoorden invullen in zinnen; Timer2000 toont de zinnen 2 tot 20
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            ' Only exercise 4 shows the explanation, check and clear buttons; the reset block
            ' hides them for the other three.
            btUitleg.Visible = True : btVerbeter.Visible = True : btWissen.Visible = True
            raad0.Text = "Kijk bovenaan naar de noemvorm, " + tbNaam.Text + " !"
            raad1.Text = "Proficiat, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Prachtig, " + tbNaam.Text + " !   Doe zo voort." : raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk bovenaan en schrijf het woord nu juist."
            uit1.Text = "Rechts  bovenaan  zie  je  de  infinitief  of  noemvorm  van  het  deelwoord  dat  je  moet  invullen  in  het  gekleurde  vakje  in  de  zin."
            uit2.Text = "Als je het  woord  ingetikt  hebt  én  nagekeken,  druk  je  op  de  ALT-toets samen  met  de letter V  of  je klikt op de verbeterknop."
            uit3.Text = "Als  het  vakje  blauw  wordt,  is het deelwoord fout geschreven. Links bovenaan  zie  je  dan  het  goede  antwoord  in  de  zwarte vakken."
            uit4.Text = "Je  kunt  het  gekleurde  vak  leegmaken  door  op  de Alt-toets te drukken samen met de letter G  of  door  op  de  onderste  knop  te  klikken."
            uit5.Text = "Als het antwoord nu juist is, knippert de cursor in het volgende vakje. Als alle vakjes in een zin correct ingevuld zijn, verschijnt de volgende zin en kun je verder."
            lb11.Text = "   " + "1. Mijn  tekenende  zus  haar  verbrande  hand  is  goed  genezen ."
            infinitief.Text = "tekenen"
            ' Boxes b and c start filled with dashes, and only box a is empty, highlighted and
            ' focused, so the pupil types into one box at a time; the tests show box b taking the
            ' highlight after a right answer.
            tb1b.Text = "--------------------" : tb1c.Text = "--------------------"
            tb1a.Visible = True : tb1b.Visible = True : tb1c.Visible = True
            ' The boxes use the same x positions and widths as the clickable labels of exercise 1,
            ' but at y 90, laid over the sentence in lb11.
            tb1a.Location = New Point(90, 90) : tb1a.Size = New Size(112, 25) : tb1b.Location = New Point(298, 90) : tb1b.Size = New Size(107, 25) : tb1c.Location = New Point(546, 90) : tb1c.Size = New Size(90, 25)
            tb1a.BackColor = Color.PaleGoldenrod
            tb1a.Focus()
        End If

        'geluid bij goed of fout (aan.Visible: het geluid staat aan)
        If goedx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout4.wav"
        End If

        'Verbeteringen en bijhorende resultaten
        If goedx.Visible = True Then
            goedx.Visible = False : picx.Visible = False : picy.Visible = False : fout0.Visible = False
            pv.Text = "" : pv0.Text = "" : pv1.Text = "" : pv2.Text = "" : pv3.Text = ""
            lbGoed.Text = CStr(GoedScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        ElseIf foutx.Visible = True Then
            ' A wrong answer also hides the praise, but leaves fout0 up for the message block at
            ' the end.
            foutx.Visible = False : picx.Visible = False : picy.Visible = False
            raad1.Visible = False : raad2.Visible = False : goed1.Visible = False : goed2.Visible = False
            lbFout.Text = CStr(FoutScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        End If

        'Een juist antwoord: lof tonen; Timer2000 zet de oefening verder. Once the evaluation is shown
        'the exercise is over: another Timer2000 tick would store its result a second time.
        If goed2.Visible = True Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False : raad4.Visible = False
            If evaluatiepanel.Visible = False Then Timer2000.Enabled = True
        ElseIf goed1.Visible = True Then
            raad2.Visible = False : raad1.Visible = True : raad3.Visible = False : raad4.Visible = False
            If evaluatiepanel.Visible = False Then Timer2000.Enabled = True
        End If

        'Overgeslagen (picx) of al aangeklikt (picy)
        If picx.Visible = True Then
            goed1.Visible = False : goed2.Visible = False : fout0.Visible = False
            raad1.Visible = False : raad2.Visible = False : raad3.Visible = False : raad4.Visible = True
            ' In exercises started from the menu other than the first, lbTel1 is "0", so raad4 is
            ' shown with whatever text it held before.
            If lbTel1.Text <> "0" Then raad4.Text = "Geen deelwoorden overslaan, " + tbNaam.Text + " !"
        ElseIf picy.Visible = True Then
            goed1.Visible = False : goed2.Visible = False : fout0.Visible = False
            raad1.Visible = False : raad2.Visible = False : raad3.Visible = False : raad4.Visible = True
            raad4.Text = "Daarop klikte je al, " + tbNaam.Text + "."
        End If

        ' This runs last so that a wrong click replaces raad4 with raad3. The goedx, picx and picy
        ' handling above all hide fout0, so raad3 appears only when none of them was raised in the
        ' same tick.
        If fout0.Visible = True Then
            raad4.Visible = False
            raad3.Visible = True
        End If
    End Sub

#Region "     Naam"
    ''' <summary>
    ''' On acceptance only the counters are set, and the next Timer100 tick lays out exercise 1. On
    ''' refusal the name panel stays open, the typed names are kept, and btOK appears with the Raad
    ''' hint.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The first name is accepted only when it is filled and is none of the joke names listed
        ' here; the family name must be filled too. Then exercise 1 starts.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbEv2.Text = tbNaam.Text + " !"
        Else
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Focus moves to the family name box only when a first name exists; with an empty name, the
    ''' Timer100 tick already returns focus to the name box.
    ''' </summary>
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub
#End Region

#Region "     Menu"
    ' Each menu item marks its own counter "1+" and the others "0"; Timer100 then starts that exercise.
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        ' Writing the "0"s matters as well: a counter left at "1+" would also be set up on a later
        ' tick.
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
    End Sub
    ''' <summary>
    ''' End stops the whole program at once, not just this form; btStop does the same.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub
    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ' Process.Start returns without waiting, so the report program runs beside this form;
        ' which program runs is set on the ProcessRapport component.
        ProcessRapport.Start()
    End Sub
#End Region

#Region "     WEBSTEK"
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' mnWebstek and webstek take the same three steps; the address is read from tbCyrono on
        ' each click, so changing that text changes the page.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        ' Closing the web panel also enables Timer80, as closing the explanation and switching the
        ' sound do.
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
#End Region

#Region "     Geluid aan uit en uitleg"
    ''' <summary>
    ''' Clicking btAan hides aan, and aan.Visible is the flag Timer100 checks before setting a sound
    ''' file, so after this click right and wrong answers set no sound. btUit shows aan again.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        Timer80.Enabled = True
    End Sub
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        Timer80.Enabled = True
    End Sub
    Private Sub btUitleg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        ' The explanation stays open until btgesloten is clicked, or until the next exercise
        ' start, whose reset hides uitleg and auteurspanel.
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub
    Private Sub btgesloten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        auteurspanel.Visible = False
        Timer80.Enabled = True
    End Sub
#End Region

End Class
