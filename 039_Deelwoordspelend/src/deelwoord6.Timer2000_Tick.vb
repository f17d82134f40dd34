' Advances deelwoord6's four exercises by one step after an answer, using the label counters
' lbTel1 to lbTel4 and the scores Goed, Fout, Totaal and op. The blocks run in a fixed order
' within one tick. Feedback is cleared first. Round 1 then fills its ten rows and resets them at
' "11", and rounds 2 and 3 move focus between stam1a, uitgang1a and pv1a and load the next zin at
' each multiple of ten. Round 4 places the next tb box and resets at "11". A round that has
' reached "21" or "100" is then marked, saved with resultaat_invoegen and shown on the evaluation
' panel. The menu handlers give "1+" to one counter and "0" to the others, so right after a menu
' choice only the chosen round's counter is not "0".
Partial Public Class deelwoord6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One tick runs after each answer. It clears the feedback, shows the next sentence for
    ''' whichever round counter (lbTel1 to lbTel4) has moved, and ends a finished round with
    ''' scoring, saving and the evaluation panel. The counters are label texts compared as strings,
    ''' so they must hold exactly the strings tested below.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Switching the timer off makes each tick a one-shot. The next answer has to enable it
        ' again.
        Timer2000.Enabled = False
        'onderstaande: na 2 seconden goed-en-fout-kleur verwijderen
        If goed2.Visible = True Then
            ' This is an ElseIf chain, so only the first visible mark of goed2, goed1 and goed3 is
            ' cleared in a tick, and a second mark stays until a later tick.
            goed2.Visible = False
            raad2.Visible = False
        ElseIf goed1.Visible = True Then
            ' goed1 is cleared together with its own hint raad1.
            goed1.Visible = False
            raad1.Visible = False
        ElseIf goed3.Visible = True Then
            ' goed3 is hidden together with raad2, the same hint that goed2 clears.
            goed3.Visible = False
            raad2.Visible = False
            ' The three input fields lose their right/wrong colour and go back to LightYellow.
            stam1a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        End If
        'Onderstaande: resetten tijdens spel
        If lbTel1.Text = "11" Then
            ' Changing "11" to "11-" keeps this reset from running again on later ticks. This
            ' block comes before the sentence chain, so the "11-" branch below shows sentence 11
            ' in this same tick.
            lbTel1.Text = "11-"
            ' The overlay text goes back to blue and each sentence row to LemonChiffon, before
            ' round 1 shows sentences 11-20 in the same ten rows.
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
            ' These put each overlay back over the participle of its sentence for sentences 11-20.
            ' The rows are 45 px apart: y = 10 + 45 × (n - 1), so row 10 is at 415. The width
            ' follows the word length, e.g. 140 for "doorstappend" and 72 for "ziende".
            lb1a.Location = New Point(132, 10)
            ' x 132 and width 92 are also what tb1 gets for sentence 11 in round 4. Every row
            ' below likewise matches the x and width of its tb box for sentences 12-20, e.g. lb2a
            ' and tb2 both at x 157 with width 124.
            lb1a.Size = New Size(92, 25)
            lb2a.Location = New Point(157, 55)
            lb2a.Size = New Size(124, 25)
            lb3a.Location = New Point(96, 100)
            lb3a.Size = New Size(140, 25)
            lb4a.Location = New Point(266, 145)
            lb4a.Size = New Size(72, 25)
            lb5a.Location = New Point(45, 190)
            lb5a.Size = New Size(110, 25)
            lb6a.Location = New Point(405, 235)
            lb6a.Size = New Size(78, 25)
            lb7a.Location = New Point(89, 280)
            lb7a.Size = New Size(120, 25)
            lb8a.Location = New Point(201, 325)
            lb8a.Size = New Size(82, 25)
            lb9a.Location = New Point(171, 370)
            lb9a.Size = New Size(82, 25)
            ' Row 10 is at y = 10 + 45 × 9 = 415, over "hijgend" of sentence 20.
            lb10a.Location = New Point(91, 415)
            lb10a.Size = New Size(76, 25)
            ' Rows 2-10 are hidden and emptied so they can reappear one at a time as lbTel1 counts
            ' up again. Row 1 stays visible and only gets new text at "11-".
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
        'onderstaande: afwisselend voorbeeld en zin tonen
        If lbTel1.Text = "2" Then
            ' Each step shows one more row, with the sentence and the overlay holding its
            ' participle.
            lb2a.Visible = True
            ' Each value of lbTel1 matches at most one branch. "0", "1+" and "21" match none, and
            ' "11" has already become "11-" above. The row is lbTel1 for 2-10 and lbTel1 minus 10
            ' for 12-20, so "7" and "17" both use lb7.
            lb2.Visible = True
            lb2.Text = "   2. Verwachtend  kijken  de  kleuters  uit  naar  de  sint."
            ' The overlay holds the participle exactly as it appears in the sentence, including
            ' its capital when the sentence starts with it, as in "Verwachtend".
            lb2a.Text = "Verwachtend"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "   3. Auto's  beschadigend  slenterden  de  bengels  door  de  straat."
            lb3a.Text = "beschadigend"

        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "   4. De  fles  ontkurkend  vertelde  oom  over  zijn  reiservaringen."
            lb4a.Text = "ontkurkend"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "   5. Arm  in  arm  elkaar  troostend  gingen  de  meisjes  huiswaarts."
            lb5a.Text = "troostend"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "   6. Joelend  komen  de kinderen  de  speelplaats  opgerend."
            lb6a.Text = "Joelend"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "   7. An  brengt  tekenend  haar  schaarse  vrije  tijd  door."
            lb7a.Text = "tekenend"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "   8. Sierlijk  schaatsend  beweegt  mijn  vriendin  zich  over het  ijs."
            lb8a.Text = "schaatsend"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "   9. Slippend  kwam  de  wagen  van  mijn  opa  tot  stilstand."
            lb9a.Text = "Slippend"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = " 10. De  tweeling  komt  bibberend  van  de  kou  in  de  school  aan."
            ' Sentence 10 fills the last row. The next value, "11", is caught by the reset block
            ' above, not by this chain.
            lb10a.Text = "bibberend"

        ElseIf lbTel1.Text = "11-" Then
            ' Row 1 is already visible after the reset, so only its text changes here.
            lb1.Text = " 11. De  deur  openend  begroet  moeder  de  bezoekers  hartelijk."
            ' lb1a keeps the location and size the reset gave it, so it covers "openend".
            lb1a.Text = "openend"
        ElseIf lbTel1.Text = "12" Then
            ' From "12" on, each branch refills one of the rows the reset hid and emptied, in the
            ' same row order as sentences 2-10.
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = " 12. Van de reis  terugkerend  kunnen mijn vrienden er niet over zwijgen."
            lb2a.Text = "terugkerend"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = " 13. Flink  doorstappend  kwamen  we  nog  op  tijd  aan."
            lb3a.Text = "doorstappend"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = " 14. Sommige  mensen  zijn  ziende  blind,  zegt  vader."
            lb4a.Text = "ziende"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = " 15. Huppelend  komt  mijn  nichtje  naar  me  toe."
            lb5a.Text = "Huppelend"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = " 16. De  twee  vriendinnen  vielen  mekaar  huilend  om  de  hals."
            lb6a.Text = "huilend"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = " 17. Lief  glimlachend  bedelt  mijn  zusje  bij  mama  om  snoep."
            lb7a.Text = "glimlachend"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = " 18. Die  man  wordt  slapend  rijk,  beweert  oom."
            lb8a.Text = "slapend"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = " 19. Stapliederen  zingend  vergeten  de  meisjes  hun  vermoeidheid."
            lb9a.Text = "zingend"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = " 20. Nog  hijgend  van  de inspanning  ploft  Jan  neer  op  de  bank."
            ' Sentence 20 fills the last row. "21" matches no branch here and is handled by the
            ' evaluation blocks below.
            lb10a.Text = "hijgend"
        End If
        'Onderstaande: afwisselend voorbeeld, zin en infinitief tonen, naargelang de stam1a...
        If lbTel2.Text > "1" And Goed = "3" Or lbTel2.Text > "1" And Goed = "6" Or lbTel2.Text > "1" And Goed = "9" Or lbTel2.Text > "1" And Goed = "12" Or lbTel2.Text > "1" And Goed = "15" Or lbTel2.Text > "1" And Goed = "18" Or lbTel2.Text > "1" And Goed = "21" Or lbTel2.Text > "1" And Goed = "24" Or lbTel2.Text > "1" And Goed = "27" Or lbTel2.Text > "1" And Goed = "30" Then
            ' And binds tighter than Or, so each pair is one test: lbTel2 is greater than "1" and
            ' Goed is one of "3", "6", … "30". The counter compares as a string, so "1+" and "10"
            ' are greater than "1" while "0" and "1" are not. Example: lbTel2 "12" with Goed "6"
            ' takes this branch and skips the units-digit branches in this tick.
            stam1a.Focus()
            stam1a.Text = ""
            uitgang1a.Text = ""
            pv1a.Text = ""
            ' uitgang1x is shown again here and is hidden once the units digit reaches 2.
            uitgang1x.Visible = True
        ElseIf lbTel2.Text = "2" Or lbTel2.Text = "12" Or lbTel2.Text = "22" Or lbTel2.Text = "32" Or lbTel2.Text = "42" Or lbTel2.Text = "52" _
                                        Or lbTel2.Text = "62" Or lbTel2.Text = "72" Or lbTel2.Text = "82" Or lbTel2.Text = "92" Then
            ' A units digit of 2 is the second step of a sentence, so the cursor moves to the
            ' ending field. A units digit of 3 (below) sends it to pv1a.
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel2.Text = "3" Or lbTel2.Text = "13" Or lbTel2.Text = "23" Or lbTel2.Text = "33" Or lbTel2.Text = "43" Or lbTel2.Text = "53" _
                                        Or lbTel2.Text = "63" Or lbTel2.Text = "73" Or lbTel2.Text = "83" Or lbTel2.Text = "93" Then
            ' pv1a is emptied before it gets focus, so the pupil starts on a blank field.
            pv1a.Text = ""
            pv1a.Focus()
        End If

        ' When lbTel2 reaches a multiple of ten, it moves on to the next one. For example, "30"
        ' becomes "31" and loads sentence 4 (ontkurken). The tens digit plus one gives the
        ' sentence number, and "100" ends the round. pv1a always sits at y 330, with x and width
        ' set for where the participle falls in zin.
        If lbTel2.Text = "10" Then
            ' This block runs after the focus chain, so that chain first sees the new value "11"
            ' on the next tick, and a units digit of 1 matches none of its branches.
            lbTel2.Text = "11"
            ' pv1a sits 10 px to the right of where tb2 goes for the same sentence in round 4 (55
            ' against 45), with the same width of 128. The same offset holds for sentences 3-10,
            ' e.g. 119 against 109 for sentence 3.
            pv1a.Location = New Point(55, 330)
            pv1a.Size = New Size(128, 25)
            ' infini holds the infinitive of the participle in zin, here verwachten for
            ' Verwachtend.
            infini.Text = "verwachten"
            zin.Text = "   2. Verwachtend  kijken  de  kleuters  uit  naar  de  sint."
            ' Only stam1a is emptied here. uitgang1a and pv1a keep whatever they hold.
            stam1a.Text = ""
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            pv1a.Location = New Point(119, 330)
            pv1a.Size = New Size(142, 25)
            infini.Text = "beschadigen"
            zin.Text = "   3. Auto's  beschadigend  slenterden  de  bengels  door  de  straat."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            pv1a.Location = New Point(135, 330)
            pv1a.Size = New Size(114, 25)
            infini.Text = "ontkurken"
            zin.Text = "   4. De  fles  ontkurkend  vertelde  oom  over  zijn  reiservaringen."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "40" Then
            lbTel2.Text = "41"
            pv1a.Location = New Point(244, 330)
            pv1a.Size = New Size(99, 25)
            infini.Text = "troosten"
            zin.Text = "   5. Arm  in  arm  elkaar  troostend  gingen  de  meisjes  huiswaarts."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            pv1a.Location = New Point(55, 330)
            pv1a.Size = New Size(84, 25)
            infini.Text = "joelen"
            zin.Text = "   6. Joelend  komen  de kinderen  de  speelplaats  opgerend."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "60" Then
            lbTel2.Text = "61"
            pv1a.Location = New Point(157, 330)
            pv1a.Size = New Size(97, 25)
            infini.Text = "tekenen"
            zin.Text = "   7. An  brengt  tekenend  haar  schaarse  vrije  tijd  door."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            pv1a.Location = New Point(124, 330)
            pv1a.Size = New Size(120, 25)
            infini.Text = "schaatsen"
            zin.Text = "   8. Sierlijk  schaatsend  beweegt  mijn  vriendin  zich  over het  ijs."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "80" Then
            lbTel2.Text = "81"
            pv1a.Location = New Point(55, 330)
            pv1a.Size = New Size(88, 25)
            infini.Text = "slippen"
            zin.Text = "   9. Slippend  kwam  de  wagen  van  mijn  opa  tot  stilstand."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            pv1a.Location = New Point(235, 330)
            pv1a.Size = New Size(104, 25)
            infini.Text = "bibberen"
            zin.Text = " 10. De  tweeling  komt  bibberend  van  de  kou  in  de  school  aan."
            ' Sentence 10 is the last. "100" is not a branch here, and the evaluation blocks below
            ' end the round on it.
            stam1a.Text = ""
        End If
        'Onderstaande: afwisselend voorbeeld, zin en infinitief tonen, naargelang de uitgang1a...
        If lbTel3.Text > "1" And Goed = "3" Or lbTel3.Text > "1" And Goed = "6" Or lbTel3.Text > "1" And Goed = "9" Or lbTel3.Text > "1" And Goed = "12" Or lbTel3.Text > "1" And Goed = "15" Or lbTel3.Text > "1" And Goed = "18" Or lbTel3.Text > "1" And Goed = "21" Or lbTel3.Text > "1" And Goed = "24" Or lbTel3.Text > "1" And Goed = "27" Or lbTel3.Text > "1" And Goed = "30" Then
            ' The same focus rule as round 2, now on lbTel3. Right after a menu choice the other
            ' counters hold "0", which is not greater than "1", so this block only acts when
            ' exercise 3 was chosen.
            stam1a.Focus()
            stam1a.Text = ""
            uitgang1a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
        ElseIf lbTel3.Text = "2" Or lbTel3.Text = "12" Or lbTel3.Text = "22" Or lbTel3.Text = "32" Or lbTel3.Text = "42" Or lbTel3.Text = "52" _
                                        Or lbTel3.Text = "62" Or lbTel3.Text = "72" Or lbTel3.Text = "82" Or lbTel3.Text = "92" Then
            ' As in round 2, a units digit of 2 hides uitgang1x and moves focus to uitgang1a.
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel3.Text = "3" Or lbTel3.Text = "13" Or lbTel3.Text = "23" Or lbTel3.Text = "33" Or lbTel3.Text = "43" Or lbTel3.Text = "53" _
                                        Or lbTel3.Text = "63" Or lbTel3.Text = "73" Or lbTel3.Text = "83" Or lbTel3.Text = "93" Then
            ' pv1a is emptied before focus, so the participle is typed fresh.
            pv1a.Text = ""
            pv1a.Focus()
        End If

        ' Again the tens digit picks the sentence. For example, "50" becomes "51" and loads
        ' "huilen". pv1a gets the same x and width as overlay lb6a used for that sentence in round
        ' 1.
        If lbTel3.Text = "10" Then
            ' Round 3 takes sentences 12-20 of round 1 and numbers them 2-10 in zin, so "10" loads
            ' sentence 12, labelled " 2.".
            lbTel3.Text = "11"
            pv1a.Location = New Point(157, 330)
            pv1a.Size = New Size(124, 25)
            infini.Text = "terugkeren"
            zin.Text = " 2. Van de reis  terugkerend  kunnen mijn vrienden er niet over zwijgen."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            pv1a.Location = New Point(96, 330)
            pv1a.Size = New Size(140, 25)
            infini.Text = "doorstappen"
            zin.Text = " 3. Flink  doorstappend  kwamen  we  nog  op  tijd  aan."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            pv1a.Location = New Point(266, 330)
            pv1a.Size = New Size(72, 25)
            infini.Text = "zien"
            zin.Text = " 4. Sommige  mensen  zijn  ziende  blind,  zegt  vader."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "40" Then
            lbTel3.Text = "41"
            pv1a.Location = New Point(45, 330)
            pv1a.Size = New Size(105, 25)
            infini.Text = "huppelen"
            zin.Text = " 5. Huppelend  komt  mijn  nichtje  naar  me  toe."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            pv1a.Location = New Point(405, 330)
            pv1a.Size = New Size(78, 25)
            infini.Text = "huilen"
            zin.Text = " 6. De  twee  vriendinnen  vielen  mekaar  huilend  om  de  hals."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "60" Then
            lbTel3.Text = "61"
            pv1a.Location = New Point(89, 330)
            pv1a.Size = New Size(120, 25)
            infini.Text = "glimlachen"
            zin.Text = " 7. Lief  glimlachend  bedelt  mijn  zusje  bij  mama  om  snoep."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            pv1a.Location = New Point(201, 330)
            pv1a.Size = New Size(82, 25)
            infini.Text = "slapen"
            zin.Text = " 8. Die  man  wordt  slapend  rijk,  beweert  oom."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "80" Then
            lbTel3.Text = "81"
            pv1a.Location = New Point(171, 330)
            pv1a.Size = New Size(82, 25)
            infini.Text = "zingen"
            zin.Text = " 9. Stapliederen  zingend  vergeten  de  meisjes  hun  vermoeidheid."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "90" Then
            ' The last sentence of round 3. When lbTel3 reads "100", the evaluation blocks below
            ' take over.
            lbTel3.Text = "91"
            pv1a.Location = New Point(91, 330)
            pv1a.Size = New Size(76, 25)
            infini.Text = "hijgen"
            zin.Text = " 10. Nog  hijgend  van  de inspanning  ploft  Jan  neer  op  de  bank."
            stam1a.Text = ""
        End If
        'Onderstaande: resetten tijdens spel
        If lbTel4.Text = "2" Then
            ' The box for row n sits at y = 90 + 45 × (n - 1), so tb2 is at 135 and tb10 at 495. x
            ' and width place it over the participle in that row's sentence label. tb2 serves both
            ' "2" and "12".
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(45, 135)
            tb2.Size = New Size(128, 25)
            ' The active box is marked PaleGoldenrod and gets focus, so the pupil can type
            ' straight away.
            tb2.Focus()
            lb2b.Text = "   2. Verwachtend  kijken  de  kleuters  uit  naar  de  sint."
            infinitief.Text = "verwachten"
        ElseIf lbTel4.Text = "3" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(109, 180)
            tb3.Size = New Size(142, 25)
            tb3.Focus()
            lb3b.Text = "   3. Auto's  beschadigend  slenterden  de  bengels  door  de  straat."
            infinitief.Text = "beschadigen"
        ElseIf lbTel4.Text = "4" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(125, 225)
            tb4.Size = New Size(114, 25)
            tb4.Focus()
            lb4b.Text = "   4. De  fles  ontkurkend  vertelde  oom  over  zijn  reiservaringen."
            infinitief.Text = "ontkurken"
        ElseIf lbTel4.Text = "5" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(234, 270)
            tb5.Size = New Size(99, 25)
            tb5.Focus()
            lb5b.Text = "   5. Arm  in  arm  elkaar  troostend  gingen  de  meisjes  huiswaarts."
            infinitief.Text = "troosten"
        ElseIf lbTel4.Text = "6" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(45, 315)
            tb6.Size = New Size(84, 25)
            tb6.Focus()
            lb6b.Text = "   6. Joelend  komen  de kinderen  de  speelplaats  opgerend."
            infinitief.Text = "joelen"
        ElseIf lbTel4.Text = "7" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(147, 360)
            tb7.Size = New Size(97, 25)
            tb7.Focus()
            lb7b.Text = "   7. An  brengt  tekenend  haar  schaarse  vrije  tijd  door."
            infinitief.Text = "tekenen"
        ElseIf lbTel4.Text = "8" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(114, 405)
            tb8.Size = New Size(120, 25)
            tb8.Focus()
            lb8b.Text = "   8. Sierlijk  schaatsend  beweegt  mijn  vriendin  zich  over het  ijs."
            infinitief.Text = "schaatsen"
        ElseIf lbTel4.Text = "9" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(45, 450)
            tb9.Size = New Size(88, 25)
            tb9.Focus()
            lb9b.Text = "   9. Slippend  kwam  de  wagen  van  mijn  opa  tot  stilstand."
            infinitief.Text = "slippen"
        ElseIf lbTel4.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(225, 495)
            tb10.Size = New Size(104, 25)
            tb10.Focus()
            lb10b.Text = " 10. De  tweeling  komt  bibberend  van  de  kou  in  de  school  aan."
            infinitief.Text = "bibberen"

        ElseIf lbTel4.Text = "11" Then
            ' Sentence 11 reuses tb1 in row 1, placed over "openend".
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New Point(132, 90)
            tb1.Size = New Size(92, 25)
            tb1.Focus()
            lb1b.Text = " 11. De  deur  openend  begroet  moeder  de  bezoekers  hartelijk."
            ' infinitief shows openen for the participle openend.
            infinitief.Text = "openen"
        ElseIf lbTel4.Text = "12" Then
            ' From "12" on, each branch brings a parked box back to its row, using the x and width
            ' of round 1's overlay for that sentence.
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(157, 135)
            tb2.Size = New Size(124, 25)
            tb2.Focus()
            lb2b.Text = " 12. Van de reis  terugkerend  kunnen mijn vrienden er niet over zwijgen."
            infinitief.Text = "terugkeren"
        ElseIf lbTel4.Text = "13" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(96, 180)
            tb3.Size = New Size(140, 25)
            tb3.Focus()
            lb3b.Text = " 13. Flink  doorstappend  kwamen  we  nog  op  tijd  aan."
            infinitief.Text = "doorstappen"
        ElseIf lbTel4.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(266, 225)
            tb4.Size = New Size(72, 25)
            tb4.Focus()
            lb4b.Text = " 14. Sommige  mensen  zijn  ziende  blind,  zegt  vader."
            infinitief.Text = "zien"
        ElseIf lbTel4.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(45, 270)
            tb5.Size = New Size(105, 25)
            tb5.Focus()
            lb5b.Text = " 15. Huppelend  komt  mijn  nichtje  naar  me  toe."
            infinitief.Text = "huppelen"
        ElseIf lbTel4.Text = "16" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(405, 315)
            tb6.Size = New Size(78, 25)
            tb6.Focus()
            lb6b.Text = " 16. De  twee  vriendinnen  vielen  mekaar  huilend  om  de  hals."
            infinitief.Text = "huilen"
        ElseIf lbTel4.Text = "17" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(89, 360)
            tb7.Size = New Size(120, 25)
            tb7.Focus()
            lb7b.Text = " 17. Lief  glimlachend  bedelt  mijn  zusje  bij  mama  om  snoep."
            infinitief.Text = "glimlachen"
        ElseIf lbTel4.Text = "18" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(201, 405)
            tb8.Size = New Size(82, 25)
            tb8.Focus()
            lb8b.Text = " 18. Die  man  wordt  slapend  rijk,  beweert  oom."
            infinitief.Text = "slapen"
        ElseIf lbTel4.Text = "19" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(171, 450)
            tb9.Size = New Size(82, 25)
            tb9.Focus()
            lb9b.Text = " 19. Stapliederen  zingend  vergeten  de  meisjes  hun  vermoeidheid."
            infinitief.Text = "zingen"
        ElseIf lbTel4.Text = "20" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(91, 495)
            tb10.Size = New Size(76, 25)
            tb10.Focus()
            lb10b.Text = " 20. Nog  hijgend  van  de inspanning  ploft  Jan  neer  op  de  bank."
            ' After "20", "21" matches none of these branches and is handled by the evaluation
            ' blocks.
            infinitief.Text = "hijgen"
        End If
        ' This runs after the chain above in the same tick, so tb1 is already set for sentence 11
        ' when the other rows are cleared. Changing the value to "11-" stops both the chain and
        ' this reset from firing again.
        If lbTel4.Text = "11" Then
            lbTel4.Text = "11-"
            ' tb1 stays PaleGoldenrod as the active box for sentence 11, while tb2 to tb10 go back
            ' to LemonChiffon.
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
            ' Parking tb2-tb10 at (3,0) at 1×1 pixel takes them out of view without touching
            ' Visible. They get their real place and size back when their number comes up.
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
            ' The sentence labels of rows 2-10 are emptied. lb1b keeps the sentence 11 text set
            ' earlier in this tick.
            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""
            ' tb1 is emptied too, so sentence 11 starts with a blank box even though its place was
            ' already set above.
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
            ' The contents of pv1 and pv2 are wiped as well, so nothing carries over into
            ' sentences 11-20.
            pv1.Text = ""
            pv2.Text = ""
        End If

        'Onderstaande: evaluatiekeuze bepalen...
        If lbTel1.Text = "21" And Totaal = "20" And op >= "23" Or lbTel2.Text = "100" And Totaal = "30" And op >= "35" Or _
            lbTel3.Text = "100" And Totaal = "30" And op >= "35" Or lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            ' "-" means not passed. A failed round plays logoff.wav, a passed one Clap.wav.
            voldoende.Text = "-"
            ' And binds tighter than Or, so each line is one finished round with its fail limit.
            ' Rounds 1 and 4 fail from op 23 with Totaal 20, and rounds 2 and 3 from op 35 with
            ' Totaal 30. Example: op 22 in round 1 (two errors, as the texts below count them)
            ' does not match here and passes in the ElseIf.
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "100" Or lbTel3.Text = "100" Or lbTel4.Text = "21" Then
            ' A finished round that stays under its fail limit gets "+" and the clap sound.
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        'Onderstaande: bijhouden evaluatie
        If lbTel1.Text = "21" Then
            ' This has to come after voldoende.Text is set above, because that mark is saved with
            ' the pupil's family name, first name, Goed and Fout. Only one round's result is saved
            ' per tick.
            resultaat_invoegen("1. ONVOLTOOID DEELWOORD -- op deelwoord klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "100" Then
            ' Rounds 2 and 3 both say "deelwoord samenstellen", so only the leading number in the
            ' proef text tells them apart.
            resultaat_invoegen("2. ONVOLTOOID DEELWOORD -- deelwoord samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "100" Then
            resultaat_invoegen("3. ONVOLTOOID DEELWOORD -- deelwoord samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "21" Then
            ' Every round passes the same arguments in the same order: proef text, last name,
            ' first name, Goed, Fout and the mark.
            resultaat_invoegen("4. ONVOLTOOID DEELWOORD -- deelwoord invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If
        'Onderstaande: evaluatiepanel invullen
        If lbTel1.Text = "21" And Totaal = "20" And op = "20" Then
            ' op minus Totaal is the number of errors the texts name: op "20" with Totaal "20" is
            ' no error, "21" one error and "22" two. This method only ever shows picBlij, picFier
            ' and picSip and never hides them.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "21" Then
            ' In rounds 1 and 4 one error already gives picFier, whereas rounds 2 and 3 still show
            ' picBlij for one error (op 31).
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op >= "23" Then
            ' From op 23 round 1 shows picSip and sends the pupil back to number 1. These are the
            ' same conditions that set "-" above.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf lbTel2.Text = "100" And Totaal = "30" And op = "30" Then
            ' Rounds 2 and 3 have Totaal 30 and accept up to four errors (op 34) before they fail
            ' at op 35.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "30" And op = "34" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "30" And op >= "35" Then
            ' Five or more errors send the pupil back to number 2.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "100" And Totaal = "30" And op = "30" Then
            ' Round 3 uses the same limits and pictures as round 2, but points on to number 4 or
            ' back to number 3.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "30" And op = "34" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "30" And op >= "35" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' Round 4 is the last, so a pass tells the pupil they may stop instead of pointing to
            ' another number.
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
            ' A failed round 4 sends the pupil back to number 4 instead of letting them stop.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If
    End Sub

End Class
