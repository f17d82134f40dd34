' Drives a Dutch past-participle drill that runs four exercises on one form, each tracked by a
' counter label (lbTel1 to lbTel4) whose text encodes progress. This tick handler fires once after
' an answer's feedback is shown, then advances whichever exercise is active by reading and
' rewriting those counter texts. It shows the next sentence, moves and resizes the answer boxes to
' sit over that sentence's participle, and sets which input gets focus. Exercises 2 and 3 share
' one set of input fields. When a counter reaches its end value, the handler rates the result
' against Totaal and op, records it through resultaat_invoegen and shows the evaluation panel.
Partial Public Class deelwoord1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs a fixed sequence of separate If blocks rather than one Select, so more than one block
    ''' can act in the same tick. Several blocks rely on an earlier block having just rewritten a
    ''' counter text, so the order of the blocks must be kept. Goed, Fout, Totaal and op are read
    ''' here but never assigned in this handler.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Switched off first so each arming of Timer2000 yields a single tick; everything below is
        ' done inside that one call.
        Timer2000.Enabled = False
        ' Only the first visible feedback label among goed2, goed1 and goed3 is cleared, each
        ' together with its matching raad label, so one tick undoes one piece of feedback.
        If goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
        ElseIf goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            raad2.Visible = False
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            stam3a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        End If
        ' Turns exercise 1 to its second page of ten sentences. The counter is rewritten to "11-"
        ' so this block cannot run again on a later tick, and so that the chain below picks the
        ' "11-" branch in this same tick. Trace: the counter reads "11", this block blanks rows 2
        ' to 10, and then the chain writes sentence 11 into row 1.
        If lbTel1.Text = "11" Then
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
            ' The lbNa answer labels are re-placed for sentences 11 to 20. Their x positions and
            ' widths equal those used for tb1 to tb10 in exercise 4's sentences 11 to 20 (for
            ' example 317 and 102 for row 1). Their y values start at 10 and step by 45 per row.
            lb1a.Location = New Point(317, 10)
            lb1a.Size = New Size(102, 25)
            lb2a.Location = New Point(423, 55)
            lb2a.Size = New Size(85, 25)
            lb3a.Location = New Point(303, 100)
            lb3a.Size = New Size(94, 25)
            lb4a.Location = New Point(229, 145)
            lb4a.Size = New Size(112, 25)
            lb5a.Location = New Point(392, 190)
            lb5a.Size = New Size(128, 25)
            lb6a.Location = New Point(290, 235)
            lb6a.Size = New Size(105, 25)
            lb7a.Location = New Point(343, 280)
            lb7a.Size = New Size(94, 25)
            lb8a.Location = New Point(380, 325)
            lb8a.Size = New Size(106, 25)
            lb9a.Location = New Point(350, 370)
            lb9a.Size = New Size(83, 25)
            lb10a.Location = New Point(353, 415)
            lb10a.Size = New Size(93, 25)
            ' Rows 2 to 10 are hidden and emptied so that counter values 12 to 20 can bring them
            ' back one at a time. Row 1 stays visible and only has its text replaced.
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
        ' Reveals one sentence row per counter value together with its participle in the matching
        ' lbNa label. Values 2 to 10 use rows 2 to 10. "11-" reuses row 1, and values 12 to 20
        ' reuse rows 2 to 10, so the row is the counter minus 10.
        If lbTel1.Text = "2" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "   2.  Mijn  zusje  heeft gisteren  haar  hand  verbrand  aan de kookpan."
            lb2a.Text = "verbrand"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "   3.  Dat  had  ik  van  jou  niet  verwacht , hoor."
            lb3a.Text = "verwacht"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "   4.  Hoeveel  tijd  heb  je  besteed  aan  je  huistaak ?"
            lb4a.Text = "besteed"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "   5.  Heb  je  nu  al  beslist  met  wie  je  meedoet ?"
            lb5a.Text = "beslist"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "   6.  Het  is  Koen  gelukt  om  over  die gracht  te  springen."
            lb6a.Text = "gelukt"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "   7.  Weet  je  al  wie  de  brand  veroorzaakt  heeft ?"
            lb7a.Text = "veroorzaakt"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "   8.  Onze  auto  is  zwaar  beschadigd  door  dat  ongeval."
            lb8a.Text = "beschadigd"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "   9.  Vorig  jaar  zijn  we  verhuisd  naar  Brugge."
            lb9a.Text = "verhuisd"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = " 10.  De  onderwijzer  heeft  de  vechtende  jongens  bestraft ."
            lb10a.Text = "bestraft"
        ElseIf lbTel1.Text = "11-" Then
            lb1.Text = " 11.  Is  je  huistaak  nu  nog  niet  verbeterd , Els ?"
            lb1a.Text = "verbeterd"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = " 12.  Eindelijk  is  die  brug  over  het  kanaal  voltooid ."
            lb2a.Text = "voltooid"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = " 13.  Je  hebt  je  tekening  lelijk  verprutst ,  zegt  mijn  vriendin."
            lb3a.Text = "verprutst"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = " 14.  Je  bent  helemaal  doorweekt  door  die regenbui, schrikt moeder."
            lb4a.Text = "doorweekt"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = " 15.  Aan iedereen werd een zwembrevet  overhandigd  na de zwemles."
            lb5a.Text = "overhandigd"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = " 16.  Was  dat  heerlijke  weer  voorspeld  door  de  weerman ?"
            lb6a.Text = "voorspeld"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = " 17.  Die  gevaarlijke  boef  is  weer  ontsnapt  uit  de  gevangenis."
            lb7a.Text = "ontsnapt"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = " 18.  Gisteren  heeft  mijn  beste  vriend  overnacht  in  mijn  kamer."
            lb8a.Text = "overnacht"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = " 19.  Wanneer  heb  je  die  fles  wijn  ontkurkt ?"
            lb9a.Text = "ontkurkt"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = " 20.  De grootouders werden hartelijk  omhelsd  door hun kleinkinderen."
            lb10a.Text = "omhelsd"
        End If
        ' And binds tighter than Or, so this is a list of pairs: lbTel2 is not "0" and Goed equals
        ' one of the multiples of 6 from 6 to 60. That matches one finished pass over the six
        ' input fields. Input is then reset for a new sentence. The branch is skipped while lbTel2
        ' reads "0", which leaves the shared fields to the lbTel3 block.
        If lbTel2.Text <> "0" And Goed = "6" Or lbTel2.Text <> "0" And Goed = "12" Or lbTel2.Text <> "0" And Goed = "18" Or lbTel2.Text <> "0" And Goed = "24" Or lbTel2.Text <> "0" And Goed = "30" Or lbTel2.Text <> "0" And Goed = "36" Or lbTel2.Text <> "0" And Goed = "42" Or lbTel2.Text <> "0" And Goed = "48" Or lbTel2.Text <> "0" And Goed = "54" Or lbTel2.Text <> "0" And Goed = "60" Then
            ' Focus goes back to stam1a while the later fields are blanked and covered again by
            ' their x overlays. stam1a itself is not blanked here; it is blanked below when the
            ' counter crosses a multiple of ten and the next sentence loads.
            stam1a.Focus()
            stam2a.Text = ""
            stam3a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True
            stam3x.Visible = True
        ElseIf lbTel2.Text = "2" Or lbTel2.Text = "12" Or lbTel2.Text = "22" Or lbTel2.Text = "32" Or lbTel2.Text = "42" Or lbTel2.Text = "52" Or lbTel2.Text = "62" Or lbTel2.Text = "72" Or lbTel2.Text = "82" Or lbTel2.Text = "92" Then
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel2.Text = "3" Or lbTel2.Text = "13" Or lbTel2.Text = "23" Or lbTel2.Text = "33" Or lbTel2.Text = "43" Or lbTel2.Text = "53" Or lbTel2.Text = "63" Or lbTel2.Text = "73" Or lbTel2.Text = "83" Or lbTel2.Text = "93" Then
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel2.Text = "4" Or lbTel2.Text = "14" Or lbTel2.Text = "24" Or lbTel2.Text = "34" Or lbTel2.Text = "44" Or lbTel2.Text = "54" Or lbTel2.Text = "64" Or lbTel2.Text = "74" Or lbTel2.Text = "84" Or lbTel2.Text = "94" Then
            stam3x.Visible = False
            stam3a.Focus()
        ElseIf lbTel2.Text = "5" Or lbTel2.Text = "15" Or lbTel2.Text = "25" Or lbTel2.Text = "35" Or lbTel2.Text = "45" Or lbTel2.Text = "55" Or lbTel2.Text = "65" Or lbTel2.Text = "75" Or lbTel2.Text = "85" Or lbTel2.Text = "95" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel2.Text = "6" Or lbTel2.Text = "16" Or lbTel2.Text = "26" Or lbTel2.Text = "36" Or lbTel2.Text = "46" Or lbTel2.Text = "56" Or lbTel2.Text = "66" Or lbTel2.Text = "76" Or lbTel2.Text = "86" Or lbTel2.Text = "96" Then
            pv1a.Text = ""
            pv1a.Focus()
        End If
        ' A counter on a multiple of ten means a sentence is done. It is bumped to the next value
        ' ending in 1 and the next sentence is loaded. Trace with lbTel2 "10" and Goed "6": the
        ' block above blanks the fields and restores the overlays, then this branch sets "11",
        ' moves pv1a and shows sentence 2. "100" has no branch here and is the end value tested
        ' further down.
        If lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            ' pv1a is placed 10 pixels to the right of where tb2 goes for the same sentence in
            ' exercise 4 (416 against 406) and gets the same width. The y value of 330 is the same
            ' for every sentence.
            pv1a.Location = New Point(416, 330)
            pv1a.Size = New Size(95, 25)
            infini.Text = "verbranden"
            zin.Text = "   2.  Mijn  zusje  heeft gisteren  haar  hand  verbrand  aan de kookpan."
            stam1a.Text = ""
            ' deelwoord holds the words shown in front of the participle being built ("Ik heb",
            ' "Ik ben", "Hij is" and so on). It is set for each sentence together with infini,
            ' which holds the infinitive.
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            pv1a.Location = New Point(305, 330)
            pv1a.Size = New Size(97, 25)
            infini.Text = "verwachten"
            zin.Text = "   3.  Dat  had  ik  van  jou  niet  verwacht , hoor."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            pv1a.Location = New Point(256, 330)
            pv1a.Size = New Size(92, 25)
            infini.Text = "besteden"
            zin.Text = "   4.  Hoeveel  tijd  heb  je  besteed  aan  je  huistaak ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "40" Then
            lbTel2.Text = "41"
            pv1a.Location = New Point(196, 330)
            pv1a.Size = New Size(76, 25)
            infini.Text = "beslissen"
            zin.Text = "   5.  Heb  je  nu  al  beslist  met  wie  je  meedoet ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            pv1a.Location = New Point(189, 330)
            pv1a.Size = New Size(70, 25)
            infini.Text = "gelukken"
            zin.Text = "   6.  Het  is  Koen  gelukt  om  over  die gracht  te  springen."
            stam1a.Text = ""
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel2.Text = "60" Then
            lbTel2.Text = "61"
            pv1a.Location = New Point(320, 330)
            pv1a.Size = New Size(125, 25)
            infini.Text = "veroorzaken"
            zin.Text = "   7.  Weet  je  al  wie  de  brand  veroorzaakt  heeft ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            pv1a.Location = New Point(264, 330)
            pv1a.Size = New Size(126, 25)
            infini.Text = "beschadigen"
            zin.Text = "   8.  Onze  auto  is  zwaar  beschadigd  door  dat  ongeval."
            stam1a.Text = ""
            deelwoord.Text = "Hij  is"
        ElseIf lbTel2.Text = "80" Then
            lbTel2.Text = "81"
            pv1a.Location = New Point(242, 330)
            pv1a.Size = New Size(96, 25)
            infini.Text = "verhuizen"
            zin.Text = "   9.  Vorig  jaar  zijn  we  verhuisd  naar  Brugge."
            stam1a.Text = ""
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            pv1a.Location = New Point(500, 330)
            pv1a.Size = New Size(85, 25)
            infini.Text = "bestraffen"
            zin.Text = " 10.  De  onderwijzer  heeft  de  vechtende  jongens  bestraft ."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        End If

        ' Same rule as for lbTel2, applied to exercise 3's counter. Both exercises drive the same
        ' stam, uitgang and pv1a controls and their x overlays.
        If lbTel3.Text <> "0" And Goed = "6" Or lbTel3.Text <> "0" And Goed = "12" Or lbTel3.Text <> "0" And Goed = "18" Or lbTel3.Text <> "0" And Goed = "24" Or lbTel3.Text <> "0" And Goed = "30" Or lbTel3.Text <> "0" And Goed = "36" Or lbTel3.Text <> "0" And Goed = "42" Or lbTel3.Text <> "0" And Goed = "48" Or lbTel3.Text <> "0" And Goed = "54" Or lbTel3.Text <> "0" And Goed = "60" Then
            stam1a.Focus()
            stam2a.Text = ""
            stam3a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True
            stam3x.Visible = True
        ElseIf lbTel3.Text = "2" Or lbTel3.Text = "12" Or lbTel3.Text = "22" Or lbTel3.Text = "32" Or lbTel3.Text = "42" Or lbTel3.Text = "52" Or lbTel3.Text = "62" Or lbTel3.Text = "72" Or lbTel3.Text = "82" Or lbTel3.Text = "92" Then
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel3.Text = "3" Or lbTel3.Text = "13" Or lbTel3.Text = "23" Or lbTel3.Text = "33" Or lbTel3.Text = "43" Or lbTel3.Text = "53" Or lbTel3.Text = "63" Or lbTel3.Text = "73" Or lbTel3.Text = "83" Or lbTel3.Text = "93" Then
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel3.Text = "4" Or lbTel3.Text = "14" Or lbTel3.Text = "24" Or lbTel3.Text = "34" Or lbTel3.Text = "44" Or lbTel3.Text = "54" Or lbTel3.Text = "64" Or lbTel3.Text = "74" Or lbTel3.Text = "84" Or lbTel3.Text = "94" Then
            stam3x.Visible = False
            stam3a.Focus()
        ElseIf lbTel3.Text = "5" Or lbTel3.Text = "15" Or lbTel3.Text = "25" Or lbTel3.Text = "35" Or lbTel3.Text = "45" Or lbTel3.Text = "55" Or lbTel3.Text = "65" Or lbTel3.Text = "75" Or lbTel3.Text = "85" Or lbTel3.Text = "95" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel3.Text = "6" Or lbTel3.Text = "16" Or lbTel3.Text = "26" Or lbTel3.Text = "36" Or lbTel3.Text = "46" Or lbTel3.Text = "56" Or lbTel3.Text = "66" Or lbTel3.Text = "76" Or lbTel3.Text = "86" Or lbTel3.Text = "96" Then
            pv1a.Text = ""
            pv1a.Focus()
        End If
        ' Exercise 3 moves through sentences 12 to 20. Its counter runs the same 10-per-sentence
        ' pattern, so "10" loads sentence 12 and "90" loads sentence 20.
        If lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            pv1a.Location = New Point(433, 330)
            pv1a.Size = New Size(85, 25)
            infini.Text = "voltooien"
            zin.Text = " 12.  Eindelijk  is  die  brug  over  het  kanaal  voltooid ."
            stam1a.Text = ""
            deelwoord.Text = "Die  is"
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            pv1a.Location = New Point(313, 330)
            pv1a.Size = New Size(94, 25)
            infini.Text = "verprutsen"
            zin.Text = " 13.  Je  hebt  je  tekening  lelijk  verprutst ,  zegt  mijn  vriendin."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            pv1a.Location = New Point(239, 330)
            pv1a.Size = New Size(112, 25)
            infini.Text = "doorweken"
            zin.Text = " 14.  Je  bent  helemaal  doorweekt  door  die regenbui, schrikt moeder."
            stam1a.Text = ""
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel3.Text = "40" Then
            lbTel3.Text = "41"
            pv1a.Location = New Point(402, 330)
            pv1a.Size = New Size(128, 25)
            infini.Text = "overhandigen"
            zin.Text = " 15.  Aan iedereen werd een zwembrevet  overhandigd  na de zwemles."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            pv1a.Location = New Point(300, 330)
            pv1a.Size = New Size(105, 25)
            infini.Text = "voorspellen"
            zin.Text = " 16.  Was  dat  heerlijke  weer  voorspeld  door  de  weerman ?"
            stam1a.Text = ""
            deelwoord.Text = "Het  is"
        ElseIf lbTel3.Text = "60" Then
            lbTel3.Text = "61"
            pv1a.Location = New Point(353, 330)
            pv1a.Size = New Size(94, 25)
            infini.Text = "ontsnappen"
            zin.Text = " 17.  Die  gevaarlijke  boef  is  weer  ontsnapt  uit  de  gevangenis."
            stam1a.Text = ""
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            pv1a.Location = New Point(390, 330)
            pv1a.Size = New Size(106, 25)
            infini.Text = "overnachten"
            zin.Text = " 18.  Gisteren  heeft  mijn  beste  vriend  overnacht  in  mijn  kamer."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "80" Then
            lbTel3.Text = "81"
            pv1a.Location = New Point(360, 330)
            pv1a.Size = New Size(83, 25)
            infini.Text = "ontkurken"
            zin.Text = " 19.  Wanneer  heb  je  die  fles  wijn  ontkurkt ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "90" Then
            lbTel3.Text = "91"
            pv1a.Location = New Point(363, 330)
            pv1a.Size = New Size(93, 25)
            infini.Text = "omhelzen"
            zin.Text = " 20.  De grootouders werden hartelijk  omhelsd  door hun kleinkinderen."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        End If

        ' In exercise 4 the counter value is the sentence number. The matching tbN box is
        ' highlighted, placed over the participle in its row, sized to fit and given focus. The
        ' row label and infinitief get that sentence's texts. Rows repeat from 11 on: sentence 12
        ' uses tb2 and lb2b, and so on.
        If lbTel4.Text = "2" Then
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(406, 135)
            tb2.Size = New Size(95, 25)
            tb2.Focus()
            lb2b.Text = "   2.  Mijn  zusje  heeft gisteren  haar  hand  verbrand  aan  de  kookpan."
            infinitief.Text = "verbranden"
        ElseIf lbTel4.Text = "3" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(295, 180)
            tb3.Size = New Size(97, 25)
            tb3.Focus()
            lb3b.Text = "   3.  Dat  had  ik  van  jou  niet  verwacht , hoor."
            infinitief.Text = "verwachten"
        ElseIf lbTel4.Text = "4" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(246, 225)
            tb4.Size = New Size(92, 25)
            tb4.Focus()
            lb4b.Text = "   4.  Hoeveel  tijd  heb  je  besteed  aan  je  huistaak ?"
            infinitief.Text = "besteden"
        ElseIf lbTel4.Text = "5" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(186, 270)
            tb5.Size = New Size(76, 25)
            tb5.Focus()
            lb5b.Text = "   5.  Heb  je  nu  al  beslist  met  wie  je  meedoet ?"
            infinitief.Text = "beslissen"
        ElseIf lbTel4.Text = "6" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(179, 315)
            tb6.Size = New Size(70, 25)
            tb6.Focus()
            lb6b.Text = "   6.  Het  is  Koen  gelukt  om  over  die gracht  te  springen."
            infinitief.Text = "gelukken"
        ElseIf lbTel4.Text = "7" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(310, 360)
            tb7.Size = New Size(125, 25)
            tb7.Focus()
            lb7b.Text = "   7.  Weet  je  al  wie  de  brand  veroorzaakt  heeft ?"
            infinitief.Text = "veroorzaken"
        ElseIf lbTel4.Text = "8" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(254, 405)
            tb8.Size = New Size(120, 25)
            tb8.Focus()
            lb8b.Text = "   8.  Onze  auto  is  zwaar  beschadigd  door  dat  ongeval."
            infinitief.Text = "beschadigen"
        ElseIf lbTel4.Text = "9" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(232, 450)
            tb9.Size = New Size(96, 25)
            tb9.Focus()
            lb9b.Text = "   9.  Vorig  jaar  zijn  we  verhuisd  naar  Brugge."
            infinitief.Text = "verhuizen"
        ElseIf lbTel4.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(490, 495)
            tb10.Size = New Size(85, 25)
            tb10.Focus()
            lb10b.Text = " 10.  De  onderwijzer  heeft  de  vechtende  jongens  bestraft ."
            infinitief.Text = "bestraffen"
        ElseIf lbTel4.Text = "11" Then
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New Point(317, 90)
            tb1.Size = New Size(102, 25)
            tb1.Focus()
            lb1b.Text = " 11.  Is  je  huistaak  nu  nog  niet  verbeterd , Els ?"
            infinitief.Text = "verbeteren"
        ElseIf lbTel4.Text = "12" Then
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(423, 135)
            tb2.Size = New Size(85, 25)
            tb2.Focus()
            lb2b.Text = " 12.  Eindelijk  is  die  brug  over  het  kanaal  voltooid ."
            infinitief.Text = "voltooien"
        ElseIf lbTel4.Text = "13" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(303, 180)
            tb3.Size = New Size(94, 25)
            tb3.Focus()
            lb3b.Text = " 13.  Je  hebt  je  tekening  lelijk  verprutst ,  zegt  mijn  vriendin."
            infinitief.Text = "verprutsen"
        ElseIf lbTel4.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(229, 225)
            tb4.Size = New Size(112, 25)
            tb4.Focus()
            lb4b.Text = " 14.  Je  bent  helemaal  doorweekt  door  die  regenbui, schrikt  moeder."
            infinitief.Text = "doorweken"
        ElseIf lbTel4.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(392, 270)
            tb5.Size = New Size(128, 25)
            tb5.Focus()
            lb5b.Text = " 15.  Aan iedereen werd een zwembrevet  overhandigd  na de zwemles."
            infinitief.Text = "overhandigen"
        ElseIf lbTel4.Text = "16" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(290, 315)
            tb6.Size = New Size(105, 25)
            tb6.Focus()
            lb6b.Text = " 16.  Was  dat  heerlijke  weer  voorspeld  door  de  weerman ?"
            infinitief.Text = "voorspellen"
        ElseIf lbTel4.Text = "17" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(343, 360)
            tb7.Size = New Size(94, 25)
            tb7.Focus()
            lb7b.Text = " 17.  Die  gevaarlijke  boef  is  weer  ontsnapt  uit  de  gevangenis."
            infinitief.Text = "ontsnappen"
        ElseIf lbTel4.Text = "18" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(380, 405)
            tb8.Size = New Size(106, 25)
            tb8.Focus()
            lb8b.Text = " 18.  Gisteren  heeft  mijn  beste  vriend  overnacht  in  mijn  kamer."
            infinitief.Text = "overnachten"
        ElseIf lbTel4.Text = "19" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(350, 450)
            tb9.Size = New Size(83, 25)
            tb9.Focus()
            lb9b.Text = " 19.  Wanneer  heb  je  die  fles  wijn  ontkurkt ?"
            infinitief.Text = "ontkurken"
        ElseIf lbTel4.Text = "20" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(354, 495)
            tb10.Size = New Size(93, 25)
            tb10.Focus()
            lb10b.Text = " 20.  De grootouders werden hartelijk  omhelsd  door hun kleinkinderen."
            infinitief.Text = "omhelzen"
        End If
        ' Same page turn as exercise 1, in the tick after the branch above has set up tb1. The
        ' counter becomes "11-" so the reset happens only once. tb1 keeps its highlight while tb2
        ' to tb10 go back to LemonChiffon.
        If lbTel4.Text = "11" Then
            lbTel4.Text = "11-"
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
            ' tb2 to tb10 are parked at (3, 0) with a 1 by 1 size instead of being hidden. The
            ' chain above restores each one's location and size when its sentence comes up.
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
            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""
            ' All ten answer boxes are emptied, tb1 included, along with pv1 to pv3, so no
            ' page-one answers carry over.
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
        ' Again And binds tighter than Or: each term ties one exercise's end value to its Totaal
        ' and an op limit. That limit is Totaal plus 3 for the 20-sentence exercises and Totaal
        ' plus 5 for the 60-step ones. Example: lbTel1 "21", Totaal "20" and op "23" give "-" and
        ' the logoff sound. With op "22" the ElseIf gives "+" and the clap sound.
        If lbTel1.Text = "21" And Totaal = "20" And op >= "23" Or lbTel2.Text = "100" And Totaal = "60" And op >= "65" Or lbTel3.Text = "100" And Totaal = "60" And op >= "65" Or lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "100" Or lbTel3.Text = "100" Or lbTel4.Text = "21" Then
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        ' Must follow the block above, because voldoende.Text is passed as the pass mark. The
        ' first argument names the exercise, and the family and first names come from tbFam and
        ' tbNaam.
        If lbTel1.Text = "21" Then
            resultaat_invoegen("1. VD VERSIERD EN BESLIST -- op vd klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "100" Then
            resultaat_invoegen("2. VD BEANTWOORD EN VERWACHT -- vd samenstellen: ik-vorm", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "100" Then
            resultaat_invoegen("3. VD OVERTUIGD EN ONTSNAPT -- vd samenstellen: ik-vorm+d/t", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4. VD DOORWEEKT EN VOORSPELD-- vd invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If
        ' The messages read op minus Totaal as the number of mistakes. For example, exercise 1
        ' with op "22" shows "Twee fouten" and the proud picture. When no branch matches, no
        ' picture or text is set, and the panel from above still shows.
        If lbTel1.Text = "21" And Totaal = "20" And op = "20" Then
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
        ElseIf lbTel2.Text = "100" And Totaal = "60" And op = "60" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "60" And op = "61" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "60" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "60" And op = "64" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "60" And op >= "65" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "100" And Totaal = "60" And op = "60" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "60" And op = "61" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "60" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "60" And op = "64" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "60" And op >= "65" Then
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
