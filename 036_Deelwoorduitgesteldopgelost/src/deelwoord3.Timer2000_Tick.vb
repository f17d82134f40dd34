' Advances the four exercise series each time Timer2000 fires, reading the text counters lbTel1 to
' lbTel4 that the menu items set and the values Goed, Totaal and op. After fixing the layout and
' clearing one feedback pair, it handles series 1 (rows revealed, page two at item 11), series 2
' and 3 (focus stepped through the build fields, next sentence at each tenth step) and series 4
' (answer box placed per item). When a counter sits at its end value, 21 or 100, it shows the
' evaluation, stores the result through resultaat_invoegen and picks a picture and message. Some
' blocks rewrite a counter, such as "10" to "11", so later blocks in the same tick see the new
' value.
Partial Public Class deelwoord3
    Inherits System.Windows.Forms.Form

    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' The timer works as a one-shot delay. It is switched off at once, so this handler runs
        ' only once each time the timer is enabled, whatever branch follows.
        Timer2000.Enabled = False

        ' The panels and evaluation labels go to fixed places on every tick. lbEv1, lbEv2 and
        ' lbEv3 share the column at x 599: lbEv1 starts at y 2 and is 300 high, so lbEv2 starts at
        ' 302.
        evaluatiepanel.Location = New Point(9, 25)
        ' webpanel, naampanel and auteurspanel all share the corner (9, 0), while evaluatiepanel
        ' sits 25 pixels lower at (9, 25).
        webpanel.Location = New Point(9, 0)
        naampanel.Location = New Point(9, 0)
        auteurspanel.Location = New Point(9, 0)
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)
        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)
        ' Only one feedback pair is cleared per tick, found in the order goed2, goed1, goed3.
        If goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
        ElseIf goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            ' goed3 is paired with raad2 as well, so raad2 is hidden after either goed2 or goed3.
            raad2.Visible = False
            ' After a goed3 answer, the build fields go back to their default light-yellow
            ' background.
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            stam3a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            voor1.BackColor = Color.LightYellow
            voor2.BackColor = Color.LightYellow
            voor3.BackColor = Color.LightYellow
            ge2.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        End If

        'klikken op volgende
        If lbTel1.Text = "11" Then
            ' Renaming to "11-" first keeps this page reset to a single tick, and the sentence
            ' chain below, which tests for "11-", then writes sentence 11 into row 1 in this same
            ' tick.
            lbTel1.Text = "11-"
            lb1a.ForeColor = Color.Blue
            lb2a.ForeColor = Color.Blue
            lb3a.ForeColor = Color.Blue
            lb4a.ForeColor = Color.Blue
            lb5a.ForeColor = Color.Blue
            lb6a.ForeColor = Color.Blue
            lb7a.ForeColor = Color.Blue
            lb8a.ForeColor = Color.Blue
            lb9a.ForeColor = Color.Blue
            lb10a.ForeColor = Color.Blue
            ' lb1 is recoloured too even though it stays visible, so row 1 already has the
            ' page-two look when sentence 11 is written into it.
            lb1.BackColor = Color.LemonChiffon
            lb2.BackColor = Color.LemonChiffon
            lb3.BackColor = Color.LemonChiffon
            lb4.BackColor = Color.LemonChiffon
            lb5.BackColor = Color.LemonChiffon
            lb6.BackColor = Color.LemonChiffon
            lb7.BackColor = Color.LemonChiffon
            lb8.BackColor = Color.LemonChiffon
            lb9.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon


            ' These are the second-page answer positions. Each row sits 45 px below the one above,
            ' at y = 10 + 45 × (row − 1), so row 10 is at 10 + 405 = 415. Each x and width match
            ' where that page's participle falls in its sentence.
            lb1a.Location = New Point(474, 10)
            ' Rows 1 and 2 show how these places line up with the other series: lb1a at x 474,
            ' width 123, matches tb1 for item 11, and lb2a at x 321, width 92, matches tb2 for
            ' item 12 and pv1a for sentence 2 of series 3.
            lb1a.Size = New Size(123, 25)
            lb2a.Location = New Point(321, 55)
            lb2a.Size = New Size(92, 25)
            lb3a.Location = New Point(331, 100)
            lb3a.Size = New Size(126, 25)
            lb4a.Location = New Point(360, 145)
            lb4a.Size = New Size(87, 25)
            lb5a.Location = New Point(249, 190)
            lb5a.Size = New Size(94, 25)
            lb6a.Location = New Point(465, 235)
            lb6a.Size = New Size(109, 25)
            lb7a.Location = New Point(323, 280)
            lb7a.Size = New Size(102, 25)
            lb8a.Location = New Point(395, 325)
            lb8a.Size = New Size(120, 25)
            lb9a.Location = New Point(528, 370)
            lb9a.Size = New Size(130, 25)
            lb10a.Location = New Point(320, 415)
            lb10a.Size = New Size(100, 25)

            ' Rows 2 to 10 are hidden and emptied. Row 1 stays visible because the "11-" branch
            ' below puts sentence 11 straight into it.
            lb2.Visible = False
            lb3.Visible = False
            lb4.Visible = False
            lb5.Visible = False
            lb6.Visible = False
            lb7.Visible = False
            lb8.Visible = False
            lb9.Visible = False
            lb10.Visible = False

            lb2a.Visible = False
            lb3a.Visible = False
            lb4a.Visible = False
            lb5a.Visible = False
            lb6a.Visible = False
            lb7a.Visible = False
            lb8a.Visible = False
            lb9a.Visible = False
            lb10a.Visible = False

            ' The text is emptied as well as hidden, so a row later shows only what its page-two
            ' branch writes into it.
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""
            lb2.Text = ""
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""
        End If

        ' Items 2 to 10 show the next row of page one. Items 12 to 20 reuse rows 2 to 10 on page
        ' two. Item 11 reuses row 1, which the reset above left visible.
        If lbTel1.Text = "2" Then
            ' Each branch turns on one sentence row and its answer label together. There is no
            ' branch for item 1 or for "1+", so row 1 is written here only for item 11.
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "   2.  Je  hebt  je  weer  wat  ingebeeld , Johan."
            lb2a.Text = "ingebeeld"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "   3.  Is  je  potlood  voldoende  aangepunt  voor  dit  fijne  werk ?"
            lb3a.Text = "aangepunt"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "   4.  Vannacht  is  de  schuur  van  die  boerderij  uitgebrand ."
            lb4a.Text = "uitgebrand"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "   5.  Gisteren  heeft  mijn  nicht  haar  fiets  mooi  opgepoetst ."
            lb5a.Text = "opgepoetst"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "   6.  Onze  buurman  heeft  twee  bomen  omgehakt  in  zijn  tuin."
            lb6a.Text = "omgehakt"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "   7.  Hier  wordt  een  nieuwe  weg  aangelegd ,  weet  vader."
            lb7a.Text = "aangelegd"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "   8.  De  winnaar  werd  langdurig  toegejuicht  door  de menigte."
            lb8a.Text = "toegejuicht"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "   9.  Jammer,  onze  boswandeling  is  uitgesteld  tot  morgen."
            lb9a.Text = "uitgesteld"
        ElseIf lbTel1.Text = "10" Then
            ' Item 10 is the last row of page one. When lbTel1 later reads "11", the page reset
            ' above runs before this chain does.
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = " 10.  Ben  je  nog  eens  teruggekeerd  naar  dat  vakantieoord ?"
            lb10a.Text = "teruggekeerd"
        ElseIf lbTel1.Text = "11-" Then
            ' Sentence 11 overwrites row 1 in place. Its visibility was never changed, so it shows
            ' straight away.
            lb1.Text = " 11.  Tijdens  die  tocht  hebben  de  kinderen  flink  doorgestapt ."
            lb1a.Text = "doorgestapt"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Visible = True
            lb2.Visible = True
            ' Items 12 to 20 switch back on the rows the page reset hid and emptied; for example
            ' item 15 reuses lb5 and lb5a, with lb5a at the page-two place set above.
            lb2.Text = " 12.  Heb  je  dat  vraagstuk  echt  opgelost  zonder  hulp ?"
            lb2a.Text = "opgelost"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = " 13.  Weet  iemand  wie  deze  ruit  stukgegooid  heeft ?"
            lb3a.Text = "stukgegooid"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = " 14.  Heb  je  alle  oefeningen  correct  ingevuld ,  Wim ?"
            lb4a.Text = "ingevuld"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = " 15.  We  hebben  heerlijk  uitgerust  op  de  banken  aan  de  bosrand."
            lb5a.Text = "uitgerust"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = " 16.  Die  herfststorm  van  vannacht  is  eindelijk  uitgeraasd ."
            lb6a.Text = "uitgeraasd"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = " 17.  Dit  prachtige  boek  is  mooi  ingenaaid ."
            lb7a.Text = "ingenaaid"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = " 18.  In een Afrikaans land is een vliegtuig  neergestort  in het oerwoud."
            lb8a.Text = "neergestort"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = " 19.  Na die wolkbreuk hebben de pompiers veel kelders  leeggepompt ."
            lb9a.Text = "leeggepompt"
        ElseIf lbTel1.Text = "20" Then
            ' Item 20 is the last sentence; "21" has no branch here and is the end value the
            ' evaluation below looks for.
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = " 20.  We  hebben  jullie  toch  nog  ingehaald  voor  de  eindstreep."
            lb10a.Text = "ingehaald"
        End If

        ' Runs when this series' counter is past its start and Goed is a whole multiple of 10 from
        ' 10 to 100. It empties every build field, shows all the x controls again and puts focus
        ' back on stam1a. Because it is the first test in the ElseIf chain, no step branch below
        ' runs while Goed holds one of these values.
        If (lbTel2.Text <> "0" And Goed = "10") Or (lbTel2.Text <> "0" And Goed = "20") Or (lbTel2.Text <> "0" And Goed = "30") Or (lbTel2.Text <> "0" And Goed = "40") Or (lbTel2.Text <> "0" And Goed = "50") Or (lbTel2.Text <> "0" And Goed = "60") Or (lbTel2.Text <> "0" And Goed = "70") Or (lbTel2.Text <> "0" And Goed = "80") Or (lbTel2.Text <> "0" And Goed = "90") Or (lbTel2.Text <> "0" And Goed = "100") Then
            ' Focus goes back to the first build field, so the next sentence starts at step 1.
            stam1a.Focus()
            stam1a.Text = ""
            stam2a.Text = ""
            stam3a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            ge2.Text = ""
            pv1a.Text = ""
            voor1.Text = ""
            voor2.Text = ""
            voor3.Text = ""
            ' All eight x controls come back here, and each step branch below hides one of them
            ' again, so within one sentence they disappear one by one.
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True
            stam3x.Visible = True
            ge2x.Visible = True
            voor1x.Visible = True
            voor2x.Visible = True
            voor3x.Visible = True
        ElseIf lbTel2.Text = "2" Or lbTel2.Text = "12" Or lbTel2.Text = "22" Or lbTel2.Text = "32" Or lbTel2.Text = "42" Or lbTel2.Text = "52" Or lbTel2.Text = "62" Or lbTel2.Text = "72" Or lbTel2.Text = "82" Or lbTel2.Text = "92" Then
            ' Focus follows the same last-digit order btWissen_Click clears in, from voor1 at 2 to
            ' pv1a at the tens with "-". For example "32" ends in 2, so voor1x is hidden and voor1
            ' gets focus. Step 1 has no branch; only the reset above focuses stam1a.
            voor1x.Visible = False
            voor1.Focus()
        ElseIf lbTel2.Text = "3" Or lbTel2.Text = "13" Or lbTel2.Text = "23" Or lbTel2.Text = "33" Or lbTel2.Text = "43" Or lbTel2.Text = "53" Or lbTel2.Text = "63" Or lbTel2.Text = "73" Or lbTel2.Text = "83" Or lbTel2.Text = "93" Then
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel2.Text = "4" Or lbTel2.Text = "14" Or lbTel2.Text = "24" Or lbTel2.Text = "34" Or lbTel2.Text = "44" Or lbTel2.Text = "54" Or lbTel2.Text = "64" Or lbTel2.Text = "74" Or lbTel2.Text = "84" Or lbTel2.Text = "94" Then
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel2.Text = "5" Or lbTel2.Text = "15" Or lbTel2.Text = "25" Or lbTel2.Text = "35" Or lbTel2.Text = "45" Or lbTel2.Text = "55" Or lbTel2.Text = "65" Or lbTel2.Text = "75" Or lbTel2.Text = "85" Or lbTel2.Text = "95" Then
            voor2x.Visible = False
            voor2.Focus()
        ElseIf lbTel2.Text = "6" Or lbTel2.Text = "16" Or lbTel2.Text = "26" Or lbTel2.Text = "36" Or lbTel2.Text = "46" Or lbTel2.Text = "56" Or lbTel2.Text = "66" Or lbTel2.Text = "76" Or lbTel2.Text = "86" Or lbTel2.Text = "96" Then
            voor3x.Visible = False
            voor3.Focus()
        ElseIf lbTel2.Text = "7" Or lbTel2.Text = "17" Or lbTel2.Text = "27" Or lbTel2.Text = "37" Or lbTel2.Text = "47" Or lbTel2.Text = "57" Or lbTel2.Text = "67" Or lbTel2.Text = "77" Or lbTel2.Text = "87" Or lbTel2.Text = "97" Then
            ge2.Focus()
            ge2x.Visible = False
        ElseIf lbTel2.Text = "8" Or lbTel2.Text = "18" Or lbTel2.Text = "28" Or lbTel2.Text = "38" Or lbTel2.Text = "48" Or lbTel2.Text = "58" Or lbTel2.Text = "68" Or lbTel2.Text = "78" Or lbTel2.Text = "88" Or lbTel2.Text = "98" Then
            stam3x.Visible = False
            stam3a.Focus()
        ElseIf lbTel2.Text = "9" Or lbTel2.Text = "19" Or lbTel2.Text = "29" Or lbTel2.Text = "39" Or lbTel2.Text = "49" Or lbTel2.Text = "59" Or lbTel2.Text = "69" Or lbTel2.Text = "79" Or lbTel2.Text = "89" Or lbTel2.Text = "99" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel2.Text = "10-" Or lbTel2.Text = "20-" Or lbTel2.Text = "30-" Or lbTel2.Text = "40-" Or lbTel2.Text = "50-" Or lbTel2.Text = "60-" Or lbTel2.Text = "70-" Or lbTel2.Text = "80-" Or lbTel2.Text = "90-" Or lbTel2.Text = "100-" Then
            ' Of all the steps, only the last one empties its field before focusing it.
            pv1a.Text = ""
            pv1a.Focus()
        End If

        'deelwoordvormen/////////////////////////////
        If lbTel2.Text = "10" Then
            ' At each plain tens value the next sentence is loaded and the counter moves on by
            ' one, so the load happens once. Counter 10 × k loads sentence k + 1: "40" loads
            ' sentence 5 with oppoetsen and becomes "41". The step chain above has already run and
            ' has no branch for a plain "40". "100" has no branch here and is left for the
            ' evaluation.
            lbTel2.Text = "11"
            ' pv1a sits at y 330, and its x and width change per sentence so it lines up with the
            ' participle inside zin.
            pv1a.Location = New Point(274, 330)
            pv1a.Size = New Size(100, 25)
            infini.Text = "inbeelden"
            zin.Text = "   2.  Je  hebt  je  weer  wat  ingebeeld , Johan."
            ' stam1a is emptied again even if the reset above already did it, so a new sentence
            ' starts with an empty first field whatever Goed held.
            stam1a.Text = ""
            ' The auxiliary shown goes with the verb: "Ik heb" for verbs taking hebben, "Ik ben"
            ' where the verb takes zijn.
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "20" Then
            ' Each sentence load sets pv1a's place and width, the infinitive, the sentence in zin
            ' and the auxiliary together, so all four have to change as a group when a sentence is
            ' edited.
            lbTel2.Text = "21"
            pv1a.Location = New Point(303, 330)
            pv1a.Size = New Size(110, 25)
            infini.Text = "aanpunten"
            zin.Text = "   3.  Is  je  potlood  voldoende  aangepunt  voor  dit  fijne  werk ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            pv1a.Location = New Point(470, 330)
            pv1a.Size = New Size(110, 25)
            infini.Text = "uitbranden"
            zin.Text = "   4.  Vannacht  is  de  schuur  van  die  boerderij  uitgebrand ."
            stam1a.Text = ""
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel2.Text = "40" Then
            lbTel2.Text = "41"
            pv1a.Location = New Point(476, 330)
            pv1a.Size = New Size(114, 25)
            infini.Text = "oppoetsen"
            zin.Text = "   5.  Gisteren  heeft  mijn  nicht  haar  fiets  mooi  opgepoetst ."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            pv1a.Location = New Point(399, 330)
            pv1a.Size = New Size(106, 25)
            infini.Text = "omhakken"
            zin.Text = "   6.  Onze  buurman  heeft  twee  bomen  omgehakt  in  zijn  tuin."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "60" Then
            lbTel2.Text = "61"
            pv1a.Location = New Point(345, 330)
            pv1a.Size = New Size(107, 25)
            infini.Text = "aanleggen"
            zin.Text = "   7.  Hier  wordt  een  nieuwe  weg  aangelegd ,  weet  vader."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            pv1a.Location = New Point(332, 330)
            pv1a.Size = New Size(116, 25)
            infini.Text = "toejuichen"
            zin.Text = "   8.  De  winnaar  werd  langdurig  toegejuicht  door  de menigte."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "80" Then
            lbTel2.Text = "81"
            pv1a.Location = New Point(370, 330)
            pv1a.Size = New Size(103, 25)
            infini.Text = "uitstellen"
            zin.Text = "   9.  Jammer,  onze  boswandeling  is  uitgesteld  tot  morgen."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            pv1a.Location = New Point(237, 330)
            pv1a.Size = New Size(137, 25)
            infini.Text = "terugkeren"
            zin.Text = " 10.  Ben  je  nog  eens  teruggekeerd  naar  dat  vakantieoord ?"
            stam1a.Text = ""
            ' terugkeren takes zijn in the perfect, hence "Ik ben".
            deelwoord.Text = "Ik  ben"
        End If

        '3
        If (lbTel3.Text <> "0" And Goed = "10") Or (lbTel3.Text <> "0" And Goed = "20") Or (lbTel3.Text <> "0" And Goed = "30") Or (lbTel3.Text <> "0" And Goed = "40") Or (lbTel3.Text <> "0" And Goed = "50") Or (lbTel3.Text <> "0" And Goed = "60") Or (lbTel3.Text <> "0" And Goed = "70") Or (lbTel3.Text <> "0" And Goed = "80") Or (lbTel3.Text <> "0" And Goed = "90") Or (lbTel3.Text <> "0" And Goed = "100") Then
            ' This block repeats the lbTel2 reset and steps for lbTel3. The menu items leave the
            ' unused counter at "0", so normally only one of the two blocks acts on a tick.
            stam1a.Focus()
            stam1a.Text = ""
            stam2a.Text = ""
            stam3a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            ge2.Text = ""
            pv1a.Text = ""
            voor1.Text = ""
            voor2.Text = ""
            voor3.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True
            stam3x.Visible = True
            ge2x.Visible = True
            voor1x.Visible = True
            voor2x.Visible = True
            voor3x.Visible = True
        ElseIf lbTel3.Text = "2" Or lbTel3.Text = "12" Or lbTel3.Text = "22" Or lbTel3.Text = "32" Or lbTel3.Text = "42" Or lbTel3.Text = "52" Or lbTel3.Text = "62" Or lbTel3.Text = "72" Or lbTel3.Text = "82" Or lbTel3.Text = "92" Then
            voor1x.Visible = False
            voor1.Focus()
        ElseIf lbTel3.Text = "3" Or lbTel3.Text = "13" Or lbTel3.Text = "23" Or lbTel3.Text = "33" Or lbTel3.Text = "43" Or lbTel3.Text = "53" Or lbTel3.Text = "63" Or lbTel3.Text = "73" Or lbTel3.Text = "83" Or lbTel3.Text = "93" Then
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel3.Text = "4" Or lbTel3.Text = "14" Or lbTel3.Text = "24" Or lbTel3.Text = "34" Or lbTel3.Text = "44" Or lbTel3.Text = "54" Or lbTel3.Text = "64" Or lbTel3.Text = "74" Or lbTel3.Text = "84" Or lbTel3.Text = "94" Then
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel3.Text = "5" Or lbTel3.Text = "15" Or lbTel3.Text = "25" Or lbTel3.Text = "35" Or lbTel3.Text = "45" Or lbTel3.Text = "55" Or lbTel3.Text = "65" Or lbTel3.Text = "75" Or lbTel3.Text = "85" Or lbTel3.Text = "95" Then
            voor2x.Visible = False
            voor2.Focus()
        ElseIf lbTel3.Text = "6" Or lbTel3.Text = "16" Or lbTel3.Text = "26" Or lbTel3.Text = "36" Or lbTel3.Text = "46" Or lbTel3.Text = "56" Or lbTel3.Text = "66" Or lbTel3.Text = "76" Or lbTel3.Text = "86" Or lbTel3.Text = "96" Then
            voor3x.Visible = False
            voor3.Focus()
        ElseIf lbTel3.Text = "7" Or lbTel3.Text = "17" Or lbTel3.Text = "27" Or lbTel3.Text = "37" Or lbTel3.Text = "47" Or lbTel3.Text = "57" Or lbTel3.Text = "67" Or lbTel3.Text = "77" Or lbTel3.Text = "87" Or lbTel3.Text = "97" Then
            ge2.Focus()
            ge2x.Visible = False
        ElseIf lbTel3.Text = "8" Or lbTel3.Text = "18" Or lbTel3.Text = "28" Or lbTel3.Text = "38" Or lbTel3.Text = "48" Or lbTel3.Text = "58" Or lbTel3.Text = "68" Or lbTel3.Text = "78" Or lbTel3.Text = "88" Or lbTel3.Text = "98" Then
            stam3x.Visible = False
            stam3a.Focus()
        ElseIf lbTel3.Text = "9" Or lbTel3.Text = "19" Or lbTel3.Text = "29" Or lbTel3.Text = "39" Or lbTel3.Text = "49" Or lbTel3.Text = "59" Or lbTel3.Text = "69" Or lbTel3.Text = "79" Or lbTel3.Text = "89" Or lbTel3.Text = "99" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel3.Text = "10-" Or lbTel3.Text = "20-" Or lbTel3.Text = "30-" Or lbTel3.Text = "40-" Or lbTel3.Text = "50-" Or lbTel3.Text = "60-" Or lbTel3.Text = "70-" Or lbTel3.Text = "80-" Or lbTel3.Text = "90-" Or lbTel3.Text = "100-" Then
            pv1a.Text = ""
            pv1a.Focus()
        End If

        'deelwoordvormen//////////////////////////
        If lbTel3.Text = "10" Then
            ' Series 3 reuses sentences 12 to 20 of series 1, numbered 2 to 10. For example "10"
            ' loads the opgelost sentence and places pv1a at x 321, width 92, the same as lb2a on
            ' page two.
            lbTel3.Text = "11"
            pv1a.Location = New Point(321, 330)
            pv1a.Size = New Size(92, 25)
            infini.Text = "oplossen"
            zin.Text = " 2.  Heb  je  dat  vraagstuk  echt  opgelost  zonder  hulp ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            pv1a.Location = New Point(331, 330)
            pv1a.Size = New Size(126, 25)
            infini.Text = "stukgooien"
            zin.Text = " 3.  Weet  iemand  wie  deze  ruit  stukgegooid  heeft ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            pv1a.Location = New Point(363, 330)
            pv1a.Size = New Size(85, 25)
            infini.Text = "invullen"
            zin.Text = " 4.  Heb  je  alle  oefeningen  correct  ingevuld ,  Wim ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "40" Then
            lbTel3.Text = "41"
            pv1a.Location = New Point(249, 330)
            pv1a.Size = New Size(94, 25)
            infini.Text = "uitrusten"
            zin.Text = " 5.  We  hebben  heerlijk  uitgerust  op  de  banken  aan  de  bosrand."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            pv1a.Location = New Point(465, 330)
            pv1a.Size = New Size(109, 25)
            infini.Text = "uitrazen"
            zin.Text = " 6.  Die  herfststorm  van  vannacht  is  eindelijk  uitgeraasd ."
            stam1a.Text = ""
            ' uitrazen is shown with "Ik ben", as neerstorten is below.
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel3.Text = "60" Then
            lbTel3.Text = "61"
            pv1a.Location = New Point(327, 330)
            pv1a.Size = New Size(99, 25)
            infini.Text = "innaaien"
            zin.Text = " 7.  Dit  prachtige  boek  is  mooi  ingenaaid ."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            pv1a.Location = New Point(395, 330)
            pv1a.Size = New Size(120, 25)
            infini.Text = "neerstorten"
            zin.Text = " 8.  In een Afrikaans land is een vliegtuig  neergestort  in het oerwoud."
            stam1a.Text = ""
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel3.Text = "80" Then
            lbTel3.Text = "81"
            pv1a.Location = New Point(528, 330)
            pv1a.Size = New Size(130, 25)
            infini.Text = "leegpompen"
            zin.Text = " 9.  Na die wolkbreuk hebben de pompiers veel kelders  leeggepompt ."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "90" Then
            lbTel3.Text = "91"
            pv1a.Location = New Point(330, 330)
            pv1a.Size = New Size(105, 25)
            infini.Text = "inhalen"
            zin.Text = " 10.  We  hebben  jullie  toch  nog  ingehaald  voor  de  eindstreep."
            stam1a.Text = ""
            ' As in series 2, "100" has no load branch and is left for the evaluation.
            deelwoord.Text = "Ik  heb"
        End If

        'klikken op taalhulp
        If lbTel4.Text = "2" Then
            ' The item's box turns PaleGoldenrod, moves onto its row and takes focus, the row
            ' label gets the sentence and infinitief the verb. Rows sit at y = 90 + 45 × (row −
            ' 1), so tb2 is at 135 and tb10 at 495, each 80 below the matching page-two answer
            ' label of series 1.
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(264, 135)
            tb2.Size = New Size(100, 25)
            tb2.Focus()
            lb2b.Text = "   2.  Je  hebt  je  weer  wat  ingebeeld , Johan."
            ' infinitief is one label shared by all items, so it always shows the verb of the item
            ' set up last.
            infinitief.Text = "inbeelden"
        ElseIf lbTel4.Text = "3" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(293, 180)
            tb3.Size = New Size(110, 25)
            tb3.Focus()
            lb3b.Text = "   3.  Is  je  potlood  voldoende  aangepunt  voor  dit  fijne  werk ?"
            infinitief.Text = "aanpunten"
        ElseIf lbTel4.Text = "4" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(460, 225)
            tb4.Size = New Size(110, 25)
            tb4.Focus()
            lb4b.Text = "   4.  Vannacht  is  de  schuur  van  die  boerderij  uitgebrand ."
            infinitief.Text = "uitbranden"
        ElseIf lbTel4.Text = "5" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(466, 270)
            tb5.Size = New Size(114, 25)
            tb5.Focus()
            lb5b.Text = "   5.  Gisteren  heeft  mijn  nicht  haar  fiets  mooi  opgepoetst ."
            infinitief.Text = "oppoetsen"
        ElseIf lbTel4.Text = "6" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(389, 315)
            tb6.Size = New Size(106, 25)
            tb6.Focus()
            lb6b.Text = "   6.  Onze  buurman  heeft  twee  bomen  omgehakt  in  zijn  tuin."
            infinitief.Text = "omhakken"
        ElseIf lbTel4.Text = "7" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(335, 360)
            tb7.Size = New Size(107, 25)
            tb7.Focus()
            lb7b.Text = "   7.  Hier  wordt  een  nieuwe  weg  aangelegd ,  weet  vader."
            infinitief.Text = "aanleggen"
        ElseIf lbTel4.Text = "8" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(322, 405)
            tb8.Size = New Size(116, 25)
            tb8.Focus()
            lb8b.Text = "   8.  De  winnaar  werd  langdurig  toegejuicht  door  de menigte."
            infinitief.Text = "toejuichen"
        ElseIf lbTel4.Text = "9" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(360, 450)
            tb9.Size = New Size(103, 25)
            tb9.Focus()
            lb9b.Text = "   9.  Jammer,  onze  boswandeling  is  uitgesteld  tot  morgen."
            infinitief.Text = "uitstellen"
        ElseIf lbTel4.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(227, 495)
            tb10.Size = New Size(137, 25)
            tb10.Focus()
            lb10b.Text = " 10.  Ben  je  nog  eens  teruggekeerd  naar  dat  vakantieoord ?"
            infinitief.Text = "terugkeren"
        ElseIf lbTel4.Text = "11" Then
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New Point(474, 90)
            tb1.Size = New Size(123, 25)
            tb1.Focus()
            lb1b.Text = " 11.  Tijdens  die  tocht  hebben  de  kinderen  flink  doorgestapt ."
            infinitief.Text = "doorstappen"
        ElseIf lbTel4.Text = "12" Then
            ' Items 12 to 20 bring tb2 to tb10 back from 1 × 1 at (3, 0) with a new x and width
            ' for the page-two sentence; item 12 uses x 321 and width 92, where item 2 used 264
            ' and 100.
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(321, 135)
            tb2.Size = New Size(92, 25)
            tb2.Focus()
            lb2b.Text = " 12.  Heb  je  dat  vraagstuk  echt  opgelost  zonder  hulp ?"
            infinitief.Text = "oplossen"
        ElseIf lbTel4.Text = "13" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(331, 180)
            tb3.Size = New Size(126, 25)
            tb3.Focus()
            lb3b.Text = " 13.  Weet  iemand  wie  deze  ruit  stukgegooid  heeft ?"
            infinitief.Text = "stukgooien"
        ElseIf lbTel4.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(363, 225)
            tb4.Size = New Size(85, 25)
            tb4.Focus()
            lb4b.Text = " 14.  Heb  je  alle  oefeningen  correct  ingevuld ,  Wim ?"
            infinitief.Text = "invullen"
        ElseIf lbTel4.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(249, 270)
            tb5.Size = New Size(94, 25)
            tb5.Focus()
            lb5b.Text = " 15.  We  hebben  heerlijk  uitgerust  op  de  banken  aan  de  bosrand."
            infinitief.Text = "uitrusten"
        ElseIf lbTel4.Text = "16" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(465, 315)
            tb6.Size = New Size(109, 25)
            tb6.Focus()
            lb6b.Text = " 16.  Die  herfststorm  van  vannacht  is  eindelijk  uitgeraasd ."
            infinitief.Text = "uitrazen"
        ElseIf lbTel4.Text = "17" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(327, 360)
            tb7.Size = New Size(99, 25)
            tb7.Focus()
            lb7b.Text = " 17.  Dit  prachtige  boek  is  mooi  ingenaaid ."
            infinitief.Text = "innaaien"
        ElseIf lbTel4.Text = "18" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(395, 405)
            tb8.Size = New Size(120, 25)
            tb8.Focus()
            lb8b.Text = " 18.  In een Afrikaans land is een vliegtuig  neergestort  in het oerwoud."
            infinitief.Text = "neerstorten"
        ElseIf lbTel4.Text = "19" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(528, 450)
            tb9.Size = New Size(130, 25)
            tb9.Focus()
            lb9b.Text = " 19.  Na die wolkbreuk hebben de pompiers veel kelders  leeggepompt ."
            infinitief.Text = "leegpompen"
        ElseIf lbTel4.Text = "20" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(229, 495)
            tb10.Size = New Size(133, 25)
            tb10.Focus()
            lb10b.Text = " 20.  We  hebben  jullie  toch  nog  ingehaald  voor  de  eindstreep."
            ' "21" has no branch here; it is the end value the evaluation below checks for this
            ' series.
            infinitief.Text = "inhalen"
        End If

        ' Here the setup chain runs before the page reset, the opposite of lbTel1. tb1 therefore
        ' keeps its sentence-11 position and colour, while tb2 to tb10 are moved to (3, 0) and
        ' shrunk to 1 × 1.
        If lbTel4.Text = "11" Then
            ' The rename keeps this reset to one tick. btWissen_Click clears tb1 for "11-", and
            ' the setup chain above has no branch for "11-", so tb1 keeps its place.
            lbTel4.Text = "11-"
            tb1.BackColor = Color.PaleGoldenrod
            ' Only tb1 stays PaleGoldenrod; the other boxes go back to LemonChiffon until the item
            ' that uses each of them comes round.
            tb2.BackColor = Color.LemonChiffon
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LemonChiffon
            tb6.BackColor = Color.LemonChiffon
            tb7.BackColor = Color.LemonChiffon
            tb8.BackColor = Color.LemonChiffon
            tb9.BackColor = Color.LemonChiffon
            tb10.BackColor = Color.LemonChiffon

            ' The boxes stay visible, but only as single pixels in the corner, until an item 12 to
            ' 20 branch above gives each its size and place back.
            tb2.Location = New Point(3, 0)
            tb3.Location = New Point(3, 0)
            tb4.Location = New Point(3, 0)
            tb5.Location = New Point(3, 0)
            tb6.Location = New Point(3, 0)
            tb7.Location = New Point(3, 0)
            tb8.Location = New Point(3, 0)
            tb9.Location = New Point(3, 0)
            tb10.Location = New Point(3, 0)
            tb2.Size = New Size(1, 1)
            tb3.Size = New Size(1, 1)
            tb4.Size = New Size(1, 1)
            tb5.Size = New Size(1, 1)
            tb6.Size = New Size(1, 1)
            tb7.Size = New Size(1, 1)
            tb8.Size = New Size(1, 1)
            tb9.Size = New Size(1, 1)
            tb10.Size = New Size(1, 1)
            ' The sentence labels for rows 2 to 10 are emptied; lb1b keeps sentence 11, written by
            ' the item-11 branch above.
            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""
            ' All answer boxes and pv1 to pv3 are emptied, so no page-one input is still there
            ' when page two starts.
            tb1.Text = ""
            tb2.Text = ""
            tb3.Text = ""
            tb4.Text = ""
            tb5.Text = ""
            tb6.Text = ""
            tb7.Text = ""
            tb8.Text = ""
            tb9.Text = ""
            tb10.Text = ""
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
        End If


        'evaluatieonderdeel ///////////////////////////////////////////////////////////////

        If (lbTel1.Text = "21" And Totaal = "20" And op >= "23") Or (lbTel2.Text = "100" And Totaal = "100" And op >= "105") Or (lbTel3.Text = "100" And Totaal = "100" And op >= "105") Or (lbTel4.Text = "21" And Totaal = "20" And op >= "23") Then
            ' The fail test needs the counter at its end value, Totaal at the series size, and op
            ' at least 3 above Totaal in the 20-item series (23) or 5 above in the 100-step series
            ' (105). For example Totaal 100 with op 104 passes and op 105 fails.
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            ' The sound file comes from a fixed absolute path, so it only plays where that folder
            ' exists.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "100" Or lbTel3.Text = "100" Or lbTel4.Text = "21" Then
            ' Any finished series that did not meet the fail test above falls through to here and
            ' gets "+".
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' This must come after voldoende is set above, because voldoende.Text is stored with the
        ' result. Goed, Fout and the pupil's names from tbFam and tbNaam are stored as they stand.
        If lbTel1.Text = "21" Then
            ' The first argument is a fixed title for each series, and the family name goes before
            ' the first name. Only the first end counter found in the order lbTel1 to lbTel4 is
            ' stored, so at most one call is made per tick.
            resultaat_invoegen("1. VD INGEVULD EN OMGEHAKT -- op vd klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "100" Then
            resultaat_invoegen("2. VD UITGEBRAND EN NEERGESTORT -- vd samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "100" Then
            resultaat_invoegen("3. VD AANGELEGD EN LEEGGEPOMPT -- vd samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4. VD OPGEPOETST EN TERUGGEKEERD -- vd invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        ' The picture and praise text go by op above Totaal. For example, Totaal 20 with op 22
        ' gives picFier and "Twee fouten". In the 100-step series one error still gives picBlij,
        ' while in the 20-item series it gives picFier. lbEv3 names the next menu item, or the
        ' same item again after too many errors.
        If (lbTel1.Text = "21" And Totaal = "20" And op = "20") Then
            picBlij.Visible = True
            ' lbEv1 holds the praise and lbEv3 the next instruction; lbEv2, filled with the first
            ' name when the name is accepted, sits between them at y 302.
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf (lbTel1.Text = "21" And Totaal = "20" And op = "21") Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf (lbTel1.Text = "21" And Totaal = "20" And op = "22") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op >= "23" Then
            ' Each series' picSip test is the same as its test in the "-" branch above, so picSip
            ' always comes with voldoende "-".
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf (lbTel2.Text = "100" And Totaal = "100" And op = "100") Then
            ' The 100-step series have wider bands: op 100 or 101 gives picBlij, 102 to 104
            ' picFier and 105 or more picSip, against 20, 21 to 22 and 23 or more in the 20-item
            ' series.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "100" And Totaal = "100" And op = "101") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "100" And Totaal = "100" And op = "102") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "100" And Totaal = "100" And op = "103") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "100" And Totaal = "100" And op = "104") Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "100" And op >= "105" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf (lbTel3.Text = "100" And Totaal = "100" And op = "100") Then
            ' Series 3 uses the same bands and pictures as series 2; only the menu number named in
            ' lbEv3 differs.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "100" And Totaal = "100" And op = "101") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "100" And Totaal = "100" And op = "102") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "100" And Totaal = "100" And op = "103") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "100" And Totaal = "100" And op = "104") Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "100" And op >= "105" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf (lbTel4.Text = "21" And Totaal = "20" And op = "20") Then
            ' Series 4 comes last, so a pass tells the pupil they may stop instead of naming
            ' another menu number.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf (lbTel4.Text = "21" And Totaal = "20" And op = "21") Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf (lbTel4.Text = "21" And Totaal = "20" And op = "22") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If

    End Sub

End Class
