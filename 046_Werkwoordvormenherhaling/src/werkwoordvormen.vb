' On every tick of Timer100 this handler polls the form's own controls and reacts to what it
' finds. Flag texts on lbTel1 to lbTel6 ("1+" means an exercise must start) and the visibility of
' marker controls (goedx, foutx, goed1, goed2, picx, picy, fout0 to fout2) serve as signals. A
' pending exercise first gets a full screen reset and then its sentence or word list. Afterwards
' the handler picks a sound, refreshes the score labels through GoedScore, FoutScore, TotaalScore
' and OpScore, and shows the matching feedback text. The order of the blocks matters: the sound is
' chosen before goedx and foutx are hidden, and picx and picy are hidden in the scoring block
' before the feedback block reads them.
Imports System.Data.SqlServerCe
Partial Public Class werkwoordvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing here keeps its own variables between ticks; all state lives in control properties
    ''' and the fields Goed, Fout, Totaal and op, so each tick re-derives what to do from how the
    ''' screen currently looks.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        '****************************************************************
        'DE RESULTATENPANEL   terug   naar  achteraan  plaatsen
        '****************************************************************

        evaluatiepanel.Location = New Point(10, 30)
        ' These panels and labels are forced back to fixed positions on every tick, so any other
        ' placement is undone within one timer interval.
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        ' The three evaluation labels are stacked in one column at x 599; lbEv1 starts at y 2 and
        ' is 300 high, so it ends at 302, exactly where lbEv2 begins.
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)
        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)
        ' While no name has been typed, each tick pulls the focus back to tbNaam; the name is
        ' later glued into every praise and error message.
        If tbNaam.Text = "" Then tbNaam.Focus()

        '*********************************************************************************************************************************************
        'SCHERMINITIALISATIE bij START van elke OEFENING
        '*********************************************************************************************************************************************
        If (lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+") Then
            ' This reset runs only while some flag still reads "1+", and the branch below turns
            ' that flag into "1" in the same tick, so the reset happens once per exercise start.
            ' Showing btAan and aan turns sound back on, because the sound block further down
            ' plays only while aan is visible.
            btAan.Visible = True : aan.Visible = True
            ' The explanation, correction and clear buttons start hidden; only exercises 5 and 6
            ' show btUitleg and btVerbeter again.
            btUit.Visible = False : uit.Visible = False : btUitleg.Visible = False
            btVerbeter.Visible = False
            btWissen.Visible = False
            ' Panel1 stays visible for every exercise; exercises 3 and 4 add Panel2 and exercises
            ' 5 and 6 add Panel3 on top of it.
            Panel1.Visible = True : Panel2.Visible = False : Panel3.Visible = False
            auteurspanel.Visible = False : uitleg.Visible = False
            raad0.BackColor = Color.LemonChiffon
            pv2.TextAlign = ContentAlignment.MiddleRight
            ' pv2 to pv4 and raad3c return to their start layout. The correct-answer block below
            ' applies nearly the same layout, with pv4 at x 349 and 34 high instead of 350 and 36.
            pv2.Location = New Point(150, 5) : pv3.Location = New Point(399, 5) : pv4.Location = New Point(350, 5)
            pv4.Size = New Size(21, 36) : raad3c.Location = New Point(792, 575)
            pv4.Visible = False : pv5.Visible = False
            ' Rows 2 to 10 of the answer labels are hidden; row 1 keeps lb1a and lb1b, which
            ' exercises 1 and 2 place over the verbs of their sentence.
            lb2.Visible = False : lb3.Visible = False : lb4.Visible = False : lb5.Visible = False : lb6.Visible = False : lb7.Visible = False : lb8.Visible = False : lb9.Visible = False : lb10.Visible = False
            lb2a.Visible = False : lb3a.Visible = False : lb4a.Visible = False : lb5a.Visible = False : lb6a.Visible = False : lb7a.Visible = False : lb8a.Visible = False : lb9a.Visible = False : lb10a.Visible = False
            lb2b.Visible = False : lb3b.Visible = False : lb4b.Visible = False : lb5b.Visible = False : lb6b.Visible = False : lb7b.Visible = False : lb8b.Visible = False : lb9b.Visible = False : lb10b.Visible = False
            ' Columns c and d are hidden for all ten rows including row 1, and column e exists
            ' only for rows 4 and 9.
            lb1c.Visible = False : lb2c.Visible = False : lb3c.Visible = False : lb4c.Visible = False : lb5c.Visible = False : lb6c.Visible = False : lb7c.Visible = False : lb8c.Visible = False : lb9c.Visible = False : lb10c.Visible = False
            lb1d.Visible = False : lb2d.Visible = False : lb3d.Visible = False : lb4d.Visible = False : lb5d.Visible = False : lb6d.Visible = False : lb7d.Visible = False : lb8d.Visible = False : lb9d.Visible = False : lb10d.Visible = False
            lb4e.Visible = False : lb9e.Visible = False
            ' Input boxes follow the same pattern: rows 2 to 10 of columns a and b are hidden, and
            ' every box of columns c, d and e is hidden, leaving only tb1a and tb1b.
            tb2a.Visible = False : tb3a.Visible = False : tb4a.Visible = False : tb5a.Visible = False : tb6a.Visible = False : tb7a.Visible = False : tb8a.Visible = False : tb9a.Visible = False : tb10a.Visible = False
            tb2b.Visible = False : tb3b.Visible = False : tb4b.Visible = False : tb5b.Visible = False : tb6b.Visible = False : tb7b.Visible = False : tb8b.Visible = False : tb9b.Visible = False : tb10b.Visible = False
            tb1c.Visible = False : tb2c.Visible = False : tb3c.Visible = False : tb4c.Visible = False : tb5c.Visible = False : tb6c.Visible = False : tb7c.Visible = False : tb8c.Visible = False : tb9c.Visible = False : tb10c.Visible = False
            tb1d.Visible = False : tb2d.Visible = False : tb3d.Visible = False : tb4d.Visible = False : tb5d.Visible = False : tb6d.Visible = False : tb7d.Visible = False : tb8d.Visible = False : tb9d.Visible = False : tb10d.Visible = False
            tb4e.Visible = False : tb9e.Visible = False

            ' lb1y to lb20y are the twenty word tiles of exercises 3 and 4; they get their neutral
            ' colours back here.
            lb1y.BackColor = Color.LemonChiffon : lb2y.BackColor = Color.LemonChiffon : lb3y.BackColor = Color.LemonChiffon : lb4y.BackColor = Color.LemonChiffon : lb5y.BackColor = Color.LemonChiffon : lb6y.BackColor = Color.LemonChiffon : lb7y.BackColor = Color.LemonChiffon : lb8y.BackColor = Color.LemonChiffon : lb9y.BackColor = Color.LemonChiffon : lb10y.BackColor = Color.LemonChiffon : lb11y.BackColor = Color.LemonChiffon : lb12y.BackColor = Color.LemonChiffon : lb13y.BackColor = Color.LemonChiffon : lb14y.BackColor = Color.LemonChiffon : lb15y.BackColor = Color.LemonChiffon : lb16y.BackColor = Color.LemonChiffon : lb17y.BackColor = Color.LemonChiffon : lb18y.BackColor = Color.LemonChiffon : lb19y.BackColor = Color.LemonChiffon : lb20y.BackColor = Color.LemonChiffon
            lb1y.ForeColor = Color.Blue : lb2y.ForeColor = Color.Blue : lb3y.ForeColor = Color.Blue : lb4y.ForeColor = Color.Blue : lb5y.ForeColor = Color.Blue : lb6y.ForeColor = Color.Blue : lb7y.ForeColor = Color.Blue : lb8y.ForeColor = Color.Blue : lb9y.ForeColor = Color.Blue : lb10y.ForeColor = Color.Blue : lb11y.ForeColor = Color.Blue : lb12y.ForeColor = Color.Blue : lb13y.ForeColor = Color.Blue : lb14y.ForeColor = Color.Blue : lb15y.ForeColor = Color.Blue : lb16y.ForeColor = Color.Blue : lb17y.ForeColor = Color.Blue : lb18y.ForeColor = Color.Blue : lb19y.ForeColor = Color.Blue : lb20y.ForeColor = Color.Blue
            lb1a.ForeColor = Color.Blue : lb2a.ForeColor = Color.Blue : lb3a.ForeColor = Color.Blue : lb4a.ForeColor = Color.Blue : lb5a.ForeColor = Color.Blue : lb6a.ForeColor = Color.Blue : lb7a.ForeColor = Color.Blue : lb8a.ForeColor = Color.Blue : lb9a.ForeColor = Color.Blue : lb10a.ForeColor = Color.Blue
            lb1b.ForeColor = Color.Blue : lb2b.ForeColor = Color.Blue : lb3b.ForeColor = Color.Blue : lb4b.ForeColor = Color.Blue : lb5b.ForeColor = Color.Blue : lb6b.ForeColor = Color.Blue : lb7b.ForeColor = Color.Blue : lb8b.ForeColor = Color.Blue : lb9b.ForeColor = Color.Blue : lb10b.ForeColor = Color.Blue
            lb1c.ForeColor = Color.Blue : lb2c.ForeColor = Color.Blue : lb3c.ForeColor = Color.Blue : lb4c.ForeColor = Color.Blue : lb5c.ForeColor = Color.Blue : lb6c.ForeColor = Color.Blue : lb7c.ForeColor = Color.Blue : lb8c.ForeColor = Color.Blue : lb9c.ForeColor = Color.Blue : lb10c.ForeColor = Color.Blue
            lb1d.ForeColor = Color.Blue : lb2d.ForeColor = Color.Blue : lb3d.ForeColor = Color.Blue : lb4d.ForeColor = Color.Blue : lb5d.ForeColor = Color.Blue : lb6d.ForeColor = Color.Blue : lb7d.ForeColor = Color.Blue : lb8d.ForeColor = Color.Blue : lb9d.ForeColor = Color.Blue : lb10d.ForeColor = Color.Blue
            lb4e.ForeColor = Color.Blue : lb9e.ForeColor = Color.Blue

            ' tb1a is tinted differently from every other input box, marking it as the first box
            ' to fill in.
            tb1a.BackColor = Color.PaleGoldenrod
            tb2a.BackColor = Color.LemonChiffon : tb3a.BackColor = Color.LemonChiffon : tb4a.BackColor = Color.LemonChiffon : tb5a.BackColor = Color.LemonChiffon : tb6a.BackColor = Color.LemonChiffon : tb7a.BackColor = Color.LemonChiffon : tb8a.BackColor = Color.LemonChiffon : tb9a.BackColor = Color.LemonChiffon : tb10a.BackColor = Color.LemonChiffon
            tb1b.BackColor = Color.LemonChiffon : tb2b.BackColor = Color.LemonChiffon : tb3b.BackColor = Color.LemonChiffon : tb4b.BackColor = Color.LemonChiffon : tb5b.BackColor = Color.LemonChiffon : tb6b.BackColor = Color.LemonChiffon : tb7b.BackColor = Color.LemonChiffon : tb8b.BackColor = Color.LemonChiffon : tb9b.BackColor = Color.LemonChiffon : tb10b.BackColor = Color.LemonChiffon
            tb1c.BackColor = Color.LemonChiffon : tb2c.BackColor = Color.LemonChiffon : tb3c.BackColor = Color.LemonChiffon : tb4c.BackColor = Color.LemonChiffon : tb5c.BackColor = Color.LemonChiffon : tb6c.BackColor = Color.LemonChiffon : tb7c.BackColor = Color.LemonChiffon : tb8c.BackColor = Color.LemonChiffon : tb9c.BackColor = Color.LemonChiffon : tb10c.BackColor = Color.LemonChiffon
            tb1d.BackColor = Color.LemonChiffon : tb2d.BackColor = Color.LemonChiffon : tb3d.BackColor = Color.LemonChiffon : tb4d.BackColor = Color.LemonChiffon : tb5d.BackColor = Color.LemonChiffon : tb6d.BackColor = Color.LemonChiffon : tb7d.BackColor = Color.LemonChiffon : tb8d.BackColor = Color.LemonChiffon : tb9d.BackColor = Color.LemonChiffon : tb10d.BackColor = Color.LemonChiffon
            tb4e.BackColor = Color.LemonChiffon : tb9e.BackColor = Color.LemonChiffon

            ' lb1a and lb1b are not cleared here; exercises 1 and 2 overwrite both of them right
            ' after this reset.
            lb2a.Text = "" : lb3a.Text = "" : lb4a.Text = "" : lb5a.Text = "" : lb6a.Text = "" : lb7a.Text = "" : lb8a.Text = "" : lb9a.Text = "" : lb10a.Text = ""
            lb2b.Text = "" : lb3b.Text = "" : lb4b.Text = "" : lb5b.Text = "" : lb6b.Text = "" : lb7b.Text = "" : lb8b.Text = "" : lb9b.Text = "" : lb10b.Text = ""
            lb2c.Text = "" : lb3c.Text = "" : lb4c.Text = "" : lb5c.Text = ""
            lb5d.Text = ""

            lb2.Text = "" : lb3.Text = "" : lb4.Text = "" : lb5.Text = "" : lb6.Text = "" : lb7.Text = "" : lb8.Text = "" : lb9.Text = "" : lb10.Text = ""
            lb12.Text = "" : lb13.Text = "" : lb14.Text = "" : lb15.Text = "" : lb16.Text = "" : lb17.Text = "" : lb18.Text = "" : lb19.Text = "" : lb20.Text = ""

            ' Every input box is emptied, including tb1b, which exercises 5 and 6 then fill with a
            ' row of dashes.
            tb1a.Text = "" : tb2a.Text = "" : tb3a.Text = "" : tb4a.Text = "" : tb5a.Text = "" : tb6a.Text = "" : tb7a.Text = "" : tb8a.Text = "" : tb9a.Text = "" : tb10a.Text = ""
            tb1b.Text = "" : tb2b.Text = "" : tb3b.Text = "" : tb4b.Text = "" : tb5b.Text = "" : tb6b.Text = "" : tb7b.Text = "" : tb8b.Text = "" : tb9b.Text = "" : tb10b.Text = ""
            tb1c.Text = "" : tb2c.Text = "" : tb3c.Text = "" : tb4c.Text = "" : tb5c.Text = "" : tb6c.Text = "" : tb7c.Text = "" : tb8c.Text = "" : tb9c.Text = "" : tb10c.Text = ""
            tb1d.Text = "" : tb2d.Text = "" : tb3d.Text = "" : tb4d.Text = "" : tb5d.Text = "" : tb6d.Text = "" : tb7d.Text = "" : tb8d.Text = "" : tb9d.Text = "" : tb10d.Text = ""
            tb4e.Text = "" : tb9e.Text = ""
            ' pv, pvx and pv0 to pv4 are emptied along with the raad3a to raad3c texts, so no
            ' leftover answer from the previous exercise shows.
            pv0.Text = "" : pv1.Text = "" : pv2.Text = "" : pv3.Text = "" : pv4.Text = "" : pvx.Text = "" : pv.Text = ""
            raad3a.Text = "" : raad3b.Text = "" : raad3c.Text = ""
            ' All feedback messages and feedback markers are hidden. This keeps the feedback
            ' blocks further down from reacting to a marker left over from the previous exercise.
            raad1.Visible = False : raad2.Visible = False : raad3.Visible = False : raad4.Visible = False : raad3a.Visible = False : raad3b.Visible = False : raad3c.Visible = False : raad3x.Visible = False
            fout0.Visible = False : fout1.Visible = False : fout2.Visible = False : picx.Visible = False : picy.Visible = False : goed1.Visible = False : goed2.Visible = False
            ' Score labels and the fields Goed, Fout, Totaal and op are zeroed together, so the
            ' labels and the counters agree at the start of each exercise.
            lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0"
            Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            evaluatiepanel.Visible = False : picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False
        End If

        'De huidige oefening wordt uitgevoerd
        '===================================================================================================================
        '           OEFENING 1
        '===================================================================================================================
        If lbTel1.Text = "1+" Then
            ' Changing "1+" to "1" prevents the reset and load from running again on the next
            ' tick. Because this is an ElseIf chain, if several flags read "1+" only the
            ' lowest-numbered exercise loads in this tick.
            lbTel1.Text = "1"
            ' The messages take tbNaam.Text as it is at this moment, so a name typed later shows
            ' only from the next exercise on; with an empty name raad1 reads "Flink zo,  !".
            raad0.Text = "Denk eraan dat je werkwoorden zoekt, " + tbNaam.Text + " !" : raad1.Text = "Flink zo, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Fijn zo, " + tbNaam.Text + " !   Doe zo voort." : raad3x.Text = "           Fout, " + tbNaam.Text + " !"
            lb1.Text = "   1. Opa  vertelt  nu  een  verhaal  dat  ik  niet  geloof ."
            lb1a.Text = "vertelt" : lb1b.Text = "geloof"
            ' The two labels are placed over the words "vertelt" and "geloof" in lb1; exercise 5
            ' puts tb1a and tb1b at the same x positions, 93 and 439, for the same sentence.
            lb1a.Location = New Point(93, 10) : lb1a.Size = New Size(72, 25) : lb1b.Location = New Point(439, 10) : lb1b.Size = New Size(70, 25)
            ' mnInfo is made visible only in this exercise's branch.
            mnInfo.Visible = True

            '===================================================================================================================
            '           OEFENING 2
            '===================================================================================================================
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            raad0.Text = "Denk eraan dat je werkwoorden zoekt, " + tbNaam.Text + " !" : raad1.Text = "Prima, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Bravo, " + tbNaam.Text + " !   Doe zo voort." : raad3x.Text = "           Fout, " + tbNaam.Text + " !"
            lb1.Text = "   1. De  kleuters  blijven  vandaag  lang  spelen  omdat  de  zon  schijnt ."
            lb1a.Text = "blijven" : lb1b.Text = "schijnt"
            ' In exercise 2 the labels sit at x 166 and 600, over "blijven" and "schijnt".
            lb1a.Location = New Point(166, 10) : lb1a.Size = New Size(73, 25) : lb1b.Location = New Point(600, 10) : lb1b.Size = New Size(71, 25)
            Panel1.Visible = True

            '===================================================================================================================
            '           OEFENING 3
            '===================================================================================================================
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            ' raad0 asks for ten finite verbs among the twenty words loaded below, and raad4
            ' covers a click on a word already chosen.
            raad0.Text = "Klik op de 10 persoonsvormen, " + tbNaam.Text + "." : raad1.Text = "Knap, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Mooi, " + tbNaam.Text + " !   Doe zo voort." : raad3.Text = "Fout, " + tbNaam.Text + " !   Probeer opnieuw." : raad4.Text = "Hierop klikte je al, " + tbNaam.Text + " !"
            ' Words 1 to 10 go to lb1y to lb10y and words 11 to 20 to lb11y to lb20y, all in
            ' Panel2.
            lb1y.Text = "tekende" : lb2y.Text = "verbrandt" : lb3y.Text = "uitgekeken" : lb4y.Text = "wachtte" : lb5y.Text = "verliezen" : lb6y.Text = "verloor" : lb7y.Text = "toegelopen" : lb8y.Text = "beschadigd" : lb9y.Text = "beslissend" : lb10y.Text = "blafte"
            lb11y.Text = "kwispelt" : lb12y.Text = "teruggevonden" : lb13y.Text = "verhuist" : lb14y.Text = "glimmende" : lb15y.Text = "bewonderd" : lb16y.Text = "zingen" : lb17y.Text = "berispend" : lb18y.Text = "doorweekt" : lb19y.Text = "bruisend" : lb20y.Text = "vechten"
            Panel2.Visible = True

            '===================================================================================================================
            '           OEFENING 4
            '===================================================================================================================
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            ' The same twenty tiles are reused; this time the instruction asks for the five
            ' present-tense finite verbs.
            raad0.Text = "Klik op de 5 persoonsvormen in de tegenwoordige tijd, " + tbNaam.Text + "." : raad1.Text = "Zeer goed, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Knap gedaan, " + tbNaam.Text + " !   Doe zo voort." : raad3.Text = "Fout, " + tbNaam.Text + " !   Probeer opnieuw." : raad4.Text = "Hierop klikte je al, " + tbNaam.Text + " !"
            ' Each group of words shows several forms of one verb (bewonderen, branden, kijken,
            ' vechten, vallen), so the pupil must tell the present-tense finite form apart from
            ' the others.
            lb1y.Text = "bewondert" : lb2y.Text = "bewonderd" : lb3y.Text = "bewonderde" : lb4y.Text = "bewonderende" : lb5y.Text = "gebrand" : lb6y.Text = "brandde" : lb7y.Text = "brandt" : lb8y.Text = "brandend" : lb9y.Text = "keek" : lb10y.Text = "gekeken"
            lb11y.Text = "kijk" : lb12y.Text = "kijkend" : lb13y.Text = "vechtend" : lb14y.Text = "vocht" : lb15y.Text = "vecht" : lb16y.Text = "gevochten" : lb17y.Text = "gevallen" : lb18y.Text = "vielen" : lb19y.Text = "vallend" : lb20y.Text = "vallen"
            Panel2.Visible = True

            '===================================================================================================================
            '           OEFENING 5
            '===================================================================================================================
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            ' Only the fill-in exercises 5 and 6 show the explanation and correction buttons that
            ' the reset hid.
            btUitleg.Visible = True : btVerbeter.Visible = True
            ' tb1b starts out filled with dashes, so tb1a is the only empty box in the sentence.
            tb1b.Text = "--------------------"
            raad0.Text = "Kijk bovenaan naar de voorbeelden, " + tbNaam.Text + " !" : raad1.Text = "Proficiat, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Prachtig, " + tbNaam.Text + " !   Doe zo voort." : raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk bovenaan en schrijf het woord nu juist."
            lb11.Text = "   1. Opa  vertelt  nu  een  verhaal  dat  ik  niet  geloof ."
            ' infinitief shows the base form of the verb to be written; the correct-answer block
            ' clears it again.
            infinitief.Text = "vertellen"
            ' tb1a and tb1b sit at the same x positions as the exercise 1 labels but at y 140,
            ' under the sentence in lb11.
            tb1a.Location = New Point(93, 140) : tb1a.Size = New Size(72, 25)
            tb1b.Location = New Point(439, 140) : tb1b.Size = New Size(70, 25)
            Panel3.Visible = True
            ' Focus goes to the first box so the pupil can type at once.
            tb1a.Focus()
            ' This repeats the clearing of the pv fields that the reset block already did in this
            ' tick.
            pv.Text = "" : pvx.Text = "" : pv1.Text = "" : pv2.Text = "" : pv3.Text = "" : pv4.Text = ""
            '===================================================================================================================
            '           OEFENING 6
            '===================================================================================================================
        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            btUitleg.Visible = True : btVerbeter.Visible = True
            tb1b.Text = "--------------------"
            raad0.Text = "Kijk bovenaan naar de voorbeelden, " + tbNaam.Text + " !" : raad1.Text = "Uitstekend, " + tbNaam.Text + " !   Doe zo voort." : raad2.Text = "Schitterend, " + tbNaam.Text + " !   Doe zo voort." : raad3.Text = "Fout, " + tbNaam.Text + " !   Kijk bovenaan en schrijf het woord nu juist."
            ' This sentence has extra spaces around "blijven" compared with exercise 2, which is
            ' why the boxes below sit at x 170 and 609 instead of the label positions 166 and 600.
            lb11.Text = "   1. De  kleuters   blijven   vandaag  lang  spelen  omdat  de  zon  schijnt ."
            infinitief.Text = "blijven"
            tb1a.Location = New Point(170, 140) : tb1a.Size = New Size(73, 25)
            tb1b.Location = New Point(609, 140) : tb1b.Size = New Size(73, 25)
            Panel3.Visible = True
            tb1a.Focus()
            pv.Text = "" : pvx.Text = "" : pv1.Text = "" : pv2.Text = "" : pv3.Text = "" : pv4.Text = ""
        End If

        'Start meegeven selectievak
        If lbTel6.Text = "" Then
            ' An empty lbTel6 text enables Timer2000 on every tick in which it stays empty.
            Timer2000.Enabled = True
        End If

        '**********************************************************************************************************************************************************************
        'bepalen welke geluiden moeten afgespeeld worden na het klikken op de knop "Verbetering"
        '**********************************************************************************************************************************************************************

        If goedx.Visible = True And aan.Visible = True Then
            ' The sound is chosen only while aan is visible, meaning sound is on. goedx is tested
            ' first, so if goedx and foutx were both visible the correct-answer sound would win.
            ' This block must stay above the scoring block, which hides both markers; otherwise no
            ' sound would ever be picked.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout4.wav"
        End If

        '*********************************************************************************************************************************************************************
        'btWissen 
        '*********************************************************************************************************************************************************************
        If fout1.Visible = True Then
            ' The clear button appears only with the fout1 marker; the correct-answer block hides
            ' it again.
            btWissen.Visible = True
        End If

        '*********************************************************************************************************************************************************************
        'Verbeteringen en bijhorende resultaten 
        '*********************************************************************************************************************************************************************
        If goedx.Visible = True Then
            'METTERDAAD juist  --------------------------------------------------------------------------------------------------------------------------------
            goedx.Visible = False : picx.Visible = False : picy.Visible = False
            ' On a correct answer every error marker and the clear button go away, and the answer
            ' hints are reset to their start layout.
            fout1.Visible = False : fout2.Visible = False : fout0.Visible = False : btWissen.Visible = False
            infinitief.Text = ""
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv2.Location = New Point(150, 5) : pv3.Location = New Point(399, 5) : pv4.Location = New Point(349, 5)
            pv4.Size = New Size(21, 34) : raad3c.Location = New Point(792, 575)
            pv4.Visible = False : pv5.Visible = False
            pv0.Text = "" : pv1.Text = "" : pv2.Text = "" : pv3.Text = "" : pv4.Text = "" : pvx.Text = "" : pv.Text = ""
            raad3a.Text = "" : raad3b.Text = "" : raad3c.Text = ""
            ' Each score function runs once per marker appearance, because goedx was hidden
            ' earlier in this same tick; a marker left visible would make the score functions run
            ' on every tick.
            lbGoed.Text = CStr(GoedScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        ElseIf foutx.Visible = True Then
            ' A wrong answer clears only the markers and the praise. The pv answer fields and
            ' infinitief are kept, so the correct form stays on screen.
            foutx.Visible = False : picx.Visible = False : picy.Visible = False
            raad1.Visible = False : raad2.Visible = False : goed1.Visible = False : goed2.Visible = False
            ' The error count, total and op label are refreshed from FoutScore, TotaalScore and
            ' OpScore in that order.
            lbFout.Text = CStr(FoutScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())
        End If


        'Raadcontrole voor zowat GOEDX
        If goed2.Visible = True Then
            ' goed2 is checked before goed1, so if both are visible raad2 is shown. Either praise
            ' case enables Timer2000.
            raad1.Visible = False : raad2.Visible = True
            raad3.Visible = False : raad4.Visible = False
            raad3x.Visible = False : raad3a.Visible = False : raad3b.Visible = False : raad3c.Visible = False
            Timer2000.Enabled = True
        ElseIf goed1.Visible = True Then
            raad2.Visible = False : raad1.Visible = True
            raad3.Visible = False : raad4.Visible = False
            raad3x.Visible = False : raad3a.Visible = False : raad3b.Visible = False : raad3c.Visible = False
            Timer2000.Enabled = True
        End If

        'Raadcontrole voor zowat FOUTX
        If picx.Visible = True Then
            ' picx and picy are hidden by the scoring block whenever goedx or foutx was visible,
            ' so these messages appear only in ticks without an answer marker. The raad4 text set
            ' at exercise start is overwritten here.
            goed1.Visible = False : goed2.Visible = False
            fout0.Visible = False : fout1.Visible = False : fout2.Visible = False
            raad1.Visible = False : raad2.Visible = False
            raad3.Visible = False : raad4.Visible = True
            raad3x.Visible = False : raad3a.Visible = False : raad3b.Visible = False : raad3c.Visible = False
            ' This message covers skipping a finite verb or participle.
            raad4.Text = "    Geen persoonsvormen of deelwoorden overslaan, " + tbNaam.Text + " !"
        ElseIf picy.Visible = True Then
            goed1.Visible = False : goed2.Visible = False
            fout0.Visible = False : fout1.Visible = False : fout2.Visible = False
            raad1.Visible = False : raad2.Visible = False
            raad3.Visible = False : raad4.Visible = True
            raad3x.Visible = False : raad3a.Visible = False : raad3b.Visible = False : raad3c.Visible = False
            ' This message covers a second click on the same word.
            raad4.Text = "Daarop klikte je al, " + tbNaam.Text + "."
        End If

        ' The picx and picy branches hide fout0 to fout2, so in such a tick none of these branches
        ' runs. fout0 shows the raad3x group, fout1 shows raad3 and hides raad4, and fout2 shows
        ' raad3 but leaves raad4 as it was.
        If fout0.Visible = True Then
            raad4.Visible = False
            raad3c.Visible = True : raad3x.Visible = True : raad3a.Visible = True : raad3b.Visible = True
        ElseIf fout1.Visible = True Then
            raad3.Visible = True
            raad4.Visible = False
        ElseIf fout2.Visible = True Then
            raad3.Visible = True
        End If

        '*********************************************************************************************************************************************************************


        'De uitleg  --------------------------------------------------------------------------------------------------------------------------------
        If lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then
            ' The Or test is true when either flag holds anything other than "0", including "" or
            ' "1". For example, lbTel5 "0" with lbTel6 "1" still loads the texts. All seven
            ' explanation texts are reassigned on each tick in which this holds.
            uit1.Text = "Rechts   bovenaan   zie  je  de  infinitief  of  noemvorm  van  de  persoonsvorm die of  " + _
                "het  deelwoord  dat  je  moet  invullen  in  het  lege  vakje  in  de  zin."
            uit2.Text = "Als je het  woord  ingetikt  hebt  én  nagekeken,  druk  je  op  de  ALT-toets samen  met  " + _
                "de letter V  of  je klikt op de verbeterknop."
            ' This text describes the feedback the pupil sees: a box turning blue for a wrong
            ' form, the correct answer in the black boxes, and replacement letters in the yellow
            ' box.
            uit3.Text = "Als  het  vakje  blauw  wordt,  is de persoonsvorm of het deelwoord fout geschreven. Links " + _
                "bovenaan  zie  je  dan  het  goede  antwoord  in  de  zwarte vakken.  Als de  persoonsvorm in de verleden " + _
                "tijd van klank verandert, zie je in het gele vakje de letters die in de plaats van  de letters " + _
                "tussen haakjes moeten komen."
            uit4.Text = "Je  kunt  het  invulvak  leegmaken  door  op  de Alt-toets te drukken samen met de letter " + _
                " G  of   door   op    de   onderste    knop   te   klikken.   Je   kunt   ook   verbeteren   zonder het " + _
                "invulvak leeg te maken."
            uit5.Text = "Als het antwoord nu juist is, knippert de cursor in het volgende vakje. Als alle vakjes in " + _
                "een zin correct ingevuld zijn, verschijnt de volgende zin en kun je verder."
            ' This tip exists because a typed answer longer than the box scrolls its start out of
            ' view.
            uit6.Text = "Als  je  in  een  invulvakje een fout antwoord intikt met meer letters dan het juiste antwoord  " + _
                "wordt  het  begin   van  het  woord  onzichtbaar.  Door enkele keren op de linkerpijltoets  te  drukken  " + _
                "kun je het begin van het woord weer zichtbaar maken."
            uit7.Text = "Als je bij vergissing op de ALT-toets drukte,  kun je niet meer intikken. Door links bovenaan  " + _
                " op   de   ESC-toets   te   drukken,   kun   je  weer  intikken."
        End If

    End Sub

End Class
