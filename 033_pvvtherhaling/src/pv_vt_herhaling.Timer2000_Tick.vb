' Steps seven sentence drills on the pv_vt_herhaling form forward, using the label texts lbTel1 to
' lbTel7 as the state that selects each action. The handler never increments a counter. It reads
' each counter and, at the start of a page or sentence, appends a dash so that step is applied
' once. Counters 1 and 2 fill ten sentence rows (lb1 to lb10, with answer labels lb1a to lb10a).
' Counters 3 to 5 rewrite the single sentence zin and move pv1a over its verb, and counters 6 and
' 7 fill row boxes tb1 to tb10 with sentences in lb1b to lb10b. When a counter reaches its end
' value, Totaal and op decide the grade, resultaat_invoegen receives it with Goed and Fout, and
' the evaluation panel names the next menu choice, so page resets, dash marks, grading and
' recording all depend on the fixed order of the blocks within one tick.
Partial Public Class pv_vt_herhaling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once after each answer's feedback pause. It hides the feedback, prepares the fields for
    ''' the next try or sentence, and advances the layout of whichever series a counter is driving.
    ''' At a series' end value, it grades, plays a sound, records the result and names the next
    ''' exercise. Each block reads only its own counter label, so several blocks can act in one tick
    ''' if more than one counter holds a value that matches.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Disabled first so the handler runs once per start. The next pause only happens if the
        ' timer is enabled again.
        Timer2000.Enabled = False

        ' Only the first visible feedback label in this order is handled in a tick. If goed2 and
        ' goed1 were both visible, goed1 would stay shown until a later tick.
        If goed2.Visible = True Then
            ' goed2 and goed3 both hide raad2, while raad1 is hidden only together with goed1, so
            ' each feedback label is tied to one companion label that is hidden with it.
            goed2.Visible = False
            raad2.Visible = False

            ' pv1a is emptied and focused again so the pupil retypes only that field. The other
            ' two fields keep their text.
            pv1a.Text = ""
            ' Of the three answer fields, only pv1a is recoloured in this branch. stam1a and
            ' uitgang1a keep whatever background they had before this tick.
            pv1a.Focus()
            pv1a.BackColor = Color.LemonChiffon
        ElseIf goed1.Visible = True Then
            ' This branch hides raad1 only and leaves the visibility of raad2 unchanged.
            goed1.Visible = False
            raad1.Visible = False

            ' Nothing is cleared in this branch. Focus just moves on to uitgang1a.
            uitgang1a.Focus()
        ElseIf goed3.Visible = True Then
            ' goed3 is tested last, so this branch runs only when neither goed2 nor goed1 is
            ' visible. It shares raad2 with the goed2 branch.
            goed3.Visible = False
            raad2.Visible = False

            ' All three fields are emptied and focus goes back to the first one. Their background
            ' becomes LightYellow here, not the LemonChiffon set in the pv1a branch above.
            stam1a.Text = ""
            uitgang1a.Text = ""
            pv1a.Text = ""
            ' Focus set here is not final for the tick. If a row block further down also calls
            ' Focus in the same tick, that later call decides which control ends up focused.
            stam1a.Focus()

            stam1a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        End If

        ' A counter at 11 or 21 starts a new page of ten sentences. All answer labels go back to
        ' blue, every row gets the plain background, and rows 2 to 10 are hidden and emptied so
        ' they can appear one by one again. lb1 and lb1a are left visible, because the new page's
        ' first sentence is written into them below.
        If lbTel1.Text = "11" Or lbTel1.Text = "21" Or lbTel2.Text = "11" Or lbTel2.Text = "21" Then
            ' lb1a is recoloured too, even though it stays visible, so the verb of the new page's
            ' first sentence starts out blue like the rows that follow.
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

            ' lb1 is included in the background reset, so all ten sentence rows lose the colour
            ' they had on the previous page, not only the rows that are about to be hidden.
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

            ' Rows 2 to 10 are hidden here and shown again one at a time by the sentence blocks
            ' below. Each of those blocks sets Visible on both labels of its row.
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

            ' Emptying the answer labels means a hidden row holds no verb from the previous page
            ' when it is shown again, until its own branch writes the new one.
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""

            ' The sentence labels are emptied together with their answer labels, so every row from
            ' 2 to 10 starts the new page with no text at all.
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

        ' The counter gets a trailing "-" so that this page layout is applied once: on later ticks
        ' the text "11-" no longer equals "11". The page reset above must run first, because it
        ' tests the unmarked "11" and "21". The sentence blocks below must run after this, because
        ' they test the marked "11-" and "21-".
        If lbTel1.Text = "11" Then
            ' The four layout tests form one ElseIf chain, so only one layout is applied per tick.
            ' If lbTel1 were at 11 while lbTel2 was at 11 or 21, lbTel2 would keep its unmarked
            ' value, and both its page reset and its layout would run on a later tick.
            lbTel1.Text = "11-"
            ' A page's answer labels are all positioned in one tick, because rows 2 to 10 only
            ' become visible later. Rows are 45 pixels apart starting at y 10, so row n is at
            ' 10+45×(n−1): row 10 is at 415. The height is always 28, and the x position and width
            ' put each label over its verb.
            lb1a.Location = New Point(117, 10)
            lb1a.Size = New Size(116, 28)
            ' Rows 2 to 10 are positioned while they are still hidden. The sentence blocks below
            ' only switch Visible and set Text, so they depend on these positions for the whole
            ' page.
            lb2a.Location = New Point(144, 55)
            lb2a.Size = New Size(91, 28)
            lb3a.Location = New Point(200, 100)
            lb3a.Size = New Size(112, 28)
            lb4a.Location = New Point(200, 145)
            lb4a.Size = New Size(93, 28)
            lb5a.Location = New Point(156, 190)
            lb5a.Size = New Size(95, 28)
            lb6a.Location = New Point(167, 235)
            lb6a.Size = New Size(85, 28)
            lb7a.Location = New Point(193, 280)
            lb7a.Size = New Size(72, 28)
            lb8a.Location = New Point(162, 325)
            lb8a.Size = New Size(106, 28)
            lb9a.Location = New Point(120, 370)
            lb9a.Size = New Size(44, 28)
            lb10a.Location = New Point(230, 415)
            lb10a.Size = New Size(103, 28)
        ElseIf lbTel1.Text = "21" Then
            ' At 21, only lbTel1's layout is replaced here. Row visibility and texts were already
            ' reset earlier in this same tick, because the page-reset test still saw the unmarked
            ' 21.
            lbTel1.Text = "21-"
            ' This is the layout for sentences 21 to 30. Each x position and width here equals the
            ' one given to the matching tb box for the same sentence in the lbTel6 block, which
            ' sits 80 pixels lower. For example, sentence 22 is at x 144 with width 108, and tb2
            ' for it is at y 135 instead of 55.
            lb1a.Location = New Point(155, 10)
            lb1a.Size = New Size(96, 28)
            lb2a.Location = New Point(144, 55)
            lb2a.Size = New Size(108, 28)
            lb3a.Location = New Point(217, 100)
            lb3a.Size = New Size(117, 28)
            lb4a.Location = New Point(151, 145)
            lb4a.Size = New Size(121, 28)
            lb5a.Location = New Point(53, 190)
            lb5a.Size = New Size(135, 28)
            lb6a.Location = New Point(54, 235)
            lb6a.Size = New Size(78, 28)
            lb7a.Location = New Point(200, 280)
            lb7a.Size = New Size(93, 28)
            lb8a.Location = New Point(207, 325)
            lb8a.Size = New Size(103, 28)
            lb9a.Location = New Point(123, 370)
            lb9a.Size = New Size(56, 28)
            lb10a.Location = New Point(200, 415)
            lb10a.Size = New Size(85, 28)
        ElseIf lbTel2.Text = "11" Then
            ' lbTel2 is tested only when lbTel1 is at neither 11 nor 21. A tick that handles
            ' lbTel1 therefore leaves lbTel2's layout for a later tick, when the page reset also
            ' runs again for lbTel2.
            lbTel2.Text = "11-"
            ' Each position here has the same x and width as the tb box for the same sentence in
            ' the lbTel7 block, which sits 80 pixels lower. Sentence 12 is at x 174 with width
            ' 145, and tb2 for it is at y 135.
            lb1a.Location = New Point(167, 10)
            lb1a.Size = New Size(112, 28)
            lb2a.Location = New Point(174, 55)
            lb2a.Size = New Size(145, 28)
            lb3a.Location = New Point(195, 100)
            lb3a.Size = New Size(108, 28)
            lb4a.Location = New Point(179, 145)
            lb4a.Size = New Size(140, 28)
            lb5a.Location = New Point(167, 190)
            lb5a.Size = New Size(122, 28)
            lb6a.Location = New Point(218, 235)
            lb6a.Size = New Size(106, 28)
            lb7a.Location = New Point(50, 280)
            lb7a.Size = New Size(158, 28)
            lb8a.Location = New Point(122, 325)
            lb8a.Size = New Size(110, 28)
            lb9a.Location = New Point(164, 370)
            lb9a.Size = New Size(115, 28)
            lb10a.Location = New Point(199, 415)
            lb10a.Size = New Size(108, 28)
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "21-"
            ' The y values follow the same 45-pixel rows in all four layouts, and only x and width
            ' change. Row 5, for example, is at y 190 everywhere, with x 156, 53, 167 or 192
            ' depending on the page and the sentence set.
            lb1a.Location = New Point(184, 10)
            lb1a.Size = New Size(126, 28)
            lb2a.Location = New Point(52, 55)
            lb2a.Size = New Size(152, 28)
            lb3a.Location = New Point(207, 100)
            lb3a.Size = New Size(140, 28)
            lb4a.Location = New Point(127, 145)
            lb4a.Size = New Size(135, 28)
            lb5a.Location = New Point(192, 190)
            lb5a.Size = New Size(147, 28)
            lb6a.Location = New Point(187, 235)
            lb6a.Size = New Size(95, 28)
            lb7a.Location = New Point(122, 280)
            lb7a.Size = New Size(108, 28)
            lb8a.Location = New Point(209, 325)
            lb8a.Size = New Size(115, 28)
            lb9a.Location = New Point(181, 370)
            lb9a.Size = New Size(130, 28)
            lb10a.Location = New Point(145, 415)
            lb10a.Size = New Size(136, 28)
        End If

        '1
        If lbTel1.Text = "2" Then
            ' Counter 2 makes row 2 visible. On the first page, the counter value equals the row
            ' number from 2 to 10. Both labels of the row are shown together, so a row never
            ' appears without its answer label.
            lb2a.Visible = True
            lb2.Visible = True
            ' lb2a gets the same word that appears in lb2's sentence, so the answer label shows
            ' that word on the row.
            lb2.Text = "  2.  Vanmiddag  haastten  de  broertjes  zich  naar  huis."
            lb2a.Text = "haastten"
            '2
        ElseIf lbTel1.Text = "3" Then
            ' Each further value up to 10 repeats this pattern with the next row pair. A counter
            ' value that has no branch, such as 1 or 31, changes no row in this block.
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  3.  Gisteren   zuchtte   ik voortdurend tijdens de rekenles."
            lb3a.Text = "zuchtte"
            '3
        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  4.  Toen   snapte   ik  ineens  de  uitleg  van  de  juf."
            lb4a.Text = "snapte"
            '4
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  5.  Wij  misten  vorige  keer  onze  trein."
            lb5a.Text = "misten"
            '5
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            ' Vond is the first word of this sentence, so lb6a receives it with its capital
            ' letter, exactly as the sentence writes it.
            lb6.Text = "  6.  Vond    u  die toneelopvoering  gisteren  ook  zo  leuk ?"
            lb6a.Text = "Vond"
            '6
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  7.  Wie   zong   daarstraks  zo’n  mooi  lied ?"
            lb7a.Text = "zong"
            '7
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  8.  Verbaasd  keken  de kinderen toen  naar de goochelaar."
            lb8a.Text = "keken"
            '8
        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  9.  Vorige  winter  leden  veel  mensen  van  de  koude."
            lb9a.Text = "leden"
            '9
        ElseIf lbTel1.Text = "10" Then
            ' Counter 10 fills the last row, so the first page is full before the counter reaches
            ' 11, when the page reset hides rows 2 to 10 again.
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "10.  In  dat  bos  schoten  de  jagers  gisteren  drie  hazen."
            lb10a.Text = "schoten"
            '10
        ElseIf lbTel1.Text = "11-" Then
            ' lb1 and lb1a are never hidden by the page reset, so only their text changes for the
            ' first sentence of a page.
            lb1.Text = "  11.  Opa   wachtte   daarstraks  op  zijn  kleinzoon."
            lb1a.Text = "wachtte"
        ElseIf lbTel1.Text = "12" Then
            ' From 12 to 20, the row is the counter minus 10: counter 12 writes row 2, and counter
            ' 20 writes row 10. Row 2 was hidden and emptied by the reset at 11, so setting
            ' Visible here brings it back with the new sentence.
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  12.  Zojuist   werkte   mijn  zus  zich  in  het  zweet."
            lb2a.Text = "werkte"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  13.  Vanmiddag   smaakte   de  soep  heerlijk."
            lb3a.Text = "smaakte"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  14.  Vorige  keer  rustten  we  even  na  een  uur  wandelen."
            lb4a.Text = "rustten"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  15.  Hoeveel   kostte   dat  mooie  cadeau  vorig  jaar ?"
            lb5a.Text = "kostte"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  16.  Die  man   zwierf   vorige  week  door  de  stad."
            lb6a.Text = "zwierf"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  17.  Vanmorgen   sloot   ik  keurig  onze  tuinpoort."
            lb7a.Text = "sloot"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  18.  Gisteren  wierpen  de  vissers  hun  hengel  uit."
            lb8a.Text = "wierpen"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  19.  Joris   at   eergisteren  wel  drie  porties  frieten."
            lb9a.Text = "at"
        ElseIf lbTel1.Text = "20" Then
            ' Counter 20 fills row 10 at the place that the 11 layout gave lb10a: x 230, y 415,
            ' width 103.
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "  20.  Vorige  zondag  wonnen  wij  de voetbalwedstrijd."
            lb10a.Text = "wonnen"
        ElseIf lbTel1.Text = "21-" Then
            ' Earlier in this same tick, the layout branch turned 21 into 21-, so this branch also
            ' runs on that tick. It writes sentence 21 into row 1, where lb1a now sits at x 155
            ' with width 96.
            lb1.Text = "  21.  Broertje   deelde   zijn  snoep  toen  met  kleine  zus."
            lb1a.Text = "deelde"
        ElseIf lbTel1.Text = "22" Then
            ' Counter 22 uses row 2 with the 21 layout's x 144 and width 108. From 22 to 30, the
            ' row is the counter minus 20.
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  22.  Zojuist   landde   het  vliegtuig  uit  Rome."
            lb2a.Text = "landde"
        ElseIf lbTel1.Text = "23" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  23.  Vorige  winter  kleedden  jullie  zich  erg  warm."
            lb3a.Text = "kleedden"
        ElseIf lbTel1.Text = "24" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  24.  Moeder   schrobde   eergisteren  de  stoep."
            lb4a.Text = "schrobde"
        ElseIf lbTel1.Text = "25" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  25.  Droomde    jij  vannacht  ook  over  die  reis ?"
            lb5a.Text = "Droomde"
        ElseIf lbTel1.Text = "26" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  26.  Bood   oom  toen  nog  veel  meer voor  die  oude  kast ?"
            lb6a.Text = "Bood"
        ElseIf lbTel1.Text = "27" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  27.  De  kleuters  bleven  eergisteren  lang  spelen."
            lb7a.Text = "bleven"
        ElseIf lbTel1.Text = "28" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  28.  Die  bengels  vochten  vorige  week  tegen  elkaar."
            lb8a.Text = "vochten"
        ElseIf lbTel1.Text = "29" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  29.  Toen   gaf   de  gangster de bankdirecteur een fikse tik."
            lb9a.Text = "gaf"
        ElseIf lbTel1.Text = "30" Then
            lb10a.Visible = True
            lb10.Visible = True
            ' Counter 30 fills row 10. The end value 31, tested further down, has no branch here,
            ' so the finished page stays on screen while it is graded.
            lb10.Text = "  30.  Vorige  keer   sneed   kleine  Wim  in  zijn  duim."
            lb10a.Text = "sneed"
        End If

        ' Same row scheme as the lbTel1 block, with the second set of thirty sentences.
        If lbTel2.Text = "2" Then
            ' lbTel2 writes the same labels as lbTel1 and runs after it. In a tick where both
            ' counters select a row, the text left in that row is lbTel2's.
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  2.  Die  keer   speldde   hij  mij  wat  op  de  mouw."
            lb2a.Text = "speldde"
        ElseIf lbTel2.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  3.  Toen   raadde   mijn  vriend  de  titel  van  mijn  boek."
            lb3a.Text = "raadde"
        ElseIf lbTel2.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  4.  Luisterden  jullie  daarstraks  aandachtig ?"
            lb4a.Text = "Luisterden"
        ElseIf lbTel2.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  5.  Onze  kachels  brandden  toen  dag  en  nacht."
            lb5a.Text = "brandden"
        ElseIf lbTel2.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  6.  Jullie  zaten  er  toen  flink  naast  met  die  oplossing."
            lb6a.Text = "zaten"
        ElseIf lbTel2.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  7.  Verleden  jaar   vroeg   Jan  een  boek  aan  de  sint."
            lb7a.Text = "vroeg"
        ElseIf lbTel2.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  8.  Trof     zijn  pijl  vorige  keer  doel ?"
            lb8a.Text = "Trof"
        ElseIf lbTel2.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  9.  Die  bange  kinderen  floten  gisteravond in het donker."
            lb9a.Text = "floten"
        ElseIf lbTel2.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "10.  Plechtig  traden  Sint  en  Piet  toen  binnen."
            lb10a.Text = "traden"
        ElseIf lbTel2.Text = "11-" Then
            ' As in the lbTel1 block, the dashed value is itself a branch here. Every tick while
            ' lbTel2 stays at 11- writes sentence 11 into row 1 again, with the same text each
            ' time.
            lb1.Text = "  11.  Wanneer   ontdekte   Columbus  Amerika ?"
            lb1a.Text = "ontdekte"
        ElseIf lbTel2.Text = "12" Then
            ' Rows 2 to 10 take sentences 12 to 20 in the positions of lbTel2's 11 layout: counter
            ' 12 shows verplichtte at x 174 with width 145.
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  12.  De  leraar   verplichtte   me  toen  om  te  helpen."
            lb2a.Text = "verplichtte"
        ElseIf lbTel2.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  13.  Mijnheer,  u   vergiste   zich  zojuist."
            lb3a.Text = "vergiste"
        ElseIf lbTel2.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  14.  Vorig  jaar  vergrootten  wij  onze  tuin  aanzienlijk."
            lb4a.Text = "vergrootten"
        ElseIf lbTel2.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  15.  Die  keer  mislukten  al  zijn  proeven."
            lb5a.Text = "mislukten"
        ElseIf lbTel2.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  16.  Die chauffeur  overtrad  zo-even veel verkeersregels."
            lb6a.Text = "overtrad"
        ElseIf lbTel2.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  17.  Overwonnen  jullie  vanmorgen  jullie  watervrees ?"
            lb7a.Text = "Overwonnen"
        ElseIf lbTel2.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  18.  Toen  besloten  de  buren  om  samen  te  werken."
            lb8a.Text = "besloten"
        ElseIf lbTel2.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  19.  Gisteren  versprak     ik  mij  voortdurend  in  de  klas."
            lb9a.Text = "versprak"
        ElseIf lbTel2.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "  20.  Vorige  keer  genoten  de  bejaarden  van  dat  bezoek."
            lb10a.Text = "genoten"
        ElseIf lbTel2.Text = "21-" Then
            ' Sentence 21 lands in row 1, where lbTel2's 21 layout has put lb1a at x 184 with
            ' width 126.
            lb1.Text = "  21.  Die  vrouw   betichtte   haar  buur  van  diefstal."
            lb1a.Text = "betichtte"
        ElseIf lbTel2.Text = "22" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  22.  Verwittigde   iemand  toen  de  hulpdiensten ?"
            lb2a.Text = "Verwittigde"
        ElseIf lbTel2.Text = "23" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  23.  Vorige  week  ontmoetten  die  tweelingen  elkaar."
            lb3a.Text = "ontmoetten"
        ElseIf lbTel2.Text = "24" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  24.  Jullie  bedoelden  het  vorige  week  wel  goed."
            lb4a.Text = "bedoelden"
        ElseIf lbTel2.Text = "25" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  25.  De  kleuter   verwachtte   vorig jaar veel  van  de  sint."
            lb5a.Text = "verwachtte"
        ElseIf lbTel2.Text = "26" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  26.  Daarstraks   begoot   hij  de  bloemen  overvloedig."
            lb6a.Text = "begoot"
        ElseIf lbTel2.Text = "27" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  27.  Toen   verbond   de  dokter  de  arm  van  Johan."
            lb7a.Text = "verbond"
        ElseIf lbTel2.Text = "28" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  28.  De   kleuters  verkozen  vorige  week  Ines als  lentefee."
            lb8a.Text = "verkozen"
        ElseIf lbTel2.Text = "29" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  29.  Vorig  jaar  verzonden  mijn ouders dertig wenskaarten."
            lb9a.Text = "verzonden"
        ElseIf lbTel2.Text = "30" Then
            lb10a.Visible = True
            lb10.Visible = True
            ' This is the last sentence of the second set. The series ends when lbTel2 reads 31,
            ' which the grade block below tests.
            lb10.Text = "  30.  Zojuist  verdwenen  zes  tennisballen  in  de  struiken."
            lb10a.Text = "verdwenen"
        End If

        ' lbTel3, lbTel4 and lbTel5 advance in steps of three. Counter value 3×(n−1) shows
        ' sentence n: "3" gives sentence 2, "30" gives 11, and "57" gives 20. "60" ends the
        ' series, which matches Totaal 60. Each value is marked with "-" so the sentence is set
        ' only once. Later ticks with the counter still at "3-" match nothing and leave zin as it
        ' is.
        If lbTel3.Text = "3" Then
            lbTel3.Text = "3-"
            ' All these sentences fit on one line of zin, so pv1a keeps y 330. Only its x position
            ' and width change, so it sits over the verb of that sentence.
            pv1a.Location = New Point(188, 330)
            pv1a.Size = New Size(112, 28)
            ' infini shows the infinitive of the verb in zin, here haasten for haastten. Every
            ' branch of this block replaces it, so it always belongs to the sentence currently in
            ' zin.
            infini.Text = "haasten"
            ' Sentences 2 to 20 of this series use the same texts and numbers as sentences 2 to 20
            ' in the lbTel1 block. zin is replaced whole each time, so this series keeps one
            ' sentence on screen instead of filling rows.
            zin.Text = "  2.  Vanmiddag  haastten  de  broertjes  zich  naar  huis."
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "6-"
            ' Sentence 3 moves pv1a 30 pixels to the left of sentence 2's position, to x 158, and
            ' widens it from 112 to 116. Only x and width change from step to step.
            pv1a.Location = New Point(158, 330)
            pv1a.Size = New Size(116, 28)
            infini.Text = "zuchten"
            zin.Text = "  3.  Gisteren   zuchtte   ik voortdurend tijdens de rekenles."
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "9-"
            pv1a.Location = New Point(121, 330)
            pv1a.Size = New Size(108, 28)
            infini.Text = "snappen"
            zin.Text = "  4.  Toen   snapte   ik  ineens  de  uitleg  van  de  juf."
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "12-"
            pv1a.Location = New Point(99, 330)
            pv1a.Size = New Size(96, 28)
            infini.Text = "missen"
            zin.Text = "  5.  Wij  misten  vorige  keer  onze  trein."
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "15-"
            ' This method sets stam only at counter values 15, 30 and 45, which are sentences 6,
            ' 11 and 16, in each of the three step-of-three series.
            stam.Text = "Toen"
            ' Vond is the first word of this sentence, and pv1a is placed at x 51, the leftmost
            ' position used in this block.
            pv1a.Location = New Point(51, 330)
            pv1a.Size = New Size(80, 28)
            infini.Text = "vinden"
            zin.Text = "  6.  Vond    u  die toneelopvoering  gisteren  ook  zo  leuk ?"
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "18-"
            pv1a.Location = New Point(112, 330)
            pv1a.Size = New Size(73, 28)
            infini.Text = "zingen"
            zin.Text = "  7.  Wie   zong   daarstraks  zo’n  mooi  lied ?"
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "21-"
            pv1a.Location = New Point(169, 330)
            pv1a.Size = New Size(85, 28)
            infini.Text = "kijken"
            zin.Text = "  8.  Verbaasd  keken  de kinderen toen  naar de goochelaar."
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "24-"
            pv1a.Location = New Point(213, 330)
            pv1a.Size = New Size(78, 28)
            infini.Text = "lijden"
            zin.Text = "  9.  Vorige  winter  leden  veel  mensen  van  de  koude."
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "27-"
            pv1a.Location = New Point(188, 330)
            pv1a.Size = New Size(108, 28)
            infini.Text = "schieten"
            zin.Text = "10.  In  dat  bos  schoten  de  jagers  gisteren  drie  hazen."
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "30-"
            stam.Text = "N u"
            ' From sentence 11 onward the texts still match the lbTel1 block, which puts this
            ' sentence in row 1 of its second page. Here it simply replaces the previous sentence
            ' in zin.
            pv1a.Location = New Point(124, 330)
            pv1a.Size = New Size(116, 28)
            infini.Text = "wachten"
            zin.Text = "  11.  Opa   wachtte   daarstraks  op  zijn  kleinzoon."
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "33-"
            pv1a.Location = New Point(155, 330)
            pv1a.Size = New Size(102, 28)
            infini.Text = "werken"
            zin.Text = "  12.  Zojuist   werkte   mijn  zus  zich  in  het  zweet."
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "36-"
            pv1a.Location = New Point(210, 330)
            pv1a.Size = New Size(112, 28)
            infini.Text = "smaken"
            zin.Text = "  13.  Vanmiddag   smaakte   de  soep  heerlijk."
        ElseIf lbTel3.Text = "39" Then
            lbTel3.Text = "39-"
            pv1a.Location = New Point(210, 330)
            pv1a.Size = New Size(93, 28)
            infini.Text = "rusten"
            zin.Text = "  14.  Vorige  keer  rustten  we  even  na  een  uur  wandelen."
        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "42-"
            pv1a.Location = New Point(167, 330)
            pv1a.Size = New Size(100, 28)
            infini.Text = "kosten"
            zin.Text = "  15.  Hoeveel   kostte   dat  mooie  cadeau  vorig  jaar ?"
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "45-"
            stam.Text = "Toen"
            pv1a.Location = New Point(187, 330)
            pv1a.Size = New Size(85, 28)
            infini.Text = "zwerven"
            zin.Text = "  16.  Die  man   zwierf   vorige  week  door  de  stad."
        ElseIf lbTel3.Text = "48" Then
            lbTel3.Text = "48-"
            pv1a.Location = New Point(213, 330)
            pv1a.Size = New Size(72, 28)
            infini.Text = "sluiten"
            zin.Text = "  17.  Vanmorgen   sloot   ik  keurig  onze  tuinpoort."
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "51-"
            pv1a.Location = New Point(172, 330)
            pv1a.Size = New Size(106, 28)
            infini.Text = "werpen"
            zin.Text = "  18.  Gisteren  wierpen  de  vissers  hun  hengel  uit."
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "54-"
            pv1a.Location = New Point(137, 330)
            pv1a.Size = New Size(44, 28)
            infini.Text = "eten"
            ' pv1a is narrowest at sentence 19, width 44, for the two-letter verb at.
            zin.Text = "  19.  Joris   at   eergisteren  wel  drie  porties  frieten."
        ElseIf lbTel3.Text = "57" Then
            lbTel3.Text = "57-"
            pv1a.Location = New Point(242, 330)
            pv1a.Size = New Size(103, 28)
            infini.Text = "winnen"
            ' Sentence 20 is the last one shown. At 60, no branch here matches, and the grade
            ' block below takes over with sentence 20 still in zin.
            zin.Text = "  20.  Vorige  zondag  wonnen  wij  de voetbalwedstrijd."
        End If

        ' Same step-of-three scheme as lbTel3, with its own set of sentences and positions.
        If lbTel4.Text = "3" Then
            ' Sentences 2 to 10 of this series are sentences 22 to 30 of the lbTel1 block, and
            ' sentences 12 to 20 are sentences 2 to 10 of the lbTel2 block, each renumbered.
            ' lbTel3, lbTel4 and lbTel5 all write pv1a, infini and zin, so a later block in the
            ' same tick overwrites an earlier one.
            lbTel4.Text = "3-"
            pv1a.Location = New Point(142, 330)
            pv1a.Size = New Size(108, 28)
            infini.Text = "landen"
            zin.Text = "  2.  Zojuist   landde   het  vliegtuig  uit  Rome."
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "6-"
            ' Sentence 3, kleedden, gets x 217 and width 117 here, the same x and width that
            ' lbTel1's 21 layout gives lb3a for that sentence as sentence 23.
            pv1a.Location = New Point(217, 330)
            pv1a.Size = New Size(117, 28)
            infini.Text = "kleden"
            zin.Text = "  3.  Vorige  winter  kleedden  jullie  zich  erg  warm."
        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "9-"
            pv1a.Location = New Point(151, 330)
            pv1a.Size = New Size(121, 28)
            infini.Text = "schrobben"
            zin.Text = "  4.  Moeder   schrobde   eergisteren  de  stoep."
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "12-"
            pv1a.Location = New Point(53, 330)
            pv1a.Size = New Size(135, 28)
            infini.Text = "dromen"
            zin.Text = "  5.  Droomde    jij  vannacht  ook  over  die  reis ?"
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "15-"
            stam.Text = "Toen"
            pv1a.Location = New Point(54, 330)
            pv1a.Size = New Size(78, 28)
            infini.Text = "bieden"
            zin.Text = "  6.  Bood   oom  toen  nog  veel  meer voor  die  oude  kast ?"
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "18-"
            pv1a.Location = New Point(200, 330)
            pv1a.Size = New Size(93, 28)
            infini.Text = "blijven"
            zin.Text = "  7.  De  kleuters  bleven  eergisteren  lang  spelen."
        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "21-"
            pv1a.Location = New Point(207, 330)
            pv1a.Size = New Size(103, 28)
            infini.Text = "vechten"
            zin.Text = "  8.  Die  bengels  vochten  vorige  week  tegen  elkaar."
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "24-"
            pv1a.Location = New Point(123, 330)
            pv1a.Size = New Size(56, 28)
            infini.Text = "geven"
            zin.Text = "  9.  Toen   gaf   de  gangster de bankdirecteur een fikse tik."
        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "27-"
            pv1a.Location = New Point(220, 330)
            pv1a.Size = New Size(85, 28)
            infini.Text = "snijden"
            zin.Text = "  10.  Vorige  keer   sneed   kleine  Wim  in  zijn  duim."
        ElseIf lbTel4.Text = "30" Then
            lbTel4.Text = "30-"
            ' Sentence 11, schreeuwden, appears in no other series of this method. pv1a gets width
            ' 168 here, the widest width set for any control in this method.
            stam.Text = "N u"
            pv1a.Location = New Point(259, 330)
            pv1a.Size = New Size(168, 28)
            infini.Text = "schreeuwen"
            zin.Text = "  11.  Vorige  maandag  schreeuwden  de  kinderen  hard."
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "33-"
            pv1a.Location = New Point(175, 330)
            pv1a.Size = New Size(119, 28)
            infini.Text = "spelden"
            zin.Text = "  12.  Die  keer   speldde   hij  mij  wat  op  de  mouw."
        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "36-"
            pv1a.Location = New Point(129, 330)
            pv1a.Size = New Size(110, 28)
            infini.Text = "raden"
            zin.Text = "  13.  Toen   raadde   mijn  vriend  de  titel  van  mijn  boek."
        ElseIf lbTel4.Text = "39" Then
            lbTel4.Text = "39-"
            pv1a.Location = New Point(66, 330)
            pv1a.Size = New Size(135, 28)
            infini.Text = "luisteren"
            zin.Text = "  14.  Luisterden  jullie  daarstraks  aandachtig ?"
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "42-"
            pv1a.Location = New Point(233, 330)
            pv1a.Size = New Size(126, 28)
            infini.Text = "branden"
            zin.Text = "  15.  Onze  kachels  brandden  toen  dag  en  nacht."
        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "45-"
            stam.Text = "Toen"
            pv1a.Location = New Point(134, 330)
            pv1a.Size = New Size(79, 28)
            infini.Text = "zitten"
            zin.Text = "  16.  Jullie  zaten  er  toen  flink  naast  met  die  oplossing."
        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "48-"
            pv1a.Location = New Point(241, 330)
            pv1a.Size = New Size(78, 28)
            infini.Text = "vragen"
            zin.Text = "  17.  Verleden  jaar   vroeg   Jan  een  boek  aan  de  sint."
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "51-"
            pv1a.Location = New Point(70, 330)
            pv1a.Size = New Size(66, 28)
            infini.Text = "treffen"
            zin.Text = "  18.  Trof     zijn  pijl  vorige  keer  doel ?"
        ElseIf lbTel4.Text = "54" Then
            lbTel4.Text = "54-"
            pv1a.Location = New Point(302, 330)
            pv1a.Size = New Size(79, 28)
            infini.Text = "fluiten"
            zin.Text = "  19.  Die  bange  kinderen  floten  gisteravond in het donker."
        ElseIf lbTel4.Text = "57" Then
            lbTel4.Text = "57-"
            pv1a.Location = New Point(174, 330)
            pv1a.Size = New Size(88, 28)
            infini.Text = "treden"
            zin.Text = "  20.  Plechtig  traden  Sint  en  Piet  toen  binnen."
        End If

        ' Same step-of-three scheme as lbTel3, with a third set of sentences and positions.
        If lbTel5.Text = "3" Then
            ' Sentence n here is sentence n+10 of the lbTel2 block. For sentences 2 to 10, pv1a
            ' gets the same x and width as lb2a to lb10a in lbTel2's 11 layout: for sentence 2,
            ' verplichtte, both are at x 174 with width 145.
            lbTel5.Text = "3-"
            pv1a.Location = New Point(174, 330)
            pv1a.Size = New Size(145, 28)
            infini.Text = "verplichten"
            zin.Text = "  2.  De  leraar   verplichtte   me  toen  om  te  helpen."
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "6-"
            pv1a.Location = New Point(195, 330)
            pv1a.Size = New Size(108, 28)
            infini.Text = "vergissen"
            zin.Text = "  3.  Mijnheer,  u   vergiste   zich  zojuist."
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "9-"
            pv1a.Location = New Point(179, 330)
            pv1a.Size = New Size(140, 28)
            infini.Text = "vergroten"
            zin.Text = "  4.  Vorig  jaar  vergrootten  wij  onze  tuin  aanzienlijk."
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "12-"
            pv1a.Location = New Point(167, 330)
            pv1a.Size = New Size(122, 28)
            infini.Text = "mislukken"
            zin.Text = "  5.  Die  keer  mislukten  al  zijn  proeven."
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "15-"
            stam.Text = "Toen"
            pv1a.Location = New Point(218, 330)
            pv1a.Size = New Size(106, 28)
            infini.Text = "overtreden"
            zin.Text = "  6.  Die chauffeur  overtrad  zo-even veel verkeersregels."
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "18-"
            pv1a.Location = New Point(50, 330)
            pv1a.Size = New Size(158, 28)
            infini.Text = "overwinnen"
            zin.Text = "  7.  Overwonnen  jullie  vanmorgen  jullie  watervrees ?"
        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "21-"
            pv1a.Location = New Point(122, 330)
            pv1a.Size = New Size(110, 28)
            infini.Text = "besluiten"
            zin.Text = "  8.  Toen  besloten  de  buren  om  samen  te  werken."
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "24-"
            pv1a.Location = New Point(164, 330)
            pv1a.Size = New Size(115, 28)
            infini.Text = "verspreken"
            zin.Text = "  9.  Gisteren  versprak     ik  mij  voortdurend  in  de  klas."
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "27-"
            pv1a.Location = New Point(199, 330)
            pv1a.Size = New Size(108, 28)
            infini.Text = "genieten"
            zin.Text = "10.  Vorige  keer  genoten  de  bejaarden  van  dat  bezoek."
        ElseIf lbTel5.Text = "30" Then
            lbTel5.Text = "30-"
            stam.Text = "N u"
            pv1a.Location = New Point(194, 330)
            pv1a.Size = New Size(126, 28)
            infini.Text = "betichten"
            zin.Text = "  11.  Die  vrouw   betichtte   haar  buur  van  diefstal."
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "33-"
            pv1a.Location = New Point(62, 330)
            pv1a.Size = New Size(148, 28)
            infini.Text = "verwittigen"
            zin.Text = "  12.  Verwittigde   iemand  toen  de  hulpdiensten ?"
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "36-"
            pv1a.Location = New Point(217, 330)
            pv1a.Size = New Size(140, 28)
            infini.Text = "ontmoeten"
            zin.Text = "  13.  Vorige  week  ontmoetten  die  tweelingen  elkaar."
        ElseIf lbTel5.Text = "39" Then
            lbTel5.Text = "39-"
            pv1a.Location = New Point(137, 330)
            pv1a.Size = New Size(135, 28)
            infini.Text = "bedoelen"
            zin.Text = "  14.  Jullie  bedoelden  het  vorige  week  wel  goed."
        ElseIf lbTel5.Text = "42" Then
            lbTel5.Text = "42-"
            pv1a.Location = New Point(202, 330)
            pv1a.Size = New Size(147, 28)
            infini.Text = "verwachten"
            zin.Text = "  15.  De  kleuter   verwachtte   vorig jaar veel  van  de  sint."
        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "45-"
            ' No later branch in this block changes stam, so Toen stays from sentence 16 until the
            ' series ends.
            stam.Text = "Toen"
            pv1a.Location = New Point(197, 330)
            pv1a.Size = New Size(95, 28)
            infini.Text = "begieten"
            zin.Text = "  16.  Daarstraks   begoot   hij  de  bloemen  overvloedig."
        ElseIf lbTel5.Text = "48" Then
            lbTel5.Text = "48-"
            pv1a.Location = New Point(132, 330)
            pv1a.Size = New Size(108, 28)
            infini.Text = "verbinden"
            zin.Text = "  17.  Toen   verbond   de  dokter  de  arm  van  Johan."
        ElseIf lbTel5.Text = "51" Then
            lbTel5.Text = "51-"
            pv1a.Location = New Point(219, 330)
            pv1a.Size = New Size(115, 28)
            infini.Text = "verkiezen"
            zin.Text = "  18.  De   kleuters  verkozen  vorige  week  Ines als  lentefee."
        ElseIf lbTel5.Text = "54" Then
            lbTel5.Text = "54-"
            pv1a.Location = New Point(191, 330)
            pv1a.Size = New Size(130, 28)
            infini.Text = "verzenden"
            zin.Text = "  19.  Vorig  jaar  verzonden  mijn ouders dertig wenskaarten."
        ElseIf lbTel5.Text = "57" Then
            lbTel5.Text = "57-"
            pv1a.Location = New Point(155, 330)
            ' At 60, this block matches nothing, so sentence 20 stays in zin while the evaluation
            ' panel is shown.
            pv1a.Size = New Size(136, 28)
            infini.Text = "verdwijnen"
            zin.Text = "  20.  Zojuist  verdwenen  zes  tennisballen  in  de  struiken."
        End If

        ' For lbTel6 and lbTel7, counter n shows sentence n in row ((n−1) mod 10)+1. Row boxes sit
        ' 45 pixels apart, starting at y 90, so row 10 is at y 495: for example, counter 20 uses
        ' tb10. Only 11 and 21 are ever marked with a dash, so every other value repeats the same
        ' placement and focus on each tick until the counter moves.
        If lbTel6.Text = "2" Then
            ' PaleGoldenrod marks the row being answered. The page reset below turns rows 2 to 10
            ' back to LemonChiffon.
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(178, 135)
            tb2.Size = New Size(112, 28)
            ' Focus is called on every tick while lbTel6 reads 2, and it comes after the feedback
            ' block at the top of the method. This call therefore decides where focus ends up for
            ' that tick.
            tb2.Focus()
            ' Only the row's sentence label and box are written. Neither tb series sets any
            ' Visible property, unlike the rows of the lbTel1 and lbTel2 series.
            lb2b.Text = "  2.  Vanmiddag  haastten  de  broertjes  zich  naar  huis."
            ' infinitief is one label for all rows and both tb series. Each branch overwrites it
            ' with the infinitive of its own sentence.
            infinitief.Text = "haasten"

        ElseIf lbTel6.Text = "3" Then
            ' Rows that were answered earlier keep PaleGoldenrod, because this method recolours
            ' the tb boxes only in the page reset further down.
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(148, 180)
            tb3.Size = New Size(116, 28)
            tb3.Focus()
            lb3b.Text = "  3.  Gisteren   zuchtte   ik voortdurend tijdens de wiskundeles."
            infinitief.Text = "zuchten"

        ElseIf lbTel6.Text = "4" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(111, 225)
            tb4.Size = New Size(108, 28)
            tb4.Focus()
            lb4b.Text = "  4.  Toen   snapte   ik  ineens  de  uitleg  van  de  juf."
            infinitief.Text = "snappen"

        ElseIf lbTel6.Text = "5" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(89, 270)
            tb5.Size = New Size(96, 28)
            tb5.Focus()
            lb5b.Text = "  5.  Wij  misten  vorige  keer  onze  trein."
            infinitief.Text = "missen"

        ElseIf lbTel6.Text = "6" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(41, 315)
            tb6.Size = New Size(80, 28)
            tb6.Focus()
            lb6b.Text = "  6.  Vond    u  die toneelopvoering  gisteren  ook  zo  leuk ?"
            infinitief.Text = "vinden"

        ElseIf lbTel6.Text = "7" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(102, 360)
            tb7.Size = New Size(73, 28)
            tb7.Focus()
            lb7b.Text = "  7.  Wie   zong   daarstraks  zo’n  mooi  lied ?"
            infinitief.Text = "zingen"

        ElseIf lbTel6.Text = "8" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(159, 405)
            tb8.Size = New Size(85, 28)
            tb8.Focus()
            lb8b.Text = "  8.  Verbaasd  keken  de  kinderen  toen  naar  de  goochelaar."
            infinitief.Text = "kijken"

        ElseIf lbTel6.Text = "9" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(203, 450)
            tb9.Size = New Size(78, 28)
            tb9.Focus()
            lb9b.Text = "  9.  Vorige  winter  leden  veel  mensen  van  de  koude."
            infinitief.Text = "lijden"

        ElseIf lbTel6.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            ' Row 10 is the lowest box, at y 495. The next counter value, 11, starts the next page
            ' back in row 1.
            tb10.Location = New Point(178, 495)
            tb10.Size = New Size(108, 28)
            tb10.Focus()
            lb10b.Text = "10.  In  dat  bos  schoten  de  jagers  gisteren  drie  hazen."
            infinitief.Text = "schieten"

        ElseIf lbTel6.Text = "11" Then
            ' No Focus call here. tb1 gets focus at the end of the page reset below, which runs in
            ' the same tick for counter 11.
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New Point(114, 90)
            tb1.Size = New Size(116, 28)
            lb1b.Text = "  11.  Opa   wachtte   daarstraks  op  zijn  kleinzoon."
            infinitief.Text = "wachten"

        ElseIf lbTel6.Text = "12" Then
            ' Counter 12 reuses tb2 and lb2b, which the reset at 11 emptied and set back to
            ' LemonChiffon. Row 2 therefore starts empty with the plain background before it turns
            ' PaleGoldenrod here.
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(145, 135)
            tb2.Size = New Size(91, 28)
            tb2.Focus()
            lb2b.Text = "  12.  Zojuist   werkte   mijn  zus  zich  in  het  zweet."
            infinitief.Text = "werken"

        ElseIf lbTel6.Text = "13" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(200, 180)
            tb3.Size = New Size(112, 28)
            tb3.Focus()
            lb3b.Text = "  13.  Vanmiddag   smaakte   de  soep  heerlijk."
            infinitief.Text = "smaken"

        ElseIf lbTel6.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(200, 225)
            tb4.Size = New Size(93, 28)
            tb4.Focus()
            lb4b.Text = "  14.  Vorige  keer  rustten  we  even  na  een  uur  wandelen."
            infinitief.Text = "rusten"

        ElseIf lbTel6.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(156, 270)
            tb5.Size = New Size(95, 28)
            tb5.Focus()
            lb5b.Text = "  15.  Hoeveel   kostte   dat  mooie  cadeau  vorig  jaar ?"
            infinitief.Text = "kosten"

        ElseIf lbTel6.Text = "16" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(167, 315)
            tb6.Size = New Size(85, 28)
            tb6.Focus()
            lb6b.Text = "  16.  Die  man   zwierf   vorige  week  door  de  stad."
            infinitief.Text = "zwerven"

        ElseIf lbTel6.Text = "17" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(193, 360)
            tb7.Size = New Size(72, 28)
            tb7.Focus()
            lb7b.Text = "  17.  Vanmorgen   sloot   ik  keurig  onze  tuinpoort."
            infinitief.Text = "sluiten"

        ElseIf lbTel6.Text = "18" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(162, 405)
            tb8.Size = New Size(106, 28)
            tb8.Focus()
            lb8b.Text = "  18.  Gisteren  wierpen  de  vissers  hun  hengel  uit."
            infinitief.Text = "werpen"

        ElseIf lbTel6.Text = "19" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(120, 450)
            tb9.Size = New Size(44, 28)
            tb9.Focus()
            lb9b.Text = "  19.  Joris   at   eergisteren  wel  drie  porties  frieten."
            infinitief.Text = "eten"

        ElseIf lbTel6.Text = "20" Then
            ' pv2 and pv3 switch between two layouts: pv2 at x 208 with pv3 at 232, or pv2 at 294
            ' with pv3 at 208. This method moves them only at counters 20, 21, 29 and 30 in this
            ' block and 17 and 18 in the lbTel7 block. Every other sentence keeps the last layout
            ' that was set.
            pv2.Location = New Point(208, 5)
            pv3.Location = New Point(232, 5)
            tb10.BackColor = Color.PaleGoldenrod
            ' tb10 for sentence 20 moves to x 230 with width 103, the same values that the lbTel1
            ' 11 layout gives lb10a.
            tb10.Location = New Point(230, 495)
            tb10.Size = New Size(103, 28)
            tb10.Focus()
            lb10b.Text = "  20.  Vorige  zondag  wonnen  wij  de voetbalwedstrijd."
            infinitief.Text = "winnen"

        ElseIf lbTel6.Text = "21" Then
            pv2.Location = New Point(294, 5)
            pv3.Location = New Point(208, 5)
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New Point(155, 90)
            tb1.Size = New Size(96, 28)
            lb1b.Text = "  21.  Broertje   deelde   zijn  snoep  toen  met  kleine  zus."
            infinitief.Text = "delen"

        ElseIf lbTel6.Text = "22" Then
            ' Counter 22 brings back tb2, which was emptied at 21, and places it at x 144 with
            ' width 108 for landde.
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(144, 135)
            tb2.Size = New Size(108, 28)
            tb2.Focus()
            lb2b.Text = "  22.  Zojuist   landde   het  vliegtuig  uit  Rome."
            infinitief.Text = "landen"

        ElseIf lbTel6.Text = "23" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(217, 180)
            tb3.Size = New Size(117, 28)
            tb3.Focus()
            lb3b.Text = "  23.  Vorige  winter  kleedden  jullie  zich  erg  warm."
            infinitief.Text = "kleden"

        ElseIf lbTel6.Text = "24" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(151, 225)
            tb4.Size = New Size(121, 28)
            tb4.Focus()
            lb4b.Text = "  24.  Moeder   schrobde   eergisteren  de  stoep."
            infinitief.Text = "schrobben"

        ElseIf lbTel6.Text = "25" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(53, 270)
            tb5.Size = New Size(135, 28)
            tb5.Focus()
            lb5b.Text = "  25.  Droomde    jij  vannacht  ook  over  die  reis ?"
            infinitief.Text = "dromen"

        ElseIf lbTel6.Text = "26" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(54, 315)
            tb6.Size = New Size(78, 28)
            tb6.Focus()
            lb6b.Text = "  26.  Bood    oom  toen  nog  veel  meer voor  die  oude  kast ?"
            infinitief.Text = "bieden"

        ElseIf lbTel6.Text = "27" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(200, 360)
            tb7.Size = New Size(93, 28)
            tb7.Focus()
            lb7b.Text = "  27.  De  kleuters  bleven  eergisteren  lang  spelen."
            infinitief.Text = "blijven"

        ElseIf lbTel6.Text = "28" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(207, 405)
            tb8.Size = New Size(103, 28)
            tb8.Focus()
            lb8b.Text = "  28.  Die  bengels  vochten  vorige  week  tegen  elkaar."
            infinitief.Text = "vechten"

        ElseIf lbTel6.Text = "29" Then
            pv2.Location = New Point(208, 5)
            pv3.Location = New Point(232, 5)
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(123, 450)
            tb9.Size = New Size(56, 28)
            tb9.Focus()
            lb9b.Text = "  29.  Toen   gaf   de  gangster  de  bankdirecteur  een  fikse tik."
            infinitief.Text = "geven"

        ElseIf lbTel6.Text = "30" Then
            pv2.Location = New Point(294, 5)
            pv3.Location = New Point(208, 5)
            tb10.BackColor = Color.PaleGoldenrod
            ' This is the last box of the series. At 31, no branch here matches, and the boxes
            ' stay as they were while the grade block runs.
            tb10.Location = New Point(200, 495)
            tb10.Size = New Size(85, 28)
            tb10.Focus()
            lb10b.Text = "  30.  Vorige  keer   sneed   kleine  Wim  in  zijn  duim."
            infinitief.Text = "snijden"
        End If


        ' Same row scheme as the lbTel6 block, with the second set of thirty sentences.
        If lbTel7.Text = "2" Then
            ' lbTel7 writes the same tb boxes and b labels as lbTel6 and runs after it, so its
            ' values are the ones kept in a tick where both counters select a row.
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(155, 135)
            tb2.Size = New Size(119, 28)
            tb2.Focus()
            lb2b.Text = "  2.  Die  keer   speldde   hij  mij  wat  op  de  mouw."
            infinitief.Text = "spelden"

        ElseIf lbTel7.Text = "3" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(109, 180)
            tb3.Size = New Size(110, 28)
            tb3.Focus()
            lb3b.Text = "  3.  Toen   raadde   mijn  vriend  de  titel  van  mijn  boek."
            infinitief.Text = "raden"

        ElseIf lbTel7.Text = "4" Then
            tb4.BackColor = Color.PaleGoldenrod
            ' tb4 moves to x 40, the smallest x given to any tb box. tb8 gets the same x for Trof,
            ' which also opens its sentence.
            tb4.Location = New Point(40, 225)
            tb4.Size = New Size(135, 28)
            tb4.Focus()
            lb4b.Text = "  4.  Luisterden  jullie  daarstraks  aandachtig ?"
            infinitief.Text = "luisteren"

        ElseIf lbTel7.Text = "5" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(211, 270)
            tb5.Size = New Size(126, 28)
            tb5.Focus()
            lb5b.Text = "  5.  Onze  kachels  brandden  toen  dag  en  nacht."
            infinitief.Text = "branden"

        ElseIf lbTel7.Text = "6" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(114, 315)
            tb6.Size = New Size(79, 28)
            tb6.Focus()
            lb6b.Text = "  6.  Jullie  zaten  er  toen  flink  naast  met  die  oplossing."
            infinitief.Text = "zitten"

        ElseIf lbTel7.Text = "7" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(211, 360)
            tb7.Size = New Size(78, 28)
            tb7.Focus()
            lb7b.Text = "  7.  Verleden  jaar   vroeg   Jan  een  boek  aan  de  sint."
            infinitief.Text = "vragen"

        ElseIf lbTel7.Text = "8" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(40, 405)
            tb8.Size = New Size(66, 28)
            tb8.Focus()
            lb8b.Text = "  8.  Trof     zijn  pijl  vorige  keer  doel ?"
            infinitief.Text = "treffen"

        ElseIf lbTel7.Text = "9" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(282, 450)
            tb9.Size = New Size(79, 28)
            tb9.Focus()
            lb9b.Text = "  9.  Die  bange  kinderen  floten  gisteravond  in  het  donker."
            infinitief.Text = "fluiten"

        ElseIf lbTel7.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(144, 495)
            tb10.Size = New Size(88, 28)
            tb10.Focus()
            lb10b.Text = "10.  Plechtig  traden  Sint  en  Piet  toen  binnen."
            infinitief.Text = "treden"

        ElseIf lbTel7.Text = "11" Then
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New Point(167, 90)
            tb1.Size = New Size(112, 28)
            lb1b.Text = "  11.  Wanneer   ontdekte   Columbus  Amerika ?"
            infinitief.Text = "ontdekken"

        ElseIf lbTel7.Text = "12" Then
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(174, 135)
            tb2.Size = New Size(145, 28)
            tb2.Focus()
            lb2b.Text = "  12.  De  leraar   verplichtte   me  toen  om  te  helpen."
            infinitief.Text = "verplichten"

        ElseIf lbTel7.Text = "13" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(195, 180)
            tb3.Size = New Size(108, 28)
            tb3.Focus()
            lb3b.Text = "  13.  Mijnheer,  u   vergiste   zich  zojuist."
            infinitief.Text = "vergissen"

        ElseIf lbTel7.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(179, 225)
            tb4.Size = New Size(140, 28)
            tb4.Focus()
            lb4b.Text = "  14.  Vorig  jaar  vergrootten  wij  onze  tuin  aanzienlijk."
            infinitief.Text = "vergroten"

        ElseIf lbTel7.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(167, 270)
            tb5.Size = New Size(122, 28)
            tb5.Focus()
            lb5b.Text = "  15.  Die  keer  mislukten  al  zijn  proeven."
            infinitief.Text = "mislukken"

        ElseIf lbTel7.Text = "16" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(218, 315)
            tb6.Size = New Size(106, 28)
            tb6.Focus()
            lb6b.Text = "  16.  Die chauffeur  overtrad  zo-even veel verkeersregels."
            infinitief.Text = "overtreden"

        ElseIf lbTel7.Text = "17" Then
            pv2.Location = New Point(208, 5)
            pv3.Location = New Point(232, 5)
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(50, 360)
            tb7.Size = New Size(158, 28)
            tb7.Focus()
            lb7b.Text = "  17.  Overwonnen  jullie  vanmorgen  jullie  watervrees ?"
            infinitief.Text = "overwinnen"

        ElseIf lbTel7.Text = "18" Then
            pv2.Location = New Point(294, 5)
            pv3.Location = New Point(208, 5)
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(122, 405)
            tb8.Size = New Size(110, 28)
            tb8.Focus()
            lb8b.Text = "  18.  Toen  besloten  de  buren  om  samen  te  werken."
            infinitief.Text = "besluiten"

        ElseIf lbTel7.Text = "19" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(164, 450)
            tb9.Size = New Size(115, 28)
            tb9.Focus()
            lb9b.Text = "  19.  Gisteren  versprak     ik  mij  voortdurend  in  de  klas."
            infinitief.Text = "verspreken"

        ElseIf lbTel7.Text = "20" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(199, 495)
            tb10.Size = New Size(108, 28)
            tb10.Focus()
            lb10b.Text = "  20.  Vorige  keer  genoten  de  bejaarden  van  dat  bezoek."
            infinitief.Text = "genieten"

        ElseIf lbTel7.Text = "21" Then
            tb1.BackColor = Color.PaleGoldenrod
            ' tb1 for sentence 21 is at x 184 with width 126. Focus comes from the page reset
            ' below, which still sees lbTel7 at the unmarked 21 in this tick.
            tb1.Location = New Point(184, 90)
            tb1.Size = New Size(126, 28)
            lb1b.Text = "  21.  Die  vrouw   betichtte   haar  buur  van  diefstal."
            infinitief.Text = "betichten"

        ElseIf lbTel7.Text = "22" Then
            tb2.BackColor = Color.PaleGoldenrod
            ' tb2 gets width 148 at x 52 for Verwittigde, the first word of its sentence.
            tb2.Location = New Point(52, 135)
            tb2.Size = New Size(148, 28)
            tb2.Focus()
            lb2b.Text = "  22.  Verwittigde   iemand  toen  de  hulpdiensten ?"
            infinitief.Text = "verwittigen"

        ElseIf lbTel7.Text = "23" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(207, 180)
            tb3.Size = New Size(140, 28)
            tb3.Focus()
            lb3b.Text = "  23.  Vorige  week  ontmoetten  die  tweelingen  elkaar."
            infinitief.Text = "ontmoeten"

        ElseIf lbTel7.Text = "24" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(127, 225)
            tb4.Size = New Size(135, 28)
            tb4.Focus()
            lb4b.Text = "  24.  Jullie  bedoelden  het  vorige  week  wel  goed."
            infinitief.Text = "bedoelen"

        ElseIf lbTel7.Text = "25" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(192, 270)
            tb5.Size = New Size(147, 28)
            tb5.Focus()
            lb5b.Text = "  25.  De  kleuter   verwachtte   vorig jaar veel  van  de  sint."
            infinitief.Text = "verwachten"

        ElseIf lbTel7.Text = "26" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(187, 315)
            tb6.Size = New Size(95, 28)
            tb6.Focus()
            lb6b.Text = "  26.  Daarstraks   begoot   hij  de  bloemen  overvloedig."
            infinitief.Text = "begieten"

        ElseIf lbTel7.Text = "27" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(122, 360)
            tb7.Size = New Size(108, 28)
            tb7.Focus()
            lb7b.Text = "  27.  Toen   verbond   de  dokter  de  arm  van  Johan."
            infinitief.Text = "verbinden"

        ElseIf lbTel7.Text = "28" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(209, 405)
            tb8.Size = New Size(115, 28)
            tb8.Focus()
            lb8b.Text = "  28.  De   kleuters  verkozen  vorige  week  Ines als  lentefee."
            infinitief.Text = "verkiezen"

        ElseIf lbTel7.Text = "29" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(181, 450)
            tb9.Size = New Size(130, 28)
            tb9.Focus()
            lb9b.Text = "  29.  Vorig  jaar  verzonden  mijn  ouders  dertig  wenskaarten."
            infinitief.Text = "verzenden"

        ElseIf lbTel7.Text = "30" Then
            tb10.BackColor = Color.PaleGoldenrod
            ' This is the last sentence of the series. At 31, nothing in this block matches, and
            ' the page stays as it is for grading.
            tb10.Location = New Point(145, 495)
            tb10.Size = New Size(136, 28)
            tb10.Focus()
            lb10b.Text = "  30.  Zojuist  verdwenen  zes  tennisballen  in  de  struiken."
            infinitief.Text = "verdwijnen"
        End If
        ' This is the page reset for the series driven by lbTel6 and lbTel7. tb1 is left out of
        ' the colour reset and lb1b is not cleared, because the 11 and 21 branches above have just
        ' set them for the new first row. It must run after those branches and before the renaming
        ' below, since all of them test the unmarked "11" and "21".
        If lbTel6.Text = "11" Or lbTel6.Text = "21" Or lbTel7.Text = "11" Or lbTel7.Text = "21" Then
            ' The test uses the unmarked values, and the dash block that follows marks only one
            ' counter per tick. A second counter at 11 or 21 would therefore trigger this reset
            ' again on a later tick.
            tb2.BackColor = Color.LemonChiffon
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LemonChiffon
            tb6.BackColor = Color.LemonChiffon
            tb7.BackColor = Color.LemonChiffon
            tb8.BackColor = Color.LemonChiffon
            tb9.BackColor = Color.LemonChiffon
            tb10.BackColor = Color.LemonChiffon

            ' Clearing lb2b to lb10b removes the previous page's sentences. Each row gets text
            ' again only when its counter value writes its own b label.
            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""

            ' tb1 is emptied even though it was just placed. Its sentence lives in lb1b, which
            ' keeps the text set above.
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

            ' pv1, pv2 and pv3 are emptied at each new page together with the row boxes.
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
            ' tb1 is the only box focused at the start of a page. The 11 and 21 branches above do
            ' not call Focus themselves.
            tb1.Focus()
        End If

        ' Unlike the first two series, the dash is added only after the sentence blocks and the
        ' page reset. Those blocks match "11" and "21" without the dash, so moving this earlier
        ' would skip both of them.
        If lbTel6.Text = "11" Then
            ' Only one counter is marked per tick, because the four tests form a single ElseIf
            ' chain.
            lbTel6.Text = "11-"
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "21-"
        ElseIf lbTel7.Text = "11" Then
            lbTel7.Text = "11-"
        ElseIf lbTel7.Text = "21" Then
            lbTel7.Text = "21-"
        End If

        ' VB's And binds tighter than Or, so each continued line is a separate test: that counter
        ' at its end value, Totaal equal to that series' length, and op at the failing level. A
        ' condition added to one line without parentheses joins only that line. And and Or do not
        ' short-circuit, so every comparison here is evaluated on every tick.
        If lbTel1.Text = "31" And Totaal = 30 And op >= 34 _
          Or lbTel2.Text = "31" And Totaal = 30 And op >= 34 _
          Or lbTel3.Text = "60" And Totaal = 60 And op >= 65 _
          Or lbTel4.Text = "60" And Totaal = 60 And op >= 65 _
          Or lbTel5.Text = "60" And Totaal = 60 And op >= 65 _
            Or lbTel6.Text = "31" And Totaal = 30 And op >= 34 _
            Or lbTel7.Text = "31" And Totaal = 30 And op >= 34 Then
            ' op counts Totaal plus one per error. A 30-item series fails at four errors and a
            ' 60-item series at five. For example, Totaal 30 with op 34 is four errors, so it
            ' shows "-"; Totaal 60 with op 64 is four errors and still passes.
            voldoende.Text = "-"
            ' The panel is made visible on every tick that sees a finished counter, and this
            ' method never hides it again.
            evaluatiepanel.Visible = True
            ' Assigning URL to the Media Player control loads that file and, with the player's
            ' default autoStart, plays it at once. The failing series gets this clip and the
            ' passing series gets the one below.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "31" Or lbTel2.Text = "31" Or lbTel3.Text = "60" _
            Or lbTel4.Text = "60" Or lbTel5.Text = "60" _
            Or lbTel6.Text = "31" Or lbTel7.Text = "31" Then
            ' A finished series lands here whenever the failing test above does not hold. That
            ' includes a Totaal that does not equal the series' length and an op below Totaal, so
            ' "+" is also recorded in those cases.
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' This must come after the grade block, because voldoende.Text is only set there and is
        ' passed on as the result. It runs on every tick while a counter holds its end value, so
        ' the timer must not fire again after the last answer, or the same result is stored a
        ' second time. If several counters are at their end value, only the first one in this
        ' chain is recorded.
        If lbTel1.Text = "31" Then
            ' Goed and Fout are passed as they stand, because this method reads them but never
            ' changes them. voldoende.Text holds the plus or minus sign set by the grade block
            ' above in this same tick.
            resultaat_invoegen("1-PV-VT-HERHALING -- op pv klikken", _
                                tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel2.Text = "31" Then
            ' The calls differ only in their title. The digit before PV matches the series number,
            ' which is also the number the menu messages below use.
            resultaat_invoegen("2-PV-VT-HERHALING -- op pv klikken", _
                                 tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel3.Text = "60" Then
            ' Series 3 to 5 share the suffix pv samenstellen and use the single-sentence layout
            ' with zin and pv1a. Series 1 and 2 share op pv klikken with the row labels.
            resultaat_invoegen("3-PV-VT-HERHALING -- pv samenstellen", _
                                 tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel4.Text = "60" Then
            resultaat_invoegen("4-PV-VT-HERHALING -- pv samenstellen", _
                                   tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel5.Text = "60" Then
            resultaat_invoegen("5-PV-VT-HERHALING -- pv samenstellen", _
                                  tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel6.Text = "31" Then
            ' Series 6 and 7 share the suffix pv invullen and use the tb row boxes with their b
            ' sentence labels.
            resultaat_invoegen("6-PV-VT-HERHALING -- pv invullen", _
                                 tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        ElseIf lbTel7.Text = "31" Then
            resultaat_invoegen("7-PV-VT-HERHALING -- pv invullen", _
                                  tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If


        ' Each message tests an exact op value. The error count is op minus Totaal: 30 means none,
        ' 31 means one, and so on. An op below Totaal matches no branch, so the panel opens with
        ' no picture and no message. This method only sets the pictures visible and never hides
        ' them.
        If lbTel1.Text = "31" And Totaal = 30 And op = 30 Then
            ' Only one branch of this chain runs. Series are tested in order from 1 to 7, and
            ' within a series from no errors upward, ending with the failing range.
            picBlij.Visible = True
            ' op equal to Totaal means no errors, here 30 for 30. That is the only case with the
            ' Alles juist message.
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' After a pass, the next exercise is always the following series number: series 1
            ' points to 2, and series 6 points to 7.
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "31" And Totaal = 30 And op = 31 Then
            ' op 31 with Totaal 30 is one error. It still gets picBlij, the same picture as a
            ' perfect score.
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "31" And Totaal = 30 And op = 32 Then
            ' Two or three errors out of 30 still pass, with picFier instead of picBlij.
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "31" And Totaal = 30 And op = 33 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "31" And Totaal = 30 And op >= 34 Then
            ' This test is the same as the failing test above, so picSip always appears together
            ' with voldoende "-".
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' After a fail, the pupil is sent back to the same series number.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "31" And Totaal = 30 And op = 30 Then
            ' Series 2 uses the same five steps as series 1. A pass points to menu number 3, and a
            ' fail points back to 2.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "31" And Totaal = 30 And op = 31 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "31" And Totaal = 30 And op = 32 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "31" And Totaal = 30 And op = 33 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "31" And Totaal = 30 And op >= 34 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."


        ElseIf lbTel3.Text = "60" And Totaal = 60 And op = 60 Then
            ' The 60-item series use the same pictures as the 30-item ones, with a five-error
            ' failing level instead of four.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "60" And Totaal = 60 And op = 61 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "60" And Totaal = 60 And op = 62 Then
            picFier.Visible = True
            ' The two-error text for the 60-item series reads Goed gewerkt without Toch, while the
            ' 30-item series use Toch goed gewerkt.
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "60" And Totaal = 60 And op = 63 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "60" And Totaal = 60 And op = 64 Then
            ' Only the 60-item series has a four-error step. Four errors out of 60 still pass.
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "60" And Totaal = 60 And op >= 65 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "60" And Totaal = 60 And op = 60 Then
            ' Series 4 follows the same six steps as series 3. A pass points to menu number 5, and
            ' a fail points back to 4.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."

        ElseIf lbTel4.Text = "60" And Totaal = 60 And op = 61 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."

        ElseIf lbTel4.Text = "60" And Totaal = 60 And op = 62 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."

        ElseIf lbTel4.Text = "60" And Totaal = 60 And op = 63 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."

        ElseIf lbTel4.Text = "60" And Totaal = 60 And op = 64 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."

        ElseIf lbTel4.Text = "60" And Totaal = 60 And op >= 65 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        ElseIf lbTel5.Text = "60" And Totaal = 60 And op = 60 Then
            ' Series 5 is the last of the 60-item series. A pass points to menu number 6, the
            ' first series that uses the tb rows.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."

        ElseIf lbTel5.Text = "60" And Totaal = 60 And op = 61 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."

        ElseIf lbTel5.Text = "60" And Totaal = 60 And op = 62 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."

        ElseIf lbTel5.Text = "60" And Totaal = 60 And op = 63 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."

        ElseIf lbTel5.Text = "60" And Totaal = 60 And op = 64 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."

        ElseIf lbTel5.Text = "60" And Totaal = 60 And op >= 65 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf lbTel6.Text = "31" And Totaal = 30 And op = 30 Then
            ' Series 6 returns to the 30-item steps with four errors as the failing level. A pass
            ' points to menu number 7.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."

        ElseIf lbTel6.Text = "31" And Totaal = 30 And op = 31 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."

        ElseIf lbTel6.Text = "31" And Totaal = 30 And op = 32 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."

        ElseIf lbTel6.Text = "31" And Totaal = 30 And op = 33 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."

        ElseIf lbTel6.Text = "31" And Totaal = 30 And op >= 34 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."

        ElseIf lbTel7.Text = "31" And Totaal = 30 And op = 30 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' Series 7 is the last one, so a pass ends the drill instead of naming another number.
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel7.Text = "31" And Totaal = 30 And op = 31 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel7.Text = "31" And Totaal = 30 And op = 32 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel7.Text = "31" And Totaal = 30 And op = 33 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel7.Text = "31" And Totaal = 30 And op >= 34 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' Failing series 7 sends the pupil back to series 7 itself.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."
        End If
    End Sub
End Class
