' Moves a seven-part Dutch verb exercise forward after each answer's feedback has been shown: it
' hides the feedback, lays out the next sentence for whichever part's counter label holds a
' trigger value, and at a part's end value it scores the part, records the result and shows the
' evaluation. The handler never advances a counter; lbTel1 to lbTel7, op, Totaal, Goed and Fout
' are read as other code left them, and the only change made to a counter is a "-" suffix on a
' trigger value once it has been used. Parts 1 and 2 share one grid of sentence labels and click
' overlays, parts 3 to 5 share the single sentence label zin and the movable box pv1a, and parts 6
' and 7 share a grid of text boxes with their sentence labels. Because several steps test or
' rewrite the same counters, the order written must hold: feedback cleanup, page reset, suffix
' marking, item layout, text-box reset and marking, then the pass test, the stored record and the
' message.
Partial Public Class pv_tt_herhaling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once after an answer's feedback has been shown. It clears that feedback, lays out the
    ''' next item of whichever part is active, and closes the part when its counter reaches the end
    ''' value. Parts are told apart only by which lbTel label holds a matching value, so only one
    ''' counter should match on a given tick; if two matched, several of the blocks below would run
    ''' together.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Switched off first so each start of the timer gives exactly one tick. Whatever shows the
        ' next feedback has to enable it again.
        Timer2000.Enabled = False
        ' Only the first visible feedback picture in this order is handled. goed2 is tested before
        ' goed1 and goed3, so if two were visible at once the others would stay on screen.
        If goed2.Visible = True Then
            ' The feedback branch is chosen only by which picture is still visible, so each branch
            ' has to hide its own picture. Otherwise a later tick with the picture still showing
            ' would take the same branch again and wipe the pupil's fresh input a second time.
            goed2.Visible = False
            ' raad2 is hidden here and again in the goed3 branch, so both of those feedbacks share
            ' the same hint label.
            raad2.Visible = False
            ' Emptying the box before focusing it means the pupil starts the retyped part in an
            ' empty field, not after leftover characters from the answer just judged.
            pv1a.Text = ""
            ' Only the pv1a box is emptied and focused again; stam1a and uitgang1a keep their text
            ' for the same sentence.
            pv1a.Focus()
        ElseIf goed1.Visible = True Then
            ' The goed1 branch leaves all three boxes and their colours as they are. Only the
            ' focus moves, so whatever the pupil typed in the first part of the verb stays visible
            ' while the next part is entered.
            goed1.Visible = False
            ' raad1 is hidden only in this branch, while raad2 is hidden in both the goed2 and the
            ' goed3 branches. Each branch hides only the hint label tied to its own feedback
            ' picture.
            raad1.Visible = False
            ' Moves focus to the next box of the same sentence without clearing anything.
            uitgang1a.Focus()
        ElseIf goed3.Visible = True Then
            ' This branch is the only one of the three that empties all three build boxes and
            ' resets their colours. The goed1 and goed2 branches clear or refocus at most one box
            ' and leave the other two boxes and their colours untouched.
            goed3.Visible = False
            raad2.Visible = False
            ' Starts a fresh sentence: all three build boxes are emptied and focus goes back to
            ' the first one.
            stam1a.Text = ""
            uitgang1a.Text = ""
            pv1a.Text = ""
            stam1a.Focus()
            ' LightYellow is the neutral state of the three boxes. Resetting it here removes any
            ' colour left from the previous answer.
            stam1a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        End If
        ' Parts 1 and 2 show ten sentences per page. Items 11 and 21 start a new page, so the old
        ' sentences 2 to 10 are wiped here. This test uses the bare "11" and "21", so it has to
        ' run before the block below adds the "-" suffix.
        If lbTel1.Text = "11" Or lbTel1.Text = "21" Or lbTel2.Text = "11" Or lbTel2.Text = "21" Then
            ' Blue restores the normal colour of the clickable verb overlays after feedback may
            ' have changed it.
            lb1a.ForeColor = Color.Blue
            ' All ten overlays are recoloured, including lb1a, which stays visible through the
            ' page change. That way the first overlay of the new page also starts out blue and not
            ' in a colour left by an earlier answer.
            lb2a.ForeColor = Color.Blue
            lb3a.ForeColor = Color.Blue
            lb4a.ForeColor = Color.Blue
            lb5a.ForeColor = Color.Blue
            lb6a.ForeColor = Color.Blue
            lb7a.ForeColor = Color.Blue
            lb8a.ForeColor = Color.Blue
            lb9a.ForeColor = Color.Blue
            lb10a.ForeColor = Color.Blue

            ' The background reset covers lb1 as well, even though lb1 is not hidden below. The
            ' sentence line that carries item 11 or 21 therefore starts the new page with the same
            ' LemonChiffon background as the nine lines that will be revealed one by one later.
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

            ' lb1 and lb1a are not hidden, because they carry the first sentence of the new page
            ' (item 11 or 21). Its text is filled in further down through the "11-" and "21-"
            ' branches.
            lb2.Visible = False
            lb3.Visible = False
            lb4.Visible = False
            lb5.Visible = False
            lb6.Visible = False
            lb7.Visible = False
            lb8.Visible = False
            lb9.Visible = False
            lb10.Visible = False

            ' The overlays are hidden along with their sentences. If they stayed visible, the
            ' clickable verb boxes of the old page would float over empty lines until the matching
            ' item revealed its pair again.
            lb2a.Visible = False
            lb3a.Visible = False
            lb4a.Visible = False
            lb5a.Visible = False
            lb6a.Visible = False
            lb7a.Visible = False
            lb8a.Visible = False
            lb9a.Visible = False
            lb10a.Visible = False

            ' Clearing the verb overlays as well as the sentences keeps a hidden overlay from
            ' matching a click with an old answer.
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""

            ' lb1 is not cleared here. Its text is simply overwritten further down, in the "11-"
            ' or "21-" branch of the same tick, so the first line never shows an empty gap between
            ' pages.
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

        ' The "-" suffix marks the page change as done. The item chains below test "11-" and "21-"
        ' for the first sentence of the page, so without this rename the item 11 and item 21
        ' sentences would never appear. It also keeps the page reset from running twice.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "11-"

            ' All ten verb overlays of the new page are placed in one go, each over the verb of
            ' its row. Rows are 45 pixels apart starting at y = 10, so row 4 sits at 10 + 3 × 45 =
            ' 145. Every overlay is 28 high; only x and width change per verb.
            lb1a.Location = New Point(80, 10)
            lb1a.Size = New Size(71, 28)

            ' Each overlay's x and width are fixed numbers measured against its sentence text, not
            ' computed from it. Changing the wording, spacing or font of a sentence on this page
            ' means remeasuring the matching overlay here, or the clickable area will miss the
            ' verb.
            lb2a.Location = New Point(219, 55)
            lb2a.Size = New Size(87, 28)

            lb3a.Location = New Point(121, 100)
            lb3a.Size = New Size(65, 28)

            lb4a.Location = New Point(154, 145)
            lb4a.Size = New Size(101, 28)

            lb5a.Location = New Point(220, 190)
            lb5a.Size = New Size(96, 28)

            lb6a.Location = New Point(252, 235)
            lb6a.Size = New Size(107, 28)

            lb7a.Location = New Point(277, 280)
            lb7a.Size = New Size(66, 28)

            lb8a.Location = New Point(93, 325)
            lb8a.Size = New Size(77, 28)

            lb9a.Location = New Point(202, 370)
            lb9a.Size = New Size(94, 28)

            ' Row 10 at y = 415 is the lowest overlay. The text box that parts 6 and 7 place for
            ' the same row sits at 495, which is 80 pixels lower, and the same 80-pixel gap holds
            ' for every row: for row 4 the overlay is at 145 and the box at 225.
            lb10a.Location = New Point(110, 415)
            lb10a.Size = New Size(75, 28)

        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "21-"

            ' The overlays of this third page are reused in part 4. For example, lb4a gets x = 51
            ' and width 99 here for "Brandt" in item 24, and part 4 places pv1a at the same x and
            ' width when it shows that same sentence. A change to one set of numbers should be
            ' checked against the other.
            lb1a.Location = New Point(51, 10)
            lb1a.Size = New Size(95, 28)

            lb2a.Location = New Point(235, 55)
            lb2a.Size = New Size(75, 28)

            lb3a.Location = New Point(261, 100)
            lb3a.Size = New Size(101, 28)

            ' lb4a at (51, 145) with width 99 sits on the "Brandt" that opens the question in item
            ' 24. Its x is small because the verb is the first word after the item number.
            lb4a.Location = New Point(51, 145)
            lb4a.Size = New Size(99, 28)

            lb5a.Location = New Point(187, 190)
            lb5a.Size = New Size(114, 28)

            lb6a.Location = New Point(186, 235)
            lb6a.Size = New Size(95, 28)

            lb7a.Location = New Point(108, 280)
            lb7a.Size = New Size(78, 28)

            lb8a.Location = New Point(52, 325)
            lb8a.Size = New Size(105, 28)

            lb9a.Location = New Point(167, 370)
            lb9a.Size = New Size(85, 28)

            lb10a.Location = New Point(273, 415)
            lb10a.Size = New Size(112, 28)

        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "11-"

            ' These are the second-page overlays of part 2, items 11 to 20. The text boxes of part
            ' 7 for the same sentences mostly reuse these widths: lb1a gets width 120 here for
            ' "Omhelst", and part 7 item 11 gives tb1 a width of 120 at x = 50 instead of 48.
            lb1a.Location = New Point(48, 10)
            lb1a.Size = New Size(120, 28)

            lb2a.Location = New Point(115, 55)
            lb2a.Size = New Size(115, 28)

            ' lb3a at x = 247 with width 89 covers "regent" in item 13. Part 5 uses exactly x =
            ' 247 and width 89 for pv1a on the same sentence, and part 7 uses width 89 at x = 250
            ' for tb3, so the three layouts are kept in step by hand.
            lb3a.Location = New Point(247, 100)
            lb3a.Size = New Size(89, 28)

            lb4a.Location = New Point(202, 145)
            lb4a.Size = New Size(97, 28)

            lb5a.Location = New Point(52, 190)
            lb5a.Size = New Size(108, 28)

            lb6a.Location = New Point(60, 235)
            lb6a.Size = New Size(130, 28)

            lb7a.Location = New Point(236, 280)
            lb7a.Size = New Size(122, 28)

            lb8a.Location = New Point(235, 325)
            lb8a.Size = New Size(83, 28)

            lb9a.Location = New Point(136, 370)
            lb9a.Size = New Size(85, 28)

            lb10a.Location = New Point(200, 415)
            lb10a.Size = New Size(78, 28)

        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "21-"

            ' lb1a gets the same x = 208 and width 143 that part 7 gives tb1 for item 21,
            ' "vermoeden". Only the y differs, 10 against 90, which is the fixed 80-pixel offset
            ' between the overlay grid and the box grid.
            lb1a.Location = New Point(208, 10)
            lb1a.Size = New Size(143, 28)

            lb2a.Location = New Point(195, 55)
            lb2a.Size = New Size(114, 28)

            lb3a.Location = New Point(202, 100)
            lb3a.Size = New Size(91, 28)

            lb4a.Location = New Point(52, 145)
            lb4a.Size = New Size(141, 28)

            lb5a.Location = New Point(57, 190)
            lb5a.Size = New Size(116, 28)

            lb6a.Location = New Point(52, 235)
            lb6a.Size = New Size(93, 28)

            lb7a.Location = New Point(123, 280)
            lb7a.Size = New Size(135, 28)

            lb8a.Location = New Point(198, 325)
            lb8a.Size = New Size(120, 28)

            lb9a.Location = New Point(218, 370)
            lb9a.Size = New Size(150, 28)

            lb10a.Location = New Point(94, 415)
            lb10a.Size = New Size(108, 28)

        End If

        ' Part 1 shows one sentence per tick. Item k goes into label ((k − 1) mod 10) + 1, so item
        ' 14 uses lb4 and item 20 uses lb10. The lbNa twin receives the verb itself, which is the
        ' word the pupil has to click in that sentence.
        If lbTel1.Text = "2" Then
            ' The page reset at items 11 and 21 hides lb2 to lb10 and their overlays. Each item
            ' from 2 to 10, 12 to 20 and 22 to 30 therefore has to make its own pair visible
            ' again, which is why every one of these branches sets both Visible flags before
            ' writing the text.
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  2.  Echt,  leeft  jouw  hond  al  zo  lang ?"
            ' The overlay text has to match the verb in the sentence exactly, including a capital
            ' letter at the start of a question such as "Denk" or "Bederf".
            lb2a.Text = "leeft"

        ElseIf lbTel1.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  3.  Volgende  week  rijden  we  naar  de  Ardennen."
            lb3a.Text = "rijden"

        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  4.  De  leerlingen  leren  vlijtig hun  lessen. "
            lb4a.Text = "leren"

        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  5.  Mijn  nichtje  lijdt  vreselijke  kiespijn."
            lb5a.Text = "lijdt"

        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  6.  Waar  blijft  mijn  beste  vriend ?"
            lb6a.Text = "blijft"

        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  7.  Denk  jij  nog  terug  aan  die  fijne  uitstap ?"
            lb7a.Text = "Denk"

        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  8.  In  dat  donker  bos  durf  ik  niet."
            lb8a.Text = "durf"

        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  9.  Oei, daar  snijdt  broertje  in  zijn  vinger."
            lb9a.Text = "snijdt"

        ElseIf lbTel1.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "10.  Gelukkig  bloedt  zijn  vinger  niet  al  te  erg."
            lb10a.Text = "bloedt"

        ElseIf lbTel1.Text = "11-" Then
            ' The "11-" branch only changes text and never sets Visible. It relies on the page
            ' reset having spared lb1 and lb1a, so both are still showing when the new sentence
            ' and verb are written into them.
            lb1.Text = "  11.  Ik  krijg  er de kriebels  van."
            lb1a.Text = "krijg"

        ElseIf lbTel1.Text = "12" Then
            ' Item 12 is the first item after a page change that reuses a hidden line. The reset
            ' on the item 11 tick hid lb2 and lb2a and emptied both, so this branch has to restore
            ' their visibility and fill in both texts.
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  12.  Vroeg  of  laat   sterft   iedereen."
            lb2a.Text = "sterft"

        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  13.  Vaak  vind  ik  mijn  leerboeken  niet  terug."
            lb3a.Text = "vind"

        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  14.  Waarom  juichen  die  mensen  zo ?"
            lb4a.Text = "juichen"

        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  15.  In  de  keuken  bereidt  papa  een  fijn  dessert."
            lb5a.Text = "bereidt"

        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  16.  In  het  zwembad  beleven  de  kinderen  veel  pret."
            lb6a.Text = "beleven"

        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  17.  De  nieuwe  kleuter  huilt  al  de  hele  ochtend."
            lb7a.Text = "huilt"

        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  18.  Jij  raadt  nooit  de  naam  van  mijn  hamster."
            lb8a.Text = "raadt"

        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  19.  De  paarden  draven  door  de  dreef."
            lb9a.Text = "draven"

        ElseIf lbTel1.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "  20.  Wat  zingt  dat  meisje  prachtig !"
            lb10a.Text = "zingt"

        ElseIf lbTel1.Text = "21-" Then
            ' Like item 11, item 21 is reached only through the suffixed value. A plain "21" is
            ' caught by the page reset and renamed to "21-" earlier in the same tick, so no branch
            ' in this chain ever tests "21" itself.
            lb1.Text = "  21.  Bederf  je  zo  zijn  eetlust  niet ?"
            lb1a.Text = "Bederf"

        ElseIf lbTel1.Text = "22" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  22.  Mijn  grote  zus  kletst  de  hele  tijd."
            lb2a.Text = "kletst"

        ElseIf lbTel1.Text = "23" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  23.  Die  grote  bengel  verdrijft  de  ganzen."
            lb3a.Text = "verdrijft"

        ElseIf lbTel1.Text = "24" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  24.  Brandt  bij  jullie  ook  al  het  haardvuur ?"
            lb4a.Text = "Brandt"

        ElseIf lbTel1.Text = "25" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  25.  Hoera,  het  sneeuwt  al  de  hele  morgen !"
            lb5a.Text = "sneeuwt"

        ElseIf lbTel1.Text = "26" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  26.  In  die  wei  grazen  wel  dertig  koeien."
            lb6a.Text = "grazen"

        ElseIf lbTel1.Text = "27" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  27.  Wie  leest  elke  week  een  boek ?"
            lb7a.Text = "leest"

        ElseIf lbTel1.Text = "28" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  28.  Luistert  je  broertje  aandachtig ?"
            lb8a.Text = "Luistert"

        ElseIf lbTel1.Text = "29" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  29.  Mijn  hart  bonst  van  het  schrikken."
            lb9a.Text = "bonst"

        ElseIf lbTel1.Text = "30" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "  30.  Veerle,  deze  brief  vermeldt  geen  afzender."
            ' No branch in this chain handles "31". When the counter reaches that value, nothing
            ' is laid out for part 1, and only the pass test, the stored record and the message at
            ' the end of the handler act on it.
            lb10a.Text = "vermeldt"
        End If

        ' Part 2 follows the same pattern as part 1 with another set of sentences. Items 11 and 21
        ' again rely on the "-" suffix set earlier in this tick.
        If lbTel2.Text = "2" Then
            ' Part 2 is a separate If block, not an ElseIf of part 1. If lbTel1 and lbTel2 both
            ' held live values on one tick, both blocks would write into the same lb2 to lb10
            ' labels, and the part 2 text would overwrite the part 1 text.
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  2.  Morgen  schrijven  we  een  brief  aan  de  sint."
            lb2a.Text = "schrijven"

        ElseIf lbTel2.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  3.  Geloven  jullie  zijn  gek  verhaal ?"
            lb3a.Text = "Geloven"

        ElseIf lbTel2.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  4.  Rekenen  jullie  graag  in  de  klas ?"
            lb4a.Text = "Rekenen"

        ElseIf lbTel2.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  5.  Reis  jij  graag  naar  verre  landen ?"
            lb5a.Text = "Reis"

        ElseIf lbTel2.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  6.  Na  schooltijd  glijden  de  kinderen  in  de  sneeuw."
            lb6a.Text = "glijden"

        ElseIf lbTel2.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  7.  Wie  babbelt  daar  de  hele  tijd ?"
            lb7a.Text = "babbelt"

        ElseIf lbTel2.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  8.  Op  de  speelplaats  nies  ik  voortdurend."
            lb8a.Text = "nies"

        ElseIf lbTel2.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  9.  Bied  jij  meer  voor  deze  foto ?"
            lb9a.Text = "Bied"

        ElseIf lbTel2.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "10.  Met  vader  wandel  ik  in  het  bos."
            lb10a.Text = "wandel"

        ElseIf lbTel2.Text = "11-" Then
            ' As in part 1, this branch writes only text into lb1 and lb1a. The page reset earlier
            ' in the tick has already recoloured them and cleared and hidden the other nine pairs.
            lb1.Text = "  11.  Omhelst  de  kleuter  zijn  lieve  oma ?"
            lb1a.Text = "Omhelst"

        ElseIf lbTel2.Text = "12" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  12.  Wat  antwoord  jij  op  die  moeilijke  vraag ?"
            lb2a.Text = "antwoord"

        ElseIf lbTel2.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  13.  Op  dit  ogenblik  regent  het  pijpenstelen."
            lb3a.Text = "regent"

        ElseIf lbTel2.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "   14. Die  mannen  vrezen  geen  enkel  gevaar."
            lb4a.Text = "vrezen"

        ElseIf lbTel2.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  15.  Verbiedt  je  vader  dat  ook ?"
            lb5a.Text = "Verbiedt"

        ElseIf lbTel2.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  16.  Vertrekken  jullie  morgen  naar  Spanje ?"
            lb6a.Text = "Vertrekken"

        ElseIf lbTel2.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  17.  Met  die  koude  bevriezen  mijn  voeten  bijna."
            lb7a.Text = "bevriezen"

        ElseIf lbTel2.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  18.  Mijn  grote  zus  wordt  binnenkort  twintig  jaar."
            lb8a.Text = "wordt"

        ElseIf lbTel2.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  19.  Straks  begin  ik  aan  mijn  huiswerk."
            lb9a.Text = "begin"

        ElseIf lbTel2.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "  20.  Overmorgen  word  ik  elf  jaar."
            lb10a.Text = "word"

        ElseIf lbTel2.Text = "21-" Then
            ' This is the last page-opening item of part 2. The overlay numbers placed for "21-"
            ' in the layout block above are the ones that apply to this sentence.
            lb1.Text = "  21.  Al  enige  tijd  vermoeden  de  agenten  zijn  schuld."
            lb1a.Text = "vermoeden"

        ElseIf lbTel2.Text = "22" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  22.  Dat  nieuws  verbaast  me  helemaal  niet."
            lb2a.Text = "verbaast"

        ElseIf lbTel2.Text = "23" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  23.  Bij  het  spel  verlies  ik  niet  graag."
            lb3a.Text = "verlies"

        ElseIf lbTel2.Text = "24" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  24.  Verzenden  je ouders ook nieuwjaarskaarten ?"
            lb4a.Text = "Verzenden"

        ElseIf lbTel2.Text = "25" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  25.  Verzamel  jij  ook  zeeschelpjes ?"
            lb5a.Text = "Verzamel"

        ElseIf lbTel2.Text = "26" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  26.  Braadt  je  zus  een  sappige  biefstuk ?"
            lb6a.Text = "Braadt"

        ElseIf lbTel2.Text = "27" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  27.  Oom  bewondert  mijn  kunstige  tekening."
            lb7a.Text = "bewondert"

        ElseIf lbTel2.Text = "28" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  28.  In  de  bank  verwondt  de  gangster  de  directeur."
            lb8a.Text = "verwondt"

        ElseIf lbTel2.Text = "29" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  29.  Mijn  vrienden  vergezellen  mij."
            lb9a.Text = "vergezellen"

        ElseIf lbTel2.Text = "30" Then
            ' Item 30 is the last layout branch of part 2. A counter value of 31 falls through
            ' every branch here and is handled only by the end-of-part steps.
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "  30.  Er  woeden  hevige  stormen  boven  Europa."
            lb10a.Text = "woeden"
        End If

        ' Parts 3 to 5 build each verb in three steps, so their counter moves up by 3 per
        ' sentence. The value 3 × (n − 1) opens sentence n: "27" opens sentence 10. The "-" suffix
        ' keeps a later tick from laying out the same sentence again.
        If lbTel3.Text = "3" Then
            ' The sentences of part 3 are part 1's items 2 to 20 in the same order and with the
            ' same numbering. Sentence n opens at counter 3 × (n − 1), so "leeft", item 2 in part
            ' 1, opens here at 3.
            lbTel3.Text = "3-"
            ' pv1a always stays on the row at y = 330. Only x and width change, so the box covers
            ' the verb inside the sentence shown in zin.
            pv1a.Location = New Point(120, 330)
            ' Unlike the overlays of parts 1 and 2, pv1a keeps one row, so only x and width need
            ' to change per sentence. The y value 330 stays the same in every branch of parts 3 to
            ' 5.
            pv1a.Size = New Size(72, 28)
            ' infini shows the infinitive the pupil starts from. The sentence in zin carries the
            ' conjugated form that pv1a covers.
            infini.Text = "leven"
            zin.Text = "  2.  Echt,  leeft  jouw  hond  al  zo  lang ?"
        ElseIf lbTel3.Text = "6" Then
            ' Values between the trigger values match nothing. At 4 and 5, the second and third
            ' steps of sentence 2, no branch runs, so such ticks only clear the feedback and leave
            ' zin, infini and pv1a as they are until the counter reaches 6.
            lbTel3.Text = "6-"
            pv1a.Location = New Point(237, 330)
            pv1a.Size = New Size(85, 28)
            infini.Text = "rijden"
            zin.Text = "  3.  Volgende  week  rijden  we  naar  de  Ardennen."

        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "9-"
            pv1a.Location = New Point(214, 330)
            pv1a.Size = New Size(79, 28)
            infini.Text = "leren"
            zin.Text = "  4.  De  leerlingen  leren  vlijtig  hun  lessen."

        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "12-"
            pv1a.Location = New Point(195, 330)
            pv1a.Size = New Size(60, 28)
            infini.Text = "lijden"
            zin.Text = "  5.  Mijn  nichtje  lijdt  vreselijke  kiespijn."

        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "15-"
            pv1a.Location = New Point(121, 330)
            pv1a.Size = New Size(74, 28)
            infini.Text = "blijven"
            zin.Text = "  6.  Waar  blijft  mijn  beste  vriend ?"

        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "18-"
            pv1a.Location = New Point(62, 330)
            pv1a.Size = New Size(66, 28)
            infini.Text = "denken"
            zin.Text = "  7.  Denk  jij  nog  terug  aan  die  fijne  uitstap ?"

        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "21-"
            pv1a.Location = New Point(278, 330)
            pv1a.Size = New Size(65, 28)
            infini.Text = "durven"
            zin.Text = "  8.  In  dat  donker  bos  durf  ik  niet."

        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "24-"
            pv1a.Location = New Point(167, 330)
            pv1a.Size = New Size(81, 28)
            infini.Text = "snijden"
            zin.Text = "  9.  Oei, daar  snijdt  broertje  in  zijn  vinger."

        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "27-"
            pv1a.Location = New Point(161, 330)
            pv1a.Size = New Size(93, 28)
            infini.Text = "bloeden"
            zin.Text = "10.  Gelukkig  bloedt  zijn  vinger  niet  al  te  erg."

        ElseIf lbTel3.Text = "30" Then
            ' Sentence 11 here is just the next sentence in a single list. Unlike parts 1 and 2
            ' there is no page change, because zin shows one sentence at a time.
            lbTel3.Text = "30-"
            pv1a.Location = New Point(97, 330)
            pv1a.Size = New Size(71, 28)
            infini.Text = "krijgen"
            zin.Text = "  11.  Ik  krijg  er  de  kriebels  van."

        ElseIf lbTel3.Text = "33" Then
            ' Counter 33 opens sentence 12, since 3 × (12 − 1) = 33. The "33-" suffix is written
            ' before the layout lines, but because this is an ElseIf chain, no other branch can
            ' match on the same tick.
            lbTel3.Text = "33-"
            pv1a.Location = New Point(229, 330)
            pv1a.Size = New Size(72, 28)
            infini.Text = "sterven"
            zin.Text = "  12.  Vroeg  of  laat  sterft  iedereen."

        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "36-"
            pv1a.Location = New Point(131, 330)
            pv1a.Size = New Size(65, 28)
            infini.Text = "vinden"
            zin.Text = "  13.  Vaak  vind  ik  mijn  leerboeken  niet  terug."

        ElseIf lbTel3.Text = "39" Then
            lbTel3.Text = "39-"
            pv1a.Location = New Point(166, 330)
            pv1a.Size = New Size(101, 28)
            infini.Text = "juichen"
            zin.Text = "  14.  Waarom  juichen  die  mensen  zo ?"

        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "42-"
            pv1a.Location = New Point(230, 330)
            pv1a.Size = New Size(96, 28)
            infini.Text = "bereiden"
            zin.Text = "  15.  In  de  keuken  bereidt  papa  een  fijn  dessert."

        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "45-"
            pv1a.Location = New Point(262, 330)
            pv1a.Size = New Size(107, 28)
            infini.Text = "beleven"
            zin.Text = "  16.  In  het  zwembad  beleven  de  kinderen  veel  pret."

        ElseIf lbTel3.Text = "48" Then
            lbTel3.Text = "48-"
            pv1a.Location = New Point(280, 330)
            pv1a.Size = New Size(66, 28)
            infini.Text = "huilen"
            zin.Text = "  17.  De  nieuwe kleuter  huilt  al  de  hele  ochtend."

        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "51-"
            pv1a.Location = New Point(103, 330)
            pv1a.Size = New Size(77, 28)
            infini.Text = "raden"
            zin.Text = "  18.  Jij  raadt  nooit  de  naam  van  mijn  hamster."

        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "54-"
            pv1a.Location = New Point(215, 330)
            pv1a.Size = New Size(94, 28)
            infini.Text = "draven"
            zin.Text = "  19.  De  paarden  draven  door  de  dreef."

        ElseIf lbTel3.Text = "57" Then
            lbTel3.Text = "57-"
            pv1a.Location = New Point(120, 330)
            pv1a.Size = New Size(75, 28)
            infini.Text = "zingen"
            ' The last sentence opens at counter 57. The part ends when the counter reaches 60,
            ' which the evaluation below checks, giving 20 sentences × 3 steps.
            zin.Text = "  20.  Wat  zingt  dat  meisje  prachtig !"
        End If


        ' Part 4 uses the same 3-per-sentence counter as part 3, with the part 1 third-page
        ' sentences followed by the part 2 sentences.
        If lbTel4.Text = "3" Then
            ' The numbering restarts at 2, but the sentences are part 1's items 22 to 30 for
            ' sentences 2 to 10, a sentence of its own for 11, and part 2's items 2 to 10 for
            ' sentences 12 to 20. The 3 × (n − 1) trigger values are the same as in part 3.
            lbTel4.Text = "3-"
            pv1a.Location = New Point(235, 330)
            pv1a.Size = New Size(75, 28)
            infini.Text = "kletsen"
            zin.Text = "  2.  Mijn  grote  zus  kletst  de  hele  tijd."
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "6-"
            pv1a.Location = New Point(257, 330)
            pv1a.Size = New Size(101, 28)
            infini.Text = "verdrijven"
            zin.Text = "  3.  Die  grote  bengel  verdrijf  de  ganzen."
        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "9-"
            ' The x of 51 and width of 99 are the same as those of lb4a for part 1 item 24. Both
            ' cover the capitalised "Brandt" at the start of the question, so both positions have
            ' to change together if that sentence is edited.
            pv1a.Location = New Point(51, 330)
            pv1a.Size = New Size(99, 28)
            infini.Text = "branden"
            zin.Text = "  4.  Brandt  bij  jullie  ook  al  het  haardvuur ?"
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "12-"
            pv1a.Location = New Point(187, 330)
            pv1a.Size = New Size(116, 28)
            infini.Text = "sneeuwen"
            zin.Text = "  5.  Hoera,  het  sneeuwt  al  de  hele  morgen !"
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "15-"
            pv1a.Location = New Point(185, 330)
            pv1a.Size = New Size(95, 28)
            infini.Text = "grazen"
            zin.Text = "  6.  In  die  wei  grazen  wel  dertig  koeien."
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "18-"
            pv1a.Location = New Point(108, 330)
            pv1a.Size = New Size(78, 28)
            infini.Text = "lezen"
            zin.Text = "  7.  Wie  leest  elke  week  een  boek ?"
        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "21-"
            pv1a.Location = New Point(52, 330)
            pv1a.Size = New Size(105, 28)
            infini.Text = "luisteren"
            zin.Text = "  8.  Luistert  je  broertje  aandachtig ?"
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "24-"
            pv1a.Location = New Point(167, 330)
            pv1a.Size = New Size(85, 28)
            infini.Text = "bonzen"
            zin.Text = "  9.  Mijn  hart  bonst  van  het  schrikken."

        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "27-"
            pv1a.Location = New Point(273, 330)
            pv1a.Size = New Size(112, 28)
            infini.Text = "vermelden"
            zin.Text = "10.  Veerle,  deze  brief  vermeldt  geen  afzender."
        ElseIf lbTel4.Text = "30" Then
            lbTel4.Text = "30-"
            pv1a.Location = New Point(110, 330)
            pv1a.Size = New Size(105, 28)
            ' Sentence 11 of part 4 appears in neither click part; it exists only in this list.
            infini.Text = "openen"
            ' Because this sentence has no twin in parts 1 and 2, its pv1a numbers (x = 110, width
            ' 105) have no matching overlay to check against; they were measured on this text
            ' alone.
            zin.Text = "  11.  Blij  openen  we  de  deur  voor  de  sint."
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "33-"
            pv1a.Location = New Point(162, 330)
            pv1a.Size = New Size(110, 28)
            infini.Text = "schrijven"
            zin.Text = "  12.  Morgen  schrijven  we  een  brief  aan  de  sint."
        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "36-"
            pv1a.Location = New Point(63, 330)
            pv1a.Size = New Size(110, 28)
            infini.Text = "geloven"
            zin.Text = "  13.  Geloven  jullie  zijn  gek  verhaal ?"
        ElseIf lbTel4.Text = "39" Then
            lbTel4.Text = "39-"
            pv1a.Location = New Point(67, 330)
            pv1a.Size = New Size(115, 28)
            infini.Text = "rekenen"
            zin.Text = "  14.  Rekenen  jullie  graag  in  de  klas ?"
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "42-"
            pv1a.Location = New Point(61, 330)
            pv1a.Size = New Size(74, 28)
            infini.Text = "reizen"
            zin.Text = "  15.  Reis  jij  graag  naar  verre  landen ?"
        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "45-"
            pv1a.Location = New Point(221, 330)
            pv1a.Size = New Size(95, 28)
            infini.Text = "glijden"
            zin.Text = "  16.  Na schooltijd  glijden  de kinderen in de sneeuw."
        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "48-"
            pv1a.Location = New Point(120, 330)
            pv1a.Size = New Size(105, 28)
            infini.Text = "babbelen"
            zin.Text = "   17. Wie  babbelt  daar  de  hele  tijd ?"
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "51-"
            pv1a.Location = New Point(288, 330)
            pv1a.Size = New Size(70, 28)
            infini.Text = "niezen"
            zin.Text = "  18.  Op  de  speelplaats  nies  ik  voortdurend."
        ElseIf lbTel4.Text = "54" Then
            lbTel4.Text = "54-"
            pv1a.Location = New Point(63, 330)
            pv1a.Size = New Size(68, 28)
            infini.Text = "bieden"
            zin.Text = "  19.  Bied  jij  meer  voor  deze  foto ?"
        ElseIf lbTel4.Text = "57" Then
            lbTel4.Text = "57-"
            pv1a.Location = New Point(190, 330)
            pv1a.Size = New Size(100, 28)
            infini.Text = "wandelen"
            zin.Text = "  20.  Met  vader  wandel  ik  in  het  bos."
        End If


        ' Part 5 uses the same 3-per-sentence scheme with its own sentence list.
        If lbTel5.Text = "3" Then
            ' Part 5's sentences 2 to 20 are part 2's items 12 to 30, so sentence n here is item n
            ' + 10 there. For example, "antwoord" is sentence 2 here and item 12 in part 2.
            lbTel5.Text = "3-"
            pv1a.Location = New Point(112, 330)
            pv1a.Size = New Size(115, 28)
            infini.Text = "antwoorden"
            zin.Text = "  2.  Wat  antwoord  jij  op  die  moeilijke  vraag ?"
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "6-"
            ' x = 247 with width 89 is the same as lb3a's position for "regent" in part 2, item
            ' 13. Most of part 5's boxes follow the part 2 overlays in this way, some with x
            ' shifted by a few pixels.
            pv1a.Location = New Point(247, 330)
            pv1a.Size = New Size(89, 28)
            infini.Text = "regenen"
            zin.Text = "  3.  Op  dit  ogenblik  regent  het  pijpenstelen."
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "9-"
            pv1a.Location = New Point(202, 330)
            pv1a.Size = New Size(97, 28)
            infini.Text = "vrezen"
            zin.Text = "  4.  Die  mannen  vrezen  geen  enkel  gevaar."
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "12-"
            pv1a.Location = New Point(49, 330)
            pv1a.Size = New Size(108, 28)
            infini.Text = "verbieden"
            zin.Text = "  5.  Verbiedt  je  vader  dat  ook ?"
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "15-"
            pv1a.Location = New Point(57, 330)
            pv1a.Size = New Size(130, 28)
            infini.Text = "vertrekken"
            zin.Text = "  6.  Vertrekken  jullie  morgen  naar  Spanje ?"
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "18-"
            pv1a.Location = New Point(233, 330)
            pv1a.Size = New Size(122, 28)
            infini.Text = "bevriezen"
            zin.Text = "  7.  Met  die  koude  bevriezen  mijn  voeten  bijna."
        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "21-"
            pv1a.Location = New Point(232, 330)
            pv1a.Size = New Size(83, 28)
            infini.Text = "worden"
            zin.Text = "  8.  Mijn  grote  zus  wordt  binnenkort  twintig  jaar."
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "24-"
            pv1a.Location = New Point(133, 330)
            pv1a.Size = New Size(85, 28)
            infini.Text = "beginnen"
            zin.Text = "  9.  Straks  begin  ik  aan  mijn  huiswerk."
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "27-"
            ' Sentences 8 and 10 both use the infinitive "worden"; the conjugated forms differ
            ' ("wordt" and "word").
            pv1a.Location = New Point(197, 330)
            pv1a.Size = New Size(78, 28)
            infini.Text = "worden"
            zin.Text = "10.  Overmorgen  word  ik  elf  jaar."
        ElseIf lbTel5.Text = "30" Then
            lbTel5.Text = "30-"
            pv1a.Location = New Point(215, 330)
            pv1a.Size = New Size(143, 28)
            infini.Text = "vermoeden"
            zin.Text = "  11.  Al  enige  tijd  vermoeden  de  agenten  zijn  schuld."
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "33-"
            pv1a.Location = New Point(205, 330)
            pv1a.Size = New Size(114, 28)
            infini.Text = "verbazen"
            zin.Text = "  12.  Dat  nieuws  verbaast  me  helemaal  niet."
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "36-"
            pv1a.Location = New Point(215, 330)
            pv1a.Size = New Size(91, 28)
            infini.Text = "verliezen"
            zin.Text = "  13.  Bij  het  spel  verlies  ik  niet  graag."
        ElseIf lbTel5.Text = "39" Then
            lbTel5.Text = "39-"
            pv1a.Location = New Point(62, 330)
            pv1a.Size = New Size(141, 28)
            infini.Text = "verzenden"
            zin.Text = "  14.  Verzenden  je  ouders  ook  nieuwjaarskaarten ?"
        ElseIf lbTel5.Text = "42" Then
            lbTel5.Text = "42-"
            pv1a.Location = New Point(68, 330)
            pv1a.Size = New Size(116, 28)
            infini.Text = "verzamelen"
            zin.Text = "  15.  Verzamel  jij  ook  zeeschelpjes ?"
        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "45-"
            pv1a.Location = New Point(62, 330)
            pv1a.Size = New Size(93, 28)
            infini.Text = "braden"
            zin.Text = "  16.  Braadt  je  zus  een  sappige  biefstuk ?"
        ElseIf lbTel5.Text = "48" Then
            lbTel5.Text = "48-"
            pv1a.Location = New Point(133, 330)
            pv1a.Size = New Size(135, 28)
            infini.Text = "bewonderen"
            zin.Text = "  17.  Oom  bewondert  mijn  kunstige  tekening."
        ElseIf lbTel5.Text = "51" Then
            lbTel5.Text = "51-"
            pv1a.Location = New Point(198, 330)
            pv1a.Size = New Size(118, 28)
            infini.Text = "verwonden"
            zin.Text = "  18.  In de bank  verwondt  de gangster de directeur."
        ElseIf lbTel5.Text = "54" Then
            lbTel5.Text = "54-"
            pv1a.Location = New Point(228, 330)
            pv1a.Size = New Size(150, 28)
            infini.Text = "vergezellen"
            zin.Text = "  19.  Mijn  vrienden  vergezellen  mij."
        ElseIf lbTel5.Text = "57" Then
            lbTel5.Text = "57-"
            ' The last sentence opens at 57. A counter of 58 or 59 lays out nothing, and 60 only
            ' triggers the end-of-part steps below.
            pv1a.Location = New Point(104, 330)
            pv1a.Size = New Size(108, 28)
            infini.Text = "woeden"
            zin.Text = "  20.  Er  woeden  hevige  stormen  boven  Europa."
        End If
        '6e tel   ====================================================================
        If lbTel6.Text = "2" Then
            ' pv2 and pv3 switch between two arrangements: pv2 at 196 with pv3 at 215, or pv2 at
            ' 280 with pv3 at 196. Items without these two lines keep whichever arrangement the
            ' previous item left.
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            ' In parts 6 and 7 the pupil types the verb into a text box placed over the verb in
            ' the sentence. PaleGoldenrod marks the active box. Boxes filled earlier on the page
            ' keep that colour until the page reset below.
            tb2.BackColor = Color.PaleGoldenrod
            ' Text boxes follow the same 45-pixel rows as the labels but start at y = 90. Box k
            ' sits at 90 + (k − 1) × 45, so tb10 lands at 90 + 405 = 495.
            tb2.Location = New Point(110, 135)
            tb2.Size = New Size(72, 28)
            tb2.Focus()
            ' The lbNb label under the box holds the whole sentence. infinitief gives the verb the
            ' pupil must conjugate.
            lb2b.Text = "  2.  Echt,  leeft  jouw  hond  al  zo  lang ?"
            ' Parts 6 and 7 show the infinitive in infinitief, while parts 3 to 5 use infini. The
            ' two groups of parts therefore never overwrite each other's infinitive label.
            infinitief.Text = "leven"
        ElseIf lbTel6.Text = "3" Then
            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(227, 180)
            tb3.Size = New Size(85, 28)
            tb3.Focus()
            lb3b.Text = "  3.  Volgende  week  rijden  we  naar  de  Ardennen."
            infinitief.Text = "rijden"
        ElseIf lbTel6.Text = "4" Then
            ' Item 4 does not touch pv2 or pv3, so it keeps the arrangement set by item 3: pv2 at
            ' x = 280 and pv3 at x = 196. Item 6 is the next item to switch them back.
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(204, 225)
            tb4.Size = New Size(79, 28)
            tb4.Focus()
            lb4b.Text = "  4.  De  leerlingen  leren  vlijtig  hun  lessen. "
            infinitief.Text = "leren"
        ElseIf lbTel6.Text = "5" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(185, 270)
            tb5.Size = New Size(60, 28)
            tb5.Focus()
            lb5b.Text = "  5.  Mijn  nichtje  lijdt  vreselijke  kiespijn."
            infinitief.Text = "lijden"
        ElseIf lbTel6.Text = "6" Then
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(111, 315)
            tb6.Size = New Size(74, 28)
            tb6.Focus()
            lb6b.Text = "  6.  Waar  blijft  mijn  beste  vriend ?"
            infinitief.Text = "blijven"
        ElseIf lbTel6.Text = "7" Then
            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(52, 360)
            tb7.Size = New Size(66, 28)
            tb7.Focus()
            lb7b.Text = "  7.  Denk  jij  nog  terug  aan  die  fijne  uitstap ?"
            infinitief.Text = "denken"
        ElseIf lbTel6.Text = "8" Then
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(268, 405)
            tb8.Size = New Size(65, 28)
            tb8.Focus()
            lb8b.Text = "  8.  In  dat  donker  bos  durf  ik  niet."
            infinitief.Text = "durven"
        ElseIf lbTel6.Text = "9" Then
            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(157, 450)
            tb9.Size = New Size(81, 28)
            tb9.Focus()
            lb9b.Text = "  9.  Oei, daar  snijdt  broertje  in  zijn  vinger."
            infinitief.Text = "snijden"
        ElseIf lbTel6.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(151, 495)
            tb10.Size = New Size(93, 28)
            tb10.Focus()
            lb10b.Text = "10.  Gelukkig  bloedt  zijn  vinger  niet  al  te  erg."
            infinitief.Text = "bloeden"
        ElseIf lbTel6.Text = "11" Then
            ' tb1 gets no Focus call here. For items 11 and 21 the page reset further down empties
            ' every box and then focuses tb1, so focus would be lost if it were given before the
            ' clearing.
            tb1.BackColor = Color.PaleGoldenrod
            ' tb1 sits on row 1 at y = 90. Its x of 87 and width of 71 match lb1a's width of 71
            ' for part 1 item 11, so the box covers the same "krijg" that part 1 asks the pupil to
            ' click.
            tb1.Location = New Point(87, 90)
            tb1.Size = New Size(71, 28)
            ' lb1b is written here, before the page reset further down clears lb2b to lb10b. The
            ' reset leaves lb1b out, so the new page's first sentence survives the reset that runs
            ' later in the same tick.
            lb1b.Text = "  11.  Ik  krijg  er  de  kriebels  van."
            infinitief.Text = "krijgen"
        ElseIf lbTel6.Text = "12" Then
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            tb2.BackColor = Color.PaleGoldenrod
            ' The same tb2 is reused on every page, and its Location is rewritten for each item: x
            ' = 110 for item 2 and x = 219 for item 12. A box's position therefore always comes
            ' from the item being shown, never from the page before.
            tb2.Location = New Point(219, 135)
            tb2.Size = New Size(72, 28)
            tb2.Focus()
            lb2b.Text = "  12.  Vroeg  of  laat  sterft  iedereen."
            infinitief.Text = "sterven"
        ElseIf lbTel6.Text = "13" Then
            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(121, 180)
            tb3.Size = New Size(65, 28)
            tb3.Focus()
            lb3b.Text = "  13.  Vaak  vind  ik  mijn  leerboeken  niet  terug."
            infinitief.Text = "vinden"
        ElseIf lbTel6.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(156, 225)
            tb4.Size = New Size(101, 28)
            tb4.Focus()
            lb4b.Text = "  14.  Waarom  juichen  die  mensen  zo ?"
            infinitief.Text = "juichen"
        ElseIf lbTel6.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(220, 270)
            tb5.Size = New Size(96, 28)
            tb5.Focus()
            lb5b.Text = "  15.  In  de  keuken  bereidt  papa  een  fijn  dessert."
            infinitief.Text = "bereiden"
        ElseIf lbTel6.Text = "16" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(252, 315)
            tb6.Size = New Size(107, 28)
            tb6.Focus()
            lb6b.Text = "  16.  In  het  zwembad  beleven  de  kinderen  veel  pret."
            infinitief.Text = "beleven"
        ElseIf lbTel6.Text = "17" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(270, 360)
            tb7.Size = New Size(66, 28)
            tb7.Focus()
            lb7b.Text = "  17.  De  nieuwe kleuter  huilt  al  de  hele  ochtend."
            infinitief.Text = "huilen"
        ElseIf lbTel6.Text = "18" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(91, 405)
            tb8.Size = New Size(77, 28)
            tb8.Focus()
            lb8b.Text = "  18.  Jij  raadt  nooit  de  naam  van  mijn  hamster."
            infinitief.Text = "raden"
        ElseIf lbTel6.Text = "19" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(205, 450)
            tb9.Size = New Size(94, 28)
            tb9.Focus()
            lb9b.Text = "  19.  De  paarden  draven  door  de  dreef."
            infinitief.Text = "draven"
        ElseIf lbTel6.Text = "20" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(110, 495)
            tb10.Size = New Size(75, 28)
            tb10.Focus()
            lb10b.Text = "  20.  Wat  zingt  dat  meisje  prachtig !"
            infinitief.Text = "zingen"
        ElseIf lbTel6.Text = "21" Then
            ' The first sentence of the third page also sets the pv2/pv3 arrangement, because the
            ' reset below does not move them.
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            tb1.BackColor = Color.PaleGoldenrod
            ' tb1 at x = 48 with width 95 covers "Bederf". lb1a uses width 95 at x = 51 for the
            ' same sentence in part 1, so only the 80-pixel row offset and a 3-pixel x shift
            ' separate them.
            tb1.Location = New Point(48, 90)
            tb1.Size = New Size(95, 28)
            lb1b.Text = "  21.  Bederf  je  zo  zijn  eetlust  niet ?"
            infinitief.Text = "bederven"
        ElseIf lbTel6.Text = "22" Then
            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(235, 135)
            tb2.Size = New Size(75, 28)
            tb2.Focus()
            lb2b.Text = "  22.  Mijn  grote  zus  kletst  de  hele  tijd."
            infinitief.Text = "kletsen"
        ElseIf lbTel6.Text = "23" Then
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(261, 180)
            tb3.Size = New Size(101, 28)
            tb3.Focus()
            lb3b.Text = "  23.  Die  grote  bengel  verdrijft  de  ganzen."
            infinitief.Text = "verdrijven"
        ElseIf lbTel6.Text = "24" Then
            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(51, 225)
            tb4.Size = New Size(99, 28)
            tb4.Focus()
            lb4b.Text = "  24.  Brandt  bij  jullie  ook  al  het  haardvuur ?"
            infinitief.Text = "branden"
        ElseIf lbTel6.Text = "25" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(192, 270)
            tb5.Size = New Size(115, 28)
            tb5.Focus()
            lb5b.Text = "  25.  Hoera,  het   sneeuwt   al  de  hele  morgen !"
            infinitief.Text = "sneeuwen"
        ElseIf lbTel6.Text = "26" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(188, 315)
            tb6.Size = New Size(95, 28)
            tb6.Focus()
            lb6b.Text = "  26.  In  die  wei  grazen  wel  dertig  koeien."
            infinitief.Text = "grazen"
        ElseIf lbTel6.Text = "27" Then
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(108, 360)
            tb7.Size = New Size(78, 28)
            tb7.Focus()
            lb7b.Text = "  27.  Wie  leest  elke  week  een  boek ?"
            infinitief.Text = "lezen"
        ElseIf lbTel6.Text = "28" Then
            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(52, 405)
            tb8.Size = New Size(105, 28)
            tb8.Focus()
            lb8b.Text = "  28.  Luistert  je  broertje  aandachtig ?"
            infinitief.Text = "luisteren"
        ElseIf lbTel6.Text = "29" Then
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(167, 450)
            tb9.Size = New Size(85, 28)
            tb9.Focus()
            lb9b.Text = "  29.  Mijn  hart  bonst  van  het  schrikken."
            infinitief.Text = "bonzen"
        ElseIf lbTel6.Text = "30" Then
            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(273, 495)
            tb10.Size = New Size(112, 28)
            tb10.Focus()
            lb10b.Text = "  30.  Veerle,  deze  brief  vermeldt  geen  afzender."
            infinitief.Text = "vermelden"
        End If
        '7e tel
        If lbTel7.Text = "2" Then
            ' Part 7 uses the same box layout as part 6 with the part 2 sentences.
            tb2.BackColor = Color.PaleGoldenrod
            ' Part 7's items 2 to 30 carry the same sentences as part 2's items 2 to 30. Many box
            ' widths match the part 2 overlays; item 2 is one of the branches that set no pv2 or
            ' pv3 position and keep whatever arrangement was there before.
            tb2.Location = New Point(142, 135)
            tb2.Size = New Size(110, 28)
            tb2.Focus()
            lb2b.Text = "  2.  Morgen  schrijven  we  een  brief  aan  de  sint."
            infinitief.Text = "schrijven"
        ElseIf lbTel7.Text = "3" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(43, 180)
            tb3.Size = New Size(110, 28)
            tb3.Focus()
            lb3b.Text = "  3.  Geloven  jullie  zijn  gek  verhaal ?"
            infinitief.Text = "geloven"
        ElseIf lbTel7.Text = "4" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(47, 225)
            tb4.Size = New Size(115, 28)
            tb4.Focus()
            lb4b.Text = "  4.  Rekenen  jullie  graag  in  de  klas ?"
            infinitief.Text = "rekenen"
        ElseIf lbTel7.Text = "5" Then
            ' Part 7 first sets the pv2 and pv3 arrangement at item 5, so items 2 to 4 keep
            ' whatever arrangement was in place when the part started.
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(41, 270)
            tb5.Size = New Size(74, 28)
            tb5.Focus()
            lb5b.Text = "  5.  Reis  jij  graag  naar  verre  landen ?"
            infinitief.Text = "reizen"
        ElseIf lbTel7.Text = "6" Then
            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(205, 315)
            tb6.Size = New Size(95, 28)
            tb6.Focus()
            lb6b.Text = "  6.  Na  schooltijd  glijden  de  kinderen  in  de  sneeuw."
            infinitief.Text = "glijden"
        ElseIf lbTel7.Text = "7" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(100, 360)
            tb7.Size = New Size(105, 28)
            tb7.Focus()
            lb7b.Text = "  7.  Wie  babbelt  daar  de  hele  tijd ?"
            infinitief.Text = "babbelen"
        ElseIf lbTel7.Text = "8" Then
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(268, 405)
            tb8.Size = New Size(70, 28)
            tb8.Focus()
            lb8b.Text = "  8.  Op  de  speelplaats  nies  ik  voortdurend."
            infinitief.Text = "niezen"
        ElseIf lbTel7.Text = "9" Then
            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(43, 450)
            tb9.Size = New Size(68, 28)
            tb9.Focus()
            lb9b.Text = "  9.  Bied  jij  meer  voor  deze  foto ?"
            infinitief.Text = "bieden"
        ElseIf lbTel7.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(170, 495)
            tb10.Size = New Size(100, 28)
            tb10.Focus()
            lb10b.Text = "10.  Met  vader  wandel  ik  in  het  bos."
            infinitief.Text = "wandelen"
        ElseIf lbTel7.Text = "11" Then
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            tb1.BackColor = Color.PaleGoldenrod
            ' As in part 6, the item 11 branch colours and places tb1 but gives it no focus. The
            ' reset below clears the boxes and then focuses tb1 itself.
            tb1.Location = New Point(50, 90)
            tb1.Size = New Size(120, 28)
            lb1b.Text = "  11.  Omhelst  de  kleuter  zijn  lieve  oma ?"
            infinitief.Text = "omhelzen"
        ElseIf lbTel7.Text = "12" Then
            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(115, 135)
            tb2.Size = New Size(115, 28)
            tb2.Focus()
            lb2b.Text = "  12.  Wat  antwoord  jij  op  die  moeilijke  vraag ?"
            infinitief.Text = "antwoorden"
        ElseIf lbTel7.Text = "13" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(250, 180)
            tb3.Size = New Size(89, 28)
            tb3.Focus()
            lb3b.Text = "  13.  Op  dit  ogenblik  regent  het  pijpenstelen."
            infinitief.Text = "regenen"
        ElseIf lbTel7.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(205, 225)
            tb4.Size = New Size(97, 28)
            tb4.Focus()
            lb4b.Text = "  14.  Die  mannen  vrezen  geen  enkel  gevaar."
            infinitief.Text = "vrezen"
        ElseIf lbTel7.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(52, 270)
            tb5.Size = New Size(108, 28)
            tb5.Focus()
            lb5b.Text = "  15.  Verbiedt  je  vader  dat  ook ?"
            infinitief.Text = "verbieden"
        ElseIf lbTel7.Text = "16" Then
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(60, 315)
            tb6.Size = New Size(130, 28)
            tb6.Focus()
            lb6b.Text = "  16.  Vertrekken  jullie  morgen  naar  Spanje ?"
            infinitief.Text = "vertrekken"
        ElseIf lbTel7.Text = "17" Then
            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(236, 360)
            tb7.Size = New Size(122, 28)
            tb7.Focus()
            lb7b.Text = "  17.  Met  die  koude  bevriezen  mijn  voeten  bijna."
            infinitief.Text = "bevriezen"
        ElseIf lbTel7.Text = "18" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(235, 405)
            tb8.Size = New Size(83, 28)
            tb8.Focus()
            lb8b.Text = "  18.  Mijn  grote  zus  wordt  binnenkort  twintig  jaar."
            infinitief.Text = "worden"
        ElseIf lbTel7.Text = "19" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(136, 450)
            tb9.Size = New Size(85, 28)
            tb9.Focus()
            lb9b.Text = "  19.  Straks  begin  ik  aan  mijn  huiswerk."
            infinitief.Text = "beginnen"
        ElseIf lbTel7.Text = "20" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(200, 495)
            tb10.Size = New Size(78, 28)
            tb10.Focus()
            lb10b.Text = "  20.  Overmorgen  word  ik  elf  jaar."
            ' Items 18 and 20 both ask for "worden". The answer differs because the sentences need
            ' "wordt" and "word", so the infinitive alone does not tell the two items apart.
            infinitief.Text = "worden"
        ElseIf lbTel7.Text = "21" Then
            tb1.BackColor = Color.PaleGoldenrod
            ' This branch sets no pv2 or pv3 position. Item 17 was the last item to set one (pv2
            ' at 280, pv3 at 196), items 18 to 20 left it alone, and so that arrangement carries
            ' into the new page at item 21.
            tb1.Location = New Point(208, 90)
            tb1.Size = New Size(143, 28)
            lb1b.Text = "  21.  Al  enige  tijd  vermoeden  de  agenten  zijn  schuld."
            infinitief.Text = "vermoeden"
        ElseIf lbTel7.Text = "22" Then
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(195, 135)
            tb2.Size = New Size(114, 28)
            tb2.Focus()
            lb2b.Text = "  22.  Dat  nieuws  verbaast  me  helemaal  niet."
            infinitief.Text = "verbazen"
        ElseIf lbTel7.Text = "23" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(205, 180)
            tb3.Size = New Size(91, 28)
            tb3.Focus()
            lb3b.Text = "  23.  Bij  het  spel  verlies  ik  niet  graag."
            infinitief.Text = "verliezen"
        ElseIf lbTel7.Text = "24" Then
            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(52, 225)
            tb4.Size = New Size(141, 28)
            tb4.Focus()
            lb4b.Text = "  24.  Verzenden  je  ouders  ook  nieuwjaarskaarten ?"
            infinitief.Text = "verzenden"
        ElseIf lbTel7.Text = "25" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(65, 270)
            tb5.Size = New Size(116, 28)
            tb5.Focus()
            lb5b.Text = "  25.  Verzamel  jij  ook  zeeschelpjes ?"
            infinitief.Text = "verzamelen"
        ElseIf lbTel7.Text = "26" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(52, 315)
            tb6.Size = New Size(93, 28)
            tb6.Focus()
            lb6b.Text = "  26.  Braadt  je  zus  een  sappige  biefstuk ?"
            infinitief.Text = "braden"
        ElseIf lbTel7.Text = "27" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(123, 360)
            tb7.Size = New Size(135, 28)
            tb7.Focus()
            lb7b.Text = "  27.  Oom  bewondert  mijn  kunstige  tekening."
            infinitief.Text = "bewonderen"
        ElseIf lbTel7.Text = "28" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(198, 405)
            tb8.Size = New Size(120, 28)
            tb8.Focus()
            lb8b.Text = "  28.  In  de  bank  verwondt  de  gangster  de  directeur."
            infinitief.Text = "verwonden"
        ElseIf lbTel7.Text = "29" Then
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(218, 450)
            tb9.Size = New Size(150, 28)
            tb9.Focus()
            lb9b.Text = "  29.  Mijn  vrienden  vergezellen  mij."
            infinitief.Text = "vergezellen"
        ElseIf lbTel7.Text = "30" Then
            pv2.Location = New Point(280, 5)
            pv3.Location = New Point(196, 5)
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(94, 495)
            tb10.Size = New Size(108, 28)
            tb10.Focus()
            lb10b.Text = "  30.  Er  woeden  hevige  stormen  boven  Europa."
            infinitief.Text = "woeden"
        End If

        ' Page change for parts 6 and 7 at items 11 and 21. It runs after the item block above has
        ' placed and coloured tb1. It tests the unsuffixed counter, so it must come before the
        ' renaming that follows.
        If lbTel6.Text = "11" Or lbTel6.Text = "21" Or
            lbTel7.Text = "11" Or lbTel7.Text = "21" Then
            ' tb1 is left out on purpose. It was made the active box for the new page a few lines
            ' up, and resetting it would take away its highlight.
            tb2.BackColor = Color.LemonChiffon
            ' Only the box colours are reset to LemonChiffon here; tb2 to tb10 keep their Location
            ' and Size from the last page until their own item moves them again.
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LemonChiffon
            tb6.BackColor = Color.LemonChiffon
            tb7.BackColor = Color.LemonChiffon
            tb8.BackColor = Color.LemonChiffon
            tb9.BackColor = Color.LemonChiffon
            tb10.BackColor = Color.LemonChiffon

            ' lb1b is missing from this list for the same reason tb1 keeps its colour: the item
            ' block earlier in the tick has already written the first sentence of the new page
            ' into it.
            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""

            ' tb1 is emptied even though its colour is kept. Whatever the pupil typed for item 10
            ' or 20 would otherwise still be in the first box when it is reused for item 11 or 21.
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

            ' pv1 to pv3 are emptied together with the boxes, so nothing from the previous page
            ' stays in them.
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
            tb1.Focus()
        End If
        ' Marks the page change as done so a repeated tick with the same counter does not wipe the
        ' page again. Only one counter is renamed, in the same order as the tests above.
        If lbTel6.Text = "11" Then
            ' After this rename, the part 6 and part 7 item chains no longer match, since none of
            ' them tests "11-" or "21-". A repeated tick on the same value therefore lays out
            ' nothing and leaves the new page as it is.
            lbTel6.Text = "11-"
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "21-"
        ElseIf lbTel7.Text = "11" Then
            ' The part 7 renames are ElseIf branches of part 6. On a tick where both counters held
            ' a page value, only the part 6 counter would get its suffix.
            lbTel7.Text = "11-"
        ElseIf lbTel7.Text = "21" Then
            lbTel7.Text = "21-"
        End If

        ' End of a part: 31 for the one-sentence-per-item parts (1, 2, 6, 7), 60 for the
        ' three-step parts (3 to 5). In VB And binds tighter than Or, so each line is one complete
        ' condition. op starts at Totaal and rises by one per mistake, so op − Totaal is the
        ' number of mistakes. A part is failed at four or more mistakes in the 30-item parts (op ≥
        ' 34) and at five or more in the 60-step parts (op ≥ 65).
        If lbTel1.Text = "31" And Totaal = "30" And op >= "34" Or
            lbTel2.Text = "31" And Totaal = "30" And op >= "34" Or
            lbTel3.Text = "60" And Totaal = "60" And op >= "65" Or
            lbTel4.Text = "60" And Totaal = "60" And op >= "65" Or
            lbTel5.Text = "60" And Totaal = "60" And op >= "65" Or
            lbTel6.Text = "31" And Totaal = "30" And op >= "34" Or
            lbTel7.Text = "31" And Totaal = "30" And op >= "34" Then
            ' "-" marks a failed part. This value is what gets recorded just below, so it has to
            ' be set before the record is written.
            voldoende.Text = "-"
            ' The panel is shown in both the fail and the pass branch. Which picture and message
            ' appear on it is decided by the separate ladder at the end of the handler.
            evaluatiepanel.Visible = True
            ' Sound files are read from a fixed path on drive C. Setting URL on the Media Player
            ' control loads the file, and with the control's default autoStart it starts playing
            ' at once.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "31" Or lbTel2.Text = "31" Or
            lbTel3.Text = "60" Or lbTel4.Text = "60" Or lbTel5.Text = "60" Or
           lbTel6.Text = "31" Or lbTel7.Text = "31" Then
            ' "+" marks a passed part.
            voldoende.Text = "+"
            ' The pass branch does not look at op. Any finished part that does not meet the full
            ' fail condition, including one whose Totaal differs from 30 or 60, lands here with
            ' "+". For example, part 3 at 60 with op = 64 fails the first test and passes this
            ' one.
            evaluatiepanel.Visible = True
            ' The two branches differ only in the mark, the sound file and nothing else. The panel
            ' is made visible the same way in both.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' The result is stored only once the part is complete, using the pass mark set just above.
        ' The first argument names the part and its exercise type, so stored results can be told
        ' apart per part. Goed and Fout are passed as they stand at this moment.
        If lbTel1.Text = "31" Then
            ' The ElseIf chain follows the same part order as the tests above, so at most one
            ' record is written per tick, even if two counters were at their end value together.
            resultaat_invoegen("1-PV-TT-HERHALING -- op pv klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "31" Then
            resultaat_invoegen("2-PV-TT-HERHALING -- op pv klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "60" Then
            ' Parts 3 to 5 end at 60 rather than 31, matching their three-steps-per-sentence
            ' counter. Their first argument says "pv samenstellen", where parts 1 and 2 say "op pv
            ' klikken" and parts 6 and 7 say "pv invullen".
            resultaat_invoegen("3-PV-TT-HERHALING -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "60" Then
            resultaat_invoegen("4-PV-TT-HERHALING -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel5.Text = "60" Then
            resultaat_invoegen("5-PV-TT-HERHALING -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel6.Text = "31" Then
            ' tbFam.Text and tbNaam.Text are read at the moment of the call, so the stored record
            ' uses whatever those boxes hold when the part ends.
            resultaat_invoegen("6-PV-TT-HERHALING -- pv invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel7.Text = "31" Then
            resultaat_invoegen("7-PV-TT-HERHALING -- pv invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        ' The message ladder uses the same numbers as the pass test. For the 30-item parts, op 30
        ' means no mistakes, 31 means one (picBlij), 32 or 33 means two or three (picFier), and 34
        ' or more means fail (picSip). Each pass sends the pupil to the next menu number, and each
        ' fail sends the pupil back to the same one.
        If lbTel1.Text = "31" And Totaal = "30" And op = "30" Then
            ' The ladder tests op for exact values, not ranges, up to the fail threshold. If
            ' Totaal does not equal the part's length, no rung matches, and the panel opens with
            ' the mark but with no picture or message set here.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "31" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "31" And Totaal = "30" And op = "32" Then
            ' Two and three mistakes share picFier in the 30-item parts. Only the wording of lbEv1
            ' separates them.
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "31" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "31" And Totaal = "30" And op >= "34" Then
            ' The fail rung repeats the op ≥ 34 test used for the "-" mark. The picture shown and
            ' the stored mark therefore agree for a 30-item part.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "31" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "31" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "31" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "31" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "31" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "60" And Totaal = "60" And op = "60" Then
            ' The 60-step parts get one extra passing rung compared with the 30-item parts: op
            ' values 60 to 64 pass, because their fail threshold is 65 rather than 34.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "60" And Totaal = "60" And op = "61" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "60" And Totaal = "60" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "60" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "60" And Totaal = "60" And op = "64" Then
            ' Four mistakes only occur as a passing rung in parts 3 to 5. In parts 1, 2, 6 and 7,
            ' op = 34 already falls in the fail rung.
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "60" And Totaal = "60" And op >= "65" Then
            ' As with the 30-item parts, the fail rung uses the same op ≥ 65 test as the "-" mark
            ' set earlier, and it sends the pupil back to menu number 3.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf lbTel4.Text = "60" And Totaal = "60" And op = "60" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "60" And Totaal = "60" And op = "61" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "60" And Totaal = "60" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "60" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "60" And Totaal = "60" And op = "64" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "60" And Totaal = "60" And op >= "65" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        ElseIf lbTel5.Text = "60" And Totaal = "60" And op = "60" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "60" And Totaal = "60" And op = "61" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "60" And Totaal = "60" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "60" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "60" And Totaal = "60" And op = "64" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "60" And Totaal = "60" And op >= "65" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."
        ElseIf lbTel6.Text = "31" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "31" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "31" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "31" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "31" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."
        ElseIf lbTel7.Text = "31" And Totaal = "30" And op = "30" Then
            ' Part 7 is the last part in the menu order. Its passing rungs end the sequence
            ' instead of pointing to a next number.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            ' "Je mag stoppen." appears on every passing rung of part 7, where every other part's
            ' passing rungs name the next menu number.
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel7.Text = "31" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel7.Text = "31" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel7.Text = "31" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel7.Text = "31" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' A failed part 7 points back to its own number, 7, like every other fail rung, and
            ' the panel with picSip stays the only result shown for the part.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."
        End If

    End Sub

End Class
