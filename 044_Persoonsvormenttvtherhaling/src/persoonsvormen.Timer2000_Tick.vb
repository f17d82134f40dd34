' Drives seven Dutch finite-verb exercises from one handler: two where the pupil clicks the verbs
' in shown sentences (lbTel1 and lbTel2), three where twenty words are sorted by tense in four
' phases (lbTel3 to lbTel5), and two where the verbs are typed into boxes (lbTel6 and lbTel7). The
' sentence steps such as "11" or "12", and Goed, op and Totaal, are set outside this handler. The
' handler itself changes only the boundary bumps, the typing bumps to "101" and "201", and the
' sorting phases. Blocks run top to bottom: feedback clean-up, click reset and layout, sorting
' restore and phases, typing reset and layout, then verdict, saving and the message.
Imports Microsoft.VisualBasic
Imports System.Drawing.Color


Partial Public Class persoonsvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one step of whichever exercise is active. It tidies the previous step's feedback,
    ''' resets the board at the ten-sentence boundaries and shows the next sentence or answer box.
    ''' It also advances the sorting phases and, at the end, shows the evaluation and passes the
    ''' score to resultaat_invoegen. Each exercise keeps its state as the text of one label, lbTel1
    ''' to lbTel7, and every block below runs on every tick, keyed to its own counter. All exercises
    ''' write the same lb, tb, lbNy and lbNx controls. So only the running exercise's counter may
    ''' hold a value matched here, or two exercises would overwrite each other's rows.
    ''' </summary>
    Private Sub Timer2000_Tick(sender As Object, e As EventArgs) Handles Timer2000.Tick
        ' Disabling the timer first makes it one-shot. Each time other code sets Enabled to True,
        ' this handler runs exactly once, so a step can't repeat while the pupil is still looking
        ' at the feedback.
        Timer2000.Enabled = False

        ' VB gives And higher precedence than Or, so this reads as six pairs of the form (counter
        ' not "0" And Goed = n). A sorting counter of "0" means that exercise is not running. Goed
        ' 10 and 30 colour the prompt Khaki and Goed 20 colours it PaleGoldenrod, so the colour
        ' alternates per block of ten; at Goed 40 neither branch runs. And and Or don't
        ' short-circuit, so every comparison is evaluated on each tick.
        If lbTel3.Text <> "0" And Goed = 10 Or lbTel3.Text <> "0" And Goed = 30 Or lbTel4.Text <> "0" And Goed = 10 Or lbTel4.Text <> "0" And Goed = 30 Or lbTel5.Text <> "0" And Goed = 10 Or lbTel5.Text <> "0" And Goed = 30 Then
            ' Only goed1, goed2, raad1 and raad2 are hidden on a sorting boundary; raad3 is not in
            ' this list. Because goed1 and goed2 are now hidden, the clean-up block below is
            ' skipped as well, so raad3 keeps whatever visibility it had when a new ten-word phase
            ' starts.
            goed1.Visible = False
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            ' Worked example: lbTel4 at "1" with Goed 10 lands here and colours raad0 Khaki. Later
            ' on the same tick the phase block turns the counter to "2" and rewrites raad0's text.
            ' The new prompt therefore appears on the new colour in a single step.
            raad0.BackColor = Khaki
        ElseIf lbTel3.Text <> "0" And Goed = 20 Or lbTel4.Text <> "0" And Goed = 20 Or lbTel5.Text <> "0" And Goed = 20 Then
            goed1.Visible = False
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            ' With Khaki at Goed 10 and 30 and PaleGoldenrod at Goed 20, phases 2 and 4 are
            ' prompted on Khaki. Phase 3, the phase that also loads the second word set, is
            ' prompted on PaleGoldenrod. Phase 1's prompt colour is not set anywhere in this
            ' handler.
            raad0.BackColor = PaleGoldenrod
        End If

        ' The first block may already have hidden goed1 and goed2 on this tick. In that case this
        ' block is skipped and pv0 to pv4 keep their text. Moving this block above the first one
        ' would change which steps clear them.
        If goed1.Visible = True Then
            ' goed1 is tested before goed2 and the branches exclude each other. If both happened
            ' to be visible, only goed1 would be hidden on this tick and goed2 would stay on
            ' screen until a later tick. Apart from which goed control is hidden, the two branches
            ' do identical clean-up of raad1 to raad3 and the pv labels.
            goed1.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            ' pv0 to pv4 are emptied whenever this feedback is cleared, so nothing from the last
            ' answer stays beside the next one. Only pv4 is hidden as well. pv0 to pv3 keep their
            ' visibility and simply show empty text until something writes to them again.
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
            pv4.Text = ""
            pv4.Visible = False
        ElseIf goed2.Visible = True Then
            ' Reached only when goed1 was already hidden on entry to this block. It performs the
            ' same clean-up as the goed1 branch, so a change to one branch normally belongs in the
            ' other too.
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
            pv4.Text = ""
            pv4.Visible = False
        End If


        ' Runs after sentence 10 (lbTel1 or lbTel2 at "100") and after sentence 20 (lbTel2 at
        ' "200"). Every answer label goes back to LemonChiffon on Blue, and rows 2 to 10 are
        ' hidden and emptied, so no colour or text from the previous ten sentences carries over.
        ' Row 1 (lb1, lb1a) is left as it is because the dispatch below writes sentence 11 or 21
        ' into it on this same tick.
        If (lbTel1.Text = "100" Or lbTel2.Text = "100" Or lbTel2.Text = "200") Then
            ' Row 1's a and b labels are recoloured even though row 1 stays on screen. The
            ' sentence written into row 1 on this tick must start with unmarked answer labels,
            ' just like the rows shown later for sentences 12 to 20 or 22 to 30.
            lb1a.BackColor = LemonChiffon
            lb2a.BackColor = LemonChiffon
            lb3a.BackColor = LemonChiffon
            lb4a.BackColor = LemonChiffon
            lb5a.BackColor = LemonChiffon
            lb6a.BackColor = LemonChiffon
            lb7a.BackColor = LemonChiffon
            lb8a.BackColor = LemonChiffon
            lb9a.BackColor = LemonChiffon
            lb10a.BackColor = LemonChiffon

            lb1b.BackColor = LemonChiffon
            lb2b.BackColor = LemonChiffon
            lb3b.BackColor = LemonChiffon
            lb4b.BackColor = LemonChiffon
            lb5b.BackColor = LemonChiffon
            lb6b.BackColor = LemonChiffon
            lb7b.BackColor = LemonChiffon
            lb8b.BackColor = LemonChiffon
            lb9b.BackColor = LemonChiffon
            lb10b.BackColor = LemonChiffon

            ' Only rows 2 to 5 have a c label and only row 5 has a d label, matching the sentences
            ' with three or four verbs.
            lb2c.BackColor = LemonChiffon
            lb3c.BackColor = LemonChiffon
            lb4c.BackColor = LemonChiffon
            lb5c.BackColor = LemonChiffon

            lb5d.BackColor = LemonChiffon

            ' ForeColor is restored along with BackColor, so a reused label looks like a fresh one
            ' however the previous sentence on that row was marked. Within this handler the answer
            ' labels' colours are set only in this reset, so any marking colour must come from
            ' elsewhere and is undone here.
            lb1a.ForeColor = Blue
            lb2a.ForeColor = Blue
            lb3a.ForeColor = Blue
            lb4a.ForeColor = Blue
            lb5a.ForeColor = Blue
            lb6a.ForeColor = Blue
            lb7a.ForeColor = Blue
            lb8a.ForeColor = Blue
            lb9a.ForeColor = Blue
            lb10a.ForeColor = Blue

            lb1b.ForeColor = Blue
            lb2b.ForeColor = Blue
            lb3b.ForeColor = Blue
            lb4b.ForeColor = Blue
            lb5b.ForeColor = Blue
            lb6b.ForeColor = Blue
            lb7b.ForeColor = Blue
            lb8b.ForeColor = Blue
            lb9b.ForeColor = Blue
            lb10b.ForeColor = Blue

            lb2c.ForeColor = Blue
            lb3c.ForeColor = Blue
            lb4c.ForeColor = Blue
            lb5c.ForeColor = Blue

            lb5d.ForeColor = Blue

            ' Hiding lb2 to lb10 leaves only row 1 showing. The dispatch below then shows one
            ' further row per step as the counter climbs, so the second block of ten builds up row
            ' by row, the same way the first did.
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

            lb2b.Visible = False
            lb3b.Visible = False
            lb4b.Visible = False
            lb5b.Visible = False
            lb6b.Visible = False
            lb7b.Visible = False
            lb8b.Visible = False
            lb9b.Visible = False
            lb10b.Visible = False

            lb2c.Visible = False
            lb3c.Visible = False
            lb4c.Visible = False
            lb5c.Visible = False

            lb5d.Visible = False

            ' The verb texts are emptied as well as hidden. The branches below set the text of the
            ' labels they make visible, so a label that comes back for a later sentence carries
            ' that sentence's verb and not one from the previous ten.
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""

            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""

            lb2c.Text = ""
            lb3c.Text = ""
            lb4c.Text = ""
            lb5c.Text = ""

            ' lb5d is used by only one sentence in this handler, sentence 5 of the first click
            ' exercise. It is still reset, hidden and emptied at every boundary, together with the
            ' c labels of rows 2 to 5.
            lb5d.Text = ""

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

        ' These bumps must stay after the reset above and before the dispatch below. The reset
        ' keys on "100" and "200", the dispatch on "101" and "201", so a single tick both clears
        ' the board and shows the first sentence of the next ten. Swapping the order would skip
        ' either the reset or the new sentence.
        If lbTel1.Text = "100" Then
            ' The counter is compared as text, so this is a plain string replacement and not
            ' arithmetic. "100" becomes "101", which matches the "101" branch of the dispatch
            ' below on this same tick.
            lbTel1.Text = "101"
        End If

        If lbTel2.Text = "100" Then
            ' lbTel2's first boundary works exactly like lbTel1's. The reset has already run for
            ' "100", and this bump lets the dispatch show sentence 11 straight after.
            lbTel2.Text = "101"
        End If

        ' lbTel2 passes both boundaries, so this check sits beside the "100" one. A counter can't
        ' hold both values, so at most one of the two bumps applies.
        If lbTel2.Text = "200" Then
            ' lbTel1 has no "200" bump, because "200" is the end value the evaluation blocks read
            ' for the first exercise. The reset above also ignores lbTel1 at "200", so the last
            ' ten sentences stay on the board while the evaluation is shown.
            lbTel2.Text = "201"
        End If


        ' Counter value = 10 × (sentence − 1) + 1, and the sentence goes on row ((sentence − 1)
        ' mod 10) + 1. Example: "141" is sentence 15 on row 5 (lb5). Rows start at Y 10 and step
        ' 40 pixels down, so row 5 sits at Y 170. Sentence 1 has no branch here. "200" ends this
        ' exercise in the evaluation block further down.
        If lbTel1.Text = "11" Then
            ' Worked example: "11" = 10 × (2 − 1) + 1, so this step is sentence 2 on row 2. The
            ' row's Y is 10 + 40 × (2 − 1) = 50, which is the Y given to lb2a and lb2b below.
            lb2a.Visible = True
            lb2b.Visible = True

            lb2.Visible = True
            lb2.Text = "   2. Karel  begreep  vorige  keer  niet  dat  zijn  vriend  de  weg  niet  kende ."
            lb2a.Text = "begreep"
            lb2b.Text = "kende"

            ' The verb labels sit on the sentence's row. Their X and width are tied to where each
            ' verb falls in the sentence string, including the doubled spaces and the space before
            ' punctuation. Editing a sentence's spacing or wording means re-measuring these
            ' numbers.
            lb2a.Location = New Point(101, 50)
            ' Each verb label spans from its X to X plus its width. Here lb2a covers 101 to 193
            ' and lb2b covers 642 to 710. Every verb label and answer box in this handler is 25
            ' pixels high; only the widths vary with the word.
            lb2a.Size = New Size(92, 25)
            lb2b.Location = New Point(642, 50)
            lb2b.Size = New Size(68, 25)


        ElseIf lbTel1.Text = "21" Then
            ' The two verbs sit next to each other in this sentence, so their labels almost touch.
            ' lb3a ends at 312 + 87 = 399 and lb3b starts at 410. Widening lb3a by more than 11
            ' pixels would make the two overlap.
            lb3.Visible = True
            lb3a.Visible = True
            lb3b.Visible = True

            lb3.Text = "   3. De  jongens  die  daarstraks  vochten ,  kregen  een  berisping."
            lb3a.Text = "vochten"
            lb3b.Text = "kregen"

            lb3a.Location = New Point(312, 90)
            lb3a.Size = New Size(87, 25)
            lb3b.Location = New Point(410, 90)
            lb3b.Size = New Size(82, 25)


        ElseIf lbTel1.Text = "31" Then
            ' Sentence 4 has three verbs, so row 4's c label is shown. Only rows 2 to 5 have a c
            ' label, which limits three-verb sentences in the click exercises to those rows.
            lb4.Visible = True
            lb4a.Visible = True
            lb4b.Visible = True
            lb4c.Visible = True

            lb4.Text = "   4. Wie  dat  nu   doet ,  verdient  een  ferme  straf,  vind  ik."
            lb4a.Text = "doet"
            lb4b.Text = "verdient"
            lb4c.Text = "vind"

            lb4a.Location = New Point(167, 130)
            lb4a.Size = New Size(58, 25)
            lb4b.Location = New Point(234, 130)
            lb4b.Size = New Size(94, 25)
            lb4c.Location = New Point(494, 130)
            lb4c.Size = New Size(56, 25)

        ElseIf lbTel1.Text = "41" Then
            ' All four labels of row 5 are used here. This is the only four-verb sentence in the
            ' handler, and row 5 is the only row with a d label, so a four-verb sentence can't go
            ' on any other row.
            lb5.Visible = True
            lb5a.Visible = True
            lb5b.Visible = True
            lb5c.Visible = True
            lb5d.Visible = True

            lb5.Text = "   5. Nu  lacht  en  juicht  iedereen  omdat  de  clown  danst  en  zingt ."
            lb5a.Text = "lacht"
            lb5b.Text = "juicht"
            lb5c.Text = "danst"
            lb5d.Text = "zingt"

            lb5a.Location = New Point(78, 170)
            lb5a.Size = New Size(58, 25)
            lb5b.Location = New Point(170, 170)
            lb5b.Size = New Size(62, 25)
            lb5c.Location = New Point(492, 170)
            lb5c.Size = New Size(66, 25)
            lb5d.Location = New Point(591, 170)
            lb5d.Size = New Size(55, 25)

        ElseIf lbTel1.Text = "51" Then
            ' Sentence 6: "51" = 10 × 5 + 1, so this is row 6 at Y = 10 + 40 × 5 = 210.
            lb6.Visible = True
            lb6a.Visible = True
            lb6b.Visible = True

            lb6.Text = "   6. Opa  vertelt  nu  een  verhaal  dat  ik  niet  geloof ."
            lb6a.Text = "vertelt"
            lb6b.Text = "geloof"

            lb6a.Location = New Point(93, 210)
            lb6a.Size = New Size(72, 25)
            lb6b.Location = New Point(439, 210)
            lb6b.Size = New Size(70, 25)

        ElseIf lbTel1.Text = "61" Then
            lb7.Visible = True
            lb7a.Visible = True
            lb7b.Visible = True

            lb7.Text = "   7. Iemand  roept  dat  de  sint  nu  over  de  speelplaats  stapt ."
            lb7a.Text = "roept"
            lb7b.Text = "stapt"

            lb7a.Location = New Point(120, 250)
            lb7a.Size = New Size(64, 25)
            lb7b.Location = New Point(543, 250)
            lb7b.Size = New Size(58, 25)

        ElseIf lbTel1.Text = "71" Then
            ' A one-verb sentence, so only lb8a is shown. lb8b is not touched here and keeps
            ' whatever visibility and text it already had.
            lb8.Visible = True
            lb8a.Visible = True

            lb8.Text = "   8. Jullie  zaten  er  toen  flink  naast  met  die  oplossing."
            lb8a.Text = "zaten"

            lb8a.Location = New Point(100, 290)
            lb8a.Size = New Size(66, 25)

        ElseIf lbTel1.Text = "81" Then
            lb9.Visible = True
            lb9a.Visible = True

            lb9.Text = "   9. Trof  zijn  pijl  vorige  keer  doel ?"
            lb9a.Text = "Trof"

            ' X 44 is where the first word begins after a sentence's number prefix. It is used for
            ' sentence-initial verbs such as "Trof" here, "Bood" and "Droomde" in the second
            ' exercise, and "Omhelst" and "Herinner" after a two-digit number.
            lb9a.Location = New Point(44, 330)
            lb9a.Size = New Size(48, 25)

        ElseIf lbTel1.Text = "91" Then
            lb10.Visible = True
            lb10a.Visible = True
            lb10b.Visible = True

            lb10.Text = " 10. Toen  mijn  neef  aanbelde ,  stopte  ik  met  lezen."
            lb10a.Text = "aanbelde"
            lb10b.Text = "stopte"

            lb10a.Location = New Point(201, 370)
            lb10a.Size = New Size(95, 25)
            lb10b.Location = New Point(306, 370)
            lb10b.Size = New Size(75, 25)


        ElseIf lbTel1.Text = "101" Then
            ' lb1b is shown here because the boundary reset above never hides row 1. lb1 and lb1a
            ' are still visible from sentence 1.
            lb1b.Visible = True
            ' Within this handler, the row-1 labels get a position and size only in the "101" and
            ' "201" branches. Both lb1a and lb1b are placed here so they fit "kijkt" and
            ' "antwoordt" in sentence 11.
            lb1a.Location = New Point(111, 10)
            lb1a.Size = New Size(50, 25)
            lb1b.Location = New Point(618, 10)
            lb1b.Size = New Size(106, 25)

            ' lb1.Text is overwritten in place with no Visible change, because the reset left lb1
            ' on screen. The sentence swap is immediate and row 1 never disappears.
            lb1.Text = " 11. Veerle  kijkt  vandaag  elke  keer  naar  haar  vriendin  als  ze  antwoordt ."
            lb1a.Text = "kijkt"
            lb1b.Text = "antwoordt"

        ElseIf lbTel1.Text = "111" Then
            ' From sentence 12 on, row 2 is reused with three verbs. lb2c appears here for the
            ' first time in this exercise, since sentence 2 used only lb2a and lb2b.
            lb2.Visible = True
            lb2a.Visible = True
            lb2b.Visible = True
            lb2c.Visible = True

            ' Sentences 12 to 15 open with a dash before the first word. That pushes a
            ' sentence-initial verb to the right: "Weet" sits at X 55 here instead of the usual
            ' 44, and "Dacht" in sentence 15 does the same.
            lb2.Text = " 12. - Weet  je  welk  uur  de  torenklok  aanwijst ?,  vraagt  Petra."
            lb2a.Text = "Weet"
            lb2b.Text = "aanwijst"
            lb2c.Text = "vraagt"

            lb2a.Location = New Point(55, 50)
            lb2a.Size = New Size(63, 25)
            lb2b.Location = New Point(370, 50)
            lb2b.Size = New Size(88, 25)
            lb2c.Location = New Point(479, 50)
            lb2c.Size = New Size(77, 25)

        ElseIf lbTel1.Text = "121" Then
            lb3.Visible = True
            lb3a.Visible = True
            lb3b.Visible = True
            lb3c.Visible = True

            lb3.Text = " 13. - Als  je  nu  betaalt ,  krijg  je  korting,  zegt  de  winkelier."
            lb3a.Text = "betaalt"
            lb3b.Text = "krijg"
            lb3c.Text = "zegt"

            lb3a.Location = New Point(155, 90)
            lb3a.Size = New Size(76, 25)
            lb3b.Location = New Point(241, 90)
            lb3b.Size = New Size(52, 25)
            lb3c.Location = New Point(396, 90)
            lb3c.Size = New Size(56, 25)


        ElseIf lbTel1.Text = "131" Then
            lb4.Visible = True
            lb4a.Visible = True
            lb4b.Visible = True
            lb4c.Visible = True

            ' The label furthest right on the board: lb4c starts at X 695 and ends at 741,
            ' matching "fluit" at the end of this long sentence. A longer sentence on this row
            ' would need a wider form.
            lb4.Text = " 14. - Als  ik  zo  dadelijk  tot  drie  tel ,  beginnen  jullie  te  lopen  totdat  ik  fluit ."
            lb4a.Text = "tel"
            lb4b.Text = "beginnen"
            lb4c.Text = "fluit"

            lb4a.Location = New Point(318, 130)
            lb4a.Size = New Size(34, 25)
            lb4b.Location = New Point(360, 130)
            lb4b.Size = New Size(101, 25)
            lb4c.Location = New Point(695, 130)
            lb4c.Size = New Size(46, 25)


        ElseIf lbTel1.Text = "141" Then
            ' Sentence 15 has three verbs. lb5d, shown for sentence 5, was hidden by the "100"
            ' reset and is not shown here, so row 5 shows only its a, b and c labels.
            lb5.Visible = True
            lb5a.Visible = True
            lb5b.Visible = True
            lb5c.Visible = True

            lb5.Text = " 15. - Dacht  jij  gisteren  dat  ik  wel  vermoedde  dat  hij  dat  deed ?"
            lb5a.Text = "Dacht"
            lb5b.Text = "vermoedde"
            lb5c.Text = "deed"

            lb5a.Location = New Point(55, 170)
            lb5a.Size = New Size(65, 25)
            lb5b.Location = New Point(341, 170)
            lb5b.Size = New Size(120, 25)
            lb5c.Location = New Point(572, 170)
            lb5c.Size = New Size(60, 25)


        ElseIf lbTel1.Text = "151" Then
            lb6.Visible = True
            lb6a.Visible = True

            ' Sentence 16 has one verb. lb6b was shown for sentence 6 and then hidden again by the
            ' "100" reset, so only lb6a appears here. Without that reset, the label for "geloof"
            ' would stay on this row.
            lb6.Text = " 16. Vorige  keer  sneed  kleine  Wim  in  zijn  duim."
            lb6a.Text = "sneed"

            lb6a.Location = New Point(166, 210)
            lb6a.Size = New Size(72, 25)


        ElseIf lbTel1.Text = "161" Then
            lb7.Visible = True
            lb7a.Visible = True
            lb7b.Visible = True

            lb7.Text = " 17. Wie  dit  vandaag  versmaadt ,  mist  een  buitenkans."
            lb7a.Text = "versmaadt"
            lb7b.Text = "mist"

            lb7a.Location = New Point(217, 250)
            lb7a.Size = New Size(110, 25)
            lb7b.Location = New Point(336, 250)
            lb7b.Size = New Size(58, 25)


        ElseIf lbTel1.Text = "171" Then
            lb8.Visible = True
            lb8a.Visible = True

            lb8.Text = " 18. Luisterden  jullie  daarstraks  aandachtig ?"
            lb8a.Text = "Luisterden"

            lb8a.Location = New Point(45, 290)
            lb8a.Size = New Size(108, 25)


        ElseIf lbTel1.Text = "181" Then
            lb9.Visible = True
            lb9a.Visible = True

            ' In sentence 19 the verb is the third word, so lb9a starts well inside the row at X
            ' 183 rather than at the sentence start.
            lb9.Text = " 19. Verleden  jaar  vroeg  Jan  een  goochelboek  aan  de  sint."
            lb9a.Text = "vroeg"

            lb9a.Location = New Point(183, 330)
            lb9a.Size = New Size(68, 25)


        ElseIf lbTel1.Text = "191" Then
            ' lb10b was shown for sentence 10 and then hidden by the "100" reset. Sentence 20 has
            ' one verb, so it shows only lb10a.
            lb10.Visible = True
            lb10a.Visible = True

            ' This is the last sentence of the first click exercise. The next value, "200",
            ' matches no dispatch branch and no reset. It is handled only by the evaluation blocks
            ' at the end of the handler.
            lb10.Text = " 20. Die  bange  kinderen  floten  gisteravond  in  het  donker."
            lb10a.Text = "floten"

            lb10a.Location = New Point(246, 370)
            lb10a.Size = New Size(65, 25)


        End If

        ' Same encoding as lbTel1 but over thirty sentences. "201" to "291" are sentences 21 to
        ' 30, reusing rows 1 to 10, and "300" ends the exercise.
        If lbTel2.Text = "11" Then
            ' Sentence 2 of the second click exercise has one verb, so only lb2a is shown. Row 2's
            ' b and c labels are left as they were.
            lb2.Visible = True
            lb2a.Visible = True

            lb2.Text = "   2. Moeder  schrobde  eergisteren  de  stoep."
            lb2a.Text = "schrobde"

            lb2a.Location = New Point(125, 50)
            lb2a.Size = New Size(100, 25)


        ElseIf lbTel2.Text = "21" Then
            lb3.Visible = True
            lb3a.Visible = True
            lb3b.Visible = True

            lb3.Text = "   3. - Vandaag  winnen  wij  zeker,  pochen  de  supporters."
            lb3a.Text = "winnen"
            lb3b.Text = "pochen"

            ' "winnen" and "pochen" lie far apart in this sentence: lb3a ends at 145 + 82 = 227
            ' and lb3b starts at 324.
            lb3a.Location = New Point(145, 90)
            lb3a.Size = New Size(82, 25)
            lb3b.Location = New Point(324, 90)
            lb3b.Size = New Size(86, 25)


        ElseIf lbTel2.Text = "31" Then
            ' Sentence 4 of this exercise has two verbs, so lb4c is not shown. In this handler it
            ' is used only by the three-verb sentences 4 and 14 of the first click exercise.
            lb4.Visible = True
            lb4a.Visible = True
            lb4b.Visible = True

            lb4.Text = "   4. Vorige  winter  kleedden  jullie  zich  warm, want  het  vroor  hard."
            lb4a.Text = "kleedden"
            lb4b.Text = "vroor"

            lb4a.Location = New Point(181, 130)
            lb4a.Size = New Size(96, 25)
            lb4b.Location = New Point(534, 130)
            lb4b.Size = New Size(65, 25)

        ElseIf lbTel2.Text = "41" Then
            lb5.Visible = True
            lb5a.Visible = True

            lb5.Text = "   5. Bood  oom  toen  nog  veel  meer  voor  die  oude  kast ?"
            lb5a.Text = "Bood"

            lb5a.Location = New Point(44, 170)
            lb5a.Size = New Size(61, 25)

        ElseIf lbTel2.Text = "51" Then
            lb6.Visible = True
            lb6a.Visible = True

            lb6.Text = "   6. Toen  gaf  de  gangster  de  bankdirecteur  een  fikse tik."
            lb6a.Text = "gaf"

            ' "gaf" is one of the shortest verbs, so lb6a is only 44 pixels wide, spanning X 97 to
            ' 141.
            lb6a.Location = New Point(97, 210)
            lb6a.Size = New Size(44, 25)


        ElseIf lbTel2.Text = "61" Then
            lb7.Visible = True
            lb7a.Visible = True
            lb7b.Visible = True

            lb7.Text = "   7. Droomde  jij  vannacht  ook  over  die  reis  die  vandaag  begint ?"
            lb7a.Text = "Droomde"
            lb7b.Text = "begint"

            lb7a.Location = New Point(44, 250)
            lb7a.Size = New Size(96, 25)
            lb7b.Location = New Point(579, 250)
            lb7b.Size = New Size(68, 25)

        ElseIf lbTel2.Text = "71" Then
            lb8.Visible = True
            lb8a.Visible = True
            lb8b.Visible = True

            lb8.Text = "   8. De  kleuters  blijven  vandaag  lang  spelen  omdat  de  zon  schijnt ."
            lb8a.Text = "blijven"
            lb8b.Text = "schijnt"

            lb8a.Location = New Point(165, 290)
            lb8a.Size = New Size(73, 25)
            lb8b.Location = New Point(599, 290)
            lb8b.Size = New Size(73, 25)

        ElseIf lbTel2.Text = "81" Then
            lb9.Visible = True
            lb9a.Visible = True

            lb9.Text = "   9. Die  bengels  vochten  vorige  week  tegen  elkaar."
            lb9a.Text = "vochten"

            lb9a.Location = New Point(168, 330)
            lb9a.Size = New Size(90, 25)

        ElseIf lbTel2.Text = "91" Then
            lb10.Visible = True
            lb10a.Visible = True
            lb10b.Visible = True

            lb10.Text = " 10. Omhelst  de  kleuter  nu  zijn  lieve  oma,  die  glimlacht ?"
            lb10a.Text = "Omhelst"
            lb10b.Text = "glimlacht"

            lb10a.Location = New Point(44, 370)
            lb10a.Size = New Size(88, 25)
            lb10b.Location = New Point(467, 370)
            lb10b.Size = New Size(92, 25)


        ElseIf lbTel2.Text = "101" Then
            ' Sentence 11 of this exercise has a single verb, so only lb1a is moved; lb1b is not
            ' touched here.
            lb1a.Location = New Point(130, 10)
            lb1a.Size = New Size(86, 25)

            lb1.Text = " 11. Gisteren  raakten  twee  mensen  ernstig  gewond."
            lb1a.Text = "raakten"


        ElseIf lbTel2.Text = "111" Then
            ' Sentences 12 and 13 of this exercise have one verb each, so rows 2 and 3 show only
            ' their a labels. The reset has already hidden the b labels used for sentence 3.
            lb2.Visible = True
            lb2a.Visible = True

            lb2.Text = " 12. Vanmiddag  haastten  de  broertjes  zich  naar  huis."
            lb2a.Text = "haastten"

            lb2a.Location = New Point(152, 50)
            lb2a.Size = New Size(97, 25)


        ElseIf lbTel2.Text = "121" Then
            lb3.Visible = True
            lb3a.Visible = True

            lb3.Text = " 13. Vandaag  zuchten  enkele  kinderen  tijdens  de  wiskundeles."
            lb3a.Text = "zuchten"

            lb3a.Location = New Point(133, 90)
            lb3a.Size = New Size(86, 25)

        ElseIf lbTel2.Text = "131" Then
            lb4.Visible = True
            lb4a.Visible = True
            lb4b.Visible = True

            lb4.Text = " 14. Toen  snapte  ik  ineens  de  uitleg  die  de  juf  verstrekte ."
            lb4a.Text = "snapte"
            lb4b.Text = "verstrekte"

            lb4a.Location = New Point(98, 130)
            lb4a.Size = New Size(78, 25)
            lb4b.Location = New Point(480, 130)
            lb4b.Size = New Size(105, 25)


        ElseIf lbTel2.Text = "141" Then
            lb5.Visible = True
            lb5a.Visible = True
            lb5b.Visible = True

            lb5.Text = " 15. Herinner  jij  je  nog  dat  wij  vorige  keer  onze  trein  misten ?"
            lb5a.Text = "Herinner"
            lb5b.Text = "misten"

            lb5a.Location = New Point(44, 170)
            lb5a.Size = New Size(90, 25)
            lb5b.Location = New Point(541, 170)
            lb5b.Size = New Size(72, 25)


        ElseIf lbTel2.Text = "151" Then
            lb6.Visible = True
            lb6a.Visible = True
            lb6b.Visible = True

            ' The two verbs of sentence 16 sit at opposite ends of the row: lb6a at X 111 and lb6b
            ' at X 626, 54 pixels wide.
            lb6.Text = " 16. Johan  vindt  het  fijn  dat  zijn  klas  vandaag naar  het  toneel  gaat ."
            lb6a.Text = "vindt"
            lb6b.Text = "gaat"

            lb6a.Location = New Point(111, 210)
            lb6a.Size = New Size(58, 25)
            lb6b.Location = New Point(626, 210)
            lb6b.Size = New Size(54, 25)


        ElseIf lbTel2.Text = "161" Then
            lb7.Visible = True
            lb7a.Visible = True

            ' This sentence contains a typographic apostrophe in "zo’n". The source file must keep
            ' an encoding that preserves that character, or the label shows a different glyph.
            lb7.Text = " 17. Wie  zong  daarstraks  zo’n  mooi  lied ?"
            lb7a.Text = "zong"

            lb7a.Location = New Point(91, 250)
            lb7a.Size = New Size(58, 25)

        ElseIf lbTel2.Text = "171" Then
            lb8.Visible = True
            lb8a.Visible = True
            lb8b.Visible = True

            lb8.Text = " 18.  Pa  wachtte  toen  op  zijn  zoon, die  onlangs drie  kaarsjes  uitblies ."
            lb8a.Text = "wachtte"
            lb8b.Text = "uitblies"

            lb8a.Location = New Point(82, 290)
            lb8a.Size = New Size(87, 25)
            lb8b.Location = New Point(607, 290)
            lb8b.Size = New Size(77, 25)

        ElseIf lbTel2.Text = "181" Then
            lb9.Visible = True
            lb9a.Visible = True

            lb9.Text = " 19. Vorige  winter  leden  veel  mensen  van  de  koude."
            lb9a.Text = "leden"

            lb9a.Location = New Point(181, 330)
            lb9a.Size = New Size(63, 25)

        ElseIf lbTel2.Text = "191" Then
            lb10.Visible = True
            lb10a.Visible = True
            lb10b.Visible = True

            lb10.Text = " 20. De  jagers  beweerden dat  ze  gisteren  drie  hazen  schoten ."
            lb10a.Text = "beweerden"
            lb10b.Text = "schoten"

            lb10a.Location = New Point(145, 370)
            lb10a.Size = New Size(115, 25)
            lb10b.Location = New Point(533, 370)
            lb10b.Size = New Size(87, 25)


        ElseIf lbTel2.Text = "201" Then
            ' Reached on the same tick as the "200" reset, right after the bump to "201" above.
            lb1b.Visible = True
            ' Sentence 21 reuses row 1 with two verbs. lb1a and lb1b are repositioned for "vindt"
            ' and "werkt" at Y 10, the row-1 value.
            lb1a.Location = New Point(105, 10)
            lb1a.Size = New Size(60, 25)
            lb1b.Location = New Point(628, 10)
            lb1b.Size = New Size(62, 25)

            lb1.Text = " 21. Broer  vindt  het  knap  dat zijn  zus  zich  nu  zo  in  het  zweet  werkt ."
            lb1a.Text = "vindt"
            lb1b.Text = "werkt"


        ElseIf lbTel2.Text = "211" Then
            lb2.Visible = True
            lb2a.Visible = True
            lb2b.Visible = True

            lb2.Text = " 22. De  kinderen  lachen  nu  omdat  de  juf  een  mop  vertelt ."
            lb2a.Text = "lachen"
            lb2b.Text = "vertelt"

            ' Sentence 22 puts its verbs on row 2 at X 171 and 513. Row 2's c label, last used in
            ' the first exercise, stays hidden from the "200" reset.
            lb2a.Location = New Point(171, 50)
            lb2a.Size = New Size(76, 25)
            lb2b.Location = New Point(513, 50)
            lb2b.Size = New Size(70, 25)


        ElseIf lbTel2.Text = "221" Then
            lb3.Visible = True
            lb3a.Visible = True
            lb3b.Visible = True

            lb3.Text = " 23. Waar  kocht  je  dat  mooie  cadeau  dat  je  me  gisteren  schonk ?"
            lb3a.Text = "kocht"
            lb3b.Text = "schonk"

            lb3a.Location = New Point(105, 90)
            lb3a.Size = New Size(63, 25)
            lb3b.Location = New Point(578, 90)
            lb3b.Size = New Size(80, 25)

        ElseIf lbTel2.Text = "231" Then
            lb4.Visible = True
            lb4a.Visible = True
            lb4b.Visible = True

            lb4.Text = " 24. Die  man  bedelde  toen  hij  vorige  week  door  de  stad  zwierf ."
            lb4a.Text = "bedelde"
            lb4b.Text = "zwierf"

            lb4a.Location = New Point(136, 130)
            lb4a.Size = New Size(89, 25)
            lb4b.Location = New Point(578, 130)
            lb4b.Size = New Size(67, 25)

        ElseIf lbTel2.Text = "241" Then
            lb5.Visible = True
            lb5a.Visible = True
            lb5b.Visible = True

            lb5.Text = " 25. Als  ik  onze  tuinpoort  keurig  sluit ,  blaft  de  hond  van  de  buren."
            lb5a.Text = "sluit"
            lb5b.Text = "blaft"

            ' The comma in "sluit ,  blaft" keeps the two verbs close together: lb5a ends at 323 +
            ' 50 = 373 and lb5b starts at 383.
            lb5a.Location = New Point(323, 170)
            lb5a.Size = New Size(50, 25)
            lb5b.Location = New Point(383, 170)
            lb5b.Size = New Size(56, 25)


        ElseIf lbTel2.Text = "251" Then
            lb6.Visible = True
            lb6a.Visible = True
            lb6b.Visible = True

            lb6.Text = " 26. Gisteren  wierpen  de  vissers  hun  hengel  uit,  maar  ze  vingen  niets."
            lb6a.Text = "wierpen"
            lb6b.Text = "vingen"

            lb6a.Location = New Point(133, 210)
            lb6a.Size = New Size(88, 25)
            lb6b.Location = New Point(583, 210)
            lb6b.Size = New Size(76, 25)

        ElseIf lbTel2.Text = "261" Then
            lb7.Visible = True
            lb7a.Visible = True
            lb7b.Visible = True

            lb7.Text = " 27. Toen  Joris  eergisteren  drie  porties  frieten  at ,  kreeg  hij  buikpijn."
            lb7a.Text = "at"
            lb7b.Text = "kreeg"

            ' "at" has the narrowest label in the handler, 30 pixels, spanning 468 to 498. lb7b
            ' for "kreeg" follows right after at 508.
            lb7a.Location = New Point(468, 250)
            lb7a.Size = New Size(30, 25)
            lb7b.Location = New Point(508, 250)
            lb7b.Size = New Size(70, 25)

        ElseIf lbTel2.Text = "271" Then
            lb8.Visible = True
            lb8a.Visible = True
            lb8b.Visible = True

            lb8.Text = " 28. Broertje  deelde  zijn  snoep  toen  met  kleine  zus  die  huilde ."
            lb8a.Text = "deelde"
            lb8b.Text = "huilde"

            lb8a.Location = New Point(126, 290)
            lb8a.Size = New Size(76, 25)
            lb8b.Location = New Point(560, 290)
            lb8b.Size = New Size(65, 25)


        ElseIf lbTel2.Text = "281" Then
            lb9.Visible = True
            lb9a.Visible = True
            lb9b.Visible = True

            lb9.Text = " 29. Zojuist  landde  het  vliegtuig  dat  uit  Rome  kwam ."
            lb9a.Text = "landde"
            lb9b.Text = "kwam"

            ' Sentence 29 has two verbs on row 9, so lb9b appears. This is the only place in the
            ' click exercises where row 9's b label is used.
            lb9a.Location = New Point(116, 330)
            lb9a.Size = New Size(74, 25)
            lb9b.Location = New Point(460, 330)
            lb9b.Size = New Size(65, 25)


        ElseIf lbTel2.Text = "291" Then
            lb10.Visible = True
            lb10a.Visible = True
            lb10b.Visible = True

            ' Sentence 30 is the last of the second click exercise. The next value, "300", matches
            ' no branch here and ends the exercise in the evaluation blocks.
            lb10.Text = " 30. Mijn  vriendin  begrijpt  nu  alles  wat  mijn  broer  uitlegt ."
            lb10a.Text = "begrijpt"
            lb10b.Text = "uitlegt"

            lb10a.Location = New Point(175, 370)
            lb10a.Size = New Size(82, 25)
            lb10b.Location = New Point(499, 370)
            lb10b.Size = New Size(68, 25)
        End If



        ' This must run before the phase changes below. It tests the phase the counter still holds
        ' together with the Goed total that completes it ("1" with 10, "2" with 20, "3" with 30);
        ' after the increment these pairs would no longer match. It makes all twenty word labels
        ' visible again for the next block of ten. At Goed 40 nothing is shown, because that total
        ' ends the exercise.
        If lbTel3.Text = "1" And Goed = 10 Or lbTel3.Text = "2" And Goed = 20 Or lbTel3.Text = "3" And Goed = 30 Or lbTel4.Text = "1" And Goed = 10 Or lbTel4.Text = "2" And Goed = 20 Or lbTel4.Text = "3" And Goed = 30 Or lbTel5.Text = "1" And Goed = 10 Or lbTel5.Text = "2" And Goed = 20 Or lbTel5.Text = "3" And Goed = 30 Then
            ' Showing all twenty lb1y to lb20y labels puts the whole word set back on screen,
            ' whatever visibility each label had. The words themselves are replaced only at Goed
            ' 20, so phase 2 reuses the words shown in phase 1 and phase 4 reuses those of phase
            ' 3.
            lb1y.Visible = True
            lb2y.Visible = True
            lb3y.Visible = True
            lb4y.Visible = True
            lb5y.Visible = True
            lb6y.Visible = True
            lb7y.Visible = True
            lb8y.Visible = True
            lb9y.Visible = True
            lb10y.Visible = True
            lb11y.Visible = True
            lb12y.Visible = True
            lb13y.Visible = True
            lb14y.Visible = True
            lb15y.Visible = True
            lb16y.Visible = True
            lb17y.Visible = True
            lb18y.Visible = True
            lb19y.Visible = True
            lb20y.Visible = True
        End If

        ' Sorting phases. "1" to "4" each last until Goed reaches the next multiple of ten. "5"
        ' marks the end, and the evaluation block further down reads it on this same tick. The
        ' prompt ends with the text of tbNaam.
        If lbTel3.Text = "1" And Goed = 10 Then

            ' The prompt is rebuilt from tbNaam.Text at every phase change. The name shown is
            ' always the value tbNaam has on that tick.
            lbTel3.Text = "2"
            ' The 10 in the prompt matches the step of ten in Goed that ends each phase.
            raad0.Text = "Klik op de 10 persoonsvormen in de verleden tijd, " & tbNaam.Text & "."

        ElseIf lbTel3.Text = "2" And Goed = 20 Then

            ' At Goed 20 both the twenty words in lb1y to lb20y and the twenty sentences in lb1x
            ' to lb20x are replaced with a second set.
            lbTel3.Text = "3"
            ' For this exercise the prompts ask for the past tense in phases 2 and 3 and the
            ' present tense in phase 4.
            raad0.Text = "Klik op de 10 persoonsvormen in de verleden tijd, " & tbNaam.Text & "."

            ' Each word in lbNy occurs in the lbNx sentence with the same N, for example "raadde"
            ' in lb2 and the sentence with GISTEREN in lb2x. When changing one list, keep the
            ' other in step.
            lb1y.Text = "raadt"
            ' Each twenty-word set holds ten present-tense and ten past-tense forms. This is why
            ' the "Klik op de 10" prompts can be met from one set: phase 3 takes its ten past
            ' forms and phase 4 its ten present ones.
            lb2y.Text = "raadde"
            lb3y.Text = "draven"
            lb4y.Text = "brandt"
            lb5y.Text = "draafden"
            lb6y.Text = "brandden"
            lb7y.Text = "sneeuwt"
            lb8y.Text = "grazen"
            lb9y.Text = "graasden"
            lb10y.Text = "sneeuwde"
            lb11y.Text = "luistert"
            lb12y.Text = "bonst"
            lb13y.Text = "vermeldt"
            lb14y.Text = "luisterden"
            lb15y.Text = "bonsde"
            lb16y.Text = "vermeldde"
            lb17y.Text = "geloven"
            lb18y.Text = "rekenen"
            lb19y.Text = "geloofden"
            lb20y.Text = "rekenden"

            lb1x.Text = "Jij  raadt  NU  toch  niet  de  naam  van  mijn  hamster."
            lb2x.Text = "GISTEREN  raadde  mijn  vriend  dadelijk  de titel  van mijn  boek."
            lb3x.Text = "De  paarden  draven  NU  door  de  dreef."
            lb4x.Text = "Brandt   bij  jullie  VANDAAG  ook  al  het  haardvuur ?"
            lb5x.Text = "GISTEREN  draafden  de  paarden  door  onze  straat."
            lb6x.Text = "VORIGE  WINTER  brandden  onze  kachels  dag  en  nacht."
            lb7x.Text = "Hoera,   het   sneeuwt   NU   al   de   hele   morgen !"
            lb8x.Text = "In  die  wei  grazen  VANDAAG  wel  dertig  koeien."
            lb9x.Text = "In  die  wei  graasden  EERGISTEREN  nog  dertien  schapen."
            lb10x.Text = "Het  sneeuwde  VORIG  JAAR  wel   zes  keer."
            lb11x.Text = "Luistert  je  broertje  NU  aandachtig ?"
            lb12x.Text = "Mijn  hart   bonst   NU  van  het  schrikken."
            lb13x.Text = "Veerle,  NU  vermeldt  deze  brief  geen  afzender."
            lb14x.Text = "TOEN  luisterden  de  kleuters  geboeid  naar  de  juf."
            lb15x.Text = "Zwarte  Piet  bonsde  DAARSTRAKS   op  onze  deur."
            lb16x.Text = "Die  brief  vermeldde  TOEN  geen  afzender."
            lb17x.Text = "Geloven   jullie  NU  zijn  gek  verhaal ?"
            lb18x.Text = "Rekenen  jullie  NU  graag  in  de  klas ?"
            lb19x.Text = "Mijn  vriendinnen  geloofden  me  ZO-EVEN  niet. "
            lb20x.Text = "VORIG  JAAR  rekenden  wij  met  plezier."

        ElseIf lbTel3.Text = "3" And Goed = 30 Then

            ' Phase 4 asks for the present-tense half of the set loaded at Goed 20, so no words
            ' are loaded here.
            lbTel3.Text = "4"
            raad0.Text = "Klik op de 10 persoonsvormen in de tegenwoordige tijd, " & tbNaam.Text & "."

        ElseIf lbTel3.Text = "4" And Goed = 40 Then
            ' Moving to "5" is what the evaluation block keys on. No new prompt is set because the
            ' exercise ends on this tick.
            lbTel3.Text = "5"

        End If

        ' Same phase scheme as lbTel3, with its own prompts and its own second word set loaded at
        ' Goed 20.
        If lbTel4.Text = "1" And Goed = 10 Then
            ' lbTel4 alternates tenses: phase 2 asks for the present tense, phase 3 for the past
            ' and phase 4 for the present again.
            lbTel4.Text = "2"
            raad0.Text = "Klik op de 10 persoonsvormen in de tegenwoordige tijd, " & tbNaam.Text & "."

        ElseIf lbTel4.Text = "2" And Goed = 20 Then

            lbTel4.Text = "3"
            raad0.Text = "Klik op de 10 persoonsvormen in de verleden tijd, " & tbNaam.Text & "."

            ' Like the other sets, ten present and ten past forms. Here many past forms change
            ' their vowel, for example "blijft" and "bleven", which matches the "met
            ' klankverandering" description passed to resultaat_invoegen.
            lb1y.Text = "blijft"
            lb2y.Text = "bleven"
            lb3y.Text = "denk"
            lb4y.Text = "dachten"
            lb5y.Text = "snijdt"
            lb6y.Text = "krijg"
            lb7y.Text = "sneed"
            lb8y.Text = "kregen"
            lb9y.Text = "sterft"
            lb10y.Text = "stierf"
            lb11y.Text = "vind"
            lb12y.Text = "zingt"
            lb13y.Text = "vonden"
            lb14y.Text = "zongen"
            lb15y.Text = "bederf"
            lb16y.Text = "bedierven"
            lb17y.Text = "verdrijft"
            lb18y.Text = "verdreef"
            lb19y.Text = "leest"
            lb20y.Text = "lazen"

            ' Here too the time word is in capitals. NU or VANDAAG goes with a present form and
            ' VORIGE ZONDAG or GISTEREN with a past one, as in lb1x and lb2x.
            lb1x.Text = "Waar  blijft   mijn  beste  vriend  NU  toch ?"
            lb2x.Text = "Waarom bleven jullie  VORIGE ZONDAG  zo lang slapen ?"
            lb3x.Text = "Denk  jij  NU  nog  terug  aan  die  fijne  uitstap ?"
            lb4x.Text = "De  kleuters  dachten  VORIGE  WEEK  vaak  aan  de  sint."
            lb5x.Text = "Oei, daar  snijdt  broertje  NU  in  zijn  vinger."
            lb6x.Text = "Ik  krijg  er VANDAAG  de  kriebels  van."
            lb7x.Text = "GISTEREN  sneed  tante  de  taart  in  stukken."
            lb8x.Text = "De  jongens  kregen  TOEN  een  strenge  vermaning."
            lb9x.Text = "Waarschijnlijk  sterft   mijn  zwaar  zieke  oma  VANDAAG."
            lb10x.Text = "VORIGE  ZONDAG  stierf  mijn  hamster."
            lb11x.Text = "VANDAAG  vind  ik  mijn  leerboeken  niet  terug."
            lb12x.Text = "Wat  zingt  dat  meisje  NU  prachtig !"
            lb13x.Text = "Vonden  de  agenten  VORIGE  MAAND  de  dief ?"
            lb14x.Text = "De  kleuters  zongen  GISTEREN  voor  hun  grootouders."
            lb15x.Text = "Bederf   je  NU  zijn  eetlust  niet ?"
            lb16x.Text = "Die  stoute  bengels  bedierven  TOEN  ons  goed humeur."
            lb17x.Text = "NU  verdrijft   die  grote  jongen   de  ganzen."
            lb18x.Text = "Vader  verdreef  TOEN  die  gevaarlijke  hond."
            lb19x.Text = "Wie   leest   VANDAAG een boek ?"
            lb20x.Text = "Lazen   jullie  dat  GISTEREN  ook  in  de  krant ?"



        ElseIf lbTel4.Text = "3" And Goed = 30 Then
            ' Phase 4 reuses the second set for its present-tense half. Only the counter and the
            ' prompt change.
            lbTel4.Text = "4"
            raad0.Text = "Klik op de 10 persoonsvormen in de tegenwoordige tijd, " & tbNaam.Text & "."

        ElseIf lbTel4.Text = "4" And Goed = 40 Then
            ' As for lbTel3, "5" is the value that the verdict, resultaat_invoegen and message
            ' blocks key on, all later on this same tick.
            lbTel4.Text = "5"

        End If

        If lbTel5.Text = "1" And Goed = 10 Then
            ' lbTel5 uses the same tense order as lbTel3: past in phases 2 and 3, present in phase
            ' 4.
            lbTel5.Text = "2"
            raad0.Text = "Klik op de 10 persoonsvormen in de verleden tijd, " & tbNaam.Text & "."

        ElseIf lbTel5.Text = "2" And Goed = 20 Then
            lbTel5.Text = "3"
            raad0.Text = "Klik op de 10 persoonsvormen in de verleden tijd, " & tbNaam.Text & "."

            ' Unlike the two other sets, these sentences don't write the time word in capitals.
            lb1y.Text = "wordt"
            ' "wordt" and "word" differ only in the final t, and both are present forms. Neither
            ' belongs to the ten past forms that phase 3 asks for.
            lb2y.Text = "word"
            lb3y.Text = "antwoordde"
            lb4y.Text = "aanvaardde"
            lb5y.Text = "ontvreemdde"
            lb6y.Text = "vermoeden"
            lb7y.Text = "verbaast"
            lb8y.Text = "vermoedden"
            lb9y.Text = "verspreidden"
            lb10y.Text = "verzamel"
            lb11y.Text = "braadt"
            lb12y.Text = "bewondert"
            lb13y.Text = "verwondt"
            lb14y.Text = "vertrokken"
            lb15y.Text = "begreep"
            lb16y.Text = "vergezellen"
            lb17y.Text = "woeden"
            lb18y.Text = "begaven"
            lb19y.Text = "verschool"
            lb20y.Text = "bewoog"

            lb1x.Text = "Mijn  grote  zus  wordt  binnenkort  twintig  jaar."
            lb2x.Text = "Overmorgen  word  ik  elf  jaar."
            lb3x.Text = "Vorige  keer  antwoordde  mijn  vriendin  niet."
            lb4x.Text = "Aanvaardde  je  broer toen die uitnodiging ?"
            lb5x.Text = "Wie  ontvreemdde  vorige  week  mijn  passer ?"
            lb6x.Text = "Al  enige  tijd  vermoeden  de  agenten  zijn  schuld."
            lb7x.Text = "Dat  nieuws   verbaast   me  helemaal  niet."
            lb8x.Text = "Vermoedden  jullie  toen  zijn  groot  geheim ?"
            lb9x.Text = "Die  roddels  verspreidden  zich  toen  als  een  strovuur."
            lb10x.Text = "Verzamel  jij  nu  ook  zeeschelpjes ?"
            lb11x.Text = "Braadt je zus nu een sappige biefstuk ?"
            lb12x.Text = "Oom  bewondert  nu  mijn  kunstige  tekening."
            lb13x.Text = "In  de  bank  verwondt  de  gangster  nu  de  directeur."
            lb14x.Text = "Vanmorgen  vertrokken  de  zesdeklassers  naar  zee."
            lb15x.Text = "Toen  begreep  Els  er  niets  meer  van."
            lb16x.Text = "Mijn  vrienden  vergezellen  mij  vandaag."
            lb17x.Text = "Er  woeden  vandaag  hevige  stormen  boven  Europa."
            lb18x.Text = "Hoeveel  huizen  begaven  het  bij  de  vorige  aardbeving ?"
            lb19x.Text = "Kleine  Dirk  verschool  zich  toen  achter  zijn  mama."
            lb20x.Text = "Bewoog  het  slachtoffer  zo-even  nog ?"

        ElseIf lbTel5.Text = "3" And Goed = 30 Then
            lbTel5.Text = "4"
            raad0.Text = "Klik op de 10 persoonsvormen in de tegenwoordige tijd, " & tbNaam.Text & "."

        ElseIf lbTel5.Text = "4" And Goed = 40 Then
            lbTel5.Text = "5"

        End If


        ' Boundary reset for the typing exercises, after sentence 10 (lbTel6 or lbTel7 at "100")
        ' and sentence 20 (lbTel7 at "200"). tb1a gets PaleGoldenrod, the colour of the active
        ' box, because it is the first box of the next sentence; every other box goes back to
        ' LemonChiffon. tb1a stays visible and lb11 is not emptied, because the dispatch below
        ' fills both on this tick. Unlike the click exercises, the bump to "101" or "201" happens
        ' inside the dispatch branch itself.
        If lbTel6.Text = "100" Or lbTel7.Text = "100" Or lbTel7.Text = "200" Then
            tb1a.BackColor = PaleGoldenrod
            tb2a.BackColor = LemonChiffon
            tb3a.BackColor = LemonChiffon
            tb4a.BackColor = LemonChiffon
            tb5a.BackColor = LemonChiffon
            tb6a.BackColor = LemonChiffon
            tb7a.BackColor = LemonChiffon
            tb8a.BackColor = LemonChiffon
            tb9a.BackColor = LemonChiffon
            tb10a.BackColor = LemonChiffon

            tb1b.BackColor = LemonChiffon
            tb2b.BackColor = LemonChiffon
            tb3b.BackColor = LemonChiffon
            tb4b.BackColor = LemonChiffon
            tb5b.BackColor = LemonChiffon
            tb6b.BackColor = LemonChiffon
            tb7b.BackColor = LemonChiffon
            tb8b.BackColor = LemonChiffon
            tb9b.BackColor = LemonChiffon
            tb10b.BackColor = LemonChiffon

            ' As with the click labels, only rows 2 to 5 have a c box and only row 5 a d box.
            tb2c.BackColor = LemonChiffon
            tb3c.BackColor = LemonChiffon
            tb4c.BackColor = LemonChiffon
            tb5c.BackColor = LemonChiffon

            tb5d.BackColor = LemonChiffon

            ' tb1a is not hidden because the branch below shows it again on this tick. tb1b is
            ' hidden, since some sentences placed on row 1 have a single verb.
            tb1b.Visible = False
            ' Hidden text boxes can't take focus or keyboard input. Hiding the previous ten's
            ' boxes ensures the pupil can type only into boxes the dispatch shows again.
            tb2a.Visible = False
            tb2b.Visible = False
            tb2c.Visible = False
            tb3a.Visible = False
            tb3b.Visible = False
            tb3c.Visible = False
            tb4a.Visible = False
            tb4b.Visible = False
            tb4c.Visible = False
            tb5a.Visible = False
            tb5b.Visible = False
            tb5c.Visible = False
            tb5d.Visible = False
            tb6a.Visible = False
            tb6b.Visible = False
            tb7a.Visible = False
            tb7b.Visible = False
            tb8a.Visible = False
            tb8b.Visible = False
            tb9a.Visible = False
            tb9b.Visible = False
            tb10a.Visible = False
            tb10b.Visible = False

            ' lb12 to lb20 are the sentence labels of typing rows 2 to 10. Only their text is
            ' cleared; the dispatch writes each new sentence into its label when that row's first
            ' box is laid out.
            lb12.Text = ""
            lb13.Text = ""
            lb14.Text = ""
            lb15.Text = ""
            lb16.Text = ""
            lb17.Text = ""
            lb18.Text = ""
            lb19.Text = ""
            lb20.Text = ""

            ' tb1a is emptied even though it stays visible, so the first box of sentence 11 or 21
            ' opens empty and ready for typing.
            tb1a.Text = ""
            tb2a.Text = ""
            tb3a.Text = ""
            tb4a.Text = ""
            tb5a.Text = ""
            tb6a.Text = ""
            tb7a.Text = ""
            tb8a.Text = ""
            tb9a.Text = ""
            tb10a.Text = ""

            tb1b.Text = ""
            tb2b.Text = ""
            tb3b.Text = ""
            tb4b.Text = ""
            tb5b.Text = ""
            tb6b.Text = ""
            tb7b.Text = ""
            tb8b.Text = ""
            tb9b.Text = ""
            tb10b.Text = ""

            tb2c.Text = ""
            tb3c.Text = ""
            tb4c.Text = ""
            tb5c.Text = ""

            tb5d.Text = ""
            ' pv4 is not emptied here. It is emptied only in the feedback block near the top.
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
        End If


        ' Typing counter = 10 × (sentence − 1) + box number, where box 1 is a, 2 is b, 3 is c and
        ' 4 is d. Example: "142" is sentence 15, box b (tb5b). The first box of a sentence ("..1")
        ' lays out the row and the placeholders. Each later number only activates the next box on
        ' that row.
        If lbTel6.Text = "11" Then
            ' Worked example: "11" is box 1 of sentence 2. tb2a is coloured as the active box, and
            ' tb2b gets dashes because sentence 2 has a second verb to type.
            tb2a.BackColor = PaleGoldenrod
            ' The dashes mark boxes the pupil hasn't reached yet. The branch for that box clears
            ' them, so typing starts in an empty box.
            tb2b.Text = "--------------------"
            tb2a.Visible = True
            tb2b.Visible = True

            ' Each box sits 110 pixels below the matching click label: tb2a is at (101, 160) where
            ' lb2a is at (101, 50). So box row r is at Y 120 + 40 × (r − 1); row 10 is at Y 480.
            tb2a.Location = New Point(101, 160)
            tb2a.Size = New Size(92, 25)
            tb2b.Location = New Point(642, 160)
            tb2b.Size = New Size(68, 25)

            ' Visible has to be set before Focus. A hidden control can't take focus, so calling
            ' Focus first would leave the cursor elsewhere.
            tb2a.Focus()
            ' The typing exercise at lbTel6 shows the same twenty sentences and verbs as the click
            ' exercise at lbTel1, and lbTel7 the same thirty as lbTel2 (spacing differs in
            ' places). A change of wording has to be made in both exercises.
            lb12.Text = "   2. Karel  begreep  vorige  keer  niet  dat  zijn  vriend  de  weg  niet  kende ."
            ' infinitief shows the base form of the verb expected in the focused box. It is
            ' rewritten each time focus moves to the next box.
            infinitief.Text = "begrijpen"
        ElseIf lbTel6.Text = "12" Then
            ' The "..2", "..3" and "..4" branches only clear, colour and focus the next box. The
            ' row itself was laid out by the "..1" branch.
            tb2b.Text = ""
            ' tb2a is not recoloured when focus moves on. In this handler it keeps PaleGoldenrod
            ' until the next boundary reset.
            tb2b.Focus()
            tb2b.BackColor = PaleGoldenrod
            infinitief.Text = "kennen"

        ElseIf lbTel6.Text = "21" Then
            tb3a.BackColor = PaleGoldenrod
            tb3b.Text = "--------------------"
            tb3a.Visible = True
            tb3b.Visible = True

            tb3a.Location = New Point(314, 200)
            tb3a.Size = New Size(88, 25)
            tb3b.Location = New Point(410, 200)
            tb3b.Size = New Size(82, 25)

            tb3a.Focus()
            lb13.Text = "   3. De  jongens  die  daarstraks  vochten ,  kregen  een  berisping."
            infinitief.Text = "vechten"
        ElseIf lbTel6.Text = "22" Then
            tb3b.Text = ""
            tb3b.BackColor = PaleGoldenrod
            tb3b.Focus()
            infinitief.Text = "krijgen"

        ElseIf lbTel6.Text = "31" Then
            ' Three verbs: tb4b and tb4c both start with dashes, and "32" and "33" clear them one
            ' box at a time.
            tb4a.BackColor = PaleGoldenrod
            tb4b.Text = "--------------------"
            tb4c.Text = "--------------------"
            tb4a.Visible = True
            tb4b.Visible = True
            tb4c.Visible = True

            tb4a.Location = New Point(167, 240)
            tb4a.Size = New Size(58, 25)
            tb4b.Location = New Point(234, 240)
            tb4b.Size = New Size(94, 25)
            tb4c.Location = New Point(494, 240)
            tb4c.Size = New Size(56, 25)

            tb4a.Focus()
            lb14.Text = "   4. Wie  dat  nu   doet ,  verdient  een  ferme  straf,  vind  ik."
            infinitief.Text = "doen"
        ElseIf lbTel6.Text = "32" Then
            tb4b.Text = ""
            tb4b.BackColor = PaleGoldenrod
            tb4b.Focus()
            infinitief.Text = "verdienen"
        ElseIf lbTel6.Text = "33" Then
            tb4c.Text = ""
            tb4c.BackColor = PaleGoldenrod
            tb4c.Focus()
            infinitief.Text = "vinden"

        ElseIf lbTel6.Text = "41" Then
            ' This is the only four-box row. Counter steps "41" to "44" visit tb5a to tb5d in
            ' order, each step clearing one set of dashes.
            tb5a.BackColor = PaleGoldenrod
            tb5b.Text = "--------------------"
            tb5c.Text = "--------------------"
            tb5d.Text = "--------------------"
            tb5a.Visible = True
            tb5b.Visible = True
            tb5c.Visible = True
            tb5d.Visible = True

            tb5a.Location = New Point(78, 280)
            tb5a.Size = New Size(58, 25)
            tb5b.Location = New Point(170, 280)
            tb5b.Size = New Size(62, 25)
            tb5c.Location = New Point(492, 280)
            tb5c.Size = New Size(66, 25)
            tb5d.Location = New Point(591, 280)
            tb5d.Size = New Size(55, 25)

            tb5a.Focus()
            lb15.Text = "   5. Nu  lacht  en  juicht  iedereen  omdat  de  clown  danst  en  zingt ."
            infinitief.Text = "lachen"
        ElseIf lbTel6.Text = "42" Then
            tb5b.Text = ""
            tb5b.BackColor = PaleGoldenrod
            tb5b.Focus()
            infinitief.Text = "juichen"
        ElseIf lbTel6.Text = "43" Then
            tb5c.Text = ""
            tb5c.BackColor = PaleGoldenrod
            tb5c.Focus()
            infinitief.Text = "dansen"
        ElseIf lbTel6.Text = "44" Then
            tb5d.Text = ""
            tb5d.BackColor = PaleGoldenrod
            tb5d.Focus()
            infinitief.Text = "zingen"

        ElseIf lbTel6.Text = "51" Then
            tb6a.BackColor = PaleGoldenrod
            tb6b.Text = "--------------------"
            tb6a.Visible = True
            tb6b.Visible = True

            tb6a.Location = New Point(93, 320)
            tb6a.Size = New Size(72, 25)
            tb6b.Location = New Point(439, 320)
            tb6b.Size = New Size(70, 25)

            tb6a.Focus()
            lb16.Text = "   6. Opa  vertelt  nu  een  verhaal  dat  ik  niet  geloof ."
            infinitief.Text = "vertellen"
        ElseIf lbTel6.Text = "52" Then
            tb6b.Text = ""
            tb6b.BackColor = PaleGoldenrod
            tb6b.Focus()
            infinitief.Text = "geloven"

        ElseIf lbTel6.Text = "61" Then
            tb7a.BackColor = PaleGoldenrod
            tb7b.Text = "--------------------"
            tb7a.Visible = True
            tb7b.Visible = True

            tb7a.Location = New Point(120, 360)
            tb7a.Size = New Size(64, 25)
            tb7b.Location = New Point(543, 360)
            tb7b.Size = New Size(58, 25)


            tb7a.Focus()
            lb17.Text = "   7. Iemand  roept  dat  de  sint  nu  over  de  speelplaats  stapt ."
            infinitief.Text = "roepen"
        ElseIf lbTel6.Text = "62" Then
            tb7b.Text = ""
            tb7b.BackColor = PaleGoldenrod
            tb7b.Focus()
            infinitief.Text = "stappen"

        ElseIf lbTel6.Text = "71" Then
            ' One verb, so no box gets dashes and this sentence has no second step. The step after
            ' this one is sentence 9's "81".
            tb8a.BackColor = PaleGoldenrod
            tb8a.Visible = True

            tb8a.Location = New Point(100, 400)
            tb8a.Size = New Size(66, 25)

            tb8a.Focus()
            lb18.Text = "   8. Jullie  zaten  er  toen  flink  naast  met  die  oplossing."
            infinitief.Text = "zitten"


        ElseIf lbTel6.Text = "81" Then
            tb9a.BackColor = PaleGoldenrod
            tb9a.Visible = True

            tb9a.Location = New Point(44, 440)
            tb9a.Size = New Size(48, 25)

            tb9a.Focus()
            lb19.Text = "   9. Trof  zijn  pijl  vorige  keer  doel ?"
            infinitief.Text = "treffen"

        ElseIf lbTel6.Text = "91" Then
            tb10a.BackColor = PaleGoldenrod
            tb10b.Text = "--------------------"
            tb10a.Visible = True
            tb10b.Visible = True

            tb10a.Location = New Point(201, 480)
            tb10a.Size = New Size(95, 25)
            tb10b.Location = New Point(306, 480)
            tb10b.Size = New Size(75, 25)

            tb10a.Focus()
            lb20.Text = " 10. Toen  mijn  neef  aanbelde ,  stopte  ik  met  lezen."
            infinitief.Text = "aanbellen"
        ElseIf lbTel6.Text = "92" Then
            tb10b.Text = ""
            tb10b.BackColor = PaleGoldenrod
            tb10b.Focus()
            infinitief.Text = "stoppen"

        ElseIf lbTel6.Text = "100" Then
            ' The bump to "101" happens here, so the "100" reset above and this layout run on the
            ' same tick. The next step for this sentence is "102".
            lbTel6.Text = "101"
            ' tb1a needs no colour or text here, because the "100" reset on this same tick already
            ' gave it PaleGoldenrod and emptied it. Only tb1b gets placeholder dashes.
            tb1b.Text = "--------------------"
            tb1a.Visible = True
            tb1b.Visible = True

            tb1a.Location = New Point(111, 120)
            tb1a.Size = New Size(50, 25)
            tb1b.Location = New Point(618, 120)
            tb1b.Size = New Size(106, 25)

            tb1a.Focus()
            lb11.Text = " 11. Veerle  kijkt  vandaag  elke  keer  naar  haar  vriendin  als  ze  antwoordt ."
            infinitief.Text = "kijken"
        ElseIf lbTel6.Text = "102" Then
            ' Clears the dashes that the "100" branch put into tb1b, so "antwoordt" is typed into
            ' an empty box.
            tb1b.Text = ""
            tb1b.BackColor = PaleGoldenrod
            tb1b.Focus()
            infinitief.Text = "antwoorden"


        ElseIf lbTel6.Text = "111" Then
            ' Sentence 12 uses row 2's third box. tb2c is hidden again by the "200" reset only in
            ' the other typing exercise; for lbTel6 it stays until the end.
            tb2a.BackColor = PaleGoldenrod
            tb2b.Text = "--------------------"
            tb2c.Text = "--------------------"
            tb2a.Visible = True
            tb2b.Visible = True
            tb2c.Visible = True

            tb2a.Location = New Point(55, 160)
            tb2a.Size = New Size(63, 25)
            tb2b.Location = New Point(370, 160)
            tb2b.Size = New Size(88, 25)
            tb2c.Location = New Point(479, 160)
            tb2c.Size = New Size(77, 25)

            tb2a.Focus()
            lb12.Text = " 12. - Weet  je  welk  uur  de  torenklok  aanwijst ?,  vraagt  Petra."
            infinitief.Text = "weten"
        ElseIf lbTel6.Text = "112" Then
            tb2b.Text = ""
            tb2b.BackColor = PaleGoldenrod
            tb2b.Focus()
            infinitief.Text = "aanwijzen"
        ElseIf lbTel6.Text = "113" Then
            tb2c.Text = ""
            tb2c.BackColor = PaleGoldenrod
            tb2c.Focus()
            infinitief.Text = "vragen"

        ElseIf lbTel6.Text = "121" Then
            tb3a.BackColor = PaleGoldenrod
            tb3b.Text = "--------------------"
            tb3c.Text = "--------------------"
            tb3a.Visible = True
            tb3b.Visible = True
            tb3c.Visible = True

            tb3a.Location = New Point(155, 200)
            tb3a.Size = New Size(76, 25)
            tb3b.Location = New Point(241, 200)
            tb3b.Size = New Size(52, 25)
            tb3c.Location = New Point(396, 200)
            tb3c.Size = New Size(56, 25)

            tb3a.Focus()
            lb13.Text = " 13. - Als  je  nu  betaalt ,  krijg  je  korting,  zegt  de  winkelier."
            infinitief.Text = "betalen"
        ElseIf lbTel6.Text = "122" Then
            tb3b.Text = ""
            tb3b.BackColor = PaleGoldenrod
            tb3b.Focus()
            infinitief.Text = "krijgen"
        ElseIf lbTel6.Text = "123" Then
            tb3c.Text = ""
            tb3c.BackColor = PaleGoldenrod
            tb3c.Focus()
            infinitief.Text = "zeggen"

        ElseIf lbTel6.Text = "131" Then
            tb4a.BackColor = PaleGoldenrod
            tb4b.Text = "--------------------"
            tb4c.Text = "--------------------"
            tb4a.Visible = True
            tb4b.Visible = True
            tb4c.Visible = True

            tb4a.Location = New Point(318, 240)
            tb4a.Size = New Size(34, 25)
            tb4b.Location = New Point(360, 240)
            tb4b.Size = New Size(101, 25)
            tb4c.Location = New Point(695, 240)
            tb4c.Size = New Size(46, 25)

            tb4a.Focus()
            lb14.Text = " 14. - Als  ik  zo  dadelijk  tot  drie  tel ,  beginnen  jullie  te  lopen  totdat  ik  fluit ."
            infinitief.Text = "tellen"
        ElseIf lbTel6.Text = "132" Then
            tb4b.Text = ""
            tb4b.BackColor = PaleGoldenrod
            tb4b.Focus()
            infinitief.Text = "beginnen"
        ElseIf lbTel6.Text = "133" Then
            tb4c.Text = ""
            tb4c.BackColor = PaleGoldenrod
            tb4c.Focus()
            infinitief.Text = "fluiten"

        ElseIf lbTel6.Text = "141" Then
            tb5a.BackColor = PaleGoldenrod
            tb5b.Text = "--------------------"
            tb5c.Text = "--------------------"
            tb5a.Visible = True
            tb5b.Visible = True
            tb5c.Visible = True

            tb5a.Location = New Point(60, 280)
            tb5a.Size = New Size(63, 25)
            tb5b.Location = New Point(345, 280)
            tb5b.Size = New Size(120, 25)
            tb5c.Location = New Point(576, 280)
            tb5c.Size = New Size(55, 25)

            tb5a.Focus()
            lb15.Text = " 15. - Dacht  jij  gisteren  dat  ik  wel  vermoedde  dat  hij  dat  deed ?"
            infinitief.Text = "denken"
        ElseIf lbTel6.Text = "142" Then
            tb5b.Text = ""
            tb5b.BackColor = PaleGoldenrod
            tb5b.Focus()
            infinitief.Text = "vermoeden"
        ElseIf lbTel6.Text = "143" Then
            tb5c.Text = ""
            tb5c.BackColor = PaleGoldenrod
            tb5c.Focus()
            infinitief.Text = "doen"

        ElseIf lbTel6.Text = "151" Then
            ' tb6b, used for sentence 6, was hidden by the "100" reset. This single-verb row
            ' therefore shows only tb6a.
            tb6a.BackColor = PaleGoldenrod
            tb6a.Visible = True

            tb6a.Location = New Point(166, 320)
            tb6a.Size = New Size(72, 25)

            tb6a.Focus()
            lb16.Text = " 16. Vorige  keer  sneed  kleine  Wim  in  zijn  duim."
            infinitief.Text = "snijden"

        ElseIf lbTel6.Text = "161" Then
            tb7a.BackColor = PaleGoldenrod
            tb7b.Text = "--------------------"
            tb7a.Visible = True
            tb7b.Visible = True

            tb7a.Location = New Point(217, 360)
            tb7a.Size = New Size(110, 25)
            tb7b.Location = New Point(336, 360)
            tb7b.Size = New Size(58, 25)

            tb7a.Focus()
            lb17.Text = " 17. Wie  dit  vandaag  versmaadt ,  mist  een  buitenkans."
            infinitief.Text = "versmaden"
        ElseIf lbTel6.Text = "162" Then
            tb7b.Text = ""
            tb7b.BackColor = PaleGoldenrod
            tb7b.Focus()
            infinitief.Text = "missen"

        ElseIf lbTel6.Text = "171" Then
            tb8a.BackColor = PaleGoldenrod
            tb8a.Visible = True

            tb8a.Location = New Point(45, 400)
            tb8a.Size = New Size(108, 25)

            tb8a.Focus()
            lb18.Text = " 18. Luisterden  jullie  daarstraks  aandachtig ?"
            infinitief.Text = "luisteren"

        ElseIf lbTel6.Text = "181" Then
            tb9a.BackColor = PaleGoldenrod
            tb9a.Visible = True

            tb9a.Location = New Point(183, 440)
            tb9a.Size = New Size(68, 25)

            tb9a.Focus()
            lb19.Text = " 19. Verleden  jaar  vroeg  Jan  een  goochelboek  aan  de  sint."
            infinitief.Text = "vragen"

        ElseIf lbTel6.Text = "191" Then
            ' This is the last box of the first typing exercise. No branch handles "200", and the
            ' typing reset checks lbTel6 only for "100", so the filled board stays on screen while
            ' the evaluation runs.
            tb10a.BackColor = PaleGoldenrod
            tb10a.Visible = True

            tb10a.Location = New Point(246, 480)
            tb10a.Size = New Size(65, 25)

            tb10a.Focus()
            lb20.Text = " 20. Die  bange  kinderen  floten  gisteravond  in  het  donker."
            infinitief.Text = "fluiten"
        End If

        ' Same box encoding over thirty sentences. "200" resets the board and becomes "201" for
        ' sentence 21, and "300" ends the exercise.
        If lbTel7.Text = "11" Then
            ' Sentence 2 of lbTel7 has one verb, so tb2b is neither shown nor given dashes.
            tb2a.BackColor = PaleGoldenrod
            tb2a.Visible = True

            tb2a.Location = New Point(125, 160)
            tb2a.Size = New Size(100, 25)

            tb2a.Focus()
            lb12.Text = "   2. Moeder  schrobde  eergisteren  de  stoep."
            infinitief.Text = "schrobben"


        ElseIf lbTel7.Text = "21" Then
            tb3a.BackColor = PaleGoldenrod
            tb3b.Text = "--------------------"
            tb3a.Visible = True
            tb3b.Visible = True

            tb3a.Location = New Point(145, 200)
            tb3a.Size = New Size(82, 25)
            tb3b.Location = New Point(324, 200)
            tb3b.Size = New Size(86, 25)

            tb3a.Focus()
            lb13.Text = "   3. - Vandaag  winnen  wij  zeker,  pochen  de  supporters."
            infinitief.Text = "winnen"
        ElseIf lbTel7.Text = "22" Then
            tb3b.Text = ""
            tb3b.BackColor = PaleGoldenrod
            tb3b.Focus()
            infinitief.Text = "pochen"

        ElseIf lbTel7.Text = "31" Then
            tb4a.BackColor = PaleGoldenrod
            tb4b.Text = "--------------------"
            tb4a.Visible = True
            tb4b.Visible = True

            tb4a.Location = New Point(181, 240)
            tb4a.Size = New Size(96, 25)
            tb4b.Location = New Point(534, 240)
            tb4b.Size = New Size(65, 25)

            tb4a.Focus()
            lb14.Text = "   4. Vorige  winter  kleedden  jullie  zich  warm, want  het  vroor  hard."
            infinitief.Text = "kleden"
        ElseIf lbTel7.Text = "32" Then
            tb4b.Text = ""
            tb4b.BackColor = PaleGoldenrod
            tb4b.Focus()
            infinitief.Text = "vriezen"

        ElseIf lbTel7.Text = "41" Then
            tb5a.BackColor = PaleGoldenrod
            tb5a.Visible = True

            tb5a.Location = New Point(44, 280)
            tb5a.Size = New Size(61, 25)

            tb5a.Focus()
            lb15.Text = "   5. Bood  oom  toen  nog  veel  meer  voor  die  oude  kast ?"
            infinitief.Text = "bieden"


        ElseIf lbTel7.Text = "51" Then
            tb6a.BackColor = PaleGoldenrod
            tb6a.Visible = True

            tb6a.Location = New Point(97, 320)
            tb6a.Size = New Size(44, 25)

            tb6a.Focus()
            lb16.Text = "   6. Toen  gaf  de  gangster  de  bankdirecteur  een  fikse  tik."
            infinitief.Text = "geven"

        ElseIf lbTel7.Text = "61" Then
            tb7a.BackColor = PaleGoldenrod
            tb7b.Text = "--------------------"
            tb7a.Visible = True
            tb7b.Visible = True

            tb7a.Location = New Point(44, 360)
            tb7a.Size = New Size(96, 25)
            tb7b.Location = New Point(579, 360)
            tb7b.Size = New Size(68, 25)

            tb7a.Focus()
            lb17.Text = "   7. Droomde  jij  vannacht  ook  over  die  reis  die  vandaag  begint ?"
            infinitief.Text = "dromen"
        ElseIf lbTel7.Text = "62" Then
            tb7b.Text = ""
            tb7b.BackColor = PaleGoldenrod
            tb7b.Focus()
            infinitief.Text = "beginnen"

        ElseIf lbTel7.Text = "71" Then
            tb8a.BackColor = PaleGoldenrod
            tb8b.Text = "--------------------"
            tb8a.Visible = True
            tb8b.Visible = True

            tb8a.Location = New Point(165, 400)
            tb8a.Size = New Size(73, 25)
            tb8b.Location = New Point(599, 400)
            tb8b.Size = New Size(73, 25)

            tb8a.Focus()
            lb18.Text = "   8. De  kleuters  blijven  vandaag  lang  spelen  omdat  de  zon  schijnt ."
            infinitief.Text = "blijven"
        ElseIf lbTel7.Text = "72" Then
            tb8b.Text = ""
            tb8b.BackColor = PaleGoldenrod
            tb8b.Focus()
            infinitief.Text = "schijnen"

        ElseIf lbTel7.Text = "81" Then
            tb9a.BackColor = PaleGoldenrod
            tb9a.Visible = True

            tb9a.Location = New Point(168, 440)
            tb9a.Size = New Size(90, 25)

            tb9a.Focus()
            lb19.Text = "   9. Die  bengels  vochten  vorige  week  tegen  elkaar."
            infinitief.Text = "vechten"

        ElseIf lbTel7.Text = "91" Then
            tb10a.BackColor = PaleGoldenrod
            tb10b.Text = "--------------------"
            tb10a.Visible = True
            tb10b.Visible = True

            tb10a.Location = New Point(44, 480)
            tb10a.Size = New Size(88, 25)
            tb10b.Location = New Point(467, 480)
            tb10b.Size = New Size(92, 25)

            tb10a.Focus()
            lb20.Text = " 10. Omhelst  de  kleuter  nu  zijn  lieve  oma,  die  glimlacht ?"
            infinitief.Text = "omhelzen"
        ElseIf lbTel7.Text = "92" Then
            tb10b.Text = ""
            tb10b.BackColor = PaleGoldenrod
            tb10b.Focus()
            infinitief.Text = "glimlachen"

        ElseIf lbTel7.Text = "100" Then
            ' lbTel7 also matched the reset at "100" above. Sentence 11 of this exercise has one
            ' verb, so only tb1a is shown.
            lbTel7.Text = "101"
            ' tb1a.BackColor was already set by the reset on this tick. Assigning it again gives
            ' the same colour.
            tb1a.BackColor = PaleGoldenrod
            tb1a.Visible = True

            tb1a.Location = New Point(130, 120)
            tb1a.Size = New Size(78, 25)

            tb1a.Focus()
            lb11.Text = " 11. Gisteren  raakten  twee  mensen  ernstig  gewond."
            infinitief.Text = "raken"

        ElseIf lbTel7.Text = "111" Then
            tb2a.BackColor = PaleGoldenrod
            tb2a.Visible = True

            tb2a.Location = New Point(152, 160)
            tb2a.Size = New Size(97, 25)

            tb2a.Focus()
            lb12.Text = " 12. Vanmiddag  haastten  de  broertjes  zich  naar  huis."
            infinitief.Text = "haasten"

        ElseIf lbTel7.Text = "121" Then
            tb3a.BackColor = PaleGoldenrod
            tb3a.Visible = True

            tb3a.Location = New Point(133, 200)
            tb3a.Size = New Size(86, 25)

            tb3a.Focus()
            lb13.Text = " 13. Vandaag  zuchten  enkele  kinderen  tijdens  de  wiskundeles."
            infinitief.Text = "zuchten"

        ElseIf lbTel7.Text = "131" Then
            tb4a.BackColor = PaleGoldenrod
            tb4b.Text = "--------------------"
            tb4a.Visible = True
            tb4b.Visible = True

            tb4a.Location = New Point(98, 240)
            tb4a.Size = New Size(78, 25)
            tb4b.Location = New Point(480, 240)
            tb4b.Size = New Size(105, 25)

            tb4a.Focus()
            lb14.Text = " 14. Toen  snapte  ik  ineens  de  uitleg  die  de  juf  verstrekte ."
            infinitief.Text = "snappen"
        ElseIf lbTel7.Text = "132" Then
            tb4b.Text = ""
            tb4b.BackColor = PaleGoldenrod
            tb4b.Focus()
            infinitief.Text = "verstrekken"


        ElseIf lbTel7.Text = "141" Then
            tb5a.BackColor = PaleGoldenrod
            tb5b.Text = "--------------------"
            tb5a.Visible = True
            tb5b.Visible = True

            tb5a.Location = New Point(44, 280)
            tb5a.Size = New Size(90, 25)
            tb5b.Location = New Point(541, 280)
            tb5b.Size = New Size(72, 25)

            tb5a.Focus()
            lb15.Text = " 15. Herinner  jij  je  nog  dat  wij  vorige  keer  onze  trein  misten ?"
            infinitief.Text = "herinneren"
        ElseIf lbTel7.Text = "142" Then
            tb5b.Text = ""
            tb5b.BackColor = PaleGoldenrod
            tb5b.Focus()
            infinitief.Text = "missen"

        ElseIf lbTel7.Text = "151" Then
            tb6a.BackColor = PaleGoldenrod
            tb6b.Text = "--------------------"
            tb6a.Visible = True
            tb6b.Visible = True

            tb6a.Location = New Point(111, 320)
            tb6a.Size = New Size(58, 25)
            tb6b.Location = New Point(626, 320)
            tb6b.Size = New Size(54, 25)

            tb6a.Focus()
            lb16.Text = " 16. Johan  vindt  het  fijn  dat  zijn  klas  vandaag naar  het  toneel  gaat ."
            infinitief.Text = "vinden"
        ElseIf lbTel7.Text = "152" Then
            tb6b.Text = ""
            tb6b.BackColor = PaleGoldenrod
            tb6b.Focus()
            infinitief.Text = "gaan"

        ElseIf lbTel7.Text = "161" Then
            tb7a.BackColor = PaleGoldenrod
            tb7a.Visible = True

            tb7a.Location = New Point(91, 360)
            tb7a.Size = New Size(58, 25)

            tb7a.Focus()
            lb17.Text = " 17. Wie  zong  daarstraks  zo’n  mooi  lied ?"
            infinitief.Text = "zingen"

        ElseIf lbTel7.Text = "171" Then
            tb8a.BackColor = PaleGoldenrod
            tb8b.Text = "--------------------"
            tb8a.Visible = True
            tb8b.Visible = True

            tb8a.Location = New Point(86, 400)
            tb8a.Size = New Size(87, 25)
            tb8b.Location = New Point(611, 400)
            tb8b.Size = New Size(77, 25)

            tb8a.Focus()
            lb18.Text = " 18.  Pa  wachtte  toen  op  zijn  zoon, die  onlangs drie  kaarsjes  uitblies ."
            infinitief.Text = "wachten"
        ElseIf lbTel7.Text = "172" Then
            tb8b.Text = ""
            tb8b.BackColor = PaleGoldenrod
            tb8b.Focus()
            infinitief.Text = "uitblazen"

        ElseIf lbTel7.Text = "181" Then
            tb9a.BackColor = PaleGoldenrod
            tb9a.Visible = True

            tb9a.Location = New Point(181, 440)
            tb9a.Size = New Size(63, 25)

            tb9a.Focus()
            lb19.Text = " 19. Vorige  winter  leden  veel  mensen  van  de  koude."
            infinitief.Text = "lijden"


        ElseIf lbTel7.Text = "191" Then
            tb10a.BackColor = PaleGoldenrod
            tb10b.Text = "--------------------"
            tb10a.Visible = True
            tb10b.Visible = True

            tb10a.Location = New Point(149, 480)
            tb10a.Size = New Size(112, 25)
            tb10b.Location = New Point(533, 480)
            tb10b.Size = New Size(87, 25)

            tb10a.Focus()
            lb20.Text = " 20. De  jagers  beweerden dat  ze  gisteren  drie  hazen  schoten ."
            infinitief.Text = "beweren"
        ElseIf lbTel7.Text = "192" Then
            tb10b.Text = ""
            tb10b.BackColor = PaleGoldenrod
            tb10b.Focus()
            infinitief.Text = "schieten"


        ElseIf lbTel7.Text = "200" Then
            ' Second boundary: sentence 21 goes back to row 1 after the reset above cleared rows 2
            ' to 10.
            lbTel7.Text = "201"
            ' Same pattern as the "100" branch: the counter moves to "201" first, so the step for
            ' sentence 21's second box is "202".
            tb1a.BackColor = PaleGoldenrod
            tb1b.Text = "--------------------"
            tb1a.Visible = True
            tb1b.Visible = True

            tb1a.Location = New Point(105, 120)
            tb1a.Size = New Size(60, 25)
            tb1b.Location = New Point(628, 120)
            tb1b.Size = New Size(62, 25)

            tb1a.Focus()
            lb11.Text = " 21. Broer  vindt  het  knap  dat zijn  zus  zich  nu  zo  in  het  zweet  werkt ."
            infinitief.Text = "vinden"
        ElseIf lbTel7.Text = "202" Then
            tb1b.Text = ""
            ' Clears tb1b's dashes from the "200" branch before the pupil types "werkt".
            tb1b.Focus()
            tb1b.BackColor = PaleGoldenrod
            infinitief.Text = "werken"

        ElseIf lbTel7.Text = "211" Then
            tb2a.BackColor = PaleGoldenrod
            tb2b.Text = "--------------------"
            tb2a.Visible = True
            tb2b.Visible = True

            tb2a.Location = New Point(171, 160)
            tb2a.Size = New Size(76, 25)
            tb2b.Location = New Point(513, 160)
            tb2b.Size = New Size(70, 25)

            tb2a.Focus()
            lb12.Text = " 22. De  kinderen  lachen  nu  omdat  de  juf  een  mop  vertelt ."
            infinitief.Text = "lachen"
        ElseIf lbTel7.Text = "212" Then
            tb2b.Text = ""
            tb2b.BackColor = PaleGoldenrod
            tb2b.Focus()
            infinitief.Text = "vertellen"

        ElseIf lbTel7.Text = "221" Then
            tb3a.BackColor = PaleGoldenrod
            tb3b.Text = "--------------------"
            tb3a.Visible = True
            tb3b.Visible = True

            tb3a.Location = New Point(105, 200)
            tb3a.Size = New Size(63, 25)
            tb3b.Location = New Point(582, 200)
            tb3b.Size = New Size(75, 25)

            tb3a.Focus()
            lb13.Text = " 23. Waar  kocht  je  dat  mooie  cadeau  dat  je  me  gisteren  schonk ?"
            infinitief.Text = "kopen"
        ElseIf lbTel7.Text = "222" Then
            tb3b.Text = ""
            tb3b.BackColor = PaleGoldenrod
            tb3b.Focus()
            infinitief.Text = "schenken"

        ElseIf lbTel7.Text = "231" Then
            tb4a.BackColor = PaleGoldenrod
            tb4b.Text = "--------------------"
            tb4a.Visible = True
            tb4b.Visible = True

            tb4a.Location = New Point(136, 240)
            tb4a.Size = New Size(89, 25)
            tb4b.Location = New Point(578, 240)
            tb4b.Size = New Size(67, 25)

            tb4a.Focus()
            lb14.Text = " 24. Die  man  bedelde  toen  hij  vorige  week  door  de  stad  zwierf ."
            infinitief.Text = "bedelen"
        ElseIf lbTel7.Text = "232" Then
            tb4b.Text = ""
            tb4b.BackColor = PaleGoldenrod
            tb4b.Focus()
            infinitief.Text = "zwerven"

        ElseIf lbTel7.Text = "241" Then
            tb5a.BackColor = PaleGoldenrod
            tb5b.Text = "--------------------"
            tb5a.Visible = True
            tb5b.Visible = True

            tb5a.Location = New Point(323, 280)
            tb5a.Size = New Size(50, 25)
            tb5b.Location = New Point(383, 280)
            tb5b.Size = New Size(56, 25)

            tb5a.Focus()
            lb15.Text = " 25. Als  ik  onze  tuinpoort  keurig  sluit ,  blaft  de  hond  van  de  buren."
            infinitief.Text = "sluiten"
        ElseIf lbTel7.Text = "242" Then
            tb5b.Text = ""
            tb5b.BackColor = PaleGoldenrod
            tb5b.Focus()
            infinitief.Text = "blaffen"

        ElseIf lbTel7.Text = "251" Then
            tb6a.BackColor = PaleGoldenrod
            tb6b.Text = "--------------------"
            tb6a.Visible = True
            tb6b.Visible = True

            tb6a.Location = New Point(133, 320)
            tb6a.Size = New Size(88, 25)
            tb6b.Location = New Point(583, 320)
            tb6b.Size = New Size(76, 25)

            tb6a.Focus()
            lb16.Text = " 26. Gisteren  wierpen  de  vissers  hun  hengel  uit,  maar  ze  vingen  niets."
            infinitief.Text = "uitwerpen"
        ElseIf lbTel7.Text = "252" Then
            tb6b.Text = ""
            tb6b.BackColor = PaleGoldenrod
            tb6b.Focus()
            infinitief.Text = "vangen"

        ElseIf lbTel7.Text = "261" Then
            tb7a.BackColor = PaleGoldenrod
            tb7b.Text = "--------------------"
            tb7a.Visible = True
            tb7b.Visible = True

            tb7a.Location = New Point(468, 360)
            tb7a.Size = New Size(30, 25)
            tb7b.Location = New Point(508, 360)
            tb7b.Size = New Size(70, 25)

            tb7a.Focus()
            lb17.Text = " 27. Toen  Joris  eergisteren  drie  porties  frieten  at ,  kreeg  hij  buikpijn."
            infinitief.Text = "eten"
        ElseIf lbTel7.Text = "262" Then
            tb7b.Text = ""
            tb7b.BackColor = PaleGoldenrod
            tb7b.Focus()
            infinitief.Text = "krijgen"

        ElseIf lbTel7.Text = "271" Then
            tb8a.BackColor = PaleGoldenrod
            tb8b.Text = "--------------------"
            tb8a.Visible = True
            tb8b.Visible = True

            tb8a.Location = New Point(126, 400)
            tb8a.Size = New Size(76, 25)
            tb8b.Location = New Point(560, 400)
            tb8b.Size = New Size(65, 25)

            tb8a.Focus()
            lb18.Text = " 28. Broertje  deelde  zijn  snoep  toen  met  kleine  zus  die  huilde ."
            infinitief.Text = "delen"
        ElseIf lbTel7.Text = "272" Then
            tb8b.Text = ""
            tb8b.BackColor = PaleGoldenrod
            tb8b.Focus()
            infinitief.Text = "huilen"


        ElseIf lbTel7.Text = "281" Then
            tb9a.BackColor = PaleGoldenrod
            tb9b.Text = "--------------------"
            tb9a.Visible = True
            tb9b.Visible = True

            tb9a.Location = New Point(116, 440)
            tb9a.Size = New Size(74, 25)
            tb9b.Location = New Point(460, 440)
            tb9b.Size = New Size(65, 25)

            tb9a.Focus()
            lb19.Text = " 29. Zojuist  landde  het  vliegtuig  dat  uit  Rome  kwam ."
            infinitief.Text = "landen"
        ElseIf lbTel7.Text = "282" Then
            tb9b.Text = ""
            tb9b.BackColor = PaleGoldenrod
            tb9b.Focus()
            infinitief.Text = "komen"


        ElseIf lbTel7.Text = "291" Then
            ' "291" is sentence 30's first box. After "292", the next value, "300", ends the
            ' second typing exercise.
            tb10a.BackColor = PaleGoldenrod
            tb10b.Text = "--------------------"
            tb10a.Visible = True
            tb10b.Visible = True

            tb10a.Location = New Point(175, 480)
            tb10a.Size = New Size(82, 25)
            tb10b.Location = New Point(499, 480)
            tb10b.Size = New Size(68, 25)

            tb10a.Focus()
            lb20.Text = " 30. Mijn  vriendin  begrijpt  nu  alles  wat  mijn  broer  uitlegt ."
            infinitief.Text = "begrijpen"
        ElseIf lbTel7.Text = "292" Then
            ' This is the final box of the handler's last exercise. Its answer is followed by the
            ' "300" value that the verdict and evaluation blocks read.
            tb10b.Text = ""
            tb10b.BackColor = PaleGoldenrod
            tb10b.Focus()
            infinitief.Text = "uitleggen"
        End If


        ' The difference between op and Totaal is the number of errors, as the messages below
        ' show. With Totaal "40", op "40" means all correct and "43" means three errors. Five or
        ' more errors ("45" for Totaal "40", "55" for Totaal "50") give "-" and the logoff sound.
        ' The ElseIf catches every other finished exercise with "+" and the applause. When Totaal
        ' holds neither "40" nor "50", the first test fails and the result is "+". This threshold
        ' must stay equal to the one in the "Te veel fouten" branches further down.
        If lbTel1.Text = "200" And Totaal = "40" And op >= "45" Or lbTel2.Text = "300" And Totaal = "50" And op >= "55" Or lbTel3.Text = "5" And Totaal = "40" And op >= "45" Or lbTel4.Text = "5" And Totaal = "40" And op >= "45" Or lbTel5.Text = "5" And Totaal = "40" And op >= "45" Or lbTel6.Text = "200" And Totaal = "40" And op >= "45" Or lbTel7.Text = "300" And Totaal = "50" And op >= "55" Then
            ' voldoende is set before evaluatiepanel is shown, so the panel appears with this
            ' tick's verdict.
            voldoende.Text = "-"
            ' The panel is shown for both a pass and a fail; only voldoende and the sound differ.
            evaluatiepanel.Visible = True
            ' Assigning URL to the Windows Media Player control starts playback when its autoStart
            ' setting is on, which is the default. The path is absolute, so the sound file has to
            ' exist at that location on the machine.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"

        ElseIf lbTel1.Text = "200" Or lbTel2.Text = "300" Or lbTel3.Text = "5" Or lbTel4.Text = "5" Or lbTel5.Text = "5" Or lbTel6.Text = "200" Or lbTel7.Text = "300" Then
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            ' Clap.wav for a pass and logoff.wav for a fail are the only two sounds this handler
            ' plays. Both paths point into the same folder.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If


        ' voldoende.Text is set above before it is passed here, so the saved result carries this
        ' tick's "+" or "-". Only the first finished counter in this chain is passed on. Exercises
        ' 6 and 7 pass the same description apart from the leading number, which is the only part
        ' that tells them apart.
        If lbTel1.Text = "200" Then
            ' Every call passes the same tbFam, tbNaam, Goed, Fout and voldoende arguments after
            ' the description; only the description changes.
            resultaat_invoegen("1. PERSOONSVORMEN HERHALING -- op persoonsvormen klikken in zinnen in tt en vt", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "300" Then
            resultaat_invoegen("2. PERSOONSVORMEN HERHALING -- op persoonsvormen klikken in zinnen in tt en vt", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "5" Then
            resultaat_invoegen("3. PV HERHALING -- pv sorteren in tt en vt door erop te klikken: zonder klankverandering", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "5" Then
            ' Exercises 3 to 5 are each keyed on their own counter reaching "5". Here they differ
            ' only in their descriptions: without, with, and with and without a vowel change.
            resultaat_invoegen("4. PV HERHALING -- pv sorteren in tt en vt door erop te klikken: met klankverandering", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel5.Text = "5" Then
            resultaat_invoegen("5. PV HERHALING -- pv sorteren in tt en vt door erop te klikken: met en zonder klankverandering", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel6.Text = "200" Then
            resultaat_invoegen("6. PERSOONSVORMEN HERHALING -- persoonsvormen invullen in zinnen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel7.Text = "300" Then
            resultaat_invoegen("7. PERSOONSVORMEN HERHALING -- persoonsvormen invullen in zinnen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If


        ' The first matching branch wins. Within each exercise, 0 or 1 errors show picBlij, 2 to 4
        ' show picFier, and 5 or more show picSip. A pass sends the pupil to the next menu number
        ' and a fail to the same number again; after the last exercise the pupil may stop. When
        ' Totaal holds neither "40" nor "50", no branch matches and no picture or message is set.
        If lbTel1.Text = "200" And Totaal = "40" And op = "40" Then
            ' Worked example: exercise 1 finishes with Totaal "40" and op "40", no errors. picBlij
            ' is shown and the pupil is sent to menu number 2.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "40" And op = "42" Then
            ' op "42" means two errors. The picBlij band ends at one error, so picFier is used
            ' from here up to four errors.
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "40" And op >= "45" Then
            ' This uses the same >= "45" test as the "-" verdict above. With Totaal "40", "Te veel
            ' fouten" therefore comes together with "-" and logoff.wav.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."


        ElseIf lbTel2.Text = "300" And Totaal = "50" And op = "50" Then
            ' Exercise 2 has Totaal "50", so its error counts start at op "50" instead of "40".
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "300" And Totaal = "50" And op = "51" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "300" And Totaal = "50" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "300" And Totaal = "50" And op = "53" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "300" And Totaal = "50" And op = "54" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "300" And Totaal = "50" And op >= "55" Then
            ' Worked example: op "57" with Totaal "50" is seven errors. It fails the "50" to "54"
            ' tests and lands here, sending the pupil back to number 2.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."


        ElseIf lbTel3.Text = "5" And Totaal = "40" And op = "40" Then
            ' Exercise 3 is a sorting exercise. Its end value is the phase "5", not a sentence
            ' count like "200" or "300".
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "5" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "5" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "5" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "5" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "5" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."


        ElseIf lbTel4.Text = "5" And Totaal = "40" And op = "40" Then
            ' Exercise 4 follows the same bands. A pass leads to number 5.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "5" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "5" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "5" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "5" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "5" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."


        ElseIf lbTel5.Text = "5" And Totaal = "40" And op = "40" Then
            ' Exercise 5 follows the same bands. A pass leads to the first typing exercise, number
            ' 6.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "5" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "5" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "5" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "5" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "5" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."


        ElseIf lbTel6.Text = "200" And Totaal = "40" And op = "40" Then
            ' Exercise 6 ends at "200", like exercise 1, and uses Totaal "40".
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "200" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "200" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "200" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "200" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "200" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."


        ElseIf lbTel7.Text = "300" And Totaal = "50" And op = "50" Then
            ' Exercise 7 is the last. Every passing band tells the pupil to stop instead of naming
            ' a menu number.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel7.Text = "300" And Totaal = "50" And op = "51" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel7.Text = "300" And Totaal = "50" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel7.Text = "300" And Totaal = "50" And op = "53" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel7.Text = "300" And Totaal = "50" And op = "54" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel7.Text = "300" And Totaal = "50" And op >= "55" Then
            ' Only a fail in the last exercise names a menu number, sending the pupil back to
            ' number 7.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."
        End If
    End Sub
End Class
