' Each Timer2000 tick moves a Dutch finite-verb exercise on by one step. It clears the last
' feedback picture, loads the next sentence, verb part or input box for whichever of four rounds
' is running, and closes a finished round. Each round has its own counter label, lbTel1 to lbTel4,
' and every action is chosen by matching that label's text. A "-" suffix is written back so that a
' one-time setup does not repeat. Goed, Fout, op and Totaal are only read here, and at a round's
' end they decide the mark, the sound, the message and the record passed to resultaat_invoegen.
Partial Public Class pv_tt_wuiven
    Inherits System.Windows.Forms.Form

    
    ''' <summary>
    ''' The blocks run in a fixed order within one tick: feedback clear, then the lbTel1 halfway
    ''' reset and sentence loader, then lbTel2 setup and step focus, then the same for lbTel3, then
    ''' the lbTel4 box setup and its halfway reset, and last the end-of-round mark, save and
    ''' message. Later blocks can overwrite controls that earlier ones set. No counter is
    ''' incremented here; the only writes to the counters are the "-" suffixes.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Stopping the timer first means each enable gives a single pass, so the screen moves on
        ' once per answer.
        Timer2000.Enabled = False

        ' Only the first visible feedback picture is cleared, with goed2 checked before goed1 and
        ' goed3. The goed3 case also returns the part boxes to their input color.
        If goed2.Visible = True Then
            ' goed1 is paired with raad1, while goed2 and goed3 both hide raad2. If two goed
            ' pictures are visible at once, the second one stays until a later tick.
            goed2.Visible = False
            raad2.Visible = False
        ElseIf goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            raad2.Visible = False
            ' Only this branch gives the five part boxes their input color back. A color set on
            ' them elsewhere survives a goed1 or goed2 clear.
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        End If

        ' Halfway through the 20-sentence round, the ten rows are reused for sentences 11 to 20.
        ' This must run before the sentence loader below. The "-" it appends is what the "11-"
        ' branch there matches, so the reset runs once and sentence 11 lands in row 1. Rows 2 to
        ' 10 are hidden and emptied until their sentence comes up.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "11-"
            ' Answer labels in all ten rows go back to blue, and every sentence row goes back to
            ' LemonChiffon, which undoes any color left from the first half. Row 1 is not hidden
            ' or emptied, because the loader below writes sentence 11 into it in this same tick.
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
            ' Rows sit 45 pixels apart, with row n at y = 10 + 45(n-1), so row 10 is at 415. The x
            ' and width place each answer label over the verb inside its sentence, and these are
            ' the values for sentences 11 to 20.
            lb1a.Location = New System.Drawing.Point(48, 10)
            lb1a.Size = New System.Drawing.Size(77, 28)
            lb2a.Location = New System.Drawing.Point(167, 55)
            lb2a.Size = New System.Drawing.Size(85, 28)
            lb3a.Location = New System.Drawing.Point(205, 100)
            lb3a.Size = New System.Drawing.Size(97, 28)
            lb4a.Location = New System.Drawing.Point(181, 145)
            lb4a.Size = New System.Drawing.Size(95, 28)
            lb5a.Location = New System.Drawing.Point(280, 190)
            lb5a.Size = New System.Drawing.Size(70, 28)
            lb6a.Location = New System.Drawing.Point(110, 235)
            lb6a.Size = New System.Drawing.Size(78, 28)
            lb7a.Location = New System.Drawing.Point(236, 280)
            lb7a.Size = New System.Drawing.Size(122, 28)
            lb8a.Location = New System.Drawing.Point(197, 325)
            lb8a.Size = New System.Drawing.Size(115, 28)
            lb9a.Location = New System.Drawing.Point(48, 370)
            lb9a.Size = New System.Drawing.Size(120, 28)
            lb10a.Location = New System.Drawing.Point(205, 415)
            lb10a.Size = New System.Drawing.Size(91, 28)
            ' For example, row 5 stays hidden until lbTel1 reads 15. At that point the loader
            ' shows lb5 and lb5a with sentence 15, at the position set for lb5a above.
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

        ' Counter n shows sentence n in row ((n-1) mod 10) + 1, so 14 goes in row 4. Sentence 1 is
        ' not loaded here.
        If lbTel1.Text = "2" Then
            ' Each branch shows row n's sentence label and its answer label. The answer label gets
            ' the finite verb exactly as it is written in that sentence, capital letter included,
            ' as with Bederf for sentence 8. A counter of 1 or 21 matches no branch here.
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  2.  De  paarden  draven  door  de  dreef."
            lb2a.Text = "draven"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  3.  Vroeg  of  laat  sterft  iedereen."
            lb3a.Text = "sterft"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  4.  Echt,  leeft  jouw  hond  al  zo  lang ?"
            lb4a.Text = "leeft"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  5.  In  dat  donker  bos  durf  ik  niet."
            lb5a.Text = "durf"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  6.  Morgen  schrijven  we  een  brief  aan  de  sint."
            lb6a.Text = "schrijven"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  7.  In  het  zwembad  beleven  de  kinderen  veel  pret."
            lb7a.Text = "beleven"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  8.  Bederf  je  zo  zijn  eetlust  niet ?"
            lb8a.Text = "Bederf"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  9.  Geloven  jullie  zijn  gek  verhaal ?"
            lb9a.Text = "Geloven"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "10.  Die  grote  bengel  verdrijft  de  ganzen."
            lb10a.Text = "verdrijft"
        ElseIf lbTel1.Text = "11-" Then
            ' Row 1 was left visible by the reset above, so only its two texts change. lb1a keeps
            ' the position and size the reset just gave it.
            lb1.Text = "  11.  Reis  jij  graag  naar  verre  landen ?"
            lb1a.Text = "Reis"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Visible = True
            lb2.Visible = True
            ' From 12 on, rows 2 to 10 become visible again with the answer-label position and
            ' width that the halfway reset set for them.
            lb2.Text = "  12.  Mijn  hart  bonst  van  het  schrikken."
            lb2a.Text = "bonst"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  13.  Die  mannen  vrezen  geen  enkel  gevaar."
            lb3a.Text = "vrezen"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  14.  In  die  wei  grazen  wel  dertig  koeien."
            lb4a.Text = "grazen"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  15.  Op  de  speelplaats  nies  ik  voortdurend."
            lb5a.Text = "nies"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  16.  Wie  leest  elke  week  een  boek ?"
            lb6a.Text = "leest"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  17.  Met  die  koude  bevriezen  mijn  voeten  bijna."
            lb7a.Text = "bevriezen"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  18.  Dat  nieuws  verbaast  me  helemaal  niet."
            lb8a.Text = "verbaast"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  19.  Omhelst  de  kleuter  zijn  lieve  oma ?"
            lb9a.Text = "Omhelst"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "  20.  Bij  het  spel  verlies  ik  niet  graag."
            lb10a.Text = "verlies"
        End If

        ' Values 6, 11, ... 46 are the first step of sentences 2 to 10, and this block loads that
        ' sentence and its base verb. The "-" suffix stops it from matching again on a later tick
        ' before the counter moves on. None of the step lists below contain these values, so the
        ' suffix changes no branch there.
        If lbTel2.Text = "6" Then
            lbTel2.Text = "6-"
            ' The x and width of pv1a follow where the verb stands in zin's sentence text, and y
            ' stays 330. Rewording a sentence means re-measuring both.
            pv1a.Location = New System.Drawing.Point(198, 330)
            pv1a.Size = New System.Drawing.Size(94, 28)
            ' infini holds the verb's base form and zin shows the whole sentence. stam1a is
            ' emptied so the first part is typed fresh. The other part boxes and pv1a are not
            ' emptied here but by the Goed branch below, when Goed is a multiple of 5.
            infini.Text = "draven"
            zin.Text = "  2.  De  paarden  draven  door  de  dreef."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "11-"
            pv1a.Location = New System.Drawing.Point(219, 330)
            pv1a.Size = New System.Drawing.Size(72, 28)
            infini.Text = "sterven"
            zin.Text = "  3.  Vroeg  of  laat  sterft  iedereen."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "16-"
            pv1a.Location = New System.Drawing.Point(120, 330)
            pv1a.Size = New System.Drawing.Size(72, 28)
            infini.Text = "leven"
            zin.Text = "  4.  Echt,  leeft  jouw  hond  al  zo  lang ?"
            stam1a.Text = ""
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "21-"
            pv1a.Location = New System.Drawing.Point(278, 330)
            pv1a.Size = New System.Drawing.Size(65, 28)
            infini.Text = "durven"
            zin.Text = "  5.  In  dat  donker  bos  durf  ik  niet."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "26" Then
            ' 26 equals 5 × (6 − 1) + 1, so this is the first step of sentence 6, and schrijven is
            ' loaded with a pv1a 110 pixels wide.
            lbTel2.Text = "26-"
            pv1a.Location = New System.Drawing.Point(152, 330)
            pv1a.Size = New System.Drawing.Size(110, 28)
            infini.Text = "schrijven"
            zin.Text = "  6.  Morgen  schrijven  we  een  brief  aan  de  sint."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "31-"
            pv1a.Location = New System.Drawing.Point(252, 330)
            pv1a.Size = New System.Drawing.Size(107, 28)
            infini.Text = "beleven"
            zin.Text = "  7.  In  het  zwembad  beleven  de  kinderen  veel  pret."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "36-"
            ' Sentences 8 and 9 both start with their verb, so pv1a is given the same x of 53 for
            ' both. Only the width differs, 95 against 110.
            pv1a.Location = New System.Drawing.Point(53, 330)
            pv1a.Size = New System.Drawing.Size(95, 28)
            infini.Text = "bederven"
            zin.Text = "  8.  Bederf  je  zo  zijn  eetlust  niet ?"
            stam1a.Text = ""
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "41-"
            pv1a.Location = New System.Drawing.Point(53, 330)
            pv1a.Size = New System.Drawing.Size(110, 28)
            infini.Text = "geloven"
            zin.Text = "  9.  Geloven  jullie  zijn  gek  verhaal ?"
            stam1a.Text = ""
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "46-"
            pv1a.Location = New System.Drawing.Point(257, 330)
            pv1a.Size = New System.Drawing.Size(101, 28)
            infini.Text = "verdrijven"
            zin.Text = "10.  Die  grote  bengel  verdrijft  de  ganzen."
            stam1a.Text = ""
        End If


        ' The lbTel2 round runs five steps per sentence over ten sentences, so the counter goes 1
        ' to 50 and sentence n starts at 5(n-1)+1 (sentence 3 at 11). The remainder mod 5 picks
        ' the part to type: 2 the first ending, 3 the second stem, 4 the second ending, 0 the
        ' whole finite verb. This first test compares text, not numbers. "2", "10" and "6-" all
        ' sort above "1", while "1" and an empty counter do not, so the very first step never
        ' takes it. It is tested before the step branches, so a Goed value that is a multiple of 5
        ' wins over them. It then clears every part box for a fresh sentence.
        If (lbTel2.Text > "1" And Goed = "5") Or (lbTel2.Text > "1" And Goed = "10") Or (lbTel2.Text > "1" And Goed = "15") Or (lbTel2.Text > "1" And Goed = "20") Or (lbTel2.Text > "1" And Goed = "25") Or (lbTel2.Text > "1" And Goed = "30") Or (lbTel2.Text > "1" And Goed = "35") Or (lbTel2.Text > "1" And Goed = "40") Or (lbTel2.Text > "1" And Goed = "45") Or (lbTel2.Text > "1" And Goed = "50") Then
            ' A new sentence begins with the first part, so focus goes to stam1a. stam2a, both
            ' ending boxes and pv1a are emptied, and the three x labels are shown again. The step
            ' branches below then hide those labels one at a time.
            stam1a.Focus()
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True

        ElseIf lbTel2.Text = "2" Or lbTel2.Text = "7" Or lbTel2.Text = "12" Or lbTel2.Text = "17" Or lbTel2.Text = "22" Or lbTel2.Text = "27" Or lbTel2.Text = "32" Or lbTel2.Text = "37" Or lbTel2.Text = "42" Or lbTel2.Text = "47" Then
            ' With lbTel2 at 17, sentence 4 began at 16, so this branch hides uitgang1x and gives
            ' uitgang1a focus. Step-1 values such as 1, 6 or 16 appear in none of these lists, so
            ' at a sentence's first step only the Goed branch above can act.
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel2.Text = "3" Or lbTel2.Text = "8" Or lbTel2.Text = "13" Or lbTel2.Text = "18" Or lbTel2.Text = "23" Or lbTel2.Text = "28" Or lbTel2.Text = "33" Or lbTel2.Text = "38" Or lbTel2.Text = "43" Or lbTel2.Text = "48" Then
            ' At step 3 the second stem box is uncovered. uitgang1x stays hidden from step 2 until
            ' the next Goed reset shows it again.
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel2.Text = "4" Or lbTel2.Text = "9" Or lbTel2.Text = "14" Or lbTel2.Text = "19" Or lbTel2.Text = "24" Or lbTel2.Text = "29" Or lbTel2.Text = "34" Or lbTel2.Text = "39" Or lbTel2.Text = "44" Or lbTel2.Text = "49" Then
            ' Step 4 uncovers the second ending. After this step all three x labels are hidden.
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel2.Text = "5" Or lbTel2.Text = "10" Or lbTel2.Text = "15" Or lbTel2.Text = "20" Or lbTel2.Text = "25" Or lbTel2.Text = "30" Or lbTel2.Text = "35" Or lbTel2.Text = "40" Or lbTel2.Text = "45" Or lbTel2.Text = "50" Then
            ' Step 5 asks for the whole finite verb in pv1a, which was moved over the verb when
            ' the sentence loaded. The box is emptied first so that no earlier typing remains.
            pv1a.Text = ""
            pv1a.Focus()
        End If

        ' This uses the same step scheme as the lbTel2 block, with the second set of verbs. Both
        ' blocks write pv1a, infini, zin and stam1a. If both counters matched, the values from
        ' this later block would be the ones left.
        If lbTel3.Text = "6" Then
            lbTel3.Text = "6-"
            ' pv1a keeps y 330 as in the lbTel2 block. Only its x and width change, to line up
            ' with the verb in this round's zin text.
            pv1a.Location = New System.Drawing.Point(167, 330)
            pv1a.Size = New System.Drawing.Size(85, 28)
            infini.Text = "bonzen"
            zin.Text = "  2.  Mijn  hart  bonst  van  het  schrikken."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "11-"
            pv1a.Location = New System.Drawing.Point(205, 330)
            pv1a.Size = New System.Drawing.Size(97, 28)
            infini.Text = "vrezen"
            zin.Text = "  3.  Die  mannen  vrezen  geen  enkel  gevaar"
            stam1a.Text = ""
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "16-"
            pv1a.Location = New System.Drawing.Point(181, 330)
            pv1a.Size = New System.Drawing.Size(95, 28)
            infini.Text = "grazen"
            zin.Text = "  4.  In  die  wei  grazen  wel  dertig  koeien."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "21-"
            pv1a.Location = New System.Drawing.Point(276, 330)
            pv1a.Size = New System.Drawing.Size(70, 28)
            infini.Text = "niezen"
            zin.Text = "  5.  Op  de  speelplaats  nies  ik  voortdurend."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "26-"
            pv1a.Location = New System.Drawing.Point(106, 330)
            pv1a.Size = New System.Drawing.Size(78, 28)
            infini.Text = "lezen"
            zin.Text = "  6.  Wie  leest  elke  week  een  boek ?"
            stam1a.Text = ""
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "31-"
            pv1a.Location = New System.Drawing.Point(236, 330)
            pv1a.Size = New System.Drawing.Size(122, 28)
            infini.Text = "bevriezen"
            zin.Text = "  7.  Met  die  koude  bevriezen  mijn  voeten  bijna"
            stam1a.Text = ""
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "36-"
            pv1a.Location = New System.Drawing.Point(193, 330)
            pv1a.Size = New System.Drawing.Size(115, 28)
            infini.Text = "verbazen"
            zin.Text = "  8.  Dat  nieuws  verbaast  me  helemaal  niet."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "41-"
            ' Sentence 9 of this round also starts with its verb, so pv1a sits near the left edge
            ' at x 48, with width 120.
            pv1a.Location = New System.Drawing.Point(48, 330)
            pv1a.Size = New System.Drawing.Size(120, 28)
            infini.Text = "omhelzen"
            zin.Text = "  9.  Omhelst  de  kleuter  zijn  lieve  oma ?"
            stam1a.Text = ""
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "46-"
            pv1a.Location = New System.Drawing.Point(205, 330)
            pv1a.Size = New System.Drawing.Size(91, 28)
            infini.Text = "verliezen"
            zin.Text = "10.  Bij  het  spel  verlies  ik  niet  graag."
            stam1a.Text = ""
        End If

        ' The same text comparison and branch order apply as in the lbTel2 test above.
        If (lbTel3.Text > "1" And Goed = "5") Or (lbTel3.Text > "1" And Goed = "10") Or (lbTel3.Text > "1" And Goed = "15") Or (lbTel3.Text > "1" And Goed = "20") Or (lbTel3.Text > "1" And Goed = "25") Or (lbTel3.Text > "1" And Goed = "30") Or (lbTel3.Text > "1" And Goed = "35") Or (lbTel3.Text > "1" And Goed = "40") Or (lbTel3.Text > "1" And Goed = "45") Or (lbTel3.Text > "1" And Goed = "50") Then
            ' A Goed value that is a multiple of 5, with lbTel3 above "1", starts a fresh sentence
            ' here. Focus moves to stam1a, the other part boxes and pv1a are emptied, and the x
            ' labels are shown.
            stam1a.Focus()
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True

        ElseIf lbTel3.Text = "2" Or lbTel3.Text = "7" Or lbTel3.Text = "12" Or lbTel3.Text = "17" Or lbTel3.Text = "22" Or lbTel3.Text = "27" Or lbTel3.Text = "32" Or lbTel3.Text = "37" Or lbTel3.Text = "42" Or lbTel3.Text = "47" Then
            ' For example, lbTel3 at 32 is step 2 of sentence 7, so uitgang1a gets focus, just as
            ' with lbTel2.
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel3.Text = "3" Or lbTel3.Text = "8" Or lbTel3.Text = "13" Or lbTel3.Text = "18" Or lbTel3.Text = "23" Or lbTel3.Text = "28" Or lbTel3.Text = "33" Or lbTel3.Text = "38" Or lbTel3.Text = "43" Or lbTel3.Text = "48" Then
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel3.Text = "4" Or lbTel3.Text = "9" Or lbTel3.Text = "14" Or lbTel3.Text = "19" Or lbTel3.Text = "24" Or lbTel3.Text = "29" Or lbTel3.Text = "34" Or lbTel3.Text = "39" Or lbTel3.Text = "44" Or lbTel3.Text = "49" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel3.Text = "5" Or lbTel3.Text = "10" Or lbTel3.Text = "15" Or lbTel3.Text = "20" Or lbTel3.Text = "25" Or lbTel3.Text = "30" Or lbTel3.Text = "35" Or lbTel3.Text = "40" Or lbTel3.Text = "45" Or lbTel3.Text = "50" Then
            pv1a.Text = ""
            pv1a.Focus()
        End If

        ' In this round, box tbN covers the verb in row N at y = 90 + 45(N-1), so tb10 is at 495.
        ' Focus and the highlight color mark the box to fill. The x and width must match the
        ' verb's spot in the sentence label of that row.
        If lbTel4.Text = "2" Then
            ' pv2 and pv3 are moved between fixed horizontal spots on some sentences only.
            ' Sentences that don't set them, such as 4, 5 and 7, leave them where the last branch
            ' that did set them put them.
            pv2.Location = New System.Drawing.Point(283, 5)
            pv3.Location = New System.Drawing.Point(196, 5)
            ' Boxes highlighted in earlier steps are not recolored here. Every box used in the
            ' first half keeps PaleGoldenrod until the halfway reset returns tb2 to tb10 to
            ' LemonChiffon.
            tb2.Focus()
            tb2.BackColor = Color.PaleGoldenrod
            ' tb2 sits at y 135, which is 90 + 45, one row below tb1. Its x and width cover draven
            ' in the text of lb2b.
            tb2.Location = New System.Drawing.Point(198, 135)
            tb2.Size = New System.Drawing.Size(94, 28)
            lb2b.Text = "  2.  De  paarden  draven  door  de  dreef."
            infinitief.Text = "draven"
        ElseIf lbTel4.Text = "3" Then
            pv2.Location = New System.Drawing.Point(196, 5)
            pv3.Location = New System.Drawing.Point(215, 5)
            tb3.Focus()
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New System.Drawing.Point(219, 180)
            tb3.Size = New System.Drawing.Size(72, 28)
            lb3b.Text = "  3.  Vroeg  of  laat  sterft  iedereen."
            infinitief.Text = "sterven"
        ElseIf lbTel4.Text = "4" Then
            ' Sentence 4 only moves and highlights its box and leaves pv2 and pv3 where sentence 3
            ' placed them.
            tb4.Focus()
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New System.Drawing.Point(110, 225)
            tb4.Size = New System.Drawing.Size(72, 28)
            lb4b.Text = "  4.  Echt,  leeft  jouw  hond  al  zo  lang ?"
            infinitief.Text = "leven"
        ElseIf lbTel4.Text = "5" Then
            tb5.Focus()
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New System.Drawing.Point(268, 270)
            tb5.Size = New System.Drawing.Size(65, 28)
            lb5b.Text = "  5.  In  dat  donker  bos  durf  ik  niet."
            infinitief.Text = "durven"
        ElseIf lbTel4.Text = "6" Then
            pv2.Location = New System.Drawing.Point(283, 5)
            pv3.Location = New System.Drawing.Point(196, 5)
            tb6.Focus()
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New System.Drawing.Point(142, 315)
            tb6.Size = New System.Drawing.Size(110, 28)
            lb6b.Text = "  6.  Morgen  schrijven  we  een  brief  aan  de  sint."
            infinitief.Text = "schrijven"
        ElseIf lbTel4.Text = "7" Then
            tb7.Focus()
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New System.Drawing.Point(242, 360)
            tb7.Size = New System.Drawing.Size(107, 28)
            lb7b.Text = "  7.  In  het  zwembad  beleven  de  kinderen  veel  pret."
            infinitief.Text = "beleven"
        ElseIf lbTel4.Text = "8" Then
            pv2.Location = New System.Drawing.Point(196, 5)
            pv3.Location = New System.Drawing.Point(215, 5)
            tb8.Focus()
            tb8.BackColor = Color.PaleGoldenrod
            ' tb8 and tb9 both start at x 43 because their verbs open the sentence.
            tb8.Location = New System.Drawing.Point(43, 405)
            tb8.Size = New System.Drawing.Size(95, 28)
            lb8b.Text = "  8.  Bederf  je  zo  zijn  eetlust  niet ?"
            infinitief.Text = "bederven"
        ElseIf lbTel4.Text = "9" Then
            pv2.Location = New System.Drawing.Point(283, 5)
            pv3.Location = New System.Drawing.Point(196, 5)
            tb9.Focus()
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New System.Drawing.Point(43, 450)
            tb9.Size = New System.Drawing.Size(110, 28)
            lb9b.Text = "  9.  Geloven  jullie  zijn  gek  verhaal ?"
            infinitief.Text = "geloven"
        ElseIf lbTel4.Text = "10" Then
            pv2.Location = New System.Drawing.Point(196, 5)
            pv3.Location = New System.Drawing.Point(215, 5)
            tb10.Focus()
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New System.Drawing.Point(247, 495)
            tb10.Size = New System.Drawing.Size(101, 28)
            lb10b.Text = "10.  Die  grote  bengel  verdrijft  de  ganzen."
            infinitief.Text = "verdrijven"
        ElseIf lbTel4.Text = "11" Then
            ' tb1 is placed here while the counter still reads "11". The half-round reset below
            ' runs next in the same tick.
            tb1.Focus()
            tb1.BackColor = Color.PaleGoldenrod
            ' The x of 48 and width of 77 match those given to lb1a in the lbTel1 halfway reset,
            ' and both cover Reis in sentence 11.
            tb1.Location = New System.Drawing.Point(48, 90)
            tb1.Size = New System.Drawing.Size(77, 28)
            lb1b.Text = "  11.  Reis  jij  graag  naar  verre  landen ?"
            infinitief.Text = "reizen"
        ElseIf lbTel4.Text = "12" Then
            ' In the second half, tb2 to tb10 come back from the 1-by-1 spot at (3,0) only because
            ' these branches set both location and size. Without the size line, a box would stay 1
            ' by 1.
            tb2.Focus()
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New System.Drawing.Point(167, 135)
            tb2.Size = New System.Drawing.Size(85, 28)
            lb2b.Text = "  12.  Mijn  hart  bonst  van  het  schrikken."
            infinitief.Text = "bonzen"
        ElseIf lbTel4.Text = "13" Then
            pv2.Location = New System.Drawing.Point(283, 5)
            pv3.Location = New System.Drawing.Point(196, 5)
            tb3.Focus()
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New System.Drawing.Point(205, 180)
            tb3.Size = New System.Drawing.Size(97, 28)
            lb3b.Text = "  13.  Die  mannen  vrezen  geen  enkel  gevaar."
            infinitief.Text = "vrezen"
        ElseIf lbTel4.Text = "14" Then
            tb4.Focus()
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New System.Drawing.Point(178, 225)
            tb4.Size = New System.Drawing.Size(95, 28)
            lb4b.Text = "  14.  In  die  wei  grazen  wel  dertig  koeien."
            infinitief.Text = "grazen"
        ElseIf lbTel4.Text = "15" Then
            pv2.Location = New System.Drawing.Point(196, 5)
            pv3.Location = New System.Drawing.Point(215, 5)
            tb5.Focus()
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New System.Drawing.Point(280, 270)
            tb5.Size = New System.Drawing.Size(70, 28)
            lb5b.Text = "  15.  Op  de  speelplaats  nies  ik  voortdurend."
            infinitief.Text = "niezen"
        ElseIf lbTel4.Text = "16" Then
            tb6.Focus()
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New System.Drawing.Point(108, 315)
            tb6.Size = New System.Drawing.Size(78, 28)
            lb6b.Text = "  16.  Wie  leest  elke  week  een  boek ?"
            infinitief.Text = "lezen"
        ElseIf lbTel4.Text = "17" Then
            pv2.Location = New System.Drawing.Point(283, 5)
            pv3.Location = New System.Drawing.Point(196, 5)
            tb7.Focus()
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New System.Drawing.Point(236, 360)
            tb7.Size = New System.Drawing.Size(122, 28)
            lb7b.Text = "  17.  Met  die  koude  bevriezen  mijn  voeten  bijna."
            infinitief.Text = "bevriezen"
        ElseIf lbTel4.Text = "18" Then
            pv2.Location = New System.Drawing.Point(194, 5)
            pv3.Location = New System.Drawing.Point(215, 5)
            tb8.Focus()
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New System.Drawing.Point(193, 405)
            tb8.Size = New System.Drawing.Size(115, 28)
            lb8b.Text = "  18.  Dat  nieuws  verbaast  me  helemaal  niet."
            infinitief.Text = "verbazen"
        ElseIf lbTel4.Text = "19" Then
            tb9.Focus()
            tb9.BackColor = Color.PaleGoldenrod
            ' tb9 for sentence 19 uses x 48 and width 120, the same values given to pv1a for
            ' omhelzen in the lbTel3 block.
            tb9.Location = New System.Drawing.Point(48, 450)
            tb9.Size = New System.Drawing.Size(120, 28)
            lb9b.Text = "  19.  Omhelst  de  kleuter  zijn  lieve  oma ?"
            infinitief.Text = "omhelzen"
        ElseIf lbTel4.Text = "20" Then
            tb10.Focus()
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New System.Drawing.Point(205, 495)
            tb10.Size = New System.Drawing.Size(91, 28)
            lb10b.Text = "  20.  Bij  het  spel  verlies  ik  niet  graag."
            infinitief.Text = "verliezen"
        End If

        ' This runs after the block above has already set up tb1 for sentence 11. Boxes 2 to 10
        ' are shrunk to 1 by 1 at (3,0) instead of being hidden. All boxes, their sentences and
        ' pv1 to pv3 are emptied for the second half. The "-" keeps this reset from repeating.
        If lbTel4.Text = "11" Then
            lbTel4.Text = "11-"
            ' tb1 is given PaleGoldenrod again so it keeps the highlight the branch above gave it.
            ' Its text is still emptied further down along with the other boxes.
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
            ' lb1b is not cleared, since the lbTel4 branch for 11 above has just written sentence
            ' 11 into it.
            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""
            ' tb1 is emptied with the rest, so the box just made ready for sentence 11 starts
            ' blank.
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
            ' pv1, pv2 and pv3 are emptied, but their positions stay as sentence 10 left them.
            ' Sentences 11 and 12 don't move pv2 or pv3, so those two sentences use sentence 10's
            ' spots.
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
        End If

        ' And binds tighter than Or, so each counter is tested with its own Totaal and limit. The
        ' messages below treat op minus Totaal as the number of mistakes. So 23 means three
        ' mistakes on 20 sentences, and 55 means five on 50 steps. Reaching the limit sets "-"
        ' with one sound. Any other finished round sets "+" with another.
        If lbTel1.Text = "21" And Totaal = "20" And op >= "23" Or lbTel2.Text = "51" And Totaal = "50" And op >= "55" Or lbTel3.Text = "51" And Totaal = "50" And op >= "55" Or lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            ' Example: with lbTel2 at 51, Totaal at 50 and op at 57, the first test holds (seven
            ' mistakes) and voldoende gets "-". With op at 52, only the ElseIf holds and voldoende
            ' gets "+".
            voldoende.Text = "-"
            ' evaluatiepanel is shown in both branches. The picture and the messages inside it are
            ' set by the last block of this method.
            evaluatiepanel.Visible = True
            ' Assigning URL starts playback when the player's autoStart is on. The path is
            ' absolute.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "51" Or lbTel3.Text = "51" Or lbTel4.Text = "21" Then
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        ' voldoende.Text is stored as the result, so the block above must set it first. Each title
        ' names which of the four exercises is being saved. A round is saved only when its end
        ' counter and Totaal both match.
        If lbTel1.Text = "21" And Totaal = "20" Then
            ' Only one save runs per tick, because the tests form an ElseIf chain with lbTel1
            ' checked first. The record holds the exercise title, tbFam.Text and tbNaam.Text,
            ' Goed, Fout and the "+" or "-" mark.
            resultaat_invoegen("1-PV TT WUIVEN EN REIZEN -- op pv klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "51" And Totaal = "50" Then
            resultaat_invoegen("2-PV TT WUIVEN -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "51" And Totaal = "50" Then
            resultaat_invoegen("3-PV TT REIZEN -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("4-PV TT WUIVEN EN REIZEN -- pv invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        ' The praise depends on the mistake count, op minus Totaal. A pass points to the next menu
        ' number and a fail back to the same one. The 20-sentence rounds pass with up to two
        ' mistakes and the 50-step rounds with up to four. The last exercise ends a pass with
        ' permission to stop.
        If lbTel1.Text = "21" And Totaal = "20" And op = "20" Then
            ' In the 20-sentence rounds, op 20 means no mistakes and shows picBlij, op 21 and 22
            ' show picFier, and op 23 or more shows picSip with the same menu number again. The
            ' picSip test uses the same condition as the "-" test above, so in these rounds picSip
            ' comes with a "-" mark.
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
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "50" Then
            ' In the 50-step rounds, a single mistake (op 51) still shows picBlij, unlike in the
            ' 20-sentence rounds, and up to four mistakes (op 54) pass with picFier.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "51" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "53" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "54" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op >= "55" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "50" Then
            ' lbTel3 uses the same op thresholds and pictures as lbTel2. On a pass it points on to
            ' menu number 4 instead of 3.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "51" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "53" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "54" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op >= "55" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "20" Then
            ' The lbTel4 round has no next menu number. A pass ends with permission to stop, and a
            ' fail sends the user back to number 4.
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
            ' picBlij, picFier and picSip are only made visible in this method and never hidden,
            ' so a picture shown at a round's end stays visible until some other code hides it.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If
    End Sub
End Class
