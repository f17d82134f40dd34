' Runs one timed step of a Dutch participle drill form with four exercises, each tracked by its
' own counter label (lbTel1 to lbTel4) whose text serves as the state. On each tick the handler
' hides the right/wrong feedback. It then reads the counters to load the next sentence, infinitive
' and answer-box layout, to move focus between the part boxes of the word being built, or to reset
' a page once its ten rows are used. When a counter reaches its final value, the handler shows the
' evaluation panel, plays a sound through the Windows Media Player control, stores the result
' through resultaat_invoegen and picks a message and picture from the error count. The handler
' reads Goed, Fout, Totaal and op without changing them, and writes the counter labels only at
' page and sentence boundaries.
Imports AxWMPLib
Imports System.Data.SqlServerCe


Partial Public Class deelwoord4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler is a chain of independent If blocks in a fixed order: clear feedback, exercise 1
    ''' page and sentence, exercise 2 focus and sentence, exercise 3 focus and sentence, exercise 4
    ''' sentence and page reset, then evaluation. A counter whose text matches no branch leaves its
    ''' part of the form untouched, so one handler can serve all four exercises.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Disabling the timer first makes each tick a single delayed step rather than a repeating
        ' one. The timer has to be enabled again before the next step runs.
        Timer2000.Enabled = False
        ' Only the first visible feedback picture is handled, checked in the order goed2, goed1,
        ' goed3. If two were visible at once, the later one stays up until another tick.
        If goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
        ElseIf goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            raad2.Visible = False
            ' Besides hiding the feedback, the goed3 case returns the four part boxes used by
            ' exercises 2 and 3 to their neutral background.
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            ge2.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        End If

        ' Exercise 1 has ten sentence rows, so sentence 11 needs a fresh page. This block runs
        ' before the sentence chain below, so that chain sees the renamed value "11-". The page is
        ' therefore cleared and sentence 11 is written to row 1 in the same tick. Row 1 (lb1,
        ' lb1a) is never hidden here; it is only recoloured and reused.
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
            ' All ten rows get one common look for the second page: a LemonChiffon background and
            ' blue word labels.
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
            ' Each word label is repositioned and resized for sentences 11 to 20, which reuse
            ' these rows. The x positions and widths equal those given to tb1 to tb10 for the same
            ' sentences in exercise 4; for example, lb2a goes to x 208 with width 100, as tb2 does
            ' for sentence 12. Rows stay 45 pixels apart, from y 10 to y 415.
            lb1a.Location = New Point(304, 10)
            lb1a.Size = New Size(100, 25)
            lb2a.Location = New Point(208, 55)
            lb2a.Size = New Size(100, 25)
            lb3a.Location = New Point(363, 100)
            lb3a.Size = New Size(88, 25)
            lb4a.Location = New Point(409, 145)
            lb4a.Size = New Size(108, 25)
            lb5a.Location = New Point(279, 190)
            lb5a.Size = New Size(125, 25)
            lb6a.Location = New Point(363, 235)
            lb6a.Size = New Size(95, 25)
            lb7a.Location = New Point(281, 280)
            lb7a.Size = New Size(88, 25)
            lb8a.Location = New Point(224, 325)
            lb8a.Size = New Size(97, 25)
            lb9a.Location = New Point(323, 370)
            lb9a.Size = New Size(110, 25)
            lb10a.Location = New Point(320, 415)
            lb10a.Size = New Size(116, 25)
            ' Rows 2 to 10 are hidden and emptied, so each row reappears only when its sentence
            ' number comes up.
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
        ' Each value from 2 to 20 reveals one row and writes its sentence and participle. Numbers
        ' 12 to 20 reuse rows 2 to 10 (row = number minus 10), so counter 15 fills lb5 and lb5a.
        ' There is no branch for 1, and a plain 11 has already become "11-" above.
        If lbTel1.Text = "2" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "   2.  Mijn  nichtje  is  gevallen  tijdens  het  spel."
            lb2a.Text = "gevallen"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "   3.  Wie  heeft  hard  geroepen  in  de  eetzaal ?"
            lb3a.Text = "geroepen"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "   4.  Tijdens  de  gymles  hebben  de  kinderen  hard  gelopen ."
            lb4a.Text = "gelopen"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "   5.  Deze  week  heeft  Koen  al  twee  boeken  gelezen ."
            lb5a.Text = "gelezen"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "   6.  Ik  heb  dat  vlees  gebraden ,  zegt  zus  fier."
            lb6a.Text = "gebraden"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "   7.  En  ik   heb  pannenkoeken  gebakken ,  roept  broer."
            lb7a.Text = "gebakken"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "   8.  Wat  hebben  jullie  toen  gelachen  met  die  clown !"
            lb8a.Text = "gelachen"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "   9.  Mijn  oom  heeft  dat  zware  pak  alleen  gedragen ."
            lb9a.Text = "gedragen"

        ElseIf lbTel1.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = " 10.  Wie  van  jullie  heeft  al  eens  gevaren  op  zee ?"
            lb10a.Text = "gevaren"

        ElseIf lbTel1.Text = "11-" Then
            lb1.Text = " 11.  Bij  dat bericht  hebben we  gezongen  van  blijdschap."
            lb1a.Text = "gezongen"

        ElseIf lbTel1.Text = "12" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = " 12.  De  fietser werd  gegrepen  door  een vrachtwagen."
            lb2a.Text = "gegrepen"

        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = " 13.  De  jongens  hebben  van  schrik  gefloten  in het  donkere   bos."
            lb3a.Text = "gefloten"

        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = " 14.  Die  twee  voetbalsupporters  hebben  gevochten  met  elkaar."
            lb4a.Text = "gevochten"

        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = " 15.  Vanmorgen  hebben  wij  gezwommen  voor  een  zwembrevet."
            lb5a.Text = "gezwommen"

        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = " 16.  Die  man  is  door  een  beroerte  getroffen  tijdens  het  fietsen."
            lb6a.Text = "getroffen"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = " 17.  Welke  kinderen  heb  jij  gekozen  voor  je  groep ?"
            lb7a.Text = "gekozen"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = " 18.  Nu  heeft  Sandra  begrepen  wat  ze  moet  doen."
            lb8a.Text = "begrepen"

        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = " 19.  Daarstraks  zijn  de  kleuters  vertrokken  naar  de  boerderij."
            lb9a.Text = "vertrokken"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = " 20.  Vorige  maand  is  mijn  oma  ooverleden  na  een  lange  ziekte."
            lb10a.Text = "overleden"

        End If

        ' Exercise 2 resets all four part boxes and focuses stam1a whenever the counter text is
        ' above "1" and Goed is one of 4, 8, …, 40. Because this is the first branch, it wins over
        ' the step branches below. The counter test compares strings, so "10" and "2" both count
        ' as above "1".
        If (lbTel2.Text > "1" And Goed = "4") Or (lbTel2.Text > "1" And Goed = "8") Or _
            (lbTel2.Text > "1" And Goed = "12") Or (lbTel2.Text > "1" And Goed = "16") Or _
             (lbTel2.Text > "1" And Goed = "20") Or (lbTel2.Text > "1" And Goed = "24") Or _
              (lbTel2.Text > "1" And Goed = "28") Or (lbTel2.Text > "1" And Goed = "32") Or _
               (lbTel2.Text > "1" And Goed = "36") Or (lbTel2.Text > "1" And Goed = "40") Then
            stam1a.Focus()
            stam1a.Text = ""
            stam2a.Text = ""
            pv1a.Text = ""
            ge2.Text = ""
            stam2x.Visible = True
            ge2x.Visible = True
        ElseIf lbTel2.Text = "2" Or lbTel2.Text = "12" Or _
          lbTel2.Text = "22" Or lbTel2.Text = "32" Or _
           lbTel2.Text = "42" Or lbTel2.Text = "52" Or _
            lbTel2.Text = "62" Or lbTel2.Text = "72" Or _
             lbTel2.Text = "82" Or lbTel2.Text = "92" Or _
              lbTel2.Text = "102" Then
            ' The last digit of the counter gives the step within a sentence. A value ending in 2
            ' (2 to 102) hides ge2x and focuses ge2. A value ending in 3 hides stam2x and focuses
            ' stam2a. A value ending in 4 empties and focuses pv1a. For example, counter 32 is the
            ' second step of sentence 4, which was loaded when the counter went from 30 to 31.
            ge2.Focus()
            ge2x.Visible = False
        ElseIf lbTel2.Text = "3" Or lbTel2.Text = "13" Or _
lbTel2.Text = "23" Or lbTel2.Text = "33" Or _
 lbTel2.Text = "43" Or lbTel2.Text = "53" Or _
  lbTel2.Text = "63" Or lbTel2.Text = "73" Or _
   lbTel2.Text = "83" Or lbTel2.Text = "93" Or _
    lbTel2.Text = "103" Then
            ' stam2x and ge2x are shown again only by the reset branch above, so each stays hidden
            ' for the rest of the sentence once its step is reached.
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel2.Text = "4" Or lbTel2.Text = "14" Or _
lbTel2.Text = "24" Or lbTel2.Text = "34" Or _
 lbTel2.Text = "44" Or lbTel2.Text = "54" Or _
  lbTel2.Text = "64" Or lbTel2.Text = "74" Or _
   lbTel2.Text = "84" Or lbTel2.Text = "94" Or _
    lbTel2.Text = "104" Then
            ' pv1a is emptied before it gets focus, so the last part is always typed into an empty
            ' box.
            pv1a.Text = ""
            pv1a.Focus()

        End If

        ' On multiples of ten from 10 to 90, the counter moves to the next value ending in 1 and
        ' the next sentence is loaded. For example, 10 becomes 11 and loads sentence 2 (vallen),
        ' and 90 becomes 91 and loads sentence 10 (varen). Value 100 has no branch here; instead
        ' it ends the exercise in the evaluation below.
        If lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            ' Every sentence places pv1a on the same row, y 330, but gives it its own x position
            ' and width.
            pv1a.Location = New Point(201, 330)
            pv1a.Size = New Size(90, 25)
            infini.Text = "vallen"
            zin.Text = "  2.  Mijn  nichtje  is  gevallen  tijdens  het  spel."
            stam1a.Text = ""
            ' deelwoord shows the auxiliary. In this chain it is "Ik ben" only for vallen and "Ik
            ' heb" for every other sentence.
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            pv1a.Location = New Point(215, 330)
            pv1a.Size = New Size(100, 25)
            infini.Text = "roepen"
            zin.Text = "  3.  Wie  heeft  hard  geroepen  in  de  eetzaal ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            pv1a.Location = New Point(500, 330)
            pv1a.Size = New Size(83, 25)
            infini.Text = "lopen"
            zin.Text = "  4.  Tijdens  de  gymles  hebben  de  kinderen  hard  gelopen ."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"

        ElseIf lbTel2.Text = "40" Then
            lbTel2.Text = "41"
            pv1a.Location = New Point(458, 330)
            pv1a.Size = New Size(83, 25)
            infini.Text = "lezen"
            zin.Text = "  5.  Deze  week  heeft  Koen  al  twee  boeken  gelezen ."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            pv1a.Location = New Point(229, 330)
            pv1a.Size = New Size(98, 25)
            infini.Text = "braden"
            zin.Text = "  6.  Ik  heb  dat  vlees  gebraden ,  zegt  zus  fier."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "60" Then
            lbTel2.Text = "61"
            pv1a.Location = New Point(315, 330)
            pv1a.Size = New Size(99, 25)
            infini.Text = "bakken"
            zin.Text = "  7.  En  ik   heb  pannenkoeken  gebakken ,  roept  broer."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            pv1a.Location = New Point(286, 330)
            pv1a.Size = New Size(99, 25)
            infini.Text = "lachen"
            zin.Text = "  8.  Wat  hebben  jullie  toen  gelachen  met  die  clown !"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "80" Then
            lbTel2.Text = "81"
            pv1a.Location = New Point(432, 330)
            pv1a.Size = New Size(99, 25)
            infini.Text = "dragen"
            zin.Text = "  9.  Mijn  oom  heeft  dat  zware  pak  alleen  gedragen ."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            pv1a.Location = New Point(345, 330)
            pv1a.Size = New Size(88, 25)
            infini.Text = "varen"
            zin.Text = "10.  Wie  van  jullie  heeft  al  eens  gevaren  op  zee ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        End If


        ' Exercise 3 uses the same reset rule as exercise 2. Its Goed values rise by 4 up to 28,
        ' then by 3 (31, 34, 37, 40), matching the shorter step sequence of the later sentences.
        If (lbTel3.Text > "1" And Goed = "4") Or (lbTel3.Text > "1" And Goed = "8") Or _
            (lbTel3.Text > "1" And Goed = "12") Or (lbTel3.Text > "1" And Goed = "16") Or _
             (lbTel3.Text > "1" And Goed = "20") Or (lbTel3.Text > "1" And Goed = "24") Or _
              (lbTel3.Text > "1" And Goed = "28") Or (lbTel3.Text > "1" And Goed = "31") Or _
               (lbTel3.Text > "1" And Goed = "34") Or (lbTel3.Text > "1" And Goed = "37") Or _
                (lbTel3.Text > "1" And Goed = "40") Then
            stam1a.Focus()
            stam1a.Text = ""
            stam2a.Text = ""
            ge2.Text = ""
            pv1a.Text = ""
            stam2x.Visible = True
            ge2x.Visible = True
        ElseIf lbTel3.Text = "2" Or lbTel3.Text = "12" Or _
          lbTel3.Text = "22" Or lbTel3.Text = "32" Or _
           lbTel3.Text = "42" Or lbTel3.Text = "52" Or lbTel3.Text = "62" Then
            ' Up to 62, a value ending in 2 focuses ge2 as in exercise 2. From 72 on, the value
            ' ending in 2 goes straight to stam2a and the one ending in 3 to pv1a. Sentences 8 to
            ' 11 therefore skip the ge2 step and take three steps instead of four.
            ge2.Focus()
            ge2x.Visible = False
        ElseIf lbTel3.Text = "3" Or lbTel3.Text = "13" Or _
lbTel3.Text = "23" Or lbTel3.Text = "33" Or _
 lbTel3.Text = "43" Or lbTel3.Text = "53" Or lbTel3.Text = "63" Or lbTel3.Text = "72" Or lbTel3.Text = "82" Or lbTel3.Text = "92" Or lbTel3.Text = "102" Then
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel3.Text = "4" Or lbTel3.Text = "14" Or _
lbTel3.Text = "24" Or lbTel3.Text = "34" Or _
 lbTel3.Text = "44" Or lbTel3.Text = "54" Or lbTel3.Text = "64" Or lbTel3.Text = "73" Or lbTel3.Text = "83" Or lbTel3.Text = "93" Or lbTel3.Text = "103" Then
            ' Emptying pv1a before focus gives the final step of each sentence an empty box,
            ' whether that step falls on a value ending in 4 or, from 73 on, in 3.
            pv1a.Text = ""
            pv1a.Focus()
        End If


        ' This chain loads sentences 2 to 11 on multiples of ten from 10 to 100, one sentence more
        ' than exercise 2, so this exercise ends at 110 rather than 100. For example, 100 becomes
        ' 101 and loads sentence 11, ontginnen.
        If lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            pv1a.Location = New Point(213, 330)
            pv1a.Size = New Size(100, 25)
            infini.Text = "grijpen"
            zin.Text = "  2.  De  fietser werd  gegrepen  door  een vrachtwagen."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            pv1a.Location = New Point(368, 330)
            pv1a.Size = New Size(88, 25)
            infini.Text = "fluiten"
            zin.Text = "  3.  De  jongens  hebben  van  schrik  gefloten  in het  donkere   bos."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            pv1a.Location = New Point(414, 330)
            pv1a.Size = New Size(108, 25)
            infini.Text = "vechten"
            zin.Text = "  4.  Die  twee  voetbalsupporters  hebben  gevochten  met  elkaar."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "40" Then
            lbTel3.Text = "41"
            pv1a.Location = New Point(284, 330)
            pv1a.Size = New Size(125, 25)
            infini.Text = "zwemmen"
            zin.Text = "  5.  Vanmorgen  hebben  wij  gezwommen  voor  een  zwembrevet."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            pv1a.Location = New Point(368, 330)
            pv1a.Size = New Size(95, 25)
            infini.Text = "treffen"
            zin.Text = "  6.  Die  man  is  door  een  beroerte  getroffen  tijdens  het  fietsen."
            stam1a.Text = ""
            ' In this chain, treffen, vertrekken and overlijden get "Ik ben"; all other sentences
            ' get "Ik heb".
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel3.Text = "60" Then
            lbTel3.Text = "61"
            pv1a.Location = New Point(286, 330)
            pv1a.Size = New Size(88, 25)
            infini.Text = "kiezen"
            zin.Text = "  7.  Welke  kinderen  heb  jij  gekozen  voor  je  groep ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            pv1a.Location = New Point(229, 330)
            pv1a.Size = New Size(97, 25)
            infini.Text = "begrijpen"
            zin.Text = "  8.  Nu  heeft  Sandra  begrepen  wat  ze  moet  doen."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "80" Then
            lbTel3.Text = "81"
            pv1a.Location = New Point(328, 330)
            pv1a.Size = New Size(110, 25)
            infini.Text = "vertrekken"
            zin.Text = "  9.  Daarstraks  zijn  de  kleuters  vertrokken  naar  de  boerderij."
            stam1a.Text = ""
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel3.Text = "90" Then
            lbTel3.Text = "91"
            pv1a.Location = New Point(325, 330)
            pv1a.Size = New Size(116, 25)
            infini.Text = "overlijden"
            zin.Text = "10.  Vorige  maand  is  mijn  oma  ooverleden  na  een  lange  ziekte."
            stam1a.Text = ""
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel3.Text = "100" Then
            lbTel3.Text = "101"
            pv1a.Location = New Point(445, 330)
            pv1a.Size = New Size(109, 25)
            infini.Text = "ontginnen"
            zin.Text = "11.  In  Limburg  wordt  geen  steenkool  meer  ontgonnen ."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        End If
        ' Exercise 4 writes the sentence next to a text box that is highlighted, placed, sized and
        ' focused for that sentence. Sentences 12 to 20 reuse the boxes and labels of rows 2 to 10
        ' with new x positions and widths, and sentence 11 uses row 1. Rows are 45 pixels apart,
        ' from y 90 for row 1 to y 495 for row 10.
        If lbTel4.Text = "2" Then
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(196, 135)
            tb2.Size = New Size(90, 25)
            tb2.Focus()
            lb2b.Text = "   2.  Mijn  nichtje  is  gevallen  tijdens  het  spel."
            infinitief.Text = "vallen"
        ElseIf lbTel4.Text = "3" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(210, 180)
            tb3.Size = New Size(100, 25)
            tb3.Focus()
            lb3b.Text = "   3.  Wie  heeft  hard  geroepen  in  de  eetzaal ?"
            infinitief.Text = "roepen"
        ElseIf lbTel4.Text = "4" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(495, 225)
            tb4.Size = New Size(83, 25)
            tb4.Focus()
            lb4b.Text = "   4.  Tijdens  de  gymles  hebben  de  kinderen  hard  gelopen ."
            infinitief.Text = "lopen"
        ElseIf lbTel4.Text = "5" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(453, 270)
            tb5.Size = New Size(83, 25)
            tb5.Focus()
            lb5b.Text = "   5.  Deze  week  heeft  Koen  al  twee  boeken  gelezen ."
            infinitief.Text = "lezen"
        ElseIf lbTel4.Text = "6" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(224, 315)
            tb6.Size = New Size(98, 25)
            tb6.Focus()
            lb6b.Text = "   6.  Ik  heb  dat  vlees  gebraden ,  zegt  zus  fier."
            infinitief.Text = "braden"
        ElseIf lbTel4.Text = "7" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(310, 360)
            tb7.Size = New Size(99, 25)
            tb7.Focus()
            lb7b.Text = "   7.  En  ik   heb  pannenkoeken  gebakken ,  roept  broer."
            infinitief.Text = "bakken"
        ElseIf lbTel4.Text = "8" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(281, 405)
            tb8.Size = New Size(99, 25)
            tb8.Focus()
            lb8b.Text = "   8.  Wat  hebben  jullie  toen  gelachen  met  die  clown !"
            infinitief.Text = "lachen"
        ElseIf lbTel4.Text = "9" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(427, 450)
            tb9.Size = New Size(99, 25)
            tb9.Focus()
            lb9b.Text = "   9.  Mijn  oom  heeft  dat  zware  pak  alleen  gedragen ."
            infinitief.Text = "dragen"
        ElseIf lbTel4.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(340, 495)
            tb10.Size = New Size(88, 25)
            tb10.Focus()
            lb10b.Text = " 10.  Wie  van  jullie  heeft  al  eens  gevaren  op  zee ?"
            infinitief.Text = "varen"
        ElseIf lbTel4.Text = "11" Then
            ' Value 11 is handled here before the block below renames it to "11-". tb1 is set up
            ' and focused first, and the rest of the page is reset afterwards, which is the
            ' reverse of the order used in exercise 1.
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New Point(304, 90)
            tb1.Size = New Size(100, 25)
            tb1.Focus()
            lb1b.Text = " 11.  Bij  dat bericht  hebben we  gezongen  van  blijdschap."
            infinitief.Text = "zingen"
        ElseIf lbTel4.Text = "12" Then
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(208, 135)
            tb2.Size = New Size(100, 25)
            tb2.Focus()
            lb2b.Text = " 12.  De  fietser werd  gegrepen  door  een vrachtwagen."
            infinitief.Text = "grijpen"
        ElseIf lbTel4.Text = "13" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(363, 180)
            tb3.Size = New Size(88, 25)
            tb3.Focus()
            lb3b.Text = " 13.  De  jongens  hebben  van  schrik  gefloten  in het  donkere   bos."
            infinitief.Text = "fluiten"
        ElseIf lbTel4.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(409, 225)
            tb4.Size = New Size(108, 25)
            tb4.Focus()
            lb4b.Text = " 14.  Die  twee  voetbalsupporters  hebben  gevochten  met  elkaar."
            infinitief.Text = "vechten"
        ElseIf lbTel4.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(279, 270)
            tb5.Size = New Size(125, 25)
            tb5.Focus()
            lb5b.Text = " 15.  Vanmorgen  hebben  wij  gezwommen  voor  een  zwembrevet."
            infinitief.Text = "zwemmen"
        ElseIf lbTel4.Text = "16" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(363, 315)
            tb6.Size = New Size(95, 25)
            tb6.Focus()
            lb6b.Text = " 16.  Die  man  is  door  een  beroerte  getroffen  tijdens  het  fietsen."
            infinitief.Text = "treffen"
        ElseIf lbTel4.Text = "17" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(281, 360)
            tb7.Size = New Size(88, 25)
            tb7.Focus()
            lb7b.Text = " 17.  Welke  kinderen  heb  jij  gekozen  voor  je  groep ?"
            infinitief.Text = "kiezen"
        ElseIf lbTel4.Text = "18" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(224, 405)
            tb8.Size = New Size(97, 25)
            tb8.Focus()
            lb8b.Text = " 18.  Nu  heeft  Sandra  begrepen  wat  ze  moet  doen."
            infinitief.Text = "begrijpen"
        ElseIf lbTel4.Text = "19" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(323, 450)
            tb9.Size = New Size(110, 25)
            tb9.Focus()
            lb9b.Text = " 19.  Daarstraks  zijn  de  kleuters  vertrokken  naar  de  boerderij."
            infinitief.Text = "vertrekken"
        ElseIf lbTel4.Text = "20" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(320, 495)
            tb10.Size = New Size(116, 25)
            tb10.Focus()
            lb10b.Text = " 20.  Vorige  maand  is  mijn  oma  ooverleden  na  een  lange  ziekte."
            infinitief.Text = "overlijden"
        End If


        ' In this page reset for exercise 4, tb1 keeps its highlight while tb2 to tb10 return to
        ' the neutral colour.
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
            ' tb2 to tb10 are not hidden. Instead they are parked at (3, 0) with a 1 by 1 size.
            ' Each one comes back when its sentence branch above sets a full location and size
            ' again.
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
            ' tb1 is emptied after it got focus above, so sentence 11 starts with an empty box.
            ' pv1 and pv2 are cleared along with the rest.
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

        ' An exercise is finished when its counter reaches its end value: 21 for exercises 1 and
        ' 4, 100 for exercise 2, and 110 for exercise 3. The messages below treat op equal to
        ' Totaal as no errors and each unit above it as one error. So op at Totaal plus 3 or more
        ' (20 items) or plus 5 or more (40 items) gets the "-" mark. For example, Totaal 40 with
        ' op 44 is four errors and still gets "+".
        If (lbTel1.Text = "21" And Totaal = "20" And op >= "23") Or _
        (lbTel2.Text = "100" And Totaal = "40" And op >= "45") Or _
        (lbTel3.Text = "110" And Totaal = "40" And op >= "45") Or _
        (lbTel4.Text = "21" And Totaal = "20" And op >= "23") Then
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            ' Setting URL on the Windows Media Player control loads the clip: logoff.wav for the
            ' "-" case and Clap.wav for the "+" case.
            Audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "100" Or lbTel3.Text = "110" Or lbTel4.Text = "21" Then
            ' Any finished exercise not caught by the error threshold above counts as sufficient.
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            Audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' One result is stored through resultaat_invoegen, with the exercise title, the name
        ' fields tbFam and tbNaam, Goed, Fout and the +/- mark just set. Because this is an
        ' If/ElseIf chain checked from exercise 1 to 4, at most one finished counter is recorded
        ' per tick.
        If lbTel1.Text = "21" Then
            resultaat_invoegen("1. VD GELACHEN, GEBONDEN EN BEGREPEN -- op vd klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "100" Then
            resultaat_invoegen("2. VD GEBAKKEN -- vd samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "110" Then
            resultaat_invoegen("3. VD GENOMEN -- vd samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4. VD GELACHEN, GEBONDEN EN BEGREPEN -- vd invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        ' The picture and message follow the error count. picBlij shows for no errors, and also
        ' for one error in exercises 2 and 3. picFier shows for the other allowed counts, and
        ' picSip for too many. On a pass, lbEv3 sends the user to the next menu number; otherwise
        ' it sends them back to the same number.
        If (lbTel1.Text = "21" And Totaal = "20" And op = "20") Then
            picBlij.Visible = True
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
        ElseIf (lbTel1.Text = "21" And Totaal = "20" And op >= "23") Then
            ' The threshold of 23 here is the same one that set the "-" mark above, so the message
            ' and the stored mark agree.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf (lbTel2.Text = "100" And Totaal = "40" And op = "40") Then
            ' Exercises 2 and 3 have 40 items, so up to four errors (op 44) still pass.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "100" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "100" And Totaal = "40" And op = "42") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "100" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "100" And Totaal = "40" And op = "44") Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "100" And Totaal = "40" And op >= "45") Then
            ' The threshold of 45 again matches the sound and mark choice above; a failing user is
            ' sent back to menu 2.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf (lbTel3.Text = "110" And Totaal = "40" And op = "40") Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "110" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "110" And Totaal = "40" And op = "42") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "110" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "110" And Totaal = "40" And op = "44") Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "110" And Totaal = "40" And op >= "45") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf (lbTel4.Text = "21" And Totaal = "20" And op = "20") Then
            ' Exercise 4 is last in the menu order, so a passing result says the user may stop
            ' instead of naming a next number, and a failing result points back to number 4.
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
        ElseIf (lbTel4.Text = "21" And Totaal = "20" And op >= "23") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If

    End Sub

End Class
