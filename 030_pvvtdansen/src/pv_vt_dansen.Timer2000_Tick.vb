' Runs as a one-shot timer handler on a form of Dutch practice sentences, each with one marked
' verb and its infinitive. After a delay it hides the feedback for the last answer and moves the
' form to the next item. The item is chosen by the text of four counters, lbTel1 to lbTel4, one
' per exercise. lbTel1 reveals sentences row by row, lbTel2 and lbTel3 walk five input boxes per
' sentence, and lbTel4 moves a highlighted textbox onto each sentence's row. The handler never
' advances a counter; it only appends "-" to mark a one-time setup as done. At a counter's final
' value it grades with op and Totaal, records the result through resultaat_invoegen and shows the
' evaluation panel.
Partial Public Class pv_vt_dansen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in a fixed order. It hides the feedback, handles lbTel1, then lbTel2 and lbTel3, then
    ''' lbTel4, then grades, saves and shows the closing message. Later stages test counter texts
    ''' that earlier stages rewrote in the same tick, such as the "-" suffixes, so moving a stage
    ''' changes which branches run on a given tick.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Turning the timer off first makes each enabling of Timer2000 produce a single call of
        ' this handler. The feedback shown before it stays up for one timer interval, and nothing
        ' repeats until the timer is enabled again.
        Timer2000.Enabled = False
        ' Only the first visible feedback picture among goed2, goed1 and goed3 is hidden, tested
        ' in that order, together with its raad label. The goed3 branch also hides raad2 and sets
        ' the five step boxes stam1a, stam2a, uitgang1a, uitgang2a and pv1a back to LightYellow.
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
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        End If


        ' At "11" the first page of ten sentences is done. Renaming the counter to "11-" makes
        ' this reset run once. It also lets the "11-" branch of the reveal chain below fill row 1
        ' with sentence 11 in the same tick, which is why this block must come before that chain.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "11-"
            ' Colours are set on all ten rows, row 1 included, so every row of the second page
            ' starts with blue answer text on a LemonChiffon background.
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
            ' Answer label N sits at y = 10 + 45·(N−1); for example, lb5a is at 190 and lb10a at
            ' 415. The x and width values here are the same ones lbTel4 gives tb1 to tb10 for
            ' sentences 11 to 20, where the box is 80 pixels lower (lb2a at 195,55, tb2 at
            ' 195,135). The widths also equal those given to pv1a in the lbTel3 block (108 for
            ' sentence 12).
            lb1a.Location = New Point(167, 10)
            lb1a.Size = New System.Drawing.Size(112, 28)
            lb2a.Location = New Point(195, 55)
            lb2a.Size = New System.Drawing.Size(108, 28)
            lb3a.Location = New Point(167, 100)
            lb3a.Size = New System.Drawing.Size(122, 28)
            lb4a.Location = New Point(52, 145)
            lb4a.Size = New System.Drawing.Size(158, 28)
            lb5a.Location = New Point(127, 190)
            lb5a.Size = New System.Drawing.Size(135, 28)
            lb6a.Location = New Point(121, 235)
            lb6a.Size = New System.Drawing.Size(147, 28)
            lb7a.Location = New Point(194, 280)
            lb7a.Size = New System.Drawing.Size(130, 28)
            lb8a.Location = New Point(52, 325)
            lb8a.Size = New System.Drawing.Size(160, 28)
            lb9a.Location = New Point(179, 370)
            lb9a.Size = New System.Drawing.Size(137, 28)
            lb10a.Location = New Point(109, 415)
            lb10a.Size = New System.Drawing.Size(126, 28)
            ' lb1 and lb1a are left visible because row 1 is reused at once for sentence 11. Rows
            ' 2 to 10 stay hidden until their counter value comes up.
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

        ' Each value from "2" to "10" shows its row and answer label with sentence 2 to 10. Each
        ' value from "12" to "20" reuses the same rows 2 to 10 for sentences 12 to 20, for example
        ' "14" fills lb4 and lb4a. The values "1", "11" and "21" match nothing here and change no
        ' row.
        If lbTel1.Text = "2" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  2.  Toen  snapte  ik  ineens  de  uitleg  van  de  juf."
            lb2a.Text = "snapte"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  3.  Wij  misten  vorige  keer  onze  trein."
            lb3a.Text = "misten"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  4.  Zojuist  werkte  mijn  zus  zich  in  het  zweet."
            lb4a.Text = "werkte"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  5.  Vanmiddag  smaakte  de  soep  heerlijk."
            lb5a.Text = "smaakte"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  6.  Broertje  deelde  zijn  snoep  toen  met  kleine  zus."
            lb6a.Text = "deelde"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  7.  Droomde    jij  vannacht  ook  over  die  reis ?"
            lb7a.Text = "Droomde"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  8.  Moeder  schrobde  eergisteren  de  stoep."
            lb8a.Text = "schrobde"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  9.  Vorige  maandag  schreeuwden  de  kinderen  hard."
            lb9a.Text = "schreeuwden"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "10.  Luisterden  jullie  daarstraks  aandachtig ?"
            lb10a.Text = "Luisterden"
        ElseIf lbTel1.Text = "11-" Then
            ' Sentence 11 goes into lb1 and lb1a. The reset left them visible, so unlike the other
            ' branches this one sets no Visible property.
            lb1.Text = "  11.  Wanneer  ontdekte  Columbus  Amerika ?"
            lb1a.Text = "ontdekte"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  12.  Mijnheer,  u  vergiste  zich  zojuist."
            lb2a.Text = "vergiste"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  13.  Die  keer  mislukten  al  zijn  proeven."
            lb3a.Text = "mislukten"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  14.  Verwittigde    iemand  toen  de  hulpdiensten ?"
            lb4a.Text = "Verwittigde"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  15.  Jullie  bedoelden  het  vorige  week  wel  goed."
            lb5a.Text = "bedoelden"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  16.  Toen  bedreigden  de  gangsters  iedereen."
            lb6a.Text = "bedreigden"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  17.  Vanmorgen  stofzuigde  ik  mijn  kamer  zelf."
            lb7a.Text = "stofzuigde"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  18.  Vergaderde    je  vader  gisteravond  laat ?"
            lb8a.Text = "Vergaderde"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  19.  Vorig  jaar  verhuisden  wij  naar  Dworp."
            lb9a.Text = "verhuisden"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "  20.  Dat  beloofden  de  vormelingen  vorige  zondag."
            lb10a.Text = "beloofden"
        End If

        ' And binds tighter than Or, so this branch runs when lbTel2.Text sorts above "1" as a
        ' string while Goed equals one of 5, 10 and so on up to 50. "2", "10" and "6-" all sort
        ' above "1". It is the first branch of the ElseIf chain, so it wins over the step
        ' branches: with lbTel2 at "7" and Goed at "10", the cycle restarts instead of moving
        ' focus to uitgang1a.
        If lbTel2.Text > "1" And Goed = "5" Or lbTel2.Text > "1" And Goed = "10" Or lbTel2.Text > "1" And Goed = "15" Or lbTel2.Text > "1" And Goed = "20" Or _
lbTel2.Text > "1" And Goed = "25" Or lbTel2.Text > "1" And Goed = "30" Or lbTel2.Text > "1" And Goed = "35" Or lbTel2.Text > "1" And Goed = "40" Or _
lbTel2.Text > "1" And Goed = "45" Or lbTel2.Text > "1" And Goed = "50" Then
            ' Restarting the cycle gives focus back to stam1a, empties the four later boxes and
            ' shows the three x controls again. stam1a itself is not emptied here; only the
            ' new-sentence setup below clears it.
            stam1a.Focus()
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True
        ElseIf lbTel2.Text = "2" Or lbTel2.Text = "7" Or lbTel2.Text = "12" Or lbTel2.Text = "17" Or _
lbTel2.Text = "22" Or lbTel2.Text = "27" Or lbTel2.Text = "32" Or lbTel2.Text = "37" Or _
lbTel2.Text = "42" Or lbTel2.Text = "47" Then
            ' Each sentence takes five counter values. The value after a multiple of five starts
            ' the sentence at stam1a, then the steps go uitgang1a, stam2a, uitgang2a and pv1a.
            ' Values 2, 7 and so on up to 47 are the second step: uitgang1x is hidden and
            ' uitgang1a gets focus.
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel2.Text = "3" Or lbTel2.Text = "8" Or lbTel2.Text = "13" Or lbTel2.Text = "18" Or _
lbTel2.Text = "23" Or lbTel2.Text = "28" Or lbTel2.Text = "33" Or lbTel2.Text = "38" Or _
lbTel2.Text = "43" Or lbTel2.Text = "48" Then
            ' Values 3, 8 and so on up to 48 are the third step: stam2x is hidden and focus moves
            ' to stam2a.
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel2.Text = "4" Or lbTel2.Text = "9" Or lbTel2.Text = "14" Or lbTel2.Text = "19" Or _
lbTel2.Text = "24" Or lbTel2.Text = "29" Or lbTel2.Text = "34" Or lbTel2.Text = "39" Or _
lbTel2.Text = "44" Or lbTel2.Text = "49" Then
            ' Values 4, 9 and so on up to 49 are the fourth step: uitgang2x is hidden and focus
            ' moves to uitgang2a.
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel2.Text = "5" Or lbTel2.Text = "10" Or lbTel2.Text = "15" Or lbTel2.Text = "20" Or _
lbTel2.Text = "25" Or lbTel2.Text = "30" Or lbTel2.Text = "35" Or lbTel2.Text = "40" Or _
lbTel2.Text = "45" Or lbTel2.Text = "50" Then
            ' Multiples of five from 5 to 50 are the last step of a sentence, so pv1a is emptied
            ' and focused for the final answer.
            pv1a.Text = ""
            pv1a.Focus()
        End If

        ' Values 6, 11 and so on up to 46 start sentence (value − 1) / 5 + 1, so 6 gives sentence
        ' 2 and 46 gives sentence 10. The "-" suffix stops this setup from matching again on later
        ' ticks. pv1a is placed on the y = 330 line with a position and width chosen for that
        ' sentence, infini and zin get the infinitive and the sentence, and stam1a is cleared for
        ' the first step.
        If lbTel2.Text = "6" Then
            lbTel2.Text = "6-"
            'intramethode____________________
            pv1a.Location = New Point(118, 330)
            pv1a.Size = New System.Drawing.Size(96, 28)
            infini.Text = "snappen"
            zin.Text = "  2.  Toen  snapte  ik  ineens  de  uitleg  van  de  juf."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "11-"
            'intramethode____________________
            pv1a.Location = New Point(99, 330)
            pv1a.Size = New System.Drawing.Size(93, 28)
            infini.Text = "missen"
            zin.Text = "  3.  Wij  misten  vorige  keer  onze  trein."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "16-"
            'intramethode____________________
            pv1a.Location = New Point(141, 330)
            pv1a.Size = New System.Drawing.Size(91, 28)
            infini.Text = "werken"
            zin.Text = "  4.  Zojuist  werkte  mijn  zus  zich  in  het  zweet."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "21-"
            'intramethode____________________
            pv1a.Location = New Point(187, 330)
            pv1a.Size = New System.Drawing.Size(112, 28)
            infini.Text = "smaken"
            zin.Text = "  5.  Vanmiddag  smaakte  de  soep  heerlijk."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "26-"
            'intramethode____________________
            pv1a.Location = New Point(152, 330)
            pv1a.Size = New System.Drawing.Size(96, 28)
            infini.Text = "delen"
            zin.Text = "  6.  Broertje  deelde  zijn  snoep  toen  met  kleine  zus."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "31-"
            'intramethode____________________
            pv1a.Location = New Point(50, 330)
            pv1a.Size = New System.Drawing.Size(135, 28)
            infini.Text = "dromen"
            zin.Text = "  7.  Droomde    jij  vannacht  ook  over  die  reis ?"
            stam1a.Text = ""

        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "36-"
            'intramethode____________________
            pv1a.Location = New Point(148, 330)
            pv1a.Size = New System.Drawing.Size(121, 28)
            infini.Text = "schrobben"
            zin.Text = "  8.  Moeder  schrobde  eergisteren  de  stoep."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "41-"
            'intramethode____________________
            pv1a.Location = New Point(249, 330)
            pv1a.Size = New System.Drawing.Size(168, 28)
            infini.Text = "schreeuwen"
            zin.Text = "  9.  Vorige  maandag  schreeuwden  de  kinderen  hard."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "46-"
            'intramethode____________________
            pv1a.Location = New Point(50, 330)
            pv1a.Size = New System.Drawing.Size(135, 28)
            infini.Text = "luisteren"
            zin.Text = "10.  Luisterden  jullie  daarstraks  aandachtig ?"
            stam1a.Text = ""
        End If

        ' lbTel3 drives the same five-step cycle on the same controls as lbTel2, with the same
        ' value groups. Both blocks are tested on every tick, and this one runs after the lbTel2
        ' blocks.
        If lbTel3.Text > "1" And Goed = "5" Or lbTel3.Text > "1" And Goed = "10" Or lbTel3.Text > "1" And Goed = "15" Or lbTel3.Text > "1" And Goed = "20" Or _
lbTel3.Text > "1" And Goed = "25" Or lbTel3.Text > "1" And Goed = "30" Or lbTel3.Text > "1" And Goed = "35" Or lbTel3.Text > "1" And Goed = "40" Or _
lbTel3.Text > "1" And Goed = "45" Or lbTel3.Text > "1" And Goed = "50" Then
            stam1a.Focus()
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True
        ElseIf lbTel3.Text = "2" Or lbTel3.Text = "7" Or lbTel3.Text = "12" Or lbTel3.Text = "17" Or _
lbTel3.Text = "22" Or lbTel3.Text = "27" Or lbTel3.Text = "32" Or lbTel3.Text = "37" Or _
lbTel3.Text = "42" Or lbTel3.Text = "47" Then
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel3.Text = "3" Or lbTel3.Text = "8" Or lbTel3.Text = "13" Or lbTel3.Text = "18" Or _
lbTel3.Text = "23" Or lbTel3.Text = "28" Or lbTel3.Text = "33" Or lbTel3.Text = "38" Or _
lbTel3.Text = "43" Or lbTel3.Text = "48" Then
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel3.Text = "4" Or lbTel3.Text = "9" Or lbTel3.Text = "14" Or lbTel3.Text = "19" Or _
lbTel3.Text = "24" Or lbTel3.Text = "29" Or lbTel3.Text = "34" Or lbTel3.Text = "39" Or _
lbTel3.Text = "44" Or lbTel3.Text = "49" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel3.Text = "5" Or lbTel3.Text = "10" Or lbTel3.Text = "15" Or lbTel3.Text = "20" Or _
lbTel3.Text = "25" Or lbTel3.Text = "30" Or lbTel3.Text = "35" Or lbTel3.Text = "40" Or _
lbTel3.Text = "45" Or lbTel3.Text = "50" Then
            pv1a.Text = ""
            pv1a.Focus()
        End If

        ' Same setup as the lbTel2 block, shifted by ten sentences: value 6 gives sentence 12 and
        ' 46 gives sentence 20. The pv1a widths match those the lbTel1 reset gives lb2a to lb10a,
        ' from 108 for sentence 12 to 126 for sentence 20.
        If lbTel3.Text = "6" Then
            lbTel3.Text = "6-"
            'intramethode____________________
            pv1a.Location = New Point(205, 330)
            pv1a.Size = New System.Drawing.Size(108, 28)
            infini.Text = "vergissen"
            zin.Text = "  12.  Mijnheer,  u  vergiste  zich  zojuist."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "11-"
            'intramethode____________________
            pv1a.Location = New Point(177, 330)
            pv1a.Size = New System.Drawing.Size(122, 28)
            infini.Text = "mislukken"
            zin.Text = "  13.  Die  keer  mislukten  al  zijn  proeven."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "16-"
            'intramethode____________________
            pv1a.Location = New Point(62, 330)
            pv1a.Size = New System.Drawing.Size(158, 28)
            infini.Text = "verwittigen"
            zin.Text = "  14.  Verwittigde    iemand  toen  de  hulpdiensten ?"
            stam1a.Text = ""

        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "21-"
            'intramethode____________________
            pv1a.Location = New Point(137, 330)
            pv1a.Size = New System.Drawing.Size(135, 28)
            infini.Text = "bedoelen"
            zin.Text = "  15.  Jullie  bedoelden  het  vorige  week  wel  goed."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "26-"
            'intramethode____________________
            pv1a.Location = New Point(131, 330)
            pv1a.Size = New System.Drawing.Size(147, 28)
            infini.Text = "bedreigen"
            zin.Text = "  16.  Toen  bedreigden  de  gangsters  iedereen."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "31-"
            'intramethode____________________
            pv1a.Location = New Point(204, 330)
            pv1a.Size = New System.Drawing.Size(130, 28)
            infini.Text = "stofzuigen"
            zin.Text = "  17.  Vanmorgen  stofzuigde  ik  mijn  kamer  zelf."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "36-"
            'intramethode____________________
            pv1a.Location = New Point(62, 330)
            pv1a.Size = New System.Drawing.Size(160, 28)
            infini.Text = "vergaderen"
            zin.Text = "  18.  Vergaderde    je  vader  gisteravond  laat ?"
            stam1a.Text = ""

        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "41-"
            'intramethode____________________
            pv1a.Location = New Point(189, 330)
            pv1a.Size = New System.Drawing.Size(137, 28)
            infini.Text = "verhuizen"
            zin.Text = "  19.  Vorig  jaar  verhuisden  wij  naar  Dworp."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "46-"
            'intramethode____________________
            pv1a.Location = New Point(119, 330)
            pv1a.Size = New System.Drawing.Size(126, 28)
            infini.Text = "beloven"
            zin.Text = "  20.  Dat  beloofden  de  vormelingen  vorige  zondag."
            stam1a.Text = ""
        End If

        ' For each value the matching box tbN is highlighted PaleGoldenrod, moved onto row N at y
        ' = 90 + 45·(N−1), sized and focused. lbNb gets the sentence and infinitief the
        ' infinitive. Rows 1 to 10 serve sentences 1 to 10 and then 11 to 20, so for values above
        ' 10 the box index is the value minus 10; for example, "14" uses tb4 at y 225.
        If lbTel4.Text = "2" Then
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(107, 135)
            tb2.Size = New System.Drawing.Size(100, 28)
            tb2.Focus()
            lb2b.Text = "  2.  Toen  snapte  ik  ineens  de  uitleg  van  de  juf."
            infinitief.Text = "snappen"
        ElseIf lbTel4.Text = "3" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(89, 180)
            tb3.Size = New System.Drawing.Size(93, 28)
            tb3.Focus()
            lb3b.Text = "  3.  Wij  misten  vorige  keer  onze  trein."
            infinitief.Text = "missen"
        ElseIf lbTel4.Text = "4" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(131, 225)
            tb4.Size = New System.Drawing.Size(91, 28)
            tb4.Focus()
            lb4b.Text = "  4.  Zojuist  werkte  mijn  zus  zich  in  het  zweet."
            infinitief.Text = "werken"
        ElseIf lbTel4.Text = "5" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(177, 270)
            tb5.Size = New System.Drawing.Size(112, 28)
            tb5.Focus()
            lb5b.Text = "  5.  Vanmiddag  smaakte  de  soep  heerlijk."
            infinitief.Text = "smaken"
        ElseIf lbTel4.Text = "6" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(142, 315)
            tb6.Size = New System.Drawing.Size(96, 28)
            tb6.Focus()
            lb6b.Text = "  6.  Broertje  deelde  zijn  snoep  toen  met  kleine  zus."
            infinitief.Text = "delen"
        ElseIf lbTel4.Text = "7" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(40, 360)
            tb7.Size = New System.Drawing.Size(135, 28)
            tb7.Focus()
            lb7b.Text = "  7.  Droomde    jij  vannacht  ook  over  die  reis ?"
            infinitief.Text = "dromen"
        ElseIf lbTel4.Text = "8" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(138, 405)
            tb8.Size = New System.Drawing.Size(121, 28)
            tb8.Focus()
            lb8b.Text = "  8.  Moeder  schrobde  eergisteren  de  stoep."
            infinitief.Text = "schrobben"
        ElseIf lbTel4.Text = "9" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(239, 450)
            tb9.Size = New System.Drawing.Size(168, 28)
            tb9.Focus()
            lb9b.Text = "  9.  Vorige  maandag  schreeuwden  de  kinderen  hard."
            infinitief.Text = "schreeuwen"
        ElseIf lbTel4.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(40, 495)
            tb10.Size = New System.Drawing.Size(135, 28)
            tb10.Focus()
            lb10b.Text = "10.  Luisterden  jullie  daarstraks  aandachtig ?"
            infinitief.Text = "luisteren"

        ElseIf lbTel4.Text = "11" Then
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New Point(167, 90)
            tb1.Size = New System.Drawing.Size(112, 28)
            tb1.Focus()
            lb1b.Text = "  11.  Wanneer  ontdekte  Columbus  Amerika ?"
            infinitief.Text = "ontdekken"
        ElseIf lbTel4.Text = "12" Then
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(195, 135)
            tb2.Size = New System.Drawing.Size(108, 28)
            tb2.Focus()
            lb2b.Text = "  12.  Mijnheer,  u  vergiste  zich  zojuist."
            infinitief.Text = "vergissen"
        ElseIf lbTel4.Text = "13" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(167, 180)
            tb3.Size = New System.Drawing.Size(122, 28)
            tb3.Focus()
            lb3b.Text = "  13.  Die  keer  mislukten  al  zijn  proeven."
            infinitief.Text = "mislukken"
        ElseIf lbTel4.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(52, 225)
            tb4.Size = New System.Drawing.Size(158, 28)
            tb4.Focus()
            lb4b.Text = "  14.  Verwittigde    iemand  toen  de  hulpdiensten ?"
            infinitief.Text = "verwittigen"
        ElseIf lbTel4.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(127, 270)
            tb5.Size = New System.Drawing.Size(135, 28)
            tb5.Focus()
            lb5b.Text = "  15.  Jullie  bedoelden  het  vorige  week  wel  goed."
            infinitief.Text = "bedoelen"
        ElseIf lbTel4.Text = "16" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(121, 315)
            tb6.Size = New System.Drawing.Size(147, 28)
            tb6.Focus()
            lb6b.Text = "  16.  Toen  bedreigden  de  gangsters  iedereen."
            infinitief.Text = "bedreigen"
        ElseIf lbTel4.Text = "17" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(194, 360)
            tb7.Size = New System.Drawing.Size(130, 28)
            tb7.Focus()
            lb7b.Text = "  17.  Vanmorgen  stofzuigde  ik  mijn  kamer  zelf."
            infinitief.Text = "stofzuigen"
        ElseIf lbTel4.Text = "18" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(52, 405)
            tb8.Size = New System.Drawing.Size(160, 28)
            tb8.Focus()
            lb8b.Text = "  18.  Vergaderde    je  vader  gisteravond  laat ?"
            infinitief.Text = "vergaderen"
        ElseIf lbTel4.Text = "19" Then
            ' Only this branch moves pv2 and pv3 (to x 196 and 215 on y 5); no other code in this
            ' handler changes their position.
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(215, 5)
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(179, 450)
            tb9.Size = New System.Drawing.Size(137, 28)
            tb9.Focus()
            lb9b.Text = "  19.  Vorig  jaar  verhuisden  wij  naar  Dworp."
            infinitief.Text = "verhuizen"
        ElseIf lbTel4.Text = "20" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(109, 495)
            tb10.Size = New System.Drawing.Size(126, 28)
            tb10.Focus()
            lb10b.Text = "  20.  Dat  beloofden  de  vormelingen  vorige  zondag."
            infinitief.Text = "beloven"

        End If

        ' This block comes after the chain above, so at "11" tb1 has already been set up for
        ' sentence 11 in the same tick. This block then clears the first page. The "11-" rename
        ' keeps both it and the "11" branch above from running again.
        If lbTel4.Text = "11" Then
            lbTel4.Text = "11-"
            'pv____________________________________________________________________________________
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

            ' tb2 to tb10 are parked at (3,0) with size 1×1 until their sentence's branch above
            ' moves and sizes them again.
            tb2.Location = New Point(3, 0)
            tb3.Location = New Point(3, 0)
            tb4.Location = New Point(3, 0)
            tb5.Location = New Point(3, 0)
            tb6.Location = New Point(3, 0)
            tb7.Location = New Point(3, 0)
            tb8.Location = New Point(3, 0)
            tb9.Location = New Point(3, 0)
            tb10.Location = New Point(3, 0)
            tb2.Size = New System.Drawing.Size(1, 1)
            tb3.Size = New System.Drawing.Size(1, 1)
            tb4.Size = New System.Drawing.Size(1, 1)
            tb5.Size = New System.Drawing.Size(1, 1)
            tb6.Size = New System.Drawing.Size(1, 1)
            tb7.Size = New System.Drawing.Size(1, 1)
            tb8.Size = New System.Drawing.Size(1, 1)
            tb9.Size = New System.Drawing.Size(1, 1)
            tb10.Size = New System.Drawing.Size(1, 1)
            'zinnen_______________________________________________________________________________
            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""
            ' tb1 is emptied too, even though it was just placed and focused for sentence 11, so
            ' its box starts blank along with all the others.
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

        ' Exercises 1 and 4 end when their counter reaches "21" with Totaal "20"; exercises 2 and
        ' 3 end at "51" with Totaal "50". The closing messages below treat op minus Totaal as the
        ' number of mistakes. The result is "-" from op "23" (three mistakes) or "55" (five)
        ' upward, and otherwise "+". An ending counter with a different Totaal also takes the "+"
        ' branch.
        If lbTel1.Text = "21" And Totaal = "20" And op >= "23" Or lbTel2.Text = "51" And Totaal = "50" And op >= "55" Or _
lbTel3.Text = "51" And Totaal = "50" And op >= "55" Or lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            ' The sound is chosen by assigning a file path to audio1.URL; the two branches differ
            ' only in the voldoende mark and the sound file.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "51" Or lbTel3.Text = "51" Or lbTel4.Text = "21" Then
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' Saving must follow grading because voldoende.Text, set just above, is the last argument.
        ' The other arguments are an exercise label, tbFam.Text, tbNaam.Text, Goed and Fout. Only
        ' one exercise is saved per tick, tested in order lbTel1 to lbTel4.
        If lbTel1.Text = "21" Then
            resultaat_invoegen("1-PV-VT-DANSEN -- op pv klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "51" Then
            resultaat_invoegen("2-PV-VT-DANSEN -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "51" Then
            resultaat_invoegen("3-PV-VT-DANSEN -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4-PV-VT-DANSEN -- pv invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        ' One picture and message per finished exercise. In exercise 1, op "20" (no mistakes)
        ' gives picBlij, "21" or "22" give picFier, and "23" upward gives picSip. lbEv3 sends the
        ' pupil to menu item 2 on a pass or back to item 1 on a fail. If Totaal does not match, no
        ' branch runs, though the panel is still shown.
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



        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "50" Then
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
