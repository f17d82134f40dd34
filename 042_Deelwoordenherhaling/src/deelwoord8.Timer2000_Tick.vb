' Runs a four-part Dutch participle drill on one form, one timer tick per step. Part 1 builds
' twenty sentences row by row, with word labels placed over their participles. Parts 2 and 3 fill
' a board of twenty word tiles and change the instruction at each batch of ten correct answers.
' Part 4 shows the same sentences with typing boxes and the infinitive to convert. Each tick reads
' step counters kept in label texts, together with Goed, Totaal and op, and draws the next step;
' when a part reaches its end value it shows a grade, plays a sound and stores the result through
' resultaat_invoegen. State crosses ticks only through these labels and fields, so each step must
' leave them in the form the next tick tests for.
Partial Public Class deelwoord8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This handler advances the drill by one step. Progress lives in the label texts lbTel1 to
    ''' lbTel4; for lbTel2 and lbTel3, "0" means the part is not active. Goed counts correct
    ''' answers. The blocks run in a fixed order: feedback, part 1, the board-colour reset, parts 2
    ''' and 3, part 4, evaluation, then storing the result. A later block sees counter values
    ''' changed by an earlier one in the same tick.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' The timer is switched off first, so each Enable gives one pass through this handler. The
        ' next step waits until the timer is enabled again.
        Timer2000.Enabled = False
        ' Only one feedback pair is hidden here, and goed2 is checked before goed1.
        If goed2.Visible = True Then
            ' When both feedback pairs are showing, only pair 2 is hidden here, and pair 1 stays
            ' on screen until a later tick. The exception is when the batch test just below also
            ' fires, because that block hides all four labels.
            goed2.Visible = False
            ' In this handler raad2 is hidden only together with goed2, both here and in the batch
            ' block below.
            raad2.Visible = False
        ElseIf goed1.Visible = True Then
            ' Pair 1 is reached only when goed2 was already hidden, so at most one stale pair is
            ' cleared by this step.
            goed1.Visible = False
            raad1.Visible = False
        End If

        ' And binds tighter than Or, so each pair is one test: a sort part is active (its counter
        ' is not "0") and Goed has just reached a batch of ten. The hint background alternates,
        ' Khaki at 10 and 30 and PaleGoldenrod at 20, so consecutive prompts differ in colour.
        ' Goed 40 leaves the colour unchanged.
        If lbTel2.Text <> "0" And Goed = 10 Or lbTel3.Text <> "0" And Goed = 10 Or lbTel2.Text <> "0" And Goed = 30 Or lbTel3.Text <> "0" And Goed = 30 Then
            ' At a batch boundary all four feedback labels go, whichever pair the block above
            ' handled, so the fresh board opens without an old verdict. Example: lbTel2 "1" with
            ' Goed 10 makes the first pair of tests true, so the labels are hidden and raad0 turns
            ' Khaki.
            goed1.Visible = False
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            ' raad0 is the same label that the part 2 and part 3 branches below rewrite with the
            ' new instruction. When the counter also matches Goed, the new colour and the new text
            ' arrive in this one tick.
            raad0.BackColor = System.Drawing.Color.Khaki
        ElseIf lbTel2.Text <> "0" And Goed = 20 Or lbTel3.Text <> "0" And Goed = 20 Then
            ' Goed 20 is the middle batch. With lbTel3 "2", for example, the labels are hidden as
            ' above and raad0 switches to PaleGoldenrod, the other shade.
            goed1.Visible = False
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad0.BackColor = System.Drawing.Color.PaleGoldenrod
        End If
        ' STARTEN  naar 1.van menu (op deelwoorden klikken)
        If lbTel1.Text = "100" Then
            ' Setting "101" here lets the lbTel1 chain below show sentence 11 in this same tick,
            ' so this reset must stay above that chain. Rows lb1..lb10 are reused for sentences 11
            ' to 20. Rows 2 to 10 are therefore hidden and emptied. Row 1 is kept and is
            ' overwritten by the "101" branch.
            lbTel1.Text = "101"
            ' All word labels go back to blue, including lb1a to lb1c, whose colour the "101"
            ' branch does not set.
            lb1a.ForeColor = System.Drawing.Color.Blue
            ' The a, b, c and d labels carry the participles that sit over each sentence row. Any
            ' colour they got during sentences 1 to 10 would otherwise carry over to sentences 11
            ' to 20, which reuse the same labels.
            lb2a.ForeColor = System.Drawing.Color.Blue
            lb3a.ForeColor = System.Drawing.Color.Blue
            lb4a.ForeColor = System.Drawing.Color.Blue
            lb5a.ForeColor = System.Drawing.Color.Blue
            lb6a.ForeColor = System.Drawing.Color.Blue
            lb7a.ForeColor = System.Drawing.Color.Blue
            lb8a.ForeColor = System.Drawing.Color.Blue
            lb9a.ForeColor = System.Drawing.Color.Blue
            lb10a.ForeColor = System.Drawing.Color.Blue
            lb1b.ForeColor = System.Drawing.Color.Blue
            lb2b.ForeColor = System.Drawing.Color.Blue
            lb3b.ForeColor = System.Drawing.Color.Blue
            lb4b.ForeColor = System.Drawing.Color.Blue
            lb5b.ForeColor = System.Drawing.Color.Blue
            lb6b.ForeColor = System.Drawing.Color.Blue
            lb7b.ForeColor = System.Drawing.Color.Blue
            lb8b.ForeColor = System.Drawing.Color.Blue
            lb9b.ForeColor = System.Drawing.Color.Blue
            lb10b.ForeColor = System.Drawing.Color.Blue
            lb1c.ForeColor = System.Drawing.Color.Blue
            lb2c.ForeColor = System.Drawing.Color.Blue
            lb3c.ForeColor = System.Drawing.Color.Blue
            lb4c.ForeColor = System.Drawing.Color.Blue
            lb5c.ForeColor = System.Drawing.Color.Blue
            lb6c.ForeColor = System.Drawing.Color.Blue
            lb7c.ForeColor = System.Drawing.Color.Blue
            lb8c.ForeColor = System.Drawing.Color.Blue
            lb9c.ForeColor = System.Drawing.Color.Blue
            lb10c.ForeColor = System.Drawing.Color.Blue
            ' lb5d and lb8d are reset as well, so they are already blue before a four-participle
            ' sentence makes them visible.
            lb5d.ForeColor = System.Drawing.Color.Blue
            lb8d.ForeColor = System.Drawing.Color.Blue

            ' With rows 2 to 10 hidden, the screen holds only row 1 after this tick. Each later
            ' step shows one more row, so the second ten sentences build up from the top just as
            ' the first ten did. For example, after step "121" rows 1 to 3 are visible.
            lb2.Visible = False
            lb3.Visible = False
            lb4.Visible = False
            lb5.Visible = False
            lb6.Visible = False
            lb7.Visible = False
            lb8.Visible = False
            lb9.Visible = False
            lb10.Visible = False
            ' Word labels are hidden one by one because the sentence branches below also switch
            ' them on one by one. A label missed here would stay visible over a hidden row.
            lb2a.Visible = False
            lb2b.Visible = False
            lb2c.Visible = False
            lb3a.Visible = False
            lb3b.Visible = False
            lb3c.Visible = False
            lb4a.Visible = False
            lb4b.Visible = False
            lb4c.Visible = False
            lb5a.Visible = False
            lb5b.Visible = False
            lb5c.Visible = False
            lb5d.Visible = False
            lb6a.Visible = False
            lb6b.Visible = False
            lb6c.Visible = False
            lb7a.Visible = False
            lb7b.Visible = False
            lb7c.Visible = False
            lb8a.Visible = False
            lb8b.Visible = False
            lb8c.Visible = False
            lb8d.Visible = False
            lb9a.Visible = False
            lb9b.Visible = False
            lb9c.Visible = False
            lb10a.Visible = False
            lb10b.Visible = False
            lb10c.Visible = False

            ' Texts are emptied as well as hidden, so no word from sentences 1 to 10 is left in
            ' rows 2 to 10. Each row stays empty until the branch for its new sentence writes its
            ' own words.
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
            lb6c.Text = ""
            lb7c.Text = ""
            lb8c.Text = ""
            lb9c.Text = ""
            lb10c.Text = ""
            lb5d.Text = ""
            lb8d.Text = ""
            ' lb1 is absent from this list. Its text stays until the "101" branch replaces it with
            ' sentence 11 in this same tick.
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

        ' lbTel1 = (n - 1) * 10 + 1 shows sentence n: "41" shows sentence 5 and "141" shows
        ' sentence 15. Sentence k and sentence k + 10 share row k, so sentence 11 uses row 1. Row
        ' k sits at y = 10 + 45 * (k - 1); for example, row 5 is at 190. Each branch only makes
        ' its own row visible, and earlier rows stay on screen.
        If lbTel1.Text = "11" Then
            ' Step "11" is sentence 2, since (2 - 1) * 10 + 1 = 11, and it is drawn in row 2 at y
            ' = 10 + 45 * 1 = 55. Only lb2a and lb2b appear because this sentence has two
            ' participles; lb2c is not touched.
            lb2.Visible = True
            lb2a.Visible = True
            lb2b.Visible = True
            ' Sentences 1 to 9 start with three spaces and sentences 10 to 20 with one, so a
            ' two-digit number takes the room of the extra spaces and the sentence starts stay
            ' roughly in line.
            lb2.Text = "   " + "2. De  wachtende  kinderen  hebben  lang  uitgekeken  naar  de  sint."
            lb2a.Text = "wachtende"
            lb2b.Text = "uitgekeken"
            ' Each word label sits over its word in the rendered sentence: x is where the word
            ' begins, the width covers the word, and y equals the row. Changing the sentence text,
            ' even its double spaces, moves the words, so these numbers must be measured again.
            lb2a.Location = New System.Drawing.Point(76, 55)
            lb2a.Size = New System.Drawing.Size(118, 25)
            lb2b.Location = New System.Drawing.Point(411, 55)
            lb2b.Size = New System.Drawing.Size(118, 25)
            ' raad0 is only rewritten when the number of participles differs from the sentence
            ' before. Sentences without this line keep the previous hint: sentences 4 to 7 and 10
            ' to 14 keep "drie". A new sentence with a different count needs its own hint line.
            raad0.Text = tbNaam.Text + ", " + "in deze zin moet je op   t w e e   deelwoorden klikken."
        ElseIf lbTel1.Text = "21" Then
            ' Step "21" is sentence 3, with three word labels lb3a to lb3c.
            lb3.Visible = True
            lb3a.Visible = True
            lb3b.Visible = True
            lb3c.Visible = True
            lb3.Text = "   " + "3. Die  verliezende  ploeg  heeft  de  beslissende  wedstrijd   verloren."
            lb3a.Text = "verliezende"
            lb3b.Text = "beslissende"
            lb3c.Text = "verloren"
            ' Row 3 sits at y = 10 + 45 * 2 = 100. The widths 119, 126 and 90 follow the lengths
            ' of verliezende, beslissende and verloren.
            lb3a.Location = New System.Drawing.Point(82, 100)
            lb3a.Size = New System.Drawing.Size(119, 25)
            lb3b.Location = New System.Drawing.Point(354, 100)
            lb3b.Size = New System.Drawing.Size(126, 25)
            lb3c.Location = New System.Drawing.Point(573, 100)
            lb3c.Size = New System.Drawing.Size(90, 25)
            ' raad0 starts with the pupil's name from tbNaam. The spelled-out count must match the
            ' number of word labels this branch shows: three here, lb3a to lb3c.
            raad0.Text = tbNaam.Text + ", " + "in deze zin moet je op   d r i e   deelwoorden klikken."
        ElseIf lbTel1.Text = "31" Then
            ' Step "31" is sentence 4, drawn at y 145.
            lb4.Visible = True
            lb4a.Visible = True
            lb4b.Visible = True
            lb4c.Visible = True
            lb4.Text = "   " + "4. Het  blaffend  hondje  komt  kwispelend  naar  me  toegelopen ."
            lb4a.Text = "blaffend"
            lb4b.Text = "kwispelend"
            lb4c.Text = "toegelopen"
            lb4a.Location = New System.Drawing.Point(83, 145)
            lb4a.Size = New System.Drawing.Size(86, 25)
            lb4b.Location = New System.Drawing.Point(298, 145)
            lb4b.Size = New System.Drawing.Size(116, 25)
            lb4c.Location = New System.Drawing.Point(504, 145)
            lb4c.Size = New System.Drawing.Size(116, 25)
        ElseIf lbTel1.Text = "41" Then
            ' Sentence 5 uses only lb5a to lb5c. lb5d is left alone until sentence 15.
            lb5.Visible = True
            lb5a.Visible = True
            lb5b.Visible = True
            lb5c.Visible = True
            lb5.Text = "   " + "5. Zijn  glimmende  auto  werd  zwaar  beschadigd  teruggevonden ."
            lb5a.Text = "glimmende"
            lb5b.Text = "beschadigd"
            lb5c.Text = "teruggevonden"
            lb5a.Location = New System.Drawing.Point(84, 190)
            lb5a.Size = New System.Drawing.Size(112, 25)
            lb5b.Location = New System.Drawing.Point(373, 190)
            lb5b.Size = New System.Drawing.Size(120, 25)
            lb5c.Location = New System.Drawing.Point(490, 190)
            lb5c.Size = New System.Drawing.Size(148, 25)
        ElseIf lbTel1.Text = "51" Then
            ' Step "51" is sentence 6, in the row at y = 10 + 45 * 5 = 235. Its three labels
            ' follow its three participles.
            lb6.Visible = True
            lb6a.Visible = True
            lb6b.Visible = True
            lb6c.Visible = True
            lb6.Text = "   " + "6. Die  zingende  familie  is  verhuisd  naar  een  bruisende  stad."
            lb6a.Text = "zingende"
            lb6b.Text = "verhuisd"
            lb6c.Text = "bruisende"
            lb6a.Location = New System.Drawing.Point(82, 235)
            lb6a.Size = New System.Drawing.Size(98, 25)
            lb6b.Location = New System.Drawing.Point(277, 235)
            lb6b.Size = New System.Drawing.Size(92, 25)
            lb6c.Location = New System.Drawing.Point(468, 235)
            lb6c.Size = New System.Drawing.Size(105, 25)
        ElseIf lbTel1.Text = "61" Then
            ' Step "61" is sentence 7, at y 280. lb7c is only 73 wide because berispt is the
            ' shortest of its three words.
            lb7.Visible = True
            lb7a.Visible = True
            lb7b.Visible = True
            lb7c.Visible = True
            lb7.Text = "   " + "7. De  bewonderde  leider  heeft  de  vechtende  jongens  berispt ."
            lb7a.Text = "bewonderde"
            lb7b.Text = "vechtende"
            lb7c.Text = "berispt"
            lb7a.Location = New System.Drawing.Point(79, 280)
            lb7a.Size = New System.Drawing.Size(127, 25)
            lb7b.Location = New System.Drawing.Point(361, 280)
            lb7b.Size = New System.Drawing.Size(108, 25)
            lb7c.Location = New System.Drawing.Point(555, 280)
            lb7c.Size = New System.Drawing.Size(73, 25)
        ElseIf lbTel1.Text = "71" Then
            ' Step "71" is sentence 8, since (8 - 1) * 10 + 1 = 71, in the row at y = 10 + 45 * 7
            ' = 325. lb8c is neither shown nor hidden here; it is only emptied just below.
            lb8.Visible = True
            lb8a.Visible = True
            lb8b.Visible = True
            lb8.Text = "   " + "8. Je  bent  helemaal  doorweekt  door  die  gietende  regen."
            lb8a.Text = "doorweekt"
            lb8b.Text = "gietende"
            ' Sentence 8 has two participles, so lb8c is blanked and not made visible.
            lb8c.Text = ""
            ' Both participles come late in this sentence, so the first label starts at x 221
            ' rather than near 80 as in most rows.
            lb8a.Location = New System.Drawing.Point(221, 325)
            lb8a.Size = New System.Drawing.Size(110, 25)
            lb8b.Location = New System.Drawing.Point(424, 325)
            lb8b.Size = New System.Drawing.Size(93, 25)
            ' Sentence 9 follows with three participles, which is why its branch sets the "drie"
            ' hint again.
            raad0.Text = tbNaam.Text + ", " + "in deze zin moet je op   t w e e   deelwoorden klikken."
        ElseIf lbTel1.Text = "81" Then
            ' Step "81" is sentence 9, at y 370. Its third label, lb9c, holds voorspeld.
            lb9.Visible = True
            lb9a.Visible = True
            lb9b.Visible = True
            lb9c.Visible = True
            lb9.Text = "   " + "9. Heeft  de  lachende  weerman  dat  stralend  weer  voorspeld ?"
            lb9a.Text = "lachende"
            lb9b.Text = "stralend"
            lb9c.Text = "voorspeld"
            lb9a.Location = New System.Drawing.Point(137, 370)
            lb9a.Size = New System.Drawing.Size(95, 25)
            lb9b.Location = New System.Drawing.Point(370, 370)
            lb9b.Size = New System.Drawing.Size(87, 25)
            lb9c.Location = New System.Drawing.Point(516, 370)
            lb9c.Size = New System.Drawing.Size(102, 25)
            raad0.Text = tbNaam.Text + ", " + "in deze zin moet je op   d r i e   deelwoorden klikken."
        ElseIf lbTel1.Text = "91" Then
            ' Sentence 10 fills the last row, at y = 10 + 45 * 9 = 415. The value "100" never
            ' reaches this chain as a sentence: the reset block above turns it into "101" first.
            lb10.Visible = True
            lb10a.Visible = True
            lb10b.Visible = True
            lb10c.Visible = True
            lb10.Text = " " + "10. Die  stelende  zwerver  is  door  de  oplettende  politie  aangehouden ."
            lb10a.Text = "stelende"
            lb10b.Text = "oplettende"
            lb10c.Text = "aangehouden"
            lb10a.Location = New System.Drawing.Point(82, 415)
            lb10a.Size = New System.Drawing.Size(92, 25)
            lb10b.Location = New System.Drawing.Point(377, 415)
            lb10b.Size = New System.Drawing.Size(109, 25)
            lb10c.Location = New System.Drawing.Point(552, 415)
            lb10c.Size = New System.Drawing.Size(138, 25)
        ElseIf lbTel1.Text = "101" Then
            'AFWERKEN vorige oefening op het einde
            lb1.Visible = True
            ' Sentence 11 reuses row 1, which the reset above left in place. Its labels get new
            ' text, size and position here.
            lb1a.Visible = True
            ' Location and Size are set on every pass because each sentence puts its participles
            ' at different x positions within the shared row.
            lb1b.Visible = True
            lb1c.Visible = True
            lb1a.Location = New System.Drawing.Point(85, 10)
            lb1a.Size = New System.Drawing.Size(133, 25)
            lb1b.Location = New System.Drawing.Point(344, 10)
            lb1b.Size = New System.Drawing.Size(100, 25)
            lb1c.Location = New System.Drawing.Point(508, 10)
            lb1c.Size = New System.Drawing.Size(99, 25)
            ' No raad0 line follows. Sentence 11 has three participles, matching the "drie" hint
            ' last set by sentence 9 in this chain.
            lb1.Text = " " + "11. Mijn  voetballende  vriend  heeft  snurkend  bij  mij  geslapen ."
            lb1a.Text = "voetballende"
            lb1b.Text = "snurkend"
            lb1c.Text = "geslapen"
        ElseIf lbTel1.Text = "111" Then
            ' Sentence 12 reuses row 2, which the reset hid. Making the row visible again also
            ' shows lb2c, which sentence 2 left untouched.
            lb2.Visible = True
            lb2a.Visible = True
            lb2b.Visible = True
            lb2c.Visible = True
            lb2.Text = " " + "12. Bart  spreekt  troostend  tot  zijn  gevallen  vriend  met  de  gezwollen  knie."
            lb2a.Text = "troostend"
            lb2b.Text = "gevallen"
            lb2c.Text = "gezwollen"
            ' These positions replace the ones sentence 2 set for lb2a and lb2b, because the words
            ' sit elsewhere in the new sentence.
            lb2a.Location = New System.Drawing.Point(171, 55)
            lb2a.Size = New System.Drawing.Size(102, 25)
            lb2b.Location = New System.Drawing.Point(346, 55)
            lb2b.Size = New System.Drawing.Size(94, 25)
            lb2c.Location = New System.Drawing.Point(586, 55)
            lb2c.Size = New System.Drawing.Size(106, 25)
        ElseIf lbTel1.Text = "121" Then
            ' Step "121" is sentence 13 in row 3. Only schaatsend gets a label, not the word
            ' sierlijk before it.
            lb3.Visible = True
            lb3a.Visible = True
            lb3b.Visible = True
            lb3c.Visible = True
            lb3.Text = " " + "13. Het  sierlijk  schaatsend  meisje  werd   bewonderend  toegejuicht ."
            lb3a.Text = "schaatsend"
            lb3b.Text = "bewonderend"
            lb3c.Text = "toegejuicht"
            lb3a.Location = New System.Drawing.Point(152, 100)
            lb3a.Size = New System.Drawing.Size(123, 25)
            lb3b.Location = New System.Drawing.Point(401, 100)
            lb3b.Size = New System.Drawing.Size(147, 25)
            lb3c.Location = New System.Drawing.Point(544, 100)
            lb3c.Size = New System.Drawing.Size(115, 25)
        ElseIf lbTel1.Text = "131" Then
            ' Step "131" is sentence 14, in row 4 at y 145.
            lb4.Visible = True
            lb4a.Visible = True
            lb4b.Visible = True
            lb4c.Visible = True
            lb4.Text = " " + "14. Heel  wat  flitsende  wagens  zijn  slippend  op  elkaar  gebotst ."
            lb4a.Text = "flitsende"
            lb4b.Text = "slippend"
            lb4c.Text = "gebotst"
            lb4a.Location = New System.Drawing.Point(139, 145)
            lb4a.Size = New System.Drawing.Size(88, 25)
            lb4b.Location = New System.Drawing.Point(352, 145)
            lb4b.Size = New System.Drawing.Size(90, 25)
            lb4c.Location = New System.Drawing.Point(545, 145)
            lb4c.Size = New System.Drawing.Size(82, 25)
        ElseIf lbTel1.Text = "141" Then
            ' Step "141" is sentence 15, the first sentence with four word labels. lb5d is placed
            ' at x 527, after lb5c.
            lb5.Visible = True
            lb5a.Visible = True
            lb5b.Visible = True
            lb5c.Visible = True
            ' Sentences 15 and 18 have four participles and are the only ones that use lb5d and
            ' lb8d. The reset at "100" hides and empties both labels.
            lb5d.Visible = True
            lb5.Text = " " + "15. Hijgend  heeft  mijn  zwetende  broer  blazend  even  gerust ."
            lb5a.Text = "Hijgend"
            lb5b.Text = "zwetende"
            lb5c.Text = "blazend"
            lb5d.Text = "gerust"
            lb5a.Location = New System.Drawing.Point(41, 190)
            lb5a.Size = New System.Drawing.Size(80, 25)
            lb5b.Location = New System.Drawing.Point(225, 190)
            lb5b.Size = New System.Drawing.Size(103, 25)
            lb5c.Location = New System.Drawing.Point(388, 190)
            lb5c.Size = New System.Drawing.Size(84, 25)
            lb5d.Location = New System.Drawing.Point(527, 190)
            lb5d.Size = New System.Drawing.Size(70, 25)
            ' After sentence 15 the hint reads "vier", so sentence 16 has to set "drie" again,
            ' which its branch does.
            raad0.Text = tbNaam.Text + ", " + "in deze zin moet je op   v i e r   deelwoorden klikken."
        ElseIf lbTel1.Text = "151" Then
            ' Sentence 16 puts its last participle far to the right: lb6c at x 713 is the largest
            ' x among the word labels.
            lb6.Visible = True
            lb6a.Visible = True
            lb6b.Visible = True
            lb6c.Visible = True
            lb6.Text = " " + "16. Vandaag hebben de kinderen  joelend  in  de  neerdwarrelende  sneeuw  gespeeld ."
            lb6a.Text = "joelend"
            lb6b.Text = "neerdwarrelende"
            lb6c.Text = "gespeeld"
            lb6a.Location = New System.Drawing.Point(317, 235)
            lb6a.Size = New System.Drawing.Size(83, 25)
            lb6b.Location = New System.Drawing.Point(459, 235)
            lb6b.Size = New System.Drawing.Size(172, 25)
            lb6c.Location = New System.Drawing.Point(713, 235)
            lb6c.Size = New System.Drawing.Size(96, 25)
            raad0.Text = tbNaam.Text + ", " + "in deze zin moet je op   d r i e   deelwoorden klikken."
        ElseIf lbTel1.Text = "161" Then
            ' Step "161" is sentence 17. luisterend gets a label, but aandachtig before it does
            ' not.
            lb7.Visible = True
            lb7a.Visible = True
            lb7b.Visible = True
            lb7c.Visible = True
            lb7.Text = " " + "17. Het  aandachtig  luisterend  publiek  heeft  dat  krakend  geluid  gehoord ."
            lb7a.Text = "luisterend"
            lb7b.Text = "krakend"
            lb7c.Text = "gehoord"
            lb7a.Location = New System.Drawing.Point(197, 280)
            lb7a.Size = New System.Drawing.Size(105, 25)
            lb7b.Location = New System.Drawing.Point(475, 280)
            lb7b.Size = New System.Drawing.Size(87, 25)
            lb7c.Location = New System.Drawing.Point(625, 280)
            lb7c.Size = New System.Drawing.Size(88, 25)
        ElseIf lbTel1.Text = "171" Then
            ' Sentence 18 is the other four-participle sentence. lb8c, which sentence 8 left empty
            ' and hidden, now becomes visible with text.
            lb8.Visible = True
            lb8a.Visible = True
            lb8b.Visible = True
            lb8c.Visible = True
            lb8d.Visible = True
            lb8.Text = " " + "18. Zoenend  heeft  mama  haar  glunderende  zus   glimlachend  verwelkomd ."
            lb8a.Text = "Zoenend"
            lb8b.Text = "glunderende"
            lb8c.Text = "glimlachend"
            lb8d.Text = "verwelkomd"
            lb8a.Location = New System.Drawing.Point(41, 325)
            lb8a.Size = New System.Drawing.Size(93, 25)
            lb8b.Location = New System.Drawing.Point(315, 325)
            lb8b.Size = New System.Drawing.Size(125, 25)
            lb8c.Location = New System.Drawing.Point(480, 325)
            lb8c.Size = New System.Drawing.Size(130, 25)
            lb8d.Location = New System.Drawing.Point(608, 325)
            lb8d.Size = New System.Drawing.Size(120, 25)
            ' Sentence 19 has three participles again, so its branch resets the hint to "drie".
            raad0.Text = tbNaam.Text + ", " + "in deze zin moet je op   v i e r   deelwoorden klikken."
        ElseIf lbTel1.Text = "181" Then
            ' Step "181" is sentence 19, in row 9 at y 370.
            lb9.Visible = True
            lb9a.Visible = True
            lb9b.Visible = True
            lb9c.Visible = True
            lb9.Text = " " + "19. Boer  en  boerin  hebben  huilend  naar  hun  uitgebrande  boerderij  gekeken ."
            lb9a.Text = "huilend"
            lb9b.Text = "uitgebrande"
            lb9c.Text = "gekeken"
            lb9a.Location = New System.Drawing.Point(280, 370)
            lb9a.Size = New System.Drawing.Size(80, 25)
            lb9b.Location = New System.Drawing.Point(457, 370)
            lb9b.Size = New System.Drawing.Size(123, 25)
            lb9c.Location = New System.Drawing.Point(671, 370)
            lb9c.Size = New System.Drawing.Size(90, 25)
            raad0.Text = tbNaam.Text + ", " + "in deze zin moet je op   d r i e   deelwoorden klikken."
        ElseIf lbTel1.Text = "191" Then
            ' Sentence 20 is the last step handled in this chain. The value "200", which marks
            ' part 1 as done, has no branch here and is read only by the evaluation blocks below.
            lb10.Visible = True
            lb10a.Visible = True
            lb10b.Visible = True
            lb10c.Visible = True
            lb10.Text = " " + "20. Terugkerend  van  hun  uitgestelde  reis  hebben  ze  er  veel  over  verteld ."
            lb10a.Text = "Terugkerend"
            lb10b.Text = "uitgestelde"
            lb10c.Text = "verteld"
            lb10a.Location = New System.Drawing.Point(41, 415)
            lb10a.Size = New System.Drawing.Size(126, 25)
            lb10b.Location = New System.Drawing.Point(256, 415)
            lb10b.Size = New System.Drawing.Size(115, 25)
            lb10c.Location = New System.Drawing.Point(667, 415)
            lb10c.Size = New System.Drawing.Size(74, 25)
        End If

        ' This must run before the counters below are advanced, while lbTel2 or lbTel3 still holds
        ' the value paired with Goed (1 with 10, 2 with 20, 3 with 30). After the increment no
        ' pair would match. Every tile goes back to LemonChiffon on blue before the next board is
        ' loaded.
        If lbTel2.Text = "1" And Goed = 10 Or lbTel2.Text = "2" And Goed = 20 Or lbTel2.Text = "3" And Goed = 30 Or lbTel3.Text = "1" And Goed = 10 Or lbTel3.Text = "2" And Goed = 20 Or lbTel3.Text = "3" And Goed = 30 Then
            ' Example: lbTel2 "2" with Goed 20 passes this test. The tiles are reset here, and the
            ' part 2 chain below then loads the next board and moves the counter to "3".
            lb1x.BackColor = System.Drawing.Color.LemonChiffon
            lb2x.BackColor = System.Drawing.Color.LemonChiffon
            lb3x.BackColor = System.Drawing.Color.LemonChiffon
            lb4x.BackColor = System.Drawing.Color.LemonChiffon
            lb5x.BackColor = System.Drawing.Color.LemonChiffon
            lb6x.BackColor = System.Drawing.Color.LemonChiffon
            lb7x.BackColor = System.Drawing.Color.LemonChiffon
            lb8x.BackColor = System.Drawing.Color.LemonChiffon
            lb9x.BackColor = System.Drawing.Color.LemonChiffon
            lb10x.BackColor = System.Drawing.Color.LemonChiffon
            lb11x.BackColor = System.Drawing.Color.LemonChiffon
            lb12x.BackColor = System.Drawing.Color.LemonChiffon
            lb13x.BackColor = System.Drawing.Color.LemonChiffon
            lb14x.BackColor = System.Drawing.Color.LemonChiffon
            lb15x.BackColor = System.Drawing.Color.LemonChiffon
            lb16x.BackColor = System.Drawing.Color.LemonChiffon
            lb17x.BackColor = System.Drawing.Color.LemonChiffon
            lb18x.BackColor = System.Drawing.Color.LemonChiffon
            lb19x.BackColor = System.Drawing.Color.LemonChiffon
            lb20x.BackColor = System.Drawing.Color.LemonChiffon
            ' ForeColor goes back to Blue along with the background, so every tile on the new
            ' board starts with the same look.
            lb1x.ForeColor = System.Drawing.Color.Blue
            lb2x.ForeColor = System.Drawing.Color.Blue
            lb3x.ForeColor = System.Drawing.Color.Blue
            lb4x.ForeColor = System.Drawing.Color.Blue
            lb5x.ForeColor = System.Drawing.Color.Blue
            lb6x.ForeColor = System.Drawing.Color.Blue
            lb7x.ForeColor = System.Drawing.Color.Blue
            lb8x.ForeColor = System.Drawing.Color.Blue
            lb9x.ForeColor = System.Drawing.Color.Blue
            lb10x.ForeColor = System.Drawing.Color.Blue
            lb11x.ForeColor = System.Drawing.Color.Blue
            lb12x.ForeColor = System.Drawing.Color.Blue
            lb13x.ForeColor = System.Drawing.Color.Blue
            lb14x.ForeColor = System.Drawing.Color.Blue
            lb15x.ForeColor = System.Drawing.Color.Blue
            lb16x.ForeColor = System.Drawing.Color.Blue
            lb17x.ForeColor = System.Drawing.Color.Blue
            lb18x.ForeColor = System.Drawing.Color.Blue
            lb19x.ForeColor = System.Drawing.Color.Blue
            lb20x.ForeColor = System.Drawing.Color.Blue
        End If

        'STARTEN  naar 2.VAN menu (onvoltooide en voltooide deelwoorden sorteren (alles op één blad))
        If lbTel2.Text = "1" And Goed = 10 Then
            ' The counter pairs with Goed. "1" at 10 loads a board and asks for voltooide forms.
            ' "2" at 20 loads a new board and asks for onvoltooide forms. "3" at 30 reloads that
            ' same board and asks for voltooide. "4" at 40 becomes "5". Each board holds ten
            ' voltooide and ten onvoltooide words, matching the "tien" in the prompt. Keep that
            ' balance when changing words, because Goed advances in steps of ten.
            lbTel2.Text = "2"
            ' Counter "1" is replaced by "2" at Goed 10, so this branch cannot run twice. The next
            ' match needs Goed 20 together with "2". The prompt names the pupil from tbNaam.
            raad0.Text = "Klik op de voltooide deelwoorden, " + tbNaam.Text + ". Het zijn er tien."

            ' The twenty tile labels lb1x to lb20x get new words. Their colours were already reset
            ' above in this same tick.
            lb1x.Text = "tekenend"   'Voltooide deelwoordjes
            lb2x.Text = "verbrand"
            lb3x.Text = "uitgekeken"
            lb4x.Text = "wachtend"
            lb5x.Text = "verliezend"
            lb6x.Text = "verloren"
            lb7x.Text = "toegelopen"
            lb8x.Text = "beschadigd"
            lb9x.Text = "beslissend"
            lb10x.Text = "blaffend"
            lb11x.Text = "kwispelend"
            lb12x.Text = "teruggevonden"
            lb13x.Text = "verhuisd"
            lb14x.Text = "glimmend"
            lb15x.Text = "bewonderd"
            lb16x.Text = "zingend"
            lb17x.Text = "berispt"
            lb18x.Text = "doorweekt"
            lb19x.Text = "bruisend"
            lb20x.Text = "vechtend"

        ElseIf lbTel2.Text = "2" And Goed = 20 Then
            ' Counter "2" with Goed 20 becomes "3", and the board is replaced by a second set of
            ' twenty words.
            lbTel2.Text = "3"
            raad0.Text = "Klik op de onvoltooide deelwoorden, " + tbNaam.Text + ". Het zijn er tien."
            lb1x.Text = "gietend"   'Onvoltooide deelwoordjes
            lb2x.Text = "voorspeld"
            lb3x.Text = "lachend"
            lb4x.Text = "aangehouden"
            lb5x.Text = "stralend"
            lb6x.Text = "oplettend"
            lb7x.Text = "gebotst"
            lb8x.Text = "schaatsend"
            lb9x.Text = "geslapen"
            lb10x.Text = "gezwollen"
            lb11x.Text = "snurkend"
            lb12x.Text = "gespeeld"
            lb13x.Text = "gevallen"
            lb14x.Text = "toegejuicht"
            lb15x.Text = "troostend"
            lb16x.Text = "gehoord"
            lb17x.Text = "stelend"
            lb18x.Text = "voetballend"
            lb19x.Text = "gerust"
            lb20x.Text = "bewonderend"
        ElseIf lbTel2.Text = "3" And Goed = 30 Then
            ' Counter "3" with Goed 30 becomes "4". The last batch ends when Goed reaches 40,
            ' which matches Totaal "40" in the evaluation below.
            lbTel2.Text = "4"
            raad0.Text = "Klik op de voltooide deelwoorden, " + tbNaam.Text + ". Het zijn er tien."
            ' These are the same twenty words as the "2" step. Only the prompt changes, so the
            ' pupil now picks the other ten words from that board.
            lb1x.Text = "gietend"   'Voltooide deelwoordjes
            lb2x.Text = "voorspeld"
            lb3x.Text = "lachend"
            lb4x.Text = "aangehouden"
            lb5x.Text = "stralend"
            lb6x.Text = "oplettend"
            lb7x.Text = "gebotst"
            lb8x.Text = "schaatsend"
            lb9x.Text = "geslapen"
            lb10x.Text = "gezwollen"
            lb11x.Text = "snurkend"
            lb12x.Text = "gespeeld"
            lb13x.Text = "gevallen"
            lb14x.Text = "toegejuicht"
            lb15x.Text = "troostend"
            lb16x.Text = "gehoord"
            lb17x.Text = "stelend"
            lb18x.Text = "voetballend"
            lb19x.Text = "gerust"
            lb20x.Text = "bewonderend"

        ElseIf lbTel2.Text = "4" And Goed = 40 Then
            ' Setting "5" here lets the evaluation at the end of this same tick finish part 2 at
            ' once.
            lbTel2.Text = "5"
        End If

        'STARTEN  naar 3. VAN menu (voltooide en onvoltooide deelwoorden sorteren (alles op één blad))
        If lbTel3.Text = "1" And Goed = 10 Then
            ' Part 3 mirrors part 2 with the kinds swapped. "1" asks for onvoltooide forms on a
            ' new board. "2" loads another board and asks for voltooide. "3" keeps those words and
            ' asks for onvoltooide. "4" at Goed 40 becomes "5". Each board again holds ten words
            ' of each kind.
            lbTel3.Text = "2"
            ' As in part 2, the counter is moved on before the board is filled, so the same Goed
            ' value cannot trigger this branch again.
            raad0.Text = "Klik op de onvoltooide deelwoorden, " + tbNaam.Text + ". Het zijn er tien."

            lb1x.Text = "geglimlacht"   'Onvoltooide deelwoordjes
            lb2x.Text = "slippend"
            lb3x.Text = "verteld"
            lb4x.Text = "neerdwarrelend"
            lb5x.Text = "verwelkomd"
            lb6x.Text = "zwetend"
            lb7x.Text = "gezien"
            lb8x.Text = "krakend"
            lb9x.Text = "flitsend"
            lb10x.Text = "gekeken"
            lb11x.Text = "geroepen"
            lb12x.Text = "gelezen"
            lb13x.Text = "hijgend"
            lb14x.Text = "uitgesteld"
            lb15x.Text = "joelend"
            lb16x.Text = "zoenend"
            lb17x.Text = "uitgebrand"
            lb18x.Text = "blazend"
            lb19x.Text = "luisterend"
            lb20x.Text = "gebraden"

        ElseIf lbTel3.Text = "2" And Goed = 20 Then
            ' Counter "2" with Goed 20 becomes "3", and a second board is loaded with the
            ' instruction flipped to voltooide.
            lbTel3.Text = "3"
            raad0.Text = "Klik op de voltooide deelwoorden, " + tbNaam.Text + ". Het zijn er tien."

            lb1x.Text = "glunderend"   'Voltooide deelwoordjes
            lb2x.Text = "gegrepen"
            lb3x.Text = "doorstappend"
            lb4x.Text = "begonnen"
            lb5x.Text = "gebakken"
            lb6x.Text = "gezwommen"
            lb7x.Text = "neergestort"
            lb8x.Text = "slapend"
            lb9x.Text = "gezongen"
            lb10x.Text = "overleden"
            lb11x.Text = "geparkeerd"
            lb12x.Text = "vermoeiend"
            lb13x.Text = "glimlachend"
            lb14x.Text = "terugkerend"
            lb15x.Text = "stukgegooid"
            lb16x.Text = "genietend"
            lb17x.Text = "huilend"
            lb18x.Text = "bibberend"
            lb19x.Text = "huppelend"
            lb20x.Text = "overhandigd"
        ElseIf lbTel3.Text = "3" And Goed = 30 Then
            ' Counter "3" with Goed 30 becomes "4". Only the prompt differs from the previous
            ' step.
            lbTel3.Text = "4"
            raad0.Text = "Klik op de onvoltooide deelwoorden, " + tbNaam.Text + ". Het zijn er tien."

            ' These repeat the board of the "2" step with the opposite prompt, so the pupil picks
            ' the other ten words.
            lb1x.Text = "glunderend"   'Onvoltooide deelwoordjes
            lb2x.Text = "gegrepen"
            lb3x.Text = "doorstappend"
            lb4x.Text = "begonnen"
            lb5x.Text = "gebakken"
            lb6x.Text = "gezwommen"
            lb7x.Text = "neergestort"
            lb8x.Text = "slapend"
            lb9x.Text = "gezongen"
            lb10x.Text = "overleden"
            lb11x.Text = "geparkeerd"
            lb12x.Text = "vermoeiend"
            lb13x.Text = "glimlachend"
            lb14x.Text = "terugkerend"
            lb15x.Text = "stukgegooid"
            lb16x.Text = "genietend"
            lb17x.Text = "huilend"
            lb18x.Text = "bibberend"
            lb19x.Text = "huppelend"
            lb20x.Text = "overhandigd"

        ElseIf lbTel3.Text = "4" And Goed = 40 Then
            ' Setting "5" here lets the evaluation at the end of this same tick finish part 3 at
            ' once.
            lbTel3.Text = "5"
        End If

        'STARTEN  naar 4.van menu (deelwoorden invullen in zinnen)

        If lbTel4.Text = "2" Then
            ' lbTel4 = (n - 1) * 10 + k asks for participle k of sentence n: "42" asks for the
            ' second participle of sentence 5. "2" and "3" cover sentence 1. For each blank,
            ' infinitief shows the verb the pupil must turn into a participle.
            tb1b.Text = ""
            ' Step "2" is the second box of sentence 1. Every later step follows the same pattern:
            ' empty the box, colour it PaleGoldenrod and give it focus. The cursor therefore lands
            ' in the box to be typed next.
            tb1b.Focus()
            tb1b.BackColor = System.Drawing.Color.PaleGoldenrod
            ' infinitief shows the verb whose participle goes into the focused box. It changes on
            ' every step, even when the sentence stays the same.
            infinitief.Text = "verbranden"
        ElseIf lbTel4.Text = "3" Then
            tb1c.Text = ""
            tb1c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb1c.Focus()
            ' Step "3" takes the third box of sentence 1; "2" and "3" together finish that
            ' sentence.
            infinitief.Text = "genezen"
        ElseIf lbTel4.Text = "11" Then
            ' This is step k = 1 of a sentence. It shows the sentence's row of boxes and fills the
            ' later boxes with dashes until their own step clears them. Only the first box is
            ' coloured and focused. Sentence n is written into lb1x, where x is its row (lb12 for
            ' sentence 2, lb20 for sentence 10).
            tb2b.Text = "--------------------"
            tb2a.Visible = True
            tb2b.Visible = True
            tb2a.BackColor = System.Drawing.Color.PaleGoldenrod
            ' Box rows sit about 45 px apart from y 90; row 2 is at 135 and row 9 at 450. The x
            ' and width of each box follow the part 1 word label for the same participle, for
            ' example 76 and 118 for wachtende. Keep both in step when a sentence changes.
            tb2a.Location = New System.Drawing.Point(76, 135)
            tb2a.Size = New System.Drawing.Size(118, 25)
            tb2b.Location = New System.Drawing.Point(411, 135)
            tb2b.Size = New System.Drawing.Size(118, 25)
            tb2a.Focus()
            ' The sentence text matches the part 1 text for sentence 2, so boxes placed at the
            ' same x as the word labels line up with the same words.
            lb12.Text = "   " + "2. De  wachtende  kinderen  hebben  lang  uitgekeken  naar  de  sint."
            infinitief.Text = "wachten"
        ElseIf lbTel4.Text = "12" Then
            ' Later steps (k of 2 or more) only clear the dashes of their own box, then colour and
            ' focus it. Earlier boxes keep their text and colour.
            tb2b.Text = ""
            ' Only box b of row 2 changes. tb2a keeps whatever the pupil typed and its colour.
            tb2b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb2b.Focus()
            infinitief.Text = "uitkijken"
        ElseIf lbTel4.Text = "21" Then
            ' Sentence 3 has three boxes, so both b and c get dashes and only tb3a starts empty.
            tb3b.Text = "--------------------"
            tb3c.Text = "--------------------"
            tb3a.Visible = True
            tb3b.Visible = True
            tb3c.Visible = True
            tb3a.BackColor = System.Drawing.Color.PaleGoldenrod
            ' Row 3 boxes sit at y = 100 + 80 = 180.
            tb3a.Location = New System.Drawing.Point(82, 180)
            tb3a.Size = New System.Drawing.Size(119, 25)
            tb3b.Location = New System.Drawing.Point(354, 180)
            tb3b.Size = New System.Drawing.Size(126, 25)
            tb3c.Location = New System.Drawing.Point(575, 180)
            tb3c.Size = New System.Drawing.Size(95, 25)
            tb3a.Focus()
            lb13.Text = "   " + "3. Die  verliezende  ploeg  heeft  de  beslissende  wedstrijd   verloren ."
            infinitief.Text = "verliezen"
        ElseIf lbTel4.Text = "22" Then
            tb3b.Text = ""
            tb3b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb3b.Focus()
            infinitief.Text = "beslissen"
        ElseIf lbTel4.Text = "23" Then
            tb3c.Text = ""
            tb3c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb3c.Focus()
            ' Step "23" asks for verliezen again because sentence 3 holds two participles of that
            ' verb. The box position, not the infinitive, tells which form is wanted.
            infinitief.Text = "verliezen"
        ElseIf lbTel4.Text = "31" Then
            ' Step "31" is sentence 4. Its boxes sit at y = 145 + 80 = 225.
            tb4b.Text = "--------------------"
            tb4c.Text = "--------------------"
            tb4a.Visible = True
            tb4b.Visible = True
            tb4c.Visible = True
            tb4a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb4a.Location = New System.Drawing.Point(83, 225)
            tb4a.Size = New System.Drawing.Size(86, 25)
            tb4b.Location = New System.Drawing.Point(298, 225)
            tb4b.Size = New System.Drawing.Size(116, 25)
            tb4c.Location = New System.Drawing.Point(504, 225)
            tb4c.Size = New System.Drawing.Size(116, 25)
            tb4a.Focus()
            lb14.Text = "   " + "4. Het  blaffend  hondje  komt  kwispelend  naar  me  toegelopen ."
            infinitief.Text = "blaffen"
        ElseIf lbTel4.Text = "32" Then
            tb4b.Text = ""
            tb4b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb4b.Focus()
            infinitief.Text = "kwispelen"
        ElseIf lbTel4.Text = "33" Then
            tb4c.Text = ""
            tb4c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb4c.Focus()
            infinitief.Text = "toelopen"
        ElseIf lbTel4.Text = "41" Then
            ' Step "41" is sentence 5, at y = 190 + 80 = 270.
            tb5b.Text = "--------------------"
            tb5c.Text = "--------------------"
            tb5a.Visible = True
            tb5b.Visible = True
            tb5c.Visible = True
            tb5a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb5a.Location = New System.Drawing.Point(84, 270)
            tb5a.Size = New System.Drawing.Size(112, 25)
            tb5b.Location = New System.Drawing.Point(373, 270)
            tb5b.Size = New System.Drawing.Size(120, 25)
            tb5c.Location = New System.Drawing.Point(490, 270)
            tb5c.Size = New System.Drawing.Size(148, 25)
            tb5a.Focus()
            lb15.Text = "   " + "5. Zijn  glimmende  auto  werd  zwaar  beschadigd  teruggevonden ."
            infinitief.Text = "glimmen"
        ElseIf lbTel4.Text = "42" Then
            tb5b.Text = ""
            tb5b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb5b.Focus()
            infinitief.Text = "beschadigen"
        ElseIf lbTel4.Text = "43" Then
            tb5c.Text = ""
            tb5c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb5c.Focus()
            infinitief.Text = "terugvinden"
        ElseIf lbTel4.Text = "51" Then
            ' Step "51" is sentence 6, at y = 235 + 80 = 315.
            tb6b.Text = "--------------------"
            tb6c.Text = "--------------------"
            tb6a.Visible = True
            tb6b.Visible = True
            tb6c.Visible = True
            tb6a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb6a.Location = New System.Drawing.Point(82, 315)
            tb6a.Size = New System.Drawing.Size(98, 25)
            tb6b.Location = New System.Drawing.Point(277, 315)
            tb6b.Size = New System.Drawing.Size(92, 25)
            tb6c.Location = New System.Drawing.Point(468, 315)
            tb6c.Size = New System.Drawing.Size(105, 25)
            tb6a.Focus()
            lb16.Text = "   " + "6. Die  zingende  familie  is  verhuisd  naar  een  bruisende  stad."
            infinitief.Text = "zingen"
        ElseIf lbTel4.Text = "52" Then
            tb6b.Text = ""
            tb6b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb6b.Focus()
            infinitief.Text = "verhuizen"
        ElseIf lbTel4.Text = "53" Then
            tb6c.Text = ""
            tb6c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb6c.Focus()
            infinitief.Text = "bruisen"
        ElseIf lbTel4.Text = "61" Then
            ' Step "61" is sentence 7, at y = 280 + 80 = 360.
            tb7b.Text = "--------------------"
            tb7c.Text = "--------------------"
            tb7a.Visible = True
            tb7b.Visible = True
            tb7c.Visible = True
            tb7a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb7a.Location = New System.Drawing.Point(79, 360)
            tb7a.Size = New System.Drawing.Size(127, 25)
            tb7b.Location = New System.Drawing.Point(361, 360)
            tb7b.Size = New System.Drawing.Size(108, 25)
            tb7c.Location = New System.Drawing.Point(555, 360)
            tb7c.Size = New System.Drawing.Size(73, 25)
            tb7a.Focus()
            lb17.Text = "   " + "7. De  bewonderde  leider  heeft  de  vechtende  jongens  berispt ."
            infinitief.Text = "bewonderen"
        ElseIf lbTel4.Text = "62" Then
            tb7b.Text = ""
            tb7b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb7b.Focus()
            infinitief.Text = "vechten"
        ElseIf lbTel4.Text = "63" Then
            tb7c.Text = ""
            tb7c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb7c.Focus()
            infinitief.Text = "berispen"
        ElseIf lbTel4.Text = "71" Then
            ' Sentence 8 has two boxes, so only tb8b gets dashes. tb8c is neither shown nor
            ' filled, just as lb8c is not shown in part 1.
            tb8b.Text = "--------------------"
            tb8a.Visible = True
            tb8b.Visible = True
            tb8a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb8a.Location = New System.Drawing.Point(221, 405)
            tb8a.Size = New System.Drawing.Size(110, 25)
            tb8b.Location = New System.Drawing.Point(424, 405)
            tb8b.Size = New System.Drawing.Size(93, 25)
            tb8a.Focus()
            lb18.Text = "   " + "8. Je  bent  helemaal  doorweekt  door  die  gietende  regen."
            infinitief.Text = "doorweken"
        ElseIf lbTel4.Text = "72" Then
            ' There is no "73" branch; sentence 8 ends after its second box.
            tb8b.Text = ""
            tb8b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb8b.Focus()
            infinitief.Text = "gieten"
        ElseIf lbTel4.Text = "81" Then
            ' Step "81" is sentence 9, at y = 370 + 80 = 450.
            tb9b.Text = "--------------------"
            tb9c.Text = "--------------------"
            tb9a.Visible = True
            tb9b.Visible = True
            tb9c.Visible = True
            tb9a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb9a.Location = New System.Drawing.Point(137, 450)
            tb9a.Size = New System.Drawing.Size(95, 25)
            tb9b.Location = New System.Drawing.Point(370, 450)
            tb9b.Size = New System.Drawing.Size(87, 25)
            tb9c.Location = New System.Drawing.Point(516, 450)
            tb9c.Size = New System.Drawing.Size(102, 25)
            tb9a.Focus()
            lb19.Text = "   " + "9. Heeft  de  lachende  weerman  dat  stralend  weer  voorspeld ?"
            infinitief.Text = "lachen"
        ElseIf lbTel4.Text = "82" Then
            tb9b.Text = ""
            tb9b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb9b.Focus()
            infinitief.Text = "stralen"
        ElseIf lbTel4.Text = "83" Then
            tb9c.Text = ""
            tb9c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb9c.Focus()
            infinitief.Text = "voorspellen"
        ElseIf lbTel4.Text = "91" Then
            ' Row 10 boxes sit at y 496.
            tb10b.Text = "--------------------"
            tb10c.Text = "--------------------"
            tb10a.Visible = True
            tb10b.Visible = True
            tb10c.Visible = True
            tb10a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb10a.Location = New System.Drawing.Point(82, 496)
            tb10a.Size = New System.Drawing.Size(92, 25)
            tb10b.Location = New System.Drawing.Point(377, 496)
            tb10b.Size = New System.Drawing.Size(109, 25)
            tb10c.Location = New System.Drawing.Point(552, 496)
            tb10c.Size = New System.Drawing.Size(142, 25)
            tb10a.Focus()
            lb20.Text = " " + "10. Die  stelende  zwerver  is  door  de  oplettende  politie  aangehouden ."
            infinitief.Text = "stelen"
        ElseIf lbTel4.Text = "92" Then
            tb10b.Text = ""
            tb10b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb10b.Focus()
            infinitief.Text = "opletten"
        ElseIf lbTel4.Text = "93" Then
            tb10c.Text = ""
            tb10c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb10c.Focus()
            infinitief.Text = "aanhouden"
        ElseIf lbTel4.Text = "111" Then
            ' Step "111" is sentence 12 in row 2, which the "100" reset hid. tb2c, which sentence
            ' 2 left alone, becomes visible here.
            tb2b.Text = "--------------------"
            tb2c.Text = "--------------------"
            tb2a.Visible = True
            tb2b.Visible = True
            tb2c.Visible = True
            tb2a.BackColor = System.Drawing.Color.PaleGoldenrod
            ' New positions replace the ones set for sentence 2, because the participles of
            ' sentence 12 sit at other x values.
            tb2a.Location = New System.Drawing.Point(171, 135)
            tb2a.Size = New System.Drawing.Size(102, 25)
            tb2b.Location = New System.Drawing.Point(346, 135)
            tb2b.Size = New System.Drawing.Size(94, 25)
            tb2c.Location = New System.Drawing.Point(586, 135)
            tb2c.Size = New System.Drawing.Size(106, 25)
            tb2a.Focus()
            lb12.Text = " " + "12. Bart  spreekt  troostend  tot  zijn  gevallen  vriend  met  de  gezwollen  knie."
            infinitief.Text = "troosten"
        ElseIf lbTel4.Text = "112" Then
            ' Step "112" clears the second box of sentence 12, which step "111" had filled with
            ' dashes.
            tb2b.Text = ""
            tb2b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb2b.Focus()
            infinitief.Text = "vallen"
        ElseIf lbTel4.Text = "113" Then
            tb2c.Text = ""
            tb2c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb2c.Focus()
            infinitief.Text = "zwellen"
        ElseIf lbTel4.Text = "121" Then
            ' Step "121" is sentence 13. It follows the same pattern as every k = 1 step: show,
            ' dash, place, then colour and focus the first box.
            tb3b.Text = "--------------------"
            tb3c.Text = "--------------------"
            tb3a.Visible = True
            tb3b.Visible = True
            tb3c.Visible = True
            tb3a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb3a.Location = New System.Drawing.Point(152, 180)
            tb3a.Size = New System.Drawing.Size(123, 25)
            tb3b.Location = New System.Drawing.Point(401, 180)
            tb3b.Size = New System.Drawing.Size(147, 25)
            tb3c.Location = New System.Drawing.Point(544, 180)
            tb3c.Size = New System.Drawing.Size(115, 25)
            tb3a.Focus()
            lb13.Text = " " + "13. Het  sierlijk  schaatsend  meisje  werd   bewonderend  toegejuicht ."
            infinitief.Text = "schaatsen"
        ElseIf lbTel4.Text = "122" Then
            tb3b.Text = ""
            tb3b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb3b.Focus()
            infinitief.Text = "bewonderen"
        ElseIf lbTel4.Text = "123" Then
            tb3c.Text = ""
            tb3c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb3c.Focus()
            infinitief.Text = "toejuichen"
        ElseIf lbTel4.Text = "131" Then
            tb4b.Text = "--------------------"
            tb4c.Text = "--------------------"
            tb4a.Visible = True
            tb4b.Visible = True
            tb4c.Visible = True
            tb4a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb4a.Location = New System.Drawing.Point(139, 225)
            tb4a.Size = New System.Drawing.Size(88, 25)
            tb4b.Location = New System.Drawing.Point(352, 225)
            tb4b.Size = New System.Drawing.Size(90, 25)
            tb4c.Location = New System.Drawing.Point(545, 225)
            tb4c.Size = New System.Drawing.Size(82, 25)
            tb4a.Focus()
            lb14.Text = " " + "14. Heel  wat  flitsende  wagens  zijn  slippend  op  elkaar  gebotst ."
            infinitief.Text = "flitsen"
        ElseIf lbTel4.Text = "132" Then
            tb4b.Text = ""
            tb4b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb4b.Focus()
            infinitief.Text = "slippen"
        ElseIf lbTel4.Text = "133" Then
            tb4c.Text = ""
            tb4c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb4c.Focus()
            infinitief.Text = "botsen"
        ElseIf lbTel4.Text = "141" Then
            ' Sentence 15 needs four boxes, so tb5d gets dashes too. Steps "142" to "144" then
            ' clear b, c and d in turn.
            tb5b.Text = "--------------------"
            tb5c.Text = "--------------------"
            tb5d.Text = "--------------------"
            tb5a.Visible = True
            tb5b.Visible = True
            tb5c.Visible = True
            tb5d.Visible = True
            tb5a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb5a.Location = New System.Drawing.Point(41, 270)
            tb5a.Size = New System.Drawing.Size(80, 25)
            tb5b.Location = New System.Drawing.Point(225, 270)
            tb5b.Size = New System.Drawing.Size(103, 25)
            tb5c.Location = New System.Drawing.Point(390, 270)
            tb5c.Size = New System.Drawing.Size(84, 25)
            tb5d.Location = New System.Drawing.Point(527, 270)
            tb5d.Size = New System.Drawing.Size(70, 25)
            tb5a.Focus()
            lb15.Text = " " + "15. Hijgend  heeft  mijn  zwetende  broer  blazend  even  gerust ."
            infinitief.Text = "hijgen"
        ElseIf lbTel4.Text = "142" Then
            tb5b.Text = ""
            tb5b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb5b.Focus()
            infinitief.Text = "zweten"
        ElseIf lbTel4.Text = "143" Then
            tb5c.Text = ""
            tb5c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb5c.Focus()
            infinitief.Text = "blazen"
        ElseIf lbTel4.Text = "144" Then
            tb5d.Text = ""
            tb5d.BackColor = System.Drawing.Color.PaleGoldenrod
            tb5d.Focus()
            infinitief.Text = "rusten"
        ElseIf lbTel4.Text = "151" Then
            ' Step "151" is sentence 16. tb6b is 172 wide, the widest box, matching lb6b for
            ' neerdwarrelende in part 1.
            tb6b.Text = "--------------------"
            tb6c.Text = "--------------------"
            tb6a.Visible = True
            tb6b.Visible = True
            tb6c.Visible = True
            tb6a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb6a.Location = New System.Drawing.Point(317, 315)
            tb6a.Size = New System.Drawing.Size(83, 25)
            tb6b.Location = New System.Drawing.Point(459, 315)
            tb6b.Size = New System.Drawing.Size(172, 25)
            tb6c.Location = New System.Drawing.Point(713, 315)
            tb6c.Size = New System.Drawing.Size(96, 25)
            tb6a.Focus()
            lb16.Text = " " + "16. Vandaag hebben de kinderen  joelend  in  de  neerdwarrelende  sneeuw  gespeeld ."
            infinitief.Text = "joelen"
        ElseIf lbTel4.Text = "152" Then
            tb6b.Text = ""
            tb6b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb6b.Focus()
            infinitief.Text = "neerdwarrelen"
        ElseIf lbTel4.Text = "153" Then
            tb6c.Text = ""
            tb6c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb6c.Focus()
            infinitief.Text = "spelen"
        ElseIf lbTel4.Text = "161" Then
            tb7b.Text = "--------------------"
            tb7c.Text = "--------------------"
            tb7a.Visible = True
            tb7b.Visible = True
            tb7c.Visible = True
            tb7a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb7a.Location = New System.Drawing.Point(197, 360)
            tb7a.Size = New System.Drawing.Size(105, 25)
            tb7b.Location = New System.Drawing.Point(475, 360)
            tb7b.Size = New System.Drawing.Size(87, 25)
            tb7c.Location = New System.Drawing.Point(625, 360)
            tb7c.Size = New System.Drawing.Size(88, 25)
            tb7a.Focus()
            lb17.Text = " " + "17. Het  aandachtig  luisterend  publiek  heeft  dat  krakend  geluid  gehoord ."
            infinitief.Text = "luisteren"
        ElseIf lbTel4.Text = "162" Then
            tb7b.Text = ""
            tb7b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb7b.Focus()
            infinitief.Text = "kraken"
        ElseIf lbTel4.Text = "163" Then
            tb7c.Text = ""
            tb7c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb7c.Focus()
            infinitief.Text = "horen"
        ElseIf lbTel4.Text = "171" Then
            ' Sentence 18, since (18 - 1) * 10 + 1 = 171, has four boxes in row 8 at y 405.
            tb8b.Text = "--------------------"
            tb8c.Text = "--------------------"
            tb8d.Text = "--------------------"
            tb8a.Visible = True
            tb8b.Visible = True
            tb8c.Visible = True
            tb8d.Visible = True
            tb8a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb8a.Location = New System.Drawing.Point(41, 405)
            tb8a.Size = New System.Drawing.Size(93, 25)
            tb8b.Location = New System.Drawing.Point(315, 405)
            tb8b.Size = New System.Drawing.Size(125, 25)
            tb8c.Location = New System.Drawing.Point(480, 405)
            tb8c.Size = New System.Drawing.Size(130, 25)
            tb8d.Location = New System.Drawing.Point(608, 405)
            tb8d.Size = New System.Drawing.Size(120, 25)
            tb8a.Focus()
            lb18.Text = " " + "18. Zoenend  heeft  mama  haar  glunderende  zus   glimlachend  verwelkomd ."
            infinitief.Text = "zoenen"
        ElseIf lbTel4.Text = "172" Then
            tb8b.Text = ""
            tb8b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb8b.Focus()
            infinitief.Text = "glunderen"
        ElseIf lbTel4.Text = "173" Then
            tb8c.Text = ""
            tb8c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb8c.Focus()
            infinitief.Text = "glimlachen"
        ElseIf lbTel4.Text = "174" Then
            tb8d.Text = ""
            tb8d.BackColor = System.Drawing.Color.PaleGoldenrod
            tb8d.Focus()
            infinitief.Text = "verwelkomen"
        ElseIf lbTel4.Text = "181" Then
            ' Step "181" is sentence 19, in row 9 at y 450.
            tb9b.Text = "--------------------"
            tb9c.Text = "--------------------"
            tb9a.Visible = True
            tb9b.Visible = True
            tb9c.Visible = True
            tb9a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb9a.Location = New System.Drawing.Point(280, 450)
            tb9a.Size = New System.Drawing.Size(80, 25)
            tb9b.Location = New System.Drawing.Point(457, 450)
            tb9b.Size = New System.Drawing.Size(123, 25)
            tb9c.Location = New System.Drawing.Point(671, 450)
            tb9c.Size = New System.Drawing.Size(90, 25)
            tb9a.Focus()
            lb19.Text = " " + "19. Boer  en  boerin  hebben  huilend  naar  hun  uitgebrande  boerderij  gekeken ."
            infinitief.Text = "huilen"
        ElseIf lbTel4.Text = "182" Then
            tb9b.Text = ""
            tb9b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb9b.Focus()
            infinitief.Text = "uitbranden"
        ElseIf lbTel4.Text = "183" Then
            tb9c.Text = ""
            tb9c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb9c.Focus()
            infinitief.Text = "kijken"
        ElseIf lbTel4.Text = "191" Then
            ' Sentence 20 is in row 10. Its steps "191" to "193" are the last ones this chain
            ' handles.
            tb10b.Text = "--------------------"
            tb10c.Text = "--------------------"
            tb10a.Visible = True
            tb10b.Visible = True
            tb10c.Visible = True
            tb10a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb10a.Location = New System.Drawing.Point(41, 496)
            tb10a.Size = New System.Drawing.Size(126, 19)
            tb10b.Location = New System.Drawing.Point(256, 496)
            tb10b.Size = New System.Drawing.Size(115, 19)
            tb10c.Location = New System.Drawing.Point(667, 496)
            tb10c.Size = New System.Drawing.Size(74, 19)
            tb10a.Focus()
            lb20.Text = " " + "20. Terugkerend  van  hun  uitgestelde  reis  hebben  ze  er  veel  over  verteld ."
            infinitief.Text = "terugkeren"
        ElseIf lbTel4.Text = "192" Then
            tb10b.Text = ""
            tb10b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb10b.Focus()
            infinitief.Text = "uitstellen"
        ElseIf lbTel4.Text = "193" Then
            tb10c.Text = ""
            tb10c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb10c.Focus()
            infinitief.Text = "vertellen"

        End If

        'Start (naar 4.van menu, zinnen probleem 11 tot 20)
        If lbTel4.Text = "100" Then
            ' This has the same role as lbTel1 "100". It hides rows 2 to 10 and clears every box,
            ' lb12..lb20 and pv0..pv3. It then sets up sentence 11 in row 1 right away. "101" has
            ' no branch of its own; the next steps are "102" and "103".
            lbTel4.Text = "101"
            ' This block sits after the step chain, not before it as in part 1. The setup for
            ' sentence 11 is therefore written inside the reset itself rather than by a branch of
            ' the chain.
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
            tb6c.Visible = False
            tb7a.Visible = False
            tb7b.Visible = False
            tb7c.Visible = False
            tb8a.Visible = False
            tb8b.Visible = False
            tb8c.Visible = False
            tb8d.Visible = False
            tb9a.Visible = False
            tb9b.Visible = False
            tb9c.Visible = False
            tb10a.Visible = False
            tb10b.Visible = False
            tb10c.Visible = False
            ' lb12 to lb20 are the part 4 sentence labels for rows 2 to 10, and each k = 1 step
            ' writes its sentence back. lb11 is not cleared because it is overwritten with
            ' sentence 11 at the end of this block.
            lb12.Text = ""
            lb13.Text = ""
            lb14.Text = ""
            lb15.Text = ""
            lb16.Text = ""
            lb17.Text = ""
            lb18.Text = ""
            lb19.Text = ""
            lb20.Text = ""
            ' First boxes are emptied for every row, including tb1a, which sentence 11 reuses and
            ' which gets focus at the end of this block.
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
            ' Row 1 is not hidden because sentence 11 reuses it, so its later boxes get the dash
            ' placeholder like any k = 1 step.
            tb1b.Text = "--------------------"
            ' The b and c boxes of rows 2 to 10 are emptied rather than dashed. They are hidden
            ' now, and each k = 1 step dashes its own row again when it shows it.
            tb2b.Text = ""
            tb3b.Text = ""
            tb4b.Text = ""
            tb5b.Text = ""
            tb6b.Text = ""
            tb7b.Text = ""
            tb8b.Text = ""
            tb9b.Text = ""
            tb10b.Text = ""
            ' tb1c also gets dashes because sentence 11 has three boxes; steps "102" and "103"
            ' clear b and c.
            tb1c.Text = "--------------------"
            tb2c.Text = ""
            tb3c.Text = ""
            tb4c.Text = ""
            tb5c.Text = ""
            tb6c.Text = ""
            tb7c.Text = ""
            tb8c.Text = ""
            tb9c.Text = ""
            tb10c.Text = ""
            ' tb5d and tb8d are only emptied, since sentences 15 and 18 dash them when those
            ' sentences come up.
            tb5d.Text = ""
            tb8d.Text = ""
            ' pv0 to pv3 are emptied along with the boxes; this handler writes nothing else into
            ' them.
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
            ' Row 1 boxes are placed for sentence 11. The x values 85, 344 and 508 match lb1a to
            ' lb1c in part 1, and y 90 is the part 1 row y of 10 plus 80.
            tb1a.BackColor = System.Drawing.Color.PaleGoldenrod
            tb1a.Location = New System.Drawing.Point(85, 90)
            tb1a.Size = New System.Drawing.Size(133, 25)
            tb1b.Location = New System.Drawing.Point(344, 90)
            tb1b.Size = New System.Drawing.Size(100, 25)
            tb1c.Location = New System.Drawing.Point(508, 90)
            tb1c.Size = New System.Drawing.Size(99, 25)
            ' Focus goes to tb1a, the only empty box of row 1.
            tb1a.Focus()
            lb11.Text = " " + "11. Mijn  voetballende  vriend  heeft  snurkend  bij  mij  geslapen ."
            infinitief.Text = "voetballen"
        ElseIf lbTel4.Text = "102" Then
            ' Step "102" clears the dashes that the reset put into tb1b.
            tb1b.Text = ""
            tb1b.BackColor = System.Drawing.Color.PaleGoldenrod
            tb1b.Focus()
            infinitief.Text = "snurken"
        ElseIf lbTel4.Text = "103" Then
            ' Step "103" is the last box of sentence 11; the next step is sentence 12 at "111".
            tb1c.Text = ""
            tb1c.BackColor = System.Drawing.Color.PaleGoldenrod
            tb1c.Focus()
            infinitief.Text = "slapen"
        End If

        'Als alles klaar is dan het resultaat tonen en bewaren
        If lbTel1.Text = "200" And Totaal = "60" And op >= "65" Or lbTel2.Text = "5" And Totaal = "40" And op >= "45" Or _
        lbTel3.Text = "5" And Totaal = "40" And op >= "45" Or lbTel4.Text = "200" And Totaal = "60" And op >= "65" Then
            ' voldoende must be set here, before the Afwerken block, because resultaat_invoegen
            ' stores voldoende.Text. The test for too many errors has to stay first, since the
            ' ElseIf below catches every finished part. A "-" goes with logoff.wav and a "+" with
            ' Clap.wav.
            voldoende.Text = "-"
            ' The panel opens in both branches. The picture and texts shown on it are chosen by
            ' the last block of this handler.
            evaluatiepanel.Visible = True
            ' The failing sound and the "-" are set in the same branch, so they always agree with
            ' the stored verdict.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "200" Or lbTel2.Text = "5" Or lbTel3.Text = "5" Or lbTel4.Text = "200" Then
            ' Every finished part that did not pass the test above counts as sufficient.
            voldoende.Text = "+"
            ' Example: lbTel4 "200", Totaal "60" and op "63" fail the test above, so this branch
            ' gives "+".
            evaluatiepanel.Visible = True
            ' The sound is chosen in the same branch that sets "+", so it matches the stored
            ' verdict.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        'Afwerken
        If lbTel1.Text = "200" Then
            ' The result is stored once per finished part, with the part title, tbFam, tbNaam,
            ' Goed, Fout and the +/- verdict set just above.
            resultaat_invoegen("1. DEELWOORDEN HERHALING -- op deelwoorden klikken in zinnen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "5" Then
            ' Only one part is stored per tick, and the ElseIf order decides which. If two
            ' counters held their end value at once, the lower part number would be stored.
            resultaat_invoegen("2. DEELWOORDEN HERHALING -- deelwoorden sorteren in onvoltooide en voltooide door erop te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "5" Then
            resultaat_invoegen("3. DEELWOORDEN HERHALING -- deelwoorden sorteren in voltooide en onvoltooide door erop te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "200" Then
            ' Part 4 is stored with the same fields as the other parts; only the title differs.
            resultaat_invoegen("4. DEELWOORDEN HERHALING -- deelwoorden invullen in zinnen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If
        ' This chain runs after storing, so it only changes what the pupil sees. It tries the
        ' parts in the same order as the storing chain, so the screen and the stored row describe
        ' the same part.
        If lbTel1.Text = "200" And Totaal = "60" And op = "60" Then
            ' op starts at Totaal and rises by one per error, as the messages show: "60" means all
            ' correct and "62" means two errors. picBlij covers zero or one error, picFier two to
            ' four errors, and picSip covers anything caught by the >= test. A pass points to the
            ' next menu number, or ends the drill after part 4. Too many errors sends the pupil
            ' back to the same number.
            picBlij.Visible = True
            ' lbEv1 gives the verdict and lbEv3 the next menu choice. A pass in part 1 points on
            ' to menu 2.
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "60" And op = "61" Then
            ' op "61" is one error and still shows picBlij.
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "60" And op = "62" Then
            ' Totaal "60" with op "62" is two errors, which shows picFier.
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "60" And op = "63" Then
            ' Three errors still count as a pass and show picFier.
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "60" And op = "64" Then
            ' Four errors is the last passing count; one more reaches the op >= "65" case below.
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "60" And op >= "65" Then
            ' This is the only case in part 1 that repeats the same menu number. It has the same
            ' condition as the "-" branch of the verdict block above.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "5" And Totaal = "40" And op = "40" Then
            ' Part 2 uses Totaal "40", so the error count is op minus 40. Passing leads to menu 3.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "5" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "5" And Totaal = "40" And op = "42" Then
            ' op "42" is two errors in part 2 and shows picFier.
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "5" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "5" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "5" And Totaal = "40" And op >= "45" Then
            ' op "45" or more, five or more errors, sends the pupil back to menu 2.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "5" And Totaal = "40" And op = "40" Then
            ' A pass in part 3 leads on to menu 4.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "5" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "5" And Totaal = "40" And op = "42" Then
            ' op "42" is two errors in part 3 and shows picFier.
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
            ' Five or more errors in part 3 send the pupil back to menu 3.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf lbTel4.Text = "200" And Totaal = "60" And op = "60" Then
            ' Part 4 is the last part, so a pass says the pupil may stop instead of naming a menu
            ' number.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "200" And Totaal = "60" And op = "61" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "200" And Totaal = "60" And op = "62" Then
            ' With Totaal "60", op "62" means two errors in part 4.
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "200" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "200" And Totaal = "60" And op = "64" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "200" And Totaal = "60" And op >= "65" Then
            ' Too many errors in part 4 lead back to menu 4 itself.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If

    End Sub

End Class
