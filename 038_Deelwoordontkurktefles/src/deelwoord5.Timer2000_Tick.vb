' Runs the step-by-step flow of four participle exercises on one form from a single timer tick.
' Each tick first clears whichever feedback label the last answer left up. It then reads the text
' counters lbTel1 to lbTel4 to decide what comes next: a new sentence row or answer box is loaded,
' an x or y label is hidden as the next input field takes focus, or, at a sentence boundary, the
' counter moves on and the next sentence is put in place. The shared score Goed marks sentence
' ends in exercises 2 and 3, while op and Totaal decide the verdict once a counter reaches its end
' value. The order of the blocks matters, because later blocks read counter values and colours
' that earlier blocks in the same tick have just written.
Partial Public Class deelwoord5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every block keys on one exercise's counter text, so one handler serves all four exercises. A
    ''' counter at "0" takes part in none of the Goed threshold tests, which ties the shared Goed
    ''' score to the exercise in progress. A counter value that no branch names falls through every
    ''' block and leaves the form as the feedback reset left it.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' The timer switches itself off, so each answer's feedback stays up for exactly one
        ' interval. This handler then clears it and prepares the next step.
        Timer2000.Enabled = False
        ' Only the first visible feedback label is handled per tick, checked in the order goed2,
        ' goed1, goed3a, goed3b.
        If goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
        ElseIf goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
        ElseIf goed3a.Visible = True Then
            ' goed3a goes with the a-suffixed fields that the lbTel3 chain focuses one by one, so
            ' its reset repaints all thirteen of them, pv1a included.
            goed3a.Visible = False
            raad2.Visible = False
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            stam3a.BackColor = Color.LightYellow
            voor1.BackColor = Color.LightYellow
            voor2.BackColor = Color.LightYellow
            voor3.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            uitgang3a.BackColor = Color.LightYellow
            ge2.BackColor = Color.LightYellow
            ge3.BackColor = Color.LightYellow
            naamw3.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        ElseIf goed3b.Visible = True Then
            ' goed3b goes with the b-suffixed fields of the lbTel2 chain. That exercise has no
            ' voor fields, so ten fields are repainted here against thirteen in the goed3a branch.
            goed3b.Visible = False
            raad2.Visible = False
            stam1b.BackColor = Color.LightYellow
            stam2b.BackColor = Color.LightYellow
            stam3b.BackColor = Color.LightYellow
            uitgang1b.BackColor = Color.LightYellow
            uitgang2b.BackColor = Color.LightYellow
            uitgang3b.BackColor = Color.LightYellow
            ' Unlike the other fields, ge2b and ge3b get LemonChiffon here. The Goed = 48 block
            ' further down gives them LightYellow.
            ge2b.BackColor = Color.LemonChiffon
            ge3b.BackColor = Color.LemonChiffon
            naamw3b.BackColor = Color.LightYellow
            pv1b.BackColor = Color.LightYellow
        End If

        ' From sentence 11 on, the first row is reused. Rows 2–10 are hidden and emptied, and
        ' every lbNa moves to the participle of sentences 11–20. Rewriting the counter to "11-"
        ' lets the chain below load sentence 11 into lb1 in this same tick. It also stops this
        ' reset from matching "11" again.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "11-"
            ' All ten participle labels turn blue, lb1a included, since row 1 stays on screen and
            ' carries sentence 11. Rows 2–10 get the colour before they are hidden, so they
            ' already have it when sentences 12–20 show them.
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
            ' The sentence labels get a LemonChiffon background for the whole second half of
            ' exercise 1.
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
            ' Rows are 45 pixels apart: lbNa sits at y = 10 + 45 × (N − 1), so lb5a is at 190. The
            ' x and width values follow the participle's place in that row's sentence text.
            lb1a.Location = New System.Drawing.Point(314, 10)
            lb1a.Size = New System.Drawing.Size(100, 25)
            lb2a.Location = New System.Drawing.Point(377, 55)
            lb2a.Size = New System.Drawing.Size(116, 25)
            lb3a.Location = New System.Drawing.Point(129, 100)
            lb3a.Size = New System.Drawing.Size(120, 25)
            lb4a.Location = New System.Drawing.Point(80, 145)
            lb4a.Size = New System.Drawing.Size(123, 25)
            lb5a.Location = New System.Drawing.Point(217, 190)
            lb5a.Size = New System.Drawing.Size(136, 25)
            lb6a.Location = New System.Drawing.Point(112, 235)
            lb6a.Size = New System.Drawing.Size(130, 25)
            lb7a.Location = New System.Drawing.Point(309, 280)
            lb7a.Size = New System.Drawing.Size(98, 25)
            lb8a.Location = New System.Drawing.Point(441, 325)
            lb8a.Size = New System.Drawing.Size(102, 25)
            lb9a.Location = New System.Drawing.Point(351, 370)
            lb9a.Size = New System.Drawing.Size(90, 25)
            lb10a.Location = New System.Drawing.Point(136, 415)
            lb10a.Size = New System.Drawing.Size(104, 25)
            ' Row 1 is the only row left visible. Rows 2–10 come back one per counter step, each
            ' in its own branch of the sentence chain below, so the second half builds up down the
            ' form just as the first half did.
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
            ' Both the participle labels and the sentence labels are emptied, so a hidden row
            ' keeps nothing from sentences 2–10 until its second-half branch writes sentence 12 to
            ' 20 into it.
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
        ' Counter n shows row n for sentences 2–10 and row n − 10 for sentences 12–20. Each lbNa
        ' holds the participle of its sentence.
        If lbTel1.Text = "2" Then
            ' Each branch shows and fills its own row and participle label but never hides the
            ' previous row, so rows 1 to N stay on screen together. Counter "2", for instance,
            ' adds row 2 under row 1 with lb2a holding verbrande.
            lb2a.Visible = True
            lb2.Visible = True
            ' The lbNa positions depend on the exact text of the row, including its double spaces.
            ' Editing a sentence moves its participle away from the box.
            lb2.Text = "   2. De  zwaar  verbrande  man  huilde  van  de  pijn."
            lb2a.Text = "verbrande"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "   3. Broer  was  fier  over  zijn  gelukte  goocheltruc."
            lb3a.Text = "gelukte"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "   4. Jan  haalt  onmiddellijk  de  verbeterde  huistaken  op."
            lb4a.Text = "verbeterde"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "   5. Doe  vlug  je  doorweekte  kleren  uit, zegt  tante."
            lb5a.Text = "doorweekte"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "   6. De  politie  is  op  zoek  naar  de  ontsnapte  gevangene."
            lb6a.Text = "ontsnapte"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "   7. De  rode  wijn  in  die  ontkurkte  fles  is  niet  meer  goed."
            lb7a.Text = "ontkurkte"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "   8. Na  een  tijdje  opende  het  geredde  meisje  haar  ogen."
            lb8a.Text = "geredde"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "   9. De  gehaaste  voetganger  struikelde  bijna over zijn eigen voeten."
            lb9a.Text = "gehaaste"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = " 10. Wie  beschadigde  al  die  geparkeerde  wagens  in  onze  straat ?"
            lb10a.Text = "geparkeerde"
        ElseIf lbTel1.Text = "11-" Then
            ' Sentence 11 is written into row 1, which stays visible from the first half.
            lb1.Text = " 11. Dat  is  inderdaad  een  veel  gehoorde  klacht,  antwoordde  hij."
            ' lb1a's place for this word, (314, 10) at width 100, comes from the reset block
            ' above, which runs earlier in the same tick.
            lb1a.Text = "gehoorde"
        ElseIf lbTel1.Text = "12" Then
            ' From 12 on, each row is shown again after the reset hid it. lb2a keeps the (377, 55)
            ' place set there, which is where ingebeelde falls in this text.
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = " 12. Sommige  mensen  lijden  aan  een  ingebeelde  ziekte."
            lb2a.Text = "ingebeelde"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = " 13. Van  het  uitgebrande  huis  blijft  niet  veel  over."
            lb3a.Text = "uitgebrande"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = " 14. De  toegejuichte  renner  steekt  de  armen  in  de lucht."
            lb4a.Text = "toegejuichte"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = " 15. Ik  tel  wel  twintig  stukgegooide  ruiten  in  dit  gebouw."
            lb5a.Text = "stukgegooide"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = " 16. In  het  neergestorte  vliegtuig  vond  men  alleen  doden."
            lb6a.Text = "neergestorte"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = " 17. In  luilekkerland  vliegen  de  gebraden  kippen  zo  in   je  mond."
            lb7a.Text = "gebraden"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = " 18. Na  een  bommelding  legde  men  de  pas  begonnen  wedstrijd  stil."
            lb8a.Text = "begonnen"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = " 19. In  het  politiebureau  kun  je  de  gestolen  goederen gaan bekijken."
            lb9a.Text = "gestolen"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = " 20. Mijn  pas  overleden  oma  was  net  geen  negentig  jaar."
            lb10a.Text = "overleden"
        End If

        ' The Goed thresholds rise by 8 up to 48 and by 10 after that. Sentences 1–6 therefore
        ' take eight steps and sentences 7–10 take ten: 6 × 8 + 4 × 10 = 88, the Totaal checked at
        ' the end. And binds tighter than Or, so each pair reads (lbTel2 not "0" And Goed = n). On
        ' a hit, every y overlay is shown again, all fields are emptied and focus returns to
        ' stam1b.
        If lbTel2.Text <> "0" And Goed = 8 Or lbTel2.Text <> "0" And Goed = 16 Or lbTel2.Text <> "0" And Goed = 24 Or lbTel2.Text <> "0" And Goed = 32 Or lbTel2.Text <> "0" And Goed = 40 Or lbTel2.Text <> "0" And Goed = 48 Or lbTel2.Text <> "0" And Goed = 58 Or lbTel2.Text <> "0" And Goed = 68 Or lbTel2.Text <> "0" And Goed = 78 Or lbTel2.Text <> "0" And Goed = 88 Then
            ' This threshold test is the first branch of the chain, so on a tick where Goed lands
            ' on a sentence total no field step is taken, whatever the counter says. Focus goes
            ' back to stam1b, which has no y label and is the first field of every sentence. The
            ' eight y labels are shown again so each can be lifted at its own step below.
            stam1b.Focus()
            stam2y.Visible = True
            stam3y.Visible = True
            uitgang1y.Visible = True
            uitgang2y.Visible = True
            uitgang3y.Visible = True
            ge2y.Visible = True
            ge3y.Visible = True
            naamw3y.Visible = True
            stam1b.Text = ""
            stam2b.Text = ""
            stam3b.Text = ""
            uitgang1b.Text = ""
            uitgang2b.Text = ""
            uitgang3b.Text = ""
            ge2b.Text = ""
            ge3b.Text = ""
            naamw3b.Text = ""
            pv1b.Text = ""
        ElseIf lbTel2.Text = "2" Or lbTel2.Text = "12" Or lbTel2.Text = "22" Or lbTel2.Text = "32" Or lbTel2.Text = "42" Or lbTel2.Text = "52" Or lbTel2.Text = "62" Or lbTel2.Text = "72" Or lbTel2.Text = "82" Or lbTel2.Text = "92" Then
            uitgang1y.Visible = False
            uitgang1b.Focus()
        ElseIf lbTel2.Text = "63" Or lbTel2.Text = "73" Or lbTel2.Text = "83" Or lbTel2.Text = "93" Then
            ge2y.Visible = False
            ge2b.Focus()
        ElseIf lbTel2.Text = "3" Or lbTel2.Text = "13" Or lbTel2.Text = "23" Or lbTel2.Text = "33" Or lbTel2.Text = "43" Or lbTel2.Text = "53" Or lbTel2.Text = "64" Or lbTel2.Text = "74" Or lbTel2.Text = "84" Or lbTel2.Text = "94" Then
            stam2y.Visible = False
            stam2b.Focus()
        ElseIf lbTel2.Text = "4" Or lbTel2.Text = "14" Or lbTel2.Text = "24" Or lbTel2.Text = "34" Or lbTel2.Text = "44" Or lbTel2.Text = "54" Or lbTel2.Text = "65" Or lbTel2.Text = "75" Or lbTel2.Text = "85" Or lbTel2.Text = "95" Then
            uitgang2y.Visible = False
            uitgang2b.Focus()
        ElseIf lbTel2.Text = "66" Or lbTel2.Text = "76" Or lbTel2.Text = "86" Or lbTel2.Text = "96" Then
            ge3y.Visible = False
            ge3b.Focus()
        ElseIf lbTel2.Text = "5" Or lbTel2.Text = "15" Or lbTel2.Text = "25" Or lbTel2.Text = "35" Or lbTel2.Text = "45" Or lbTel2.Text = "55" Or lbTel2.Text = "67" Or lbTel2.Text = "77" Or lbTel2.Text = "87" Or lbTel2.Text = "97" Then
            stam3y.Visible = False
            stam3b.Focus()
        ElseIf lbTel2.Text = "6" Or lbTel2.Text = "16" Or lbTel2.Text = "26" Or lbTel2.Text = "36" Or lbTel2.Text = "46" Or lbTel2.Text = "56" Or lbTel2.Text = "68" Or lbTel2.Text = "78" Or lbTel2.Text = "88" Or lbTel2.Text = "98" Then
            uitgang3y.Visible = False
            uitgang3b.Focus()
        ElseIf lbTel2.Text = "7" Or lbTel2.Text = "17" Or lbTel2.Text = "27" Or lbTel2.Text = "37" Or lbTel2.Text = "47" Or lbTel2.Text = "57" Or lbTel2.Text = "69" Or lbTel2.Text = "79" Or lbTel2.Text = "89" Or lbTel2.Text = "99" Then
            ' naamw3 is the step just before pv in every sentence: offset 7 in sentences 1–6 and
            ' offset 9 in sentences 7–10.
            naamw3y.Visible = False
            naamw3b.Focus()
        ElseIf lbTel2.Text = "8" Or lbTel2.Text = "18" Or lbTel2.Text = "28" Or lbTel2.Text = "38" Or lbTel2.Text = "48" Or lbTel2.Text = "58" Or lbTel2.Text = "70-" Or lbTel2.Text = "80-" Or lbTel2.Text = "90-" Or lbTel2.Text = "100-" Then
            ' The pv step is the last of a sentence, and pv1b is emptied before it takes focus.
            ' For sentences 7–10 it is keyed on "70-", "80-", "90-" and "100-", which differ from
            ' the plain "70", "80", "90" and "100" that the boundary block and the end tests below
            ' act on.
            pv1b.Text = ""
            pv1b.Focus()
        End If

        ' Goed is 48 when the sentence-7 threshold is reached. This runs after the goed3b reset
        ' above, which tints ge2b and ge3b LemonChiffon, so at that point the two ge fields switch
        ' to LightYellow.
        If lbTel2.Text <> "0" And Goed = 48 Then
            ge2b.BackColor = Color.LightYellow
            ge3b.BackColor = Color.LightYellow
        End If

        ' The counter is bumped from n0 to n1 here, after the step chain above has already run on
        ' the old value. As a result, the threshold clearing and the loading of the next sentence
        ' happen in the same tick.
        If lbTel2.Text = "10" Then
            ' Each boundary moves the counter from n0 to n1, the first step of the next sentence,
            ' and writes the sentence into zin1b and the verb into infini1b. pv1b's x and width
            ' follow the word, not the sentence number. Exercise 2 runs the sentences in its own
            ' order, so verbrande is sentence 2 here at x 157, width 106, while exercise 4 places
            ' tb2 for the same word at x 147 with the same width.
            lbTel2.Text = "11"
            pv1b.Location = New System.Drawing.Point(157, 330)
            pv1b.Size = New System.Drawing.Size(106, 25)
            ' pv1b always stays at y 330; only its x and width follow the participle in zin1b.
            ' deelwoord1b holds the auxiliary the verb takes in the perfect, ben or heb.
            infini1b.Text = "verbranden"
            zin1b.Text = "   2. De  zwaar  verbrande  man  huilde  van  de  pijn."
            stam1b.Text = ""
            deelwoord1b.Text = "Ik  ben"
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            pv1b.Location = New System.Drawing.Point(259, 330)
            pv1b.Size = New System.Drawing.Size(98, 25)
            infini1b.Text = "ontkurken"
            zin1b.Text = "   3. De  rode  wijn  in  die  ontkurkte  fles  is  niet  meer  goed."
            stam1b.Text = ""
            deelwoord1b.Text = "Ik  heb"
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            pv1b.Location = New System.Drawing.Point(308, 330)
            pv1b.Size = New System.Drawing.Size(112, 25)
            infini1b.Text = "verbeteren"
            zin1b.Text = "   4. Jan  haalt  onmiddellijk  de  verbeterde  huistaken  op."
            stam1b.Text = ""
            deelwoord1b.Text = "Ik  heb"
        ElseIf lbTel2.Text = "40" Then
            lbTel2.Text = "41"
            pv1b.Location = New System.Drawing.Point(180, 330)
            pv1b.Size = New System.Drawing.Size(121, 25)
            infini1b.Text = "doorweken"
            zin1b.Text = "   5. Doe  vlug  je  doorweekte  kleren  uit, zegt  tante."
            stam1b.Text = ""
            deelwoord1b.Text = "Ik  ben"
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            pv1b.Location = New System.Drawing.Point(366, 330)
            pv1b.Size = New System.Drawing.Size(104, 25)
            infini1b.Text = "ontsnappen"
            zin1b.Text = "   6. De  politie  is  op  zoek  naar  de  ontsnapte  gevangene."
            stam1b.Text = ""
            deelwoord1b.Text = "Ik  ben"
        ElseIf lbTel2.Text = "60" Then
            lbTel2.Text = "61"
            pv1b.Location = New System.Drawing.Point(302, 330)
            pv1b.Size = New System.Drawing.Size(80, 25)
            infini1b.Text = "lukken"
            zin1b.Text = "   7. Broer  was  fier  over  zijn  gelukte  goocheltruc."
            stam1b.Text = ""
            deelwoord1b.Text = "Ik  ben"
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            pv1b.Location = New System.Drawing.Point(313, 330)
            pv1b.Size = New System.Drawing.Size(88, 25)
            infini1b.Text = "redden"
            zin1b.Text = "   8. Na  een  tijdje  opende  het  geredde  meisje  haar  ogen."
            stam1b.Text = ""
            deelwoord1b.Text = "Ik  heb"
            ' Within this handler lidw1b is written only for sentences 8 and 9; the other
            ' sentences leave it as it is.
            lidw1b.Text = " het"
        ElseIf lbTel2.Text = "80" Then
            lbTel2.Text = "81"
            pv1b.Location = New System.Drawing.Point(90, 330)
            pv1b.Size = New System.Drawing.Size(102, 25)
            infini1b.Text = "haasten"
            zin1b.Text = "   9. De  gehaaste  voetganger  struikelde  bijna over zijn eigen voeten."
            stam1b.Text = ""
            deelwoord1b.Text = "Ik  ben"
            lidw1b.Text = " de"
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            pv1b.Location = New System.Drawing.Point(300, 330)
            pv1b.Size = New System.Drawing.Size(128, 25)
            infini1b.Text = "parkeren"
            zin1b.Text = " 10. Wie  beschadigde  al  die  geparkeerde  wagens  in  onze  straat ?"
            stam1b.Text = ""
            deelwoord1b.Text = "Ik  heb"
        End If
        ' The Goed thresholds rise by 13, 13, 13, 13, 13, 10, 7, 7, 5, 5. That is 13 steps for
        ' sentences 1–5, 10 for sentence 6, 7 for sentences 7–8 and 5 for sentences 9–10: 5 × 13 +
        ' 10 + 2 × 7 + 2 × 5 = 99, the Totaal checked at the end.
        If lbTel3.Text <> "0" And Goed = 13 Or lbTel3.Text <> "0" And Goed = 26 Or lbTel3.Text <> "0" And Goed = 39 Or lbTel3.Text <> "0" And Goed = 52 Or lbTel3.Text <> "0" And Goed = 65 Or lbTel3.Text <> "0" And Goed = 75 Or lbTel3.Text <> "0" And Goed = 82 Or lbTel3.Text <> "0" And Goed = 89 Or lbTel3.Text <> "0" And Goed = 94 Or lbTel3.Text <> "0" And Goed = 99 Then
            ' The a fields get the same treatment as the b fields in exercise 2: focus goes back
            ' to stam1a, all eleven x labels are shown again and all thirteen fields are emptied.
            ' As a worked example, sentence 6 adds 10 to the 65 reached after sentences 1–5, so
            ' Goed = 75 closes it.
            stam1a.Focus()
            stam2x.Visible = True
            stam3x.Visible = True
            voor1x.Visible = True
            voor2x.Visible = True
            voor3x.Visible = True
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            uitgang3x.Visible = True
            ge2x.Visible = True
            ge3x.Visible = True
            naamw3x.Visible = True
            stam1a.Text = ""
            stam2a.Text = ""
            stam3a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            uitgang3a.Text = ""
            ge2.Text = ""
            ge3.Text = ""
            voor1.Text = ""
            voor2.Text = ""
            voor3.Text = ""
            naamw3.Text = ""
            pv1a.Text = ""
        ElseIf lbTel3.Text = "2" Or lbTel3.Text = "22" Or lbTel3.Text = "42" Or lbTel3.Text = "62" Or lbTel3.Text = "82" Or lbTel3.Text = "102" Then
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel3.Text = "3" Or lbTel3.Text = "23" Or lbTel3.Text = "43" Or lbTel3.Text = "63" Or lbTel3.Text = "83" Then
            voor1x.Visible = False
            voor1.Focus()
        ElseIf lbTel3.Text = "4" Or lbTel3.Text = "24" Or lbTel3.Text = "44" Or lbTel3.Text = "64" Or lbTel3.Text = "84" Then
            voor2x.Visible = False
            voor2.Focus()
        ElseIf lbTel3.Text = "5" Or lbTel3.Text = "25" Or lbTel3.Text = "45" Or lbTel3.Text = "65" Or lbTel3.Text = "85" Or lbTel3.Text = "103" Or lbTel3.Text = "122" Or lbTel3.Text = "142" Then
            ' Later sentences drop fields, so their offsets shift. Sentence 6 (block 100) drops
            ' voor and has ge2 at 103. Sentences 7 and 8 (blocks 120 and 140) also drop uitgang
            ' and have ge2 at 122 and 142. Sentences 9 and 10 have no ge step at all.
            ge2.Focus()
            ge2x.Visible = False
        ElseIf lbTel3.Text = "6" Or lbTel3.Text = "26" Or lbTel3.Text = "46" Or lbTel3.Text = "66" Or lbTel3.Text = "86" Or lbTel3.Text = "104" Or lbTel3.Text = "123" Or lbTel3.Text = "143" Or lbTel3.Text = "162" Or lbTel3.Text = "182" Then
            ' stam2, stam3, naamw3 and pv have a step in every sentence, so their lists cover all
            ' ten blocks. For stam2 that is offset 6 in blocks 0–80, then 104, 123, 143, 162 and
            ' 182.
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel3.Text = "7" Or lbTel3.Text = "27" Or lbTel3.Text = "47" Or lbTel3.Text = "67" Or lbTel3.Text = "87" Or lbTel3.Text = "105" Then
            ' uitgang2 lists only six values, blocks 0–80 and 100, because sentences 7–10 drop the
            ' uitgang fields.
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel3.Text = "8" Or lbTel3.Text = "28" Or lbTel3.Text = "48" Or lbTel3.Text = "68" Or lbTel3.Text = "88" Then
            ' voor3, like voor1 and voor2, has steps only in sentences 1–5; sentence 6 onward has
            ' no voor step.
            voor3x.Visible = False
            voor3.Focus()
        ElseIf lbTel3.Text = "9" Or lbTel3.Text = "29" Or lbTel3.Text = "49" Or lbTel3.Text = "69" Or lbTel3.Text = "89" Or lbTel3.Text = "106" Or lbTel3.Text = "124" Or lbTel3.Text = "144" Then
            ge3.Focus()
            ge3x.Visible = False
        ElseIf lbTel3.Text = "10" Or lbTel3.Text = "30" Or lbTel3.Text = "50" Or lbTel3.Text = "70" Or lbTel3.Text = "90" Or lbTel3.Text = "107" Or lbTel3.Text = "125" Or lbTel3.Text = "145" Or lbTel3.Text = "163" Or lbTel3.Text = "183" Then
            stam3x.Visible = False
            stam3a.Focus()
        ElseIf lbTel3.Text = "11" Or lbTel3.Text = "31" Or lbTel3.Text = "51" Or lbTel3.Text = "71" Or lbTel3.Text = "91" Or lbTel3.Text = "108" Then
            uitgang3x.Visible = False
            uitgang3a.Focus()
        ElseIf lbTel3.Text = "12" Or lbTel3.Text = "32" Or lbTel3.Text = "52" Or lbTel3.Text = "72" Or lbTel3.Text = "92" Or lbTel3.Text = "109" Or lbTel3.Text = "126" Or lbTel3.Text = "146" Or lbTel3.Text = "164" Or lbTel3.Text = "184" Then
            ' naamw3 sits at offset 12 in sentences 1–5, at 109 in sentence 6, at 126 and 146 in
            ' sentences 7–8, and at 164 and 184 in sentences 9–10.
            naamw3x.Visible = False
            naamw3.Focus()
        ElseIf lbTel3.Text = "13" Or lbTel3.Text = "33" Or lbTel3.Text = "53" Or lbTel3.Text = "73" Or lbTel3.Text = "93" Or lbTel3.Text = "110" Or lbTel3.Text = "127" Or lbTel3.Text = "147" Or lbTel3.Text = "165" Or lbTel3.Text = "185" Then
            ' pv1a is emptied before it takes focus, as pv1b is in exercise 2.
            pv1a.Text = ""
            pv1a.Focus()
        End If

        ' The same rules apply as for exercise 2: the jump to n1 comes after the step chain above,
        ' and pv1a stays at y 330. gisteren reads Vandaag for sentence 7 and Gisteren again from
        ' sentence 8.
        If lbTel3.Text = "20" Then
            ' Boundaries here come every 20 values, from 20 to 180, and each jumps to the n1 value
            ' that starts the next block. lidw1a is written only for sentences 2–4; from sentence
            ' 5 on it keeps the " de" set for sentence 4.
            lbTel3.Text = "21"
            ' pv1a for ingebeelde gets x 377 and width 116. These are the same x and width that
            ' lb2a gets for this word at the exercise 1 reset and that tb2 gets for sentence 12 in
            ' exercise 4.
            pv1a.Location = New System.Drawing.Point(377, 330)
            pv1a.Size = New System.Drawing.Size(116, 25)
            infini1a.Text = "inbeelden"
            zin.Text = " 2. Sommige  mensen  lijden  aan  een  ingebeelde  ziekte."
            stam1a.Text = ""
            lidw1a.Text = " de"
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "40" Then
            lbTel3.Text = "41"
            pv1a.Location = New System.Drawing.Point(129, 330)
            pv1a.Size = New System.Drawing.Size(120, 25)
            infini1a.Text = "uitbranden"
            zin.Text = " 3. Van  het  uitgebrande  huis  blijft  niet  veel  over."
            stam1a.Text = ""
            lidw1a.Text = " het"
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "60" Then
            lbTel3.Text = "61"
            pv1a.Location = New System.Drawing.Point(80, 330)
            pv1a.Size = New System.Drawing.Size(123, 25)
            infini1a.Text = "toejuichen"
            zin.Text = " 4. De  toegejuichte  renner  steekt  de  armen  in  de lucht."
            stam1a.Text = ""
            lidw1a.Text = " de"
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "80" Then
            lbTel3.Text = "81"
            pv1a.Location = New System.Drawing.Point(217, 330)
            pv1a.Size = New System.Drawing.Size(136, 25)
            infini1a.Text = "stukgooien"
            zin.Text = " 5. Ik  tel  wel  twintig  stukgegooide  ruiten  in  dit  gebouw."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "100" Then
            lbTel3.Text = "101"
            pv1a.Location = New System.Drawing.Point(314, 330)
            pv1a.Size = New System.Drawing.Size(100, 25)
            infini1a.Text = "horen"
            zin.Text = " 6. Dat  is  inderdaad  een  veel  gehoorde  klacht,  antwoordde  hij."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "120" Then
            lbTel3.Text = "121"
            pv1a.Location = New System.Drawing.Point(309, 330)
            pv1a.Size = New System.Drawing.Size(98, 25)
            infini1a.Text = "braden"
            zin.Text = " 7. In  luilekkerland  vliegen  de  gebraden  kippen  zo  in   je  mond."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
            gisteren.Text = "Vandaag"
            ik1.Text = "wij"
        ElseIf lbTel3.Text = "140" Then
            lbTel3.Text = "141"
            pv1a.Location = New System.Drawing.Point(351, 330)
            pv1a.Size = New System.Drawing.Size(90, 25)
            infini1a.Text = "stelen"
            zin.Text = " 8. In  het  politiebureau  kun  je  de  gestolen  goederen gaan bekijken."
            stam1a.Text = ""
            gisteren.Text = "Gisteren"
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "160" Then
            lbTel3.Text = "161"
            pv1a.Location = New System.Drawing.Point(441, 330)
            pv1a.Size = New System.Drawing.Size(102, 25)
            infini1a.Text = "beginnen"
            zin.Text = " 9. Na  een  bommelding  legde  men  de  pas  begonnen  wedstrijd  stil."
            stam1a.Text = ""
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel3.Text = "180" Then
            lbTel3.Text = "181"
            pv1a.Location = New System.Drawing.Point(146, 330)
            pv1a.Size = New System.Drawing.Size(104, 25)
            infini1a.Text = "overlijden"
            zin.Text = " 10. Mijn  pas  overleden  oma  was  net  geen  negentig  jaar."
            stam1a.Text = ""
            deelwoord.Text = "Ik  ben"
        End If

        ' At the start of a sentence, the fields that sentence skips are tinted LemonChiffon. voor
        ' is tinted from sentence 6, uitgang as well from sentence 7, and ge as well from sentence
        ' 9. When the goed3a branch at the top runs, it sets all of them back to LightYellow.
        If lbTel3.Text = "101" Then
            ' These tests key on the n1 values the boundary block above has just written, so the
            ' skipped fields are tinted in the same tick as the new sentence appears. Sentence 6
            ' starts at 101, sentences 7–8 at 121 and 141, and sentences 9–10 at 161 and 181.
            voor1.BackColor = Color.LemonChiffon
            voor2.BackColor = Color.LemonChiffon
            voor3.BackColor = Color.LemonChiffon
        ElseIf lbTel3.Text = "121" Or lbTel3.Text = "141" Then
            voor1.BackColor = Color.LemonChiffon
            voor2.BackColor = Color.LemonChiffon
            voor3.BackColor = Color.LemonChiffon
            uitgang1a.BackColor = Color.LemonChiffon
            uitgang2a.BackColor = Color.LemonChiffon
            uitgang3a.BackColor = Color.LemonChiffon
        ElseIf lbTel3.Text = "161" Or lbTel3.Text = "181" Then
            voor1.BackColor = Color.LemonChiffon
            voor2.BackColor = Color.LemonChiffon
            voor3.BackColor = Color.LemonChiffon
            uitgang1a.BackColor = Color.LemonChiffon
            uitgang2a.BackColor = Color.LemonChiffon
            uitgang3a.BackColor = Color.LemonChiffon
            ge2.BackColor = Color.LemonChiffon
            ge3.BackColor = Color.LemonChiffon
        End If

        ' Exercise 4 turns tbN PaleGoldenrod and moves it onto the participle of row N, at y = 90
        ' + 45 × (N − 1); for example, tb5 sits at 270. infinitief shows the verb. Row 1 is first
        ' used at counter 11.
        If lbTel4.Text = "2" Then
            ' Exercise 4 has one counter value per sentence and no field steps. Each branch
            ' repaints, moves and focuses its answer box tbN and writes the sentence into lbNb.
            ' Every branch sets the box's place again, because the first and second halves put the
            ' same box at different x values and the reset parks rows 2–10.
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New System.Drawing.Point(147, 135)
            tb2.Size = New System.Drawing.Size(106, 25)
            tb2.Focus()
            lb2b.Text = "   2. De  zwaar  verbrande  man  huilde  van  de  pijn."
            infinitief.Text = "verbranden"
        ElseIf lbTel4.Text = "3" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New System.Drawing.Point(292, 180)
            tb3.Size = New System.Drawing.Size(80, 25)
            tb3.Focus()
            lb3b.Text = "   3. Broer  was  fier  over  zijn  gelukte  goocheltruc."
            infinitief.Text = "lukken"
        ElseIf lbTel4.Text = "4" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New System.Drawing.Point(298, 225)
            tb4.Size = New System.Drawing.Size(112, 25)
            tb4.Focus()
            lb4b.Text = "   4. Jan  haalt  onmiddellijk  de  verbeterde  huistaken  op."
            infinitief.Text = "verbeteren"
        ElseIf lbTel4.Text = "5" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New System.Drawing.Point(170, 270)
            tb5.Size = New System.Drawing.Size(121, 25)
            tb5.Focus()
            lb5b.Text = "   5. Doe  vlug  je  doorweekte  kleren  uit, zegt  tante."
            infinitief.Text = "doorweken"
        ElseIf lbTel4.Text = "6" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New System.Drawing.Point(356, 315)
            tb6.Size = New System.Drawing.Size(104, 25)
            tb6.Focus()
            lb6b.Text = "   6. De  politie  is  op  zoek  naar  de  ontsnapte  gevangene."
            infinitief.Text = "ontsnappen"
        ElseIf lbTel4.Text = "7" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New System.Drawing.Point(249, 360)
            tb7.Size = New System.Drawing.Size(98, 25)
            tb7.Focus()
            lb7b.Text = "   7. De  rode  wijn  in  die  ontkurkte  fles  is  niet  meer  goed."
            infinitief.Text = "ontkurken"
        ElseIf lbTel4.Text = "8" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New System.Drawing.Point(303, 405)
            tb8.Size = New System.Drawing.Size(88, 25)
            tb8.Focus()
            lb8b.Text = "   8. Na  een  tijdje  opende  het  geredde  meisje  haar  ogen."
            infinitief.Text = "redden"
        ElseIf lbTel4.Text = "9" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New System.Drawing.Point(80, 450)
            tb9.Size = New System.Drawing.Size(102, 25)
            tb9.Focus()
            lb9b.Text = "   9. De  gehaaste  voetganger  struikelde  bijna  over  zijn  eigen  voeten."
            infinitief.Text = "haasten"
        ElseIf lbTel4.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New System.Drawing.Point(290, 495)
            tb10.Size = New System.Drawing.Size(128, 25)
            tb10.Focus()
            lb10b.Text = " 10. Wie  beschadigde  al  die  geparkeerde  wagens  in  onze  straat ?"
            infinitief.Text = "parkeren"
        ElseIf lbTel4.Text = "11" Then
            ' tb1's place for gehoorde, x 314 at width 100, matches lb1a's place at the exercise 1
            ' reset, only 80 pixels lower (90 against 10). The same 80-pixel gap holds for every
            ' row.
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New System.Drawing.Point(314, 90)
            tb1.Size = New System.Drawing.Size(100, 25)
            tb1.Focus()
            lb1b.Text = " 11. Dat  is  inderdaad  een  veel  gehoorde  klacht,  antwoordde  hij."
            infinitief.Text = "horen"
        ElseIf lbTel4.Text = "12" Then
            ' From 12 on, each tbN needs both location and size back, since the reset left rows
            ' 2–10 at (3, 0) with size 1 × 1. As a worked example, tb2 returns at (377, 135) with
            ' width 116, where 135 is row 2 under the 90 + 45 × (N − 1) rule.
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New System.Drawing.Point(377, 135)
            tb2.Size = New System.Drawing.Size(116, 25)
            tb2.Focus()
            lb2b.Text = " 12. Sommige  mensen  lijden  aan  een  ingebeelde  ziekte."
            infinitief.Text = "inbeelden"
        ElseIf lbTel4.Text = "13" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New System.Drawing.Point(129, 180)
            tb3.Size = New System.Drawing.Size(120, 25)
            tb3.Focus()
            lb3b.Text = " 13. Van  het  uitgebrande  huis  blijft  niet  veel  over."
            infinitief.Text = "uitbranden"
        ElseIf lbTel4.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New System.Drawing.Point(80, 225)
            tb4.Size = New System.Drawing.Size(123, 25)
            tb4.Focus()
            lb4b.Text = " 14. De  toegejuichte  renner  steekt  de  armen  in  de lucht."
            infinitief.Text = "toejuichen"
        ElseIf lbTel4.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New System.Drawing.Point(217, 270)
            tb5.Size = New System.Drawing.Size(136, 25)
            tb5.Focus()
            lb5b.Text = " 15. Ik  tel  wel  twintig  stukgegooide  ruiten  in  dit  gebouw."
            infinitief.Text = "stukgooien"
        ElseIf lbTel4.Text = "16" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New System.Drawing.Point(112, 315)
            tb6.Size = New System.Drawing.Size(130, 25)
            tb6.Focus()
            lb6b.Text = " 16. In  het  neergestorte  vliegtuig  vond  men  alleen  doden."
            infinitief.Text = "neerstorten"
        ElseIf lbTel4.Text = "17" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New System.Drawing.Point(309, 360)
            tb7.Size = New System.Drawing.Size(98, 25)
            tb7.Focus()
            lb7b.Text = " 17. In  luilekkerland  vliegen  de  gebraden  kippen  zo  in   je  mond."
            infinitief.Text = "braden"
        ElseIf lbTel4.Text = "18" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New System.Drawing.Point(441, 405)
            tb8.Size = New System.Drawing.Size(102, 25)
            tb8.Focus()
            lb8b.Text = " 18. Na  een  bommelding  legde  men  de  pas  begonnen  wedstrijd  stil."
            infinitief.Text = "beginnen"
        ElseIf lbTel4.Text = "19" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New System.Drawing.Point(351, 450)
            tb9.Size = New System.Drawing.Size(90, 25)
            tb9.Focus()
            lb9b.Text = " 19. In  het  politiebureau  kun  je  de  gestolen  goederen  gaan  bekijken."
            infinitief.Text = "stelen"
        ElseIf lbTel4.Text = "20" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New System.Drawing.Point(136, 495)
            tb10.Size = New System.Drawing.Size(104, 25)
            tb10.Focus()
            lb10b.Text = " 20. Mijn  pas  overleden  oma  was  net  geen  negentig  jaar."
            infinitief.Text = "overlijden"
        End If

        ' This runs after the chain above has already set up tb1 for sentence 11. It leaves tb1's
        ' place and lb1b untouched, so sentence 11 survives the reset. Rows 2–10 are parked at (3,
        ' 0) with size 1 × 1 rather than hidden, and the branches for 12–20 move them back.
        If lbTel4.Text = "11" Then
            lbTel4.Text = "11-"
            ' tb1 keeps PaleGoldenrod so sentence 11's box stays marked while the other nine turn
            ' LemonChiffon.
            tb1.BackColor = Color.PaleGoldenrod
            tb2.BackColor = Color.LemonChiffon
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LemonChiffon
            tb6.BackColor = Color.LemonChiffon
            tb7.BackColor = Color.LemonChiffon
            tb8.BackColor = Color.LemonChiffon
            tb9.BackColor = Color.LemonChiffon
            tb10.BackColor = Color.LemonChiffon
            tb2.Location = New System.Drawing.Point(3, 0)
            tb3.Location = New System.Drawing.Point(3, 0)
            tb4.Location = New System.Drawing.Point(3, 0)
            tb5.Location = New System.Drawing.Point(3, 0)
            tb6.Location = New System.Drawing.Point(3, 0)
            tb7.Location = New System.Drawing.Point(3, 0)
            tb8.Location = New System.Drawing.Point(3, 0)
            tb9.Location = New System.Drawing.Point(3, 0)
            tb10.Location = New System.Drawing.Point(3, 0)
            tb2.Size = New System.Drawing.Size(1, 1)
            tb3.Size = New System.Drawing.Size(1, 1)
            tb4.Size = New System.Drawing.Size(1, 1)
            tb5.Size = New System.Drawing.Size(1, 1)
            tb6.Size = New System.Drawing.Size(1, 1)
            tb7.Size = New System.Drawing.Size(1, 1)
            tb8.Size = New System.Drawing.Size(1, 1)
            tb9.Size = New System.Drawing.Size(1, 1)
            tb10.Size = New System.Drawing.Size(1, 1)
            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""
            ' tb1 is emptied as well, so sentence 11's box starts blank although it keeps its
            ' place. pv1 and pv2 are cleared in the same pass.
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
        End If

        ' And binds tighter than Or, so each exercise forms its own three-part test. op minus
        ' Totaal is the error count: exercises 1 and 4 fail at three or more errors (20 + 3 = 23),
        ' exercises 2 and 3 at five or more (88 + 5 = 93, 99 + 5 = 104). These thresholds match
        ' the "Te veel fouten" branches further down, so change both together.
        If lbTel1.Text = "21" And Totaal = "20" And op >= "23" Or lbTel2.Text = "100" And Totaal = "88" And op >= "93" Or lbTel3.Text = "200" And Totaal = "99" And op >= "104" Or lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            ' The fail test comes first, so the pass branch below is reached only by a finished
            ' exercise without too many errors. voldoende gets "-" for a fail and "+" for a pass.
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            ' audio1 takes a file path through its URL property, and the fail and pass branches
            ' each name their own sound.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "100" Or lbTel3.Text = "200" Or lbTel4.Text = "21" Then
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        ' The stored result takes voldoende.Text as it stands. The pass/fail test above sets that
        ' text, so this save has to stay after it.
        If lbTel1.Text = "21" Then
            ' Only one exercise is passed on per tick, the first finished counter in the order 1,
            ' 2, 3, 4. Each call gets the exercise's label, the two name fields, the Goed and Fout
            ' scores and the "+" or "-" verdict.
            resultaat_invoegen("1. VD BIJ NAAMWOORD -- op vd klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "100" Then
            resultaat_invoegen("2. VD BIJ NAAMWOORD -- vd samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "200" Then
            resultaat_invoegen("3. VD BIJ NAAMWOORD -- vd samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4. VD BIJ NAAMWOORD -- vd invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        ' When op equals Totaal there were no errors, and each unit above Totaal is one more
        ' error. For example, exercise 2 with op "91" has 91 − 88 = 3 errors. A failed exercise
        ' sends the pupil back to the same menu number; a pass points to the next one.
        If lbTel1.Text = "21" And Totaal = "20" And op = "20" Then
            ' The picture and message are picked by error count. In exercise 1, no error shows
            ' picBlij, one or two errors show picFier, and three or more show picSip and send the
            ' pupil back to number 1.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "100" And Totaal = "88" And op = "88" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "88" And op = "89" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "88" And op = "90" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "88" And op = "91" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "88" And op = "92" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "88" And op >= "93" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "200" And Totaal = "99" And op = "99" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = "99" And op = "100" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = "99" And op = "101" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = "99" And op = "102" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = "99" And op = "103" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = "99" And op >= "104" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "22" Then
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
