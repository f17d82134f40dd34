' Advances six Dutch verb-form exercises by one step each time the timer fires, keeping their
' state in the Text of six counter labels and in Goed, op and Totaal. Exercises 1 and 2 share ten
' rows of sentence labels with clickable word labels. Exercises 3 and 4 share twenty word labels
' under the prompt raad0. Exercises 5 and 6 share ten rows of text boxes under lb11 to lb20, with
' the verb hint in infinitief. The handler writes lbTel1 to lbTel4 at fixed points but only reads
' lbTel5 and lbTel6, so the order of its blocks carries meaning: clearing comes before layout,
' word loading before the round counter moves, and the mark before the result is passed on. When a
' counter holds its finished value, the same pass sets voldoende, shows evaluatiepanel, calls
' resultaat_invoegen and picks the feedback picture and messages.
Partial Public Class werkwoordvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per enable of Timer2000 and moves the running exercise on by one step. lbTel1 and
    ''' lbTel2 count sentences with clickable words. lbTel3 and lbTel4 count rounds on the twenty
    ''' lbNy word labels. lbTel5 and lbTel6 count typing steps in text boxes. All six blocks are
    ''' plain If chains, not one chain, so every block runs on every tick and acts only on the
    ''' values it knows.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick

        ' Disabling first makes every Enabled = True give exactly one pass through this handler.
        Timer2000.Enabled = False


        ' This is the round cue for exercises 3 and 4. Goed rises 10 per round in exercise 3 and 5
        ' per round in exercise 4. At the end of rounds 1, 3, 5 and so on the prompt raad0 turns
        ' Khaki, and after rounds 2, 4, 6 and so on it turns LemonChiffon. The goed and raad
        ' feedback is hidden as well. Only a counter other than "0" takes part. The final totals,
        ' 80 and 60, are in neither list, so the last round leaves the colour as it was.
        If (lbTel3.Text <> "0" And Goed = 10) Or (lbTel3.Text <> "0" And Goed = 30) Or (lbTel3.Text <> "0" And Goed = 50) Or (lbTel3.Text <> "0" And Goed = 70) Or (lbTel4.Text <> "0" And Goed = 5) Or (lbTel4.Text <> "0" And Goed = 15) Or (lbTel4.Text <> "0" And Goed = 25) Or (lbTel4.Text <> "0" And Goed = 35) Or (lbTel4.Text <> "0" And Goed = 45) Or (lbTel4.Text <> "0" And Goed = 55) Then
            ' Where the two lists share a value, this first branch wins. lbTel3 with Goed 10
            ' stands in both lists, so it always ends here in Khaki, and for exercise 3 only Goed
            ' 20, 40 and 60 reach the LemonChiffon branch. Example: after round 2 of exercise 3,
            ' lbTel3 "2" and Goed 20 match no term here and fall to the ElseIf.
            goed1.Visible = False
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            ' The colour is the only round cue this block sets. raad0.Text is rewritten further
            ' down by the lbTel3 or lbTel4 advance, and only when that counter names the round
            ' Goed has just completed, so the prompt colour and the prompt text are decided by two
            ' different tests.
            raad0.BackColor = Color.Khaki
        ElseIf (lbTel3.Text <> "0" And Goed = 10) Or (lbTel3.Text <> "0" And Goed = 20) Or (lbTel3.Text <> "0" And Goed = 40) Or (lbTel3.Text <> "0" And Goed = 60) Or (lbTel4.Text <> "0" And Goed = 10) Or (lbTel4.Text <> "0" And Goed = 20) Or (lbTel4.Text <> "0" And Goed = 30) Or (lbTel4.Text <> "0" And Goed = 40) Or (lbTel4.Text <> "0" And Goed = 50) Then
            ' Neither list asks which round lbTel3 or lbTel4 names, only that it is not "0". Every
            ' tick while Goed rests on a listed value therefore repeats the hiding and the colour.
            ' An exercise whose counter still reads "0" never reaches either branch, whatever Goed
            ' holds.
            goed1.Visible = False
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad0.BackColor = Color.LemonChiffon
        End If

        ' When the block above has already hidden goed1 and goed2, neither branch here runs and
        ' pv0 to pv4 keep their text.
        If goed1.Visible = True Then
            ' goed1 is tested first and the two tests are joined by ElseIf. When both are visible,
            ' only goed1 is hidden on this tick, and goed2 stays on screen until a later tick
            ' finds goed1 already hidden. raad4 is hidden here, although the round-cue block above
            ' leaves it alone.
            goed1.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad4.Visible = False
            ' Only pv4 is hidden. pv0 to pv3 are emptied but keep their Visible state. raad0 is
            ' untouched in both branches, so the prompt and its colour survive this clean-up.
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
            pv4.Text = ""
            pv4.Visible = False

        ElseIf goed2.Visible = True Then
            ' Apart from which control is hidden first, this branch matches the goed1 branch step
            ' for step. raad1, raad2, raad4 and pv0 to pv4 therefore end in the same state,
            ' whichever of the two feedback controls was showing.
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad4.Visible = False
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
            pv4.Text = ""
            pv4.Visible = False
        End If

        ' "100" lies between sentence 10 ("91") and sentence 11 ("101"). Because rows 1 to 10 are
        ' reused, every target label gets its colours back, and rows 2 to 10 are hidden and
        ' emptied. The colour reset covers 42 labels: a to d on ten rows, plus lb4e and lb9e, the
        ' only fifth targets.
        If lbTel1.Text = "100" Or lbTel2.Text = "100" Then
            ' The test reads only the counter values, so exercise 2 gets the same reset over the
            ' same labels. Whatever BackColor and ForeColor the targets carried during sentences 1
            ' to 10 is replaced here, before any of them is reused for sentences 11 to 20.
            lb1a.BackColor = Color.LemonChiffon
            lb2a.BackColor = Color.LemonChiffon
            lb3a.BackColor = Color.LemonChiffon
            lb4a.BackColor = Color.LemonChiffon
            lb5a.BackColor = Color.LemonChiffon
            lb6a.BackColor = Color.LemonChiffon
            lb7a.BackColor = Color.LemonChiffon
            lb8a.BackColor = Color.LemonChiffon
            lb9a.BackColor = Color.LemonChiffon
            lb10a.BackColor = Color.LemonChiffon
            lb1b.BackColor = Color.LemonChiffon
            lb2b.BackColor = Color.LemonChiffon
            lb3b.BackColor = Color.LemonChiffon
            lb4b.BackColor = Color.LemonChiffon
            lb5b.BackColor = Color.LemonChiffon
            lb6b.BackColor = Color.LemonChiffon
            lb7b.BackColor = Color.LemonChiffon
            lb8b.BackColor = Color.LemonChiffon
            lb9b.BackColor = Color.LemonChiffon
            lb10b.BackColor = Color.LemonChiffon
            lb1c.BackColor = Color.LemonChiffon
            lb2c.BackColor = Color.LemonChiffon
            lb3c.BackColor = Color.LemonChiffon
            lb4c.BackColor = Color.LemonChiffon
            lb5c.BackColor = Color.LemonChiffon
            lb6c.BackColor = Color.LemonChiffon
            lb7c.BackColor = Color.LemonChiffon
            lb8c.BackColor = Color.LemonChiffon
            lb9c.BackColor = Color.LemonChiffon
            lb10c.BackColor = Color.LemonChiffon
            lb1d.BackColor = Color.LemonChiffon
            lb2d.BackColor = Color.LemonChiffon
            lb3d.BackColor = Color.LemonChiffon
            lb4d.BackColor = Color.LemonChiffon
            lb5d.BackColor = Color.LemonChiffon
            lb6d.BackColor = Color.LemonChiffon
            lb7d.BackColor = Color.LemonChiffon
            lb8d.BackColor = Color.LemonChiffon
            lb9d.BackColor = Color.LemonChiffon
            lb10d.BackColor = Color.LemonChiffon
            lb4e.BackColor = Color.LemonChiffon
            lb9e.BackColor = Color.LemonChiffon

            ' Blue on LemonChiffon is the resting pair for a target. The round reset of lb1y to
            ' lb20y further down restores the same two colours, so both kinds of click exercise
            ' start a fresh batch of targets looking the same.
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
            lb1b.ForeColor = Color.Blue
            lb2b.ForeColor = Color.Blue
            lb3b.ForeColor = Color.Blue
            lb4b.ForeColor = Color.Blue
            lb5b.ForeColor = Color.Blue
            lb6b.ForeColor = Color.Blue
            lb7b.ForeColor = Color.Blue
            lb8b.ForeColor = Color.Blue
            lb9b.ForeColor = Color.Blue
            lb10b.ForeColor = Color.Blue
            lb1c.ForeColor = Color.Blue
            lb2c.ForeColor = Color.Blue
            lb3c.ForeColor = Color.Blue
            lb4c.ForeColor = Color.Blue
            lb5c.ForeColor = Color.Blue
            lb6c.ForeColor = Color.Blue
            lb7c.ForeColor = Color.Blue
            lb8c.ForeColor = Color.Blue
            lb9c.ForeColor = Color.Blue
            lb10c.ForeColor = Color.Blue
            lb1d.ForeColor = Color.Blue
            lb2d.ForeColor = Color.Blue
            lb3d.ForeColor = Color.Blue
            lb4d.ForeColor = Color.Blue
            lb5d.ForeColor = Color.Blue
            lb6d.ForeColor = Color.Blue
            lb7d.ForeColor = Color.Blue
            lb8d.ForeColor = Color.Blue
            lb9d.ForeColor = Color.Blue
            lb10d.ForeColor = Color.Blue
            lb4e.ForeColor = Color.Blue
            lb9e.ForeColor = Color.Blue


            ' lb1 and lb1a stay visible and keep their text, and the "101" branch below overwrites
            ' both in this same tick.
            lb2.Visible = False
            ' Hiding matters as much as the colours. Sentence 5 of exercise 1 uses lb5a to lb5d,
            ' but sentence 15 uses only lb5a. Because lb5b to lb5d are hidden and emptied here,
            ' none of sentence 5's words stays on row 5 beside sentence 15.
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
            ' The a column is hidden from row 2 on, but the b, c and d columns from row 1. lb1b,
            ' lb1c and lb1d stay off screen until a "101" branch shows the ones its own sentence
            ' needs.
            lb1b.Visible = False
            lb2b.Visible = False
            lb3b.Visible = False
            lb4b.Visible = False
            lb5b.Visible = False
            lb6b.Visible = False
            lb7b.Visible = False
            lb8b.Visible = False
            lb9b.Visible = False
            lb10b.Visible = False
            lb1c.Visible = False
            lb2c.Visible = False
            lb3c.Visible = False
            lb4c.Visible = False
            lb5c.Visible = False
            lb6c.Visible = False
            lb7c.Visible = False
            lb8c.Visible = False
            lb9c.Visible = False
            lb10c.Visible = False
            lb1d.Visible = False
            lb2d.Visible = False
            lb3d.Visible = False
            lb4d.Visible = False
            lb5d.Visible = False
            lb6d.Visible = False
            lb7d.Visible = False
            lb8d.Visible = False
            lb9d.Visible = False
            lb10d.Visible = False
            lb4e.Visible = False
            lb9e.Visible = False
            ' The a, b and c columns are emptied from row 2 on, so lb1a, lb1b and lb1c keep their
            ' old words. Both "101" branches write all three in this same tick, so the old words
            ' are replaced before the handler returns. lb1d is emptied, because only sentence 11
            ' of exercise 2 writes it again.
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
            lb1d.Text = ""
            lb2d.Text = ""
            lb3d.Text = ""
            lb4d.Text = ""
            lb5d.Text = ""
            lb6d.Text = ""
            lb7d.Text = ""
            lb8d.Text = ""
            lb9d.Text = ""
            lb10d.Text = ""
            lb4e.Text = ""
            lb9e.Text = ""
            ' lb1 is left out for the same reason as lb1a: the "101" branch gives it sentence 11
            ' in this tick. lb2 to lb10 stay empty until the counter reaches their sentence.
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

        ' The counter is advanced here, after the clearing and before the sentence blocks, so
        ' sentence 11 appears in the same tick. Only one of the two counters moves per tick.
        If lbTel1.Text = "100" Then
            ' Moving past "100" at once keeps the reset to a single tick. A counter left on "100"
            ' would run the reset again on every later tick and hide the b and c targets of
            ' sentence 11 each time.
            lbTel1.Text = "101"
        ElseIf lbTel2.Text = "100" Then
            ' If both counters read "100", only lbTel1 would move. lbTel2 would keep "100", so the
            ' shared reset would run again on the next tick.
            lbTel2.Text = "101"
        End If

        ' The counters for exercises 1 and 2 step in tens, and the value 10*(n-1)+1 brings up
        ' sentence n. So "11" shows sentence 2, "101" sentence 11 and "191" sentence 20. Sentences
        ' n and n+10 share row ((n-1) mod 10)+1 at y = 10 + 40*(row-1). For example, "41" puts
        ' sentence 5 on row 5 at y 170.
        If lbTel1.Text = "11" Then
            ' Each branch turns on only the labels its sentence needs and leaves every other row
            ' alone, so the rows fill from the top as the counter rises. At "41", rows 2 to 4
            ' still hold what the "11", "21" and "31" ticks put there. No branch handles "1", so
            ' sentence 1 is not laid out by this handler.
            lb2.Visible = True
            lb2a.Visible = True
            lb2b.Visible = True
            ' Every sentence text begins with a four-character prefix: three spaces before a
            ' one-digit number or one space before a two-digit number, as in "   2." and " 11.".
            ' The words that follow are mostly separated by two spaces.
            lb2.Text = "   2. Toen  mijn  neef  aanbelde ,  stopte  ik  met  lezen."
            lb2a.Text = "aanbelde"
            lb2b.Text = "stopte"
            ' Each target label holds one word of the sentence and is sized and placed to cover
            ' that word in the row's sentence label. Changing the sentence wording, spacing or
            ' font means moving these points and widths too.
            lb2a.Location = New Point(198, 50)
            lb2a.Size = New Size(100, 25)
            lb2b.Location = New Point(304, 50)
            lb2b.Size = New Size(78, 25)

        ElseIf lbTel1.Text = "21" Then
            lb3.Visible = True
            lb3a.Visible = True
            lb3b.Visible = True
            lb3.Text = "   3. De  jongens  die  daarstraks  vochten ,  kregen  een  berisping."
            lb3a.Text = "vochten"
            lb3b.Text = "kregen"
            ' Row 3 sits at y 90, which is 10 + 40*2. lb3a ends at 313 + 90 = 403 and lb3b begins
            ' at 410, so the targets for "vochten" and "kregen" stand 7 px apart.
            lb3a.Location = New Point(313, 90)
            lb3a.Size = New Size(90, 25)
            lb3b.Location = New Point(410, 90)
            lb3b.Size = New Size(83, 25)
        ElseIf lbTel1.Text = "31" Then
            ' Sentence 4 has three targets, and lb4d is not touched. On row 4, lb4d is first shown
            ' by sentence 14 of exercise 1 or by sentence 4 of exercise 2.
            lb4.Visible = True
            lb4a.Visible = True
            lb4b.Visible = True
            lb4c.Visible = True
            lb4.Text = "   4. De  wachtende  kinderen  hebben  lang  uitgekeken  naar  de  sint."
            lb4a.Text = "wachtende"
            lb4b.Text = "hebben"
            lb4c.Text = "uitgekeken"
            lb4a.Location = New Point(79, 130)
            lb4a.Size = New Size(118, 25)
            lb4b.Location = New Point(284, 130)
            lb4b.Size = New Size(85, 25)
            lb4c.Location = New Point(413, 130)
            lb4c.Size = New Size(117, 25)
        ElseIf lbTel1.Text = "41" Then
            ' Sentence 5 is the first sentence of exercise 1 with four targets. lb5d is placed
            ' furthest right, at x 575 with width 90, so it ends at x 665. Each of lb5a to lb5d
            ' keeps the place set here until a later sentence on row 5 moves it.
            lb5.Visible = True
            lb5a.Visible = True
            lb5b.Visible = True
            lb5c.Visible = True
            lb5d.Visible = True
            lb5.Text = "   5. Die  verliezende  ploeg  heeft  de  beslissende  wedstrijd  verloren ."
            lb5a.Text = "verliezende"
            lb5b.Text = "heeft"
            lb5c.Text = "beslissende"
            lb5d.Text = "verloren"
            lb5a.Location = New Point(84, 170)
            lb5a.Size = New Size(124, 25)
            lb5b.Location = New Point(264, 170)
            lb5b.Size = New Size(65, 25)
            lb5c.Location = New Point(358, 170)
            lb5c.Size = New Size(128, 25)
            lb5d.Location = New Point(575, 170)
            lb5d.Size = New Size(90, 25)
        ElseIf lbTel1.Text = "51" Then
            ' Sentence 6 fills lb6a to lb6d on row 6 at y 210, which is 10 + 40*5. lb6c and lb6d
            ' share a width of 118 px, and lb6d begins 90 px after lb6c ends (333 + 118 = 451,
            ' then 541).
            lb6.Visible = True
            lb6a.Visible = True
            lb6b.Visible = True
            lb6c.Visible = True
            lb6d.Visible = True
            lb6.Text = "   6. Het  blaffend  hondje  komt  nu  kwispelend  naar  me  toegelopen ."
            lb6a.Text = "blaffend"
            lb6b.Text = "komt"
            lb6c.Text = "kwispelend"
            lb6d.Text = "toegelopen"
            lb6a.Location = New Point(85, 210)
            lb6a.Size = New Size(88, 25)
            lb6b.Location = New Point(242, 210)
            lb6b.Size = New Size(60, 25)
            lb6c.Location = New Point(333, 210)
            lb6c.Size = New Size(118, 25)
            lb6d.Location = New Point(541, 210)
            lb6d.Size = New Size(118, 25)
        ElseIf lbTel1.Text = "61" Then
            ' Sentence 7 has two targets far apart: lb7a ends at x 163 and lb7b starts at 618,
            ' because the words between them are not targets. lb7c and lb7d are not touched.
            lb7.Visible = True
            lb7a.Visible = True
            lb7b.Visible = True
            lb7.Text = "   7. Veerle  kijkt  vandaag  elke  keer  naar  haar  vriendin  als  ze  antwoordt ."
            lb7a.Text = "kijkt"
            lb7b.Text = "antwoordt"
            lb7a.Location = New Point(111, 250)
            lb7a.Size = New Size(52, 25)
            lb7b.Location = New Point(618, 250)
            lb7b.Size = New Size(106, 25)
        ElseIf lbTel1.Text = "71" Then
            ' Sentence 8 places four targets on row 8 at y 290. lb8b for "heeft" is only 64 px
            ' wide, against 132 px for lb8a, so each width follows the length of the word it
            ' covers.
            lb8.Visible = True
            lb8a.Visible = True
            lb8b.Visible = True
            lb8c.Visible = True
            lb8d.Visible = True
            lb8.Text = "   8. De  bewonderde  leider  heeft  de  vechtende  jongens  berispt ."
            lb8a.Text = "bewonderde"
            lb8b.Text = "heeft"
            lb8c.Text = "vechtende"
            lb8d.Text = "berispt"
            lb8a.Location = New Point(79, 290)
            lb8a.Size = New Size(132, 25)
            lb8b.Location = New Point(269, 290)
            lb8b.Size = New Size(64, 25)
            lb8c.Location = New Point(363, 290)
            lb8c.Size = New Size(112, 25)
            lb8d.Location = New Point(555, 290)
            lb8d.Size = New Size(77, 25)
        ElseIf lbTel1.Text = "81" Then
            ' Targets that are the first word of their sentence start close to x 44. "Heeft" here,
            ' "Zoenend" in sentence 19, and "Droomde" and "Terugkerend" in exercise 2 all use 44,
            ' while "Dacht" uses 41 and "Hijgend" 42.
            lb9.Visible = True
            lb9a.Visible = True
            lb9b.Visible = True
            lb9c.Visible = True
            lb9d.Visible = True
            lb9.Text = "   9. Heeft  de  lachende  weerman  dat  stralend  weer  voorspeld ?"
            lb9a.Text = "Heeft"
            lb9b.Text = "lachende"
            lb9c.Text = "stralend"
            lb9d.Text = "voorspeld"
            lb9a.Location = New Point(44, 330)
            lb9a.Size = New Size(64, 25)
            lb9b.Location = New Point(137, 330)
            lb9b.Size = New Size(100, 25)
            lb9c.Location = New Point(372, 330)
            lb9c.Size = New Size(90, 25)
            lb9d.Location = New Point(516, 330)
            lb9d.Size = New Size(102, 25)

        ElseIf lbTel1.Text = "91" Then
            ' Row 10 at y 370, which is 10 + 40*9, is the last row. Sentence 10 has three targets,
            ' so lb10d is not touched here. Sentence 20 is the first sentence in exercise 1 to
            ' show lb10d.
            lb10.Visible = True
            lb10a.Visible = True
            lb10b.Visible = True
            lb10c.Visible = True
            lb10.Text = " 10. Wie  dat  nu   doet ,  verdient  een  ferme   straf,  vind  ik."
            lb10a.Text = "doet"
            lb10b.Text = "verdient"
            lb10c.Text = "vind"
            lb10a.Location = New Point(166, 370)
            lb10a.Size = New Size(53, 25)
            lb10b.Location = New Point(229, 370)
            lb10b.Size = New Size(94, 25)
            lb10c.Location = New Point(497, 370)
            lb10c.Size = New Size(57, 25)
        ElseIf lbTel1.Text = "101" Then
            ' Sentence 11 goes back to row 1 at y 10, the row whose lb1 and lb1a stayed visible
            ' through the reset.
            lb1.Visible = True
            ' lb1d is not shown, because sentence 11 of exercise 1 has three targets and the reset
            ' has already hidden and emptied lb1d. Every target on row 1 gets a fresh Location and
            ' Size here, since no earlier branch in this handler sets a layout for row 1.
            lb1a.Visible = True
            lb1b.Visible = True
            lb1c.Visible = True
            lb1a.Location = New Point(41, 10)
            lb1a.Size = New Size(68, 25)
            lb1b.Location = New Point(329, 10)
            lb1b.Size = New Size(120, 25)
            lb1c.Location = New Point(559, 10)
            lb1c.Size = New Size(58, 25)
            ' Unlike the other branches, this one writes the sentence text after placing the
            ' targets. Both are plain property writes in the same tick, so the order makes no
            ' difference to what finally appears.
            lb1.Text = " 11. Dacht  jij  gisteren  dat  ik  wel  vermoedde  dat  hij  dat  deed ?"
            lb1a.Text = "Dacht"
            lb1b.Text = "vermoedde"
            lb1c.Text = "deed"
        ElseIf lbTel1.Text = "111" Then
            lb2.Visible = True
            lb2a.Visible = True
            lb2b.Visible = True
            lb2c.Visible = True
            lb2d.Visible = True
            lb2.Text = " 12. Boer  en  boerin  hebben  huilend  naar  hun  uitgebrande  boerderij  gekeken ."
            ' In sentence 12, the targets on row 2 start at the fourth word: lb2a for "hebben"
            ' sits at x 204. lb2d, at x 673 with width 92, ends at 765, the furthest right any
            ' target on row 2 reaches in exercise 1.
            lb2a.Text = "hebben"
            lb2b.Text = "huilend"
            lb2c.Text = "uitgebrande"
            lb2d.Text = "gekeken"
            lb2a.Location = New Point(204, 50)
            lb2a.Size = New Size(78, 25)
            lb2b.Location = New Point(285, 50)
            lb2b.Size = New Size(76, 25)
            lb2c.Location = New Point(459, 50)
            lb2c.Size = New Size(124, 25)
            lb2d.Location = New Point(673, 50)
            lb2d.Size = New Size(92, 25)
        ElseIf lbTel1.Text = "121" Then
            ' Sentence 13 fills row 3 with four targets, where sentence 3 used two. lb3c for
            ' "neerdwarrelende" is 172 px wide, the widest click target in this handler.
            lb3.Visible = True
            lb3a.Visible = True
            lb3b.Visible = True
            lb3c.Visible = True
            lb3d.Visible = True
            ' This text uses single spaces in some places, as in "Vandaag hebben" and "de
            ' kinderen", and the target points below follow that exact spacing. The exercise 5
            ' copy in lb13 is spaced differently, and its boxes stand a few pixels off these
            ' points: tb3a at x 133 and 73 px wide, against lb3a at x 130 and 78 px wide.
            lb3.Text = " 13. Vandaag hebben  de kinderen  joelend  in de  neerdwarrelende  sneeuw  gespeeld ."
            lb3a.Text = "hebben"
            lb3b.Text = "joelend"
            lb3c.Text = "neerdwarrelende"
            lb3d.Text = "gespeeld"
            lb3a.Location = New Point(130, 90)
            lb3a.Size = New Size(78, 25)
            lb3b.Location = New Point(325, 90)
            lb3b.Size = New Size(81, 25)
            lb3c.Location = New Point(460, 90)
            lb3c.Size = New Size(172, 25)
            lb3d.Location = New Point(712, 90)
            lb3d.Size = New Size(95, 25)
        ElseIf lbTel1.Text = "131" Then
            lb4.Visible = True
            lb4a.Visible = True
            lb4b.Visible = True
            lb4c.Visible = True
            lb4d.Visible = True
            lb4.Text = " 14. Toen  lachte  en  juichte  iedereen  omdat  de  clown  danste  en  zong ."
            ' Sentence 14 of exercise 1 fills lb4a to lb4d on row 4. lb4e stays hidden from the
            ' reset, since only exercise 2 shows it.
            lb4a.Text = "lachte"
            lb4b.Text = "juichte"
            lb4c.Text = "danste"
            lb4d.Text = "zong"
            lb4a.Location = New Point(98, 130)
            lb4a.Size = New Size(73, 25)
            lb4b.Location = New Point(200, 130)
            lb4b.Size = New Size(77, 25)
            lb4c.Location = New Point(532, 130)
            lb4c.Size = New Size(79, 25)
            lb4d.Location = New Point(644, 130)
            lb4d.Size = New Size(56, 25)
        ElseIf lbTel1.Text = "141" Then
            ' Sentence 15 has a single target, so only the a label of row 5 is shown.
            lb5.Visible = True
            ' lb5b to lb5d, which sentence 5 used, were hidden and emptied by the "100" reset.
            ' That reset is what keeps them off row 5 beside sentence 15.
            lb5a.Visible = True
            lb5.Text = " 15. Jullie  zaten  er  toen  flink  naast  met  die  oplossing."
            lb5a.Text = "zaten"
            lb5a.Location = New Point(99, 170)
            lb5a.Size = New Size(67, 25)
        ElseIf lbTel1.Text = "151" Then
            ' Sentence 16 fills row 6 again with four targets. lb6a grows to 133 px for
            ' "voetballende", against 88 px for "blaffend" in sentence 6, so the Size must be
            ' written again for every reuse.
            lb6.Visible = True
            lb6a.Visible = True
            lb6b.Visible = True
            lb6c.Visible = True
            lb6d.Visible = True
            lb6.Text = " 16. Mijn  voetballende  vriend  heeft  snurkend  bij  mij  geslapen ."
            lb6a.Text = "voetballende"
            lb6b.Text = "heeft"
            lb6c.Text = "snurkend"
            lb6d.Text = "geslapen"
            lb6a.Location = New Point(90, 210)
            lb6a.Size = New Size(133, 25)
            lb6b.Location = New Point(288, 210)
            lb6b.Size = New Size(60, 25)
            lb6c.Location = New Point(346, 210)
            lb6c.Size = New Size(98, 25)
            lb6d.Location = New Point(512, 210)
            lb6d.Size = New Size(96, 25)
        ElseIf lbTel1.Text = "161" Then
            ' Row 7 at y 250 gets four targets. lb7c, at 457 with width 135, ends at 592, and lb7d
            ' starts 3 px later at 595.
            lb7.Visible = True
            lb7a.Visible = True
            lb7b.Visible = True
            lb7c.Visible = True
            lb7d.Visible = True
            lb7.Text = " 17. Het  sierlijk  schaatsend  meisje  werd  toen  bewonderend  toegejuicht ."
            lb7a.Text = "schaatsend"
            lb7b.Text = "werd"
            lb7c.Text = "bewonderend"
            lb7d.Text = "toegejuicht"
            lb7a.Location = New Point(154, 250)
            lb7a.Size = New Size(125, 25)
            lb7b.Location = New Point(346, 250)
            lb7b.Size = New Size(62, 25)
            lb7c.Location = New Point(457, 250)
            lb7c.Size = New Size(135, 25)
            lb7d.Location = New Point(595, 250)
            lb7d.Size = New Size(111, 25)
        ElseIf lbTel1.Text = "171" Then
            lb8.Visible = True
            lb8a.Visible = True
            lb8b.Visible = True
            lb8.Text = " 18. Karel  begreep  vorige  keer  niet  dat  zijn  vriend  de  weg  niet  kende ."
            ' Sentence 18 has two targets. Sentence 8 used lb8a to lb8d on this row, and the "100"
            ' reset hid lb8c and lb8d, so only the two targets placed here are visible.
            lb8a.Text = "begreep"
            lb8b.Text = "kende"
            lb8a.Location = New Point(102, 290)
            lb8a.Size = New Size(92, 25)
            lb8b.Location = New Point(642, 290)
            lb8b.Size = New Size(68, 25)
        ElseIf lbTel1.Text = "181" Then
            ' Sentence 19 is the only sentence of exercise 1 with five targets, which is why lb9e
            ' exists.
            lb9.Visible = True
            ' All five targets sit on row 9 at y 330, which is 10 + 40*8. lb9e is made visible
            ' here and nowhere else in exercise 1. The "100" reset is the only place in this
            ' handler that hides it again.
            lb9a.Visible = True
            lb9b.Visible = True
            lb9c.Visible = True
            lb9d.Visible = True
            lb9e.Visible = True
            lb9.Text = " 19. Zoenend  heeft  mama  haar  glunderende  zus  glimlachend  verwelkomd ."
            lb9a.Text = "Zoenend"
            lb9b.Text = "heeft"
            lb9c.Text = "glunderende"
            lb9d.Text = "glimlachend"
            lb9e.Text = "verwelkomd"
            lb9a.Location = New Point(44, 330)
            lb9a.Size = New Size(93, 25)
            lb9b.Location = New Point(140, 330)
            lb9b.Size = New Size(57, 25)
            lb9c.Location = New Point(317, 330)
            lb9c.Size = New Size(128, 25)
            lb9d.Location = New Point(483, 330)
            lb9d.Size = New Size(122, 25)
            lb9e.Location = New Point(601, 330)
            lb9e.Size = New Size(122, 25)

        ElseIf lbTel1.Text = "191" Then
            ' Sentence 20 is the last layout of exercise 1. No branch follows "191", and the
            ' finished value "200" is only read by the evaluation below, never written by this
            ' handler.
            lb10.Visible = True
            lb10a.Visible = True
            lb10b.Visible = True
            lb10c.Visible = True
            lb10d.Visible = True
            lb10.Text = " 20. Die  zingende  familie  is  verhuisd  naar  een  bruisende  stad."
            lb10a.Text = "zingende"
            lb10b.Text = "is"
            lb10c.Text = "verhuisd"
            lb10d.Text = "bruisende"
            lb10a.Location = New Point(85, 370)
            lb10a.Size = New Size(98, 25)
            ' lb10b for "is" is 26 px wide, the narrowest click target in this handler. lb10c
            ' begins 3 px after lb10b ends (251 + 26 = 277, then 280).
            lb10b.Location = New Point(251, 370)
            lb10b.Size = New Size(26, 25)
            lb10c.Location = New Point(280, 370)
            lb10c.Size = New Size(90, 25)
            lb10d.Location = New Point(472, 370)
            lb10d.Size = New Size(106, 25)

        End If

        ' Exercise 2 uses the same counter coding and label rows as exercise 1 with its own
        ' sentences. It is a separate If, so it relies on lbTel1 not holding one of these values
        ' at the same time.
        If lbTel2.Text = "11" Then
            ' Exercise 2 places every target again, because a label keeps whatever Location and
            ' Size the last sentence on its row gave it. For example, lb2a moves from x 198, its
            ' place for sentence 2 of exercise 1, to x 181 here.
            lb2.Visible = True
            lb2a.Visible = True
            lb2b.Visible = True
            lb2.Text = "   2. Vorige  winter  kleedden  jullie  zich  warm, want  het  vroor  hard."
            lb2a.Text = "kleedden"
            lb2b.Text = "vroor"
            lb2a.Location = New Point(181, 50)
            lb2a.Size = New Size(96, 25)
            lb2b.Location = New Point(535, 50)
            lb2b.Size = New Size(64, 25)
        ElseIf lbTel2.Text = "21" Then
            ' Sentence 3 of exercise 2 places four targets on row 3 at y 90, two more than
            ' sentence 3 of exercise 1 used on that row.
            lb3.Visible = True
            lb3a.Visible = True
            lb3b.Visible = True
            lb3c.Visible = True
            lb3d.Visible = True
            lb3.Text = "   3. Mijn  tekenende  zus  haar  verbrande  hand  is  goed  genezen ."
            lb3a.Text = "tekenende"
            lb3b.Text = "verbrande"
            lb3c.Text = "is"
            lb3d.Text = "genezen"
            lb3a.Location = New Point(90, 90)
            lb3a.Size = New Size(112, 25)
            lb3b.Location = New Point(298, 90)
            lb3b.Size = New Size(107, 25)
            lb3c.Location = New Point(459, 90)
            ' lb3c covers the verb "is" and is only 32 px wide, so its x of 459 leaves little
            ' margin. Box tb3c of exercise 6 uses the same 459 and 32.
            lb3c.Size = New Size(32, 25)
            lb3d.Location = New Point(546, 90)
            lb3d.Size = New Size(90, 25)
        ElseIf lbTel2.Text = "31" Then
            ' lb4d for "teruggevonden" is 150 px wide, from x 543 to 693. lb4c ends at 424 + 118 =
            ' 542, one pixel before lb4d starts.
            lb4.Visible = True
            lb4a.Visible = True
            lb4b.Visible = True
            lb4c.Visible = True
            lb4d.Visible = True
            lb4.Text = "   4. Zijn  glimmende  auto  werd  toen  zwaar  beschadigd  teruggevonden ."
            lb4a.Text = "glimmende"
            lb4b.Text = "werd"
            lb4c.Text = "beschadigd"
            lb4d.Text = "teruggevonden"
            lb4a.Location = New Point(85, 130)
            lb4a.Size = New Size(116, 25)
            lb4b.Location = New Point(249, 130)
            lb4b.Size = New Size(62, 25)
            lb4c.Location = New Point(424, 130)
            lb4c.Size = New Size(118, 25)
            lb4d.Location = New Point(543, 130)
            lb4d.Size = New Size(150, 25)
        ElseIf lbTel2.Text = "41" Then
            lb5.Visible = True
            lb5a.Visible = True
            lb5b.Visible = True
            lb5.Text = "   5. Droomde  jij  vannacht  ook  over  die  reis  die  vandaag  begint ?"
            lb5a.Text = "Droomde"
            lb5b.Text = "begint"
            ' Like "Heeft" in sentence 9 of exercise 1, the first word "Droomde" gets x 44.
            ' Sentence 5 of exercise 2 has two targets, so lb5c and lb5d are not touched.
            lb5a.Location = New Point(44, 170)
            lb5a.Size = New Size(96, 25)
            lb5b.Location = New Point(578, 170)
            lb5b.Size = New Size(68, 25)
        ElseIf lbTel2.Text = "51" Then
            ' Sentence 6 has three targets. lb6c for "snikte", at x 689 with width 67, ends at
            ' 756, near the right end of the row.
            lb6.Visible = True
            lb6a.Visible = True
            lb6b.Visible = True
            lb6c.Visible = True
            lb6.Text = "   6. Broertje  deelde  zijn  snoep  toen  met  zijn  huilende  kleine  zus  die  snikte ."
            lb6a.Text = "deelde"
            lb6b.Text = "huilende"
            lb6c.Text = "snikte"
            lb6a.Location = New Point(126, 210)
            lb6a.Size = New Size(78, 25)
            lb6b.Location = New Point(452, 210)
            lb6b.Size = New Size(92, 25)
            lb6c.Location = New Point(689, 210)
            lb6c.Size = New Size(67, 25)

        ElseIf lbTel2.Text = "61" Then
            lb7.Visible = True
            lb7a.Visible = True
            lb7b.Visible = True
            lb7.Text = "   7. Toen  snapte  ik  ineens  de  uitleg  die  de  juf  verstrekte ."
            lb7a.Text = "snapte"
            lb7b.Text = "verstrekte"
            lb7a.Location = New Point(97, 250)
            lb7a.Size = New Size(80, 25)
            lb7b.Location = New Point(480, 250)
            lb7b.Size = New Size(104, 25)
        ElseIf lbTel2.Text = "71" Then
            ' Sentence 8 places its two targets at x 85 and 611. Its text has two spaces after the
            ' number ("   8.  Pa") where the other one-digit sentences have one.
            lb8.Visible = True
            lb8a.Visible = True
            lb8b.Visible = True
            lb8.Text = "   8.  Pa  wachtte  toen  op  zijn  zoon, die  onlangs drie  kaarsjes  uitblies ."
            lb8a.Text = "wachtte"
            lb8b.Text = "uitblies"
            lb8a.Location = New Point(85, 290)
            lb8a.Size = New Size(90, 25)
            lb8b.Location = New Point(611, 290)
            lb8b.Size = New Size(78, 25)
        ElseIf lbTel2.Text = "81" Then
            lb9.Visible = True
            lb9a.Visible = True
            lb9b.Visible = True
            lb9c.Visible = True
            lb9.Text = "   9. Je  bent  helemaal  doorweekt  door  die  gietende  regen."
            lb9a.Text = "bent"
            lb9b.Text = "doorweekt"
            lb9c.Text = "gietende"
            lb9a.Location = New Point(77, 330)
            lb9a.Size = New Size(54, 25)
            lb9b.Location = New Point(222, 330)
            lb9b.Size = New Size(114, 25)
            lb9c.Location = New Point(426, 330)
            lb9c.Size = New Size(96, 25)
        ElseIf lbTel2.Text = "91" Then
            ' lb10b for "is" is 30 px wide at x 263. Sentence 20 of exercise 1 uses 26 px at x 251
            ' for the same word on this row, so each sentence carries its own measurements.
            lb10.Visible = True
            lb10a.Visible = True
            lb10b.Visible = True
            lb10c.Visible = True
            lb10d.Visible = True
            lb10.Text = " 10. Die  stelende  zwerver  is  door  de  oplettende  politie  aangehouden ."
            lb10a.Text = "stelende"
            lb10b.Text = "is"
            lb10c.Text = "oplettende"
            lb10d.Text = "aangehouden"
            lb10a.Location = New Point(85, 370)
            lb10a.Size = New Size(93, 25)
            lb10b.Location = New Point(263, 370)
            lb10b.Size = New Size(30, 25)
            lb10c.Location = New Point(378, 370)
            lb10c.Size = New Size(112, 25)
            lb10d.Location = New Point(555, 370)
            lb10d.Size = New Size(137, 25)
        ElseIf lbTel2.Text = "101" Then
            ' Sentence 11 of exercise 2 has four targets. lb1d, which the reset hid and emptied,
            ' is shown again only here among the "101" branches.
            lb1.Visible = True
            lb1a.Visible = True
            lb1b.Visible = True
            lb1c.Visible = True
            lb1d.Visible = True
            lb1a.Location = New Point(90, 10)
            lb1a.Size = New Size(85, 25)
            lb1b.Location = New Point(205, 10)
            lb1b.Size = New Size(104, 25)
            lb1c.Location = New Point(381, 10)
            lb1c.Size = New Size(95, 25)
            lb1d.Location = New Point(621, 10)
            lb1d.Size = New Size(106, 25)
            lb1.Text = " 11. Bart  spreekt  nu  troostend  tot  zijn  gevallen  vriend  met  de  gezwollen  knie."
            lb1a.Text = "spreekt"
            lb1b.Text = "troostend"
            lb1c.Text = "gevallen"
            lb1d.Text = "gezwollen"
        ElseIf lbTel2.Text = "111" Then
            ' Sentence 12 shows two targets on row 2. lb2c and lb2d stay hidden from the reset,
            ' since only lb2a and lb2b are made visible.
            lb2.Visible = True
            lb2a.Visible = True
            lb2b.Visible = True
            lb2.Text = " 12. De  jagers  beweerden  dat  ze  gisteren  drie  hazen  schoten ."
            lb2a.Text = "beweerden"
            lb2b.Text = "schoten"
            lb2a.Location = New Point(149, 50)
            lb2a.Size = New Size(120, 25)
            lb2b.Location = New Point(539, 50)
            lb2b.Size = New Size(88, 25)
        ElseIf lbTel2.Text = "121" Then
            ' Sentence 13 has two targets far apart: "vindt" at x 105 and "werkt" at x 627. The
            ' words between them have no target.
            lb3.Visible = True
            lb3a.Visible = True
            lb3b.Visible = True
            lb3.Text = " 13. Broer  vindt  het  knap  dat zijn  zus  zich  nu  zo  in  het  zweet  werkt ."
            lb3a.Text = "vindt"
            lb3b.Text = "werkt"
            lb3a.Location = New Point(105, 90)
            lb3a.Size = New Size(60, 25)
            lb3b.Location = New Point(627, 90)
            lb3b.Size = New Size(62, 25)
        ElseIf lbTel2.Text = "131" Then
            ' Sentence 14 has five targets and is the only sentence of exercise 2 that uses lb4e.
            lb4.Visible = True
            lb4a.Visible = True
            lb4b.Visible = True
            lb4c.Visible = True
            lb4d.Visible = True
            lb4e.Visible = True
            lb4.Text = " 14. Hijgend  heeft  mijn  zwetende  broer  blazend  even  gerust ."
            lb4a.Text = "Hijgend"
            lb4b.Text = "heeft"
            lb4c.Text = "zwetende"
            lb4d.Text = "blazend"
            lb4e.Text = "gerust"
            lb4a.Location = New Point(42, 130)
            lb4a.Size = New Size(80, 25)
            lb4b.Location = New Point(123, 130)
            lb4b.Size = New Size(58, 25)
            lb4c.Location = New Point(227, 130)
            lb4c.Size = New Size(105, 25)
            lb4d.Location = New Point(390, 130)
            lb4d.Size = New Size(85, 25)
            lb4e.Location = New Point(529, 130)
            lb4e.Size = New Size(70, 25)
        ElseIf lbTel2.Text = "141" Then
            lb5.Visible = True
            lb5a.Visible = True
            lb5b.Visible = True
            lb5c.Visible = True
            lb5d.Visible = True
            lb5.Text = " 15. Heel  wat  flitsende  wagens  zijn  nu  slippend  op  elkaar  gebotst ."
            ' Sentence 15 of exercise 2 fills lb5a to lb5d. The "100" reset already emptied and
            ' hid whatever lb5b to lb5d held, so the texts and visibility written here are the
            ' only ones on row 5.
            lb5a.Text = "flitsende"
            lb5b.Text = "zijn"
            lb5c.Text = "slippend"
            lb5d.Text = "gebotst"
            lb5a.Location = New Point(140, 170)
            lb5a.Size = New Size(93, 25)
            lb5b.Location = New Point(313, 170)
            lb5b.Size = New Size(45, 25)
            lb5c.Location = New Point(390, 170)
            lb5c.Size = New Size(90, 25)
            lb5d.Location = New Point(582, 170)
            lb5d.Size = New Size(80, 25)
        ElseIf lbTel2.Text = "151" Then
            lb6.Visible = True
            lb6a.Visible = True
            lb6b.Visible = True
            lb6.Text = " 16. Waar  kocht  je  dat  mooie  cadeau  dat  je  me  gisteren   schonk ?"
            lb6a.Text = "kocht"
            lb6b.Text = "schonk"
            lb6a.Location = New Point(105, 210)
            lb6a.Size = New Size(63, 25)
            lb6b.Location = New Point(580, 210)
            lb6b.Size = New Size(84, 25)
        ElseIf lbTel2.Text = "161" Then
            ' Sentence 17 shows two targets, at x 136 and 578 on row 7. lb7c and lb7d stay hidden
            ' from the reset.
            lb7.Visible = True
            lb7a.Visible = True
            lb7b.Visible = True
            lb7.Text = " 17. Die  man  bedelde  toen  hij  vorige  week  door  de  stad  zwierf ."
            lb7a.Text = "bedelde"
            lb7b.Text = "zwierf"
            lb7a.Location = New Point(136, 250)
            lb7a.Size = New Size(88, 25)
            lb7b.Location = New Point(578, 250)
            lb7b.Size = New Size(66, 25)
        ElseIf lbTel2.Text = "171" Then
            ' Sentence 18 shows three targets on row 8. lb8d is not made visible, so it stays as
            ' the reset left it.
            lb8.Visible = True
            lb8a.Visible = True
            lb8b.Visible = True
            lb8c.Visible = True
            lb8.Text = " 18. Mijn  blozende  vriendin  begrijpt  nu  alles  wat  mijn  broer  uitlegt ."
            lb8a.Text = "blozende"
            lb8b.Text = "begrijpt"
            lb8c.Text = "uitlegt"
            lb8a.Location = New Point(90, 290)
            lb8a.Size = New Size(97, 25)
            lb8b.Location = New Point(268, 290)
            lb8b.Size = New Size(83, 25)
            lb8c.Location = New Point(592, 290)
            lb8c.Size = New Size(66, 25)
        ElseIf lbTel2.Text = "181" Then
            lb9.Visible = True
            lb9a.Visible = True
            lb9b.Visible = True
            lb9c.Visible = True
            lb9d.Visible = True
            lb9.Text = " 19. Het  aandachtig  luisterend  publiek  heeft  nu  dat  krakend  geluid  gehoord ."
            lb9a.Text = "luisterend"
            lb9b.Text = "heeft"
            lb9c.Text = "krakend"
            lb9d.Text = "gehoord"
            ' The first target is the third word, "luisterend" at x 198, so the first two words of
            ' the row have no target. lb9b to lb9d follow at 377, 512 and 661.
            lb9a.Location = New Point(198, 330)
            lb9a.Size = New Size(107, 25)
            lb9b.Location = New Point(377, 330)
            lb9b.Size = New Size(62, 25)
            lb9c.Location = New Point(512, 330)
            lb9c.Size = New Size(88, 25)
            lb9d.Location = New Point(661, 330)
            lb9d.Size = New Size(90, 25)
        ElseIf lbTel2.Text = "191" Then
            ' Sentence 20 is the last layout of exercise 2. Its first target, "Terugkerend", is at
            ' x 44 and 126 px wide, the usual start for a target that opens the sentence.
            lb10.Visible = True
            lb10a.Visible = True
            lb10b.Visible = True
            lb10c.Visible = True
            lb10d.Visible = True
            lb10.Text = " 20. Terugkerend  van  hun  uitgestelde  reis  hebben  ze  er  veel  over  verteld ."
            lb10a.Text = "Terugkerend"
            lb10b.Text = "uitgestelde"
            lb10c.Text = "hebben"
            lb10d.Text = "verteld"
            lb10a.Location = New Point(44, 370)
            lb10a.Size = New Size(126, 25)
            lb10b.Location = New Point(258, 370)
            lb10b.Size = New Size(116, 25)
            lb10c.Location = New Point(416, 370)
            lb10c.Size = New Size(86, 25)
            lb10d.Location = New Point(668, 370)
            lb10d.Size = New Size(75, 25)
        End If

        ' This marks the end of any round but the last, in exercise 3 (Goed 10 to 70 by tens) or
        ' exercise 4 (Goed 5 to 55 by fives). All twenty word labels go back to LemonChiffon on
        ' Blue before the next round's words are written into them.
        If (lbTel3.Text = "1" And Goed = 10) Or (lbTel3.Text = "2" And Goed = 20) Or (lbTel3.Text = "3" And Goed = 30) Or (lbTel3.Text = "4" And Goed = 40) Or (lbTel3.Text = "5" And Goed = 50) Or (lbTel3.Text = "6" And Goed = 60) Or (lbTel3.Text = "7" And Goed = 70) Or (lbTel4.Text = "1" And Goed = 5) Or (lbTel4.Text = "2" And Goed = 10) Or (lbTel4.Text = "3" And Goed = 15) Or (lbTel4.Text = "4" And Goed = 20) Or (lbTel4.Text = "5" And Goed = 25) Or (lbTel4.Text = "6" And Goed = 30) Or (lbTel4.Text = "7" And Goed = 35) Or (lbTel4.Text = "8" And Goed = 40) Or (lbTel4.Text = "9" And Goed = 45) Or (lbTel4.Text = "10" And Goed = 50) Or (lbTel4.Text = "11" And Goed = 55) Then
            ' The pairs must match exactly: the counter has to name the round that Goed has just
            ' completed. lbTel3 "3" with Goed 30 matches, but lbTel3 "3" with Goed 20 does not, so
            ' the word labels keep their colours until round 3 is complete. The last rounds,
            ' lbTel3 "8" with Goed 80 and lbTel4 "12" with Goed 60, are not listed, so the labels
            ' keep their colours while the evaluation shows.
            lb1y.BackColor = Color.LemonChiffon
            lb2y.BackColor = Color.LemonChiffon
            lb3y.BackColor = Color.LemonChiffon
            lb4y.BackColor = Color.LemonChiffon
            lb5y.BackColor = Color.LemonChiffon
            lb6y.BackColor = Color.LemonChiffon
            lb7y.BackColor = Color.LemonChiffon
            lb8y.BackColor = Color.LemonChiffon
            lb9y.BackColor = Color.LemonChiffon
            lb10y.BackColor = Color.LemonChiffon
            lb11y.BackColor = Color.LemonChiffon
            lb12y.BackColor = Color.LemonChiffon
            lb13y.BackColor = Color.LemonChiffon
            lb14y.BackColor = Color.LemonChiffon
            lb15y.BackColor = Color.LemonChiffon
            lb16y.BackColor = Color.LemonChiffon
            lb17y.BackColor = Color.LemonChiffon
            lb18y.BackColor = Color.LemonChiffon
            lb19y.BackColor = Color.LemonChiffon
            lb20y.BackColor = Color.LemonChiffon

            ' ForeColor is reset together with BackColor, so each label comes back as Blue on
            ' LemonChiffon, whichever colours it carried in the round just ended.
            lb1y.ForeColor = Color.Blue
            lb2y.ForeColor = Color.Blue
            lb3y.ForeColor = Color.Blue
            lb4y.ForeColor = Color.Blue
            lb5y.ForeColor = Color.Blue
            lb6y.ForeColor = Color.Blue
            lb7y.ForeColor = Color.Blue
            lb8y.ForeColor = Color.Blue
            lb9y.ForeColor = Color.Blue
            lb10y.ForeColor = Color.Blue
            lb11y.ForeColor = Color.Blue
            lb12y.ForeColor = Color.Blue
            lb13y.ForeColor = Color.Blue
            lb14y.ForeColor = Color.Blue
            lb15y.ForeColor = Color.Blue
            lb16y.ForeColor = Color.Blue
            lb17y.ForeColor = Color.Blue
            lb18y.ForeColor = Color.Blue
            lb19y.ForeColor = Color.Blue
            lb20y.ForeColor = Color.Blue

        End If

        ' The word sets of exercise 3 test lbTel3 before the advance further down changes it, so
        ' this block has to stay above that step. Each set is loaded after the round that ends on
        ' its listed Goed value. This set is loaded after round 1 and serves round 2, which asks
        ' for deelwoorden.
        If lbTel3.Text = "1" And Goed = 10 Then
            ' Each word-set branch writes all twenty labels, so no word of round 1 survives into
            ' round 2. Set 1 serves only round 2, and the words for round 1 are not written by
            ' this handler.
            lb1y.Text = "tekende"
            lb2y.Text = "verbrandt"
            lb3y.Text = "uitgekeken"
            lb4y.Text = "wachtte"
            lb5y.Text = "verliezen"
            lb6y.Text = "verloor"
            lb7y.Text = "toegelopen"
            lb8y.Text = "beschadigd"
            lb9y.Text = "beslissend"
            lb10y.Text = "blafte"
            lb11y.Text = "kwispelt"
            lb12y.Text = "teruggevonden"
            lb13y.Text = "verhuist"
            lb14y.Text = "glimmende"
            lb15y.Text = "bewonderd"
            lb16y.Text = "zingen"
            lb17y.Text = "berispend"
            lb18y.Text = "doorweekte"
            lb19y.Text = "bruisend"
            lb20y.Text = "vechten"
        ElseIf (lbTel3.Text = "2" And Goed = 20) Or (lbTel3.Text = "3" And Goed = 30) Then
            ' Set 2 is written twice, after round 2 and after round 3, so round 4 starts with the
            ' same twenty words freshly written and back in resting colours. Round 3 asks for
            ' persoonsvormen and round 4 for deelwoorden from this one set.
            lb1y.Text = "gieten"
            lb2y.Text = "voorspeld"
            lb3y.Text = "lachte"
            lb4y.Text = "aangehouden"
            lb5y.Text = "straalde"
            lb6y.Text = "oplettende"
            lb7y.Text = "botsten"
            lb8y.Text = "schaatsen"
            lb9y.Text = "geslapen"
            lb10y.Text = "zwollen"
            lb11y.Text = "snurkend"
            lb12y.Text = "spelende"
            lb13y.Text = "gevallen"
            lb14y.Text = "toegejuichte"
            lb15y.Text = "troostten"
            lb16y.Text = "hoort"
            lb17y.Text = "steel"
            lb18y.Text = "voetballend"
            lb19y.Text = "rust"
            lb20y.Text = "bewonderend"
        ElseIf (lbTel3.Text = "4" And Goed = 40) Or (lbTel3.Text = "5" And Goed = 50) Then
            ' Set 3 is written after rounds 4 and 5. It serves round 5, which asks for
            ' deelwoorden, and round 6, which asks for persoonsvormen.
            lb1y.Text = "glimlach"
            lb2y.Text = "slipte"
            lb3y.Text = "vertelden"
            lb4y.Text = "neerdwarrelende"
            lb5y.Text = "verwelkomd"
            lb6y.Text = "zweetten"
            lb7y.Text = "gezien"
            lb8y.Text = "krakend"
            lb9y.Text = "flitsend"
            lb10y.Text = "keken"
            lb11y.Text = "geroepen"
            lb12y.Text = "lezend"
            lb13y.Text = "hijgt"
            lb14y.Text = "uitgestelde"
            lb15y.Text = "joelen"
            lb16y.Text = "zoent"
            lb17y.Text = "uitgebrand"
            lb18y.Text = "blies"
            lb19y.Text = "luisteren"
            lb20y.Text = "gebraden"
        ElseIf (lbTel3.Text = "6" And Goed = 60) Or (lbTel3.Text = "7" And Goed = 70) Then
            ' Set 4 is written after rounds 6 and 7 and serves rounds 7 and 8. After round 8 (Goed
            ' 80), no set is written, because that tick moves lbTel3 to the finished value "100".
            lb1y.Text = "glunderend"
            lb2y.Text = "grepen"
            lb3y.Text = "doorgestapt"
            lb4y.Text = "beginnend"
            lb5y.Text = "bakken"
            lb6y.Text = "gezwommen"
            lb7y.Text = "neergestort"
            lb8y.Text = "slaapt"
            lb9y.Text = "zongen"
            lb10y.Text = "overleed"
            lb11y.Text = "parkeerde"
            lb12y.Text = "vermoeiend"
            lb13y.Text = "glimlachend"
            lb14y.Text = "terugkerend"
            lb15y.Text = "stukgegooid"
            lb16y.Text = "genieten"
            lb17y.Text = "huilden"
            lb18y.Text = "bibbert"
            lb19y.Text = "huppel"
            lb20y.Text = "overhandigd"
        End If

        ' This step moves exercise 3 to the next round and sets its prompt, with the name from
        ' tbNaam added. Rounds 2 to 8 ask deelwoorden, persoonsvormen, deelwoorden, deelwoorden,
        ' persoonsvormen, deelwoorden, persoonsvormen.
        If lbTel3.Text = "1" And Goed = 10 Then
            ' The advance tests the same pairs as the word sets above, and its place after them
            ' lets both happen in one tick. lbTel3 "1" with Goed 10 first loads set 1 and then
            ' becomes "2". If the advance came first, the word block would see "2" with Goed 10,
            ' match nothing and leave round 1's words in place.
            lbTel3.Text = "2"
            ' Every prompt ends with the first name from tbNaam, so an empty name leaves only the
            ' comma and full stop.
            raad0.Text = "Klik op de 10 deelwoorden, " & tbNaam.Text & "."
        ElseIf lbTel3.Text = "2" And Goed = 20 Then
            lbTel3.Text = "3"
            raad0.Text = "Klik op de 10 persoonsvormen, " & tbNaam.Text & "."
        ElseIf lbTel3.Text = "3" And Goed = 30 Then
            lbTel3.Text = "4"
            raad0.Text = "Klik op de 10 deelwoorden, " & tbNaam.Text & "."
        ElseIf lbTel3.Text = "4" And Goed = 40 Then
            lbTel3.Text = "5"
            ' Rounds 4 and 5 both ask for deelwoorden, so the prompt text repeats from one round
            ' to the next. Only the colour set at the top of the handler changes: Khaki after
            ' round 3, LemonChiffon after round 4.
            raad0.Text = "Klik op de 10 deelwoorden, " & tbNaam.Text & "."

        ElseIf lbTel3.Text = "5" And Goed = 50 Then
            lbTel3.Text = "6"
            raad0.Text = "Klik op de 10 persoonsvormen, " & tbNaam.Text & "."

        ElseIf lbTel3.Text = "6" And Goed = 60 Then
            lbTel3.Text = "7"
            raad0.Text = "Klik op de 10 deelwoorden, " & tbNaam.Text & "."

        ElseIf lbTel3.Text = "7" And Goed = 70 Then
            ' Round 8 asks for persoonsvormen and is served by set 4, the same twenty words that
            ' round 7 used for deelwoorden.
            lbTel3.Text = "8"
            raad0.Text = "Klik op de 10 persoonsvormen, " & tbNaam.Text & "."

        ElseIf lbTel3.Text = "8" And Goed = 80 Then
            ' After round 8 (Goed 80) the counter jumps to "100", the finished value for exercise
            ' 3. The evaluation further down sees it in this same tick and uses Totaal "80".
            lbTel3.Text = "100"
        End If

        ' Each set for exercise 4 holds five verbs in four forms, for example bewondert,
        ' bewonderd, bewonderde and bewonderende. A round asks for one form, so five correct
        ' clicks end it and Goed rises by 5. This set is loaded after rounds 1 to 3 and serves
        ' rounds 2 to 4. It reads lbTel4 before the advance below, so it must stay above it.
        If (lbTel4.Text = "1" And Goed = 5) Or (lbTel4.Text = "2" And Goed = 10) Or (lbTel4.Text = "3" And Goed = 15) Then
            ' The four forms of each verb sit on four neighbouring labels, but their order differs
            ' from verb to verb. "bewondert" is on lb1y, the first of its group, while "brandt" is
            ' on lb7y, the third of its group. The asked form is therefore not in a fixed column.
            lb1y.Text = "bewondert"
            lb2y.Text = "bewonderd"
            lb3y.Text = "bewonderde"
            lb4y.Text = "bewonderende"
            lb5y.Text = "gebrand"
            lb6y.Text = "brandde"
            lb7y.Text = "brandt"
            lb8y.Text = "brandend"
            lb9y.Text = "keek"
            lb10y.Text = "gekeken"
            lb11y.Text = "kijk"
            lb12y.Text = "kijkend"
            lb13y.Text = "vechtend"
            lb14y.Text = "vocht"
            lb15y.Text = "vecht"
            lb16y.Text = "gevochten"
            lb17y.Text = "gevallen"
            lb18y.Text = "vielen"
            lb19y.Text = "vallend"
            lb20y.Text = "vallen"
        ElseIf (lbTel4.Text = "4" And Goed = 20) Or (lbTel4.Text = "5" And Goed = 25) Or (lbTel4.Text = "6" And Goed = 30) Or (lbTel4.Text = "7" And Goed = 35) Then
            ' Set B is written four times, after rounds 4 to 7. Each of rounds 5 to 8 therefore
            ' starts with the same twenty words freshly written and back in resting colours.
            lb1y.Text = "bots"
            lb2y.Text = "gebotst"
            lb3y.Text = "botsende"
            lb4y.Text = "botste"
            lb5y.Text = "gebeurde"
            lb6y.Text = "gebeurd"
            lb7y.Text = "gebeurend"
            lb8y.Text = "gebeurt"
            lb9y.Text = "spelen"
            lb10y.Text = "spelend"
            lb11y.Text = "speelden"
            lb12y.Text = "gespeeld"
            lb13y.Text = "vertellend"
            lb14y.Text = "verteld"
            lb15y.Text = "vertelde"
            lb16y.Text = "vertelt"
            lb17y.Text = "troostten"
            lb18y.Text = "troosten"
            lb19y.Text = "getroost"
            lb20y.Text = "troostende"
        ElseIf (lbTel4.Text = "8" And Goed = 40) Or (lbTel4.Text = "9" And Goed = 45) Or (lbTel4.Text = "10" And Goed = 50) Or (lbTel4.Text = "11" And Goed = 55) Then
            ' Set C is written after rounds 8 to 11 and serves rounds 9 to 12. After round 12
            ' (Goed 60), none of the three sets matches, because that tick finishes the exercise.
            lb1y.Text = "roepen"
            lb2y.Text = "geroepen"
            lb3y.Text = "roepende"
            lb4y.Text = "riepen"
            lb5y.Text = "gevonden"
            lb6y.Text = "vond"
            lb7y.Text = "vindend"
            lb8y.Text = "vind"
            lb9y.Text = "rustend"
            lb10y.Text = "rusten"
            lb11y.Text = "gerust"
            lb12y.Text = "rustten"
            lb13y.Text = "slapen"
            lb14y.Text = "sliepen"
            lb15y.Text = "geslapen"
            lb16y.Text = "slapend"
            lb17y.Text = "gebraden"
            lb18y.Text = "braadden"
            lb19y.Text = "bradend"
            lb20y.Text = "braden"
        End If

        ' Rounds 2 to 4 ask verleden tijd, onvoltooid deelwoord and voltooid deelwoord. Rounds 5
        ' to 8 and 9 to 12 each ask all four forms once, in a different order.
        If lbTel4.Text = "1" And Goed = 5 Then
            lbTel4.Text = "2"
            ' As in exercise 3, the prompt is written only here, on the tick that moves the
            ' counter. Between round changes, raad0.Text is left as it is.
            raad0.Text = "Klik op de 5 persoonsvormen in de verleden tijd, " & tbNaam.Text & "."
        ElseIf lbTel4.Text = "2" And Goed = 10 Then
            lbTel4.Text = "3"
            raad0.Text = "Klik op de 5 onvoltooide deelwoorden, " & tbNaam.Text & "."
        ElseIf lbTel4.Text = "3" And Goed = 15 Then
            lbTel4.Text = "4"
            raad0.Text = "Klik op de 5 voltooide deelwoorden, " & tbNaam.Text & "."
        ElseIf lbTel4.Text = "4" And Goed = 20 Then
            lbTel4.Text = "5"
            raad0.Text = "Klik op de 5 persoonsvormen in de verleden tijd, " & tbNaam.Text & "."
        ElseIf lbTel4.Text = "5" And Goed = 25 Then
            lbTel4.Text = "6"
            raad0.Text = "Klik op de 5 persoonsvormen in de tegenwoordige tijd, " & tbNaam.Text & "."
        ElseIf lbTel4.Text = "6" And Goed = 30 Then
            lbTel4.Text = "7"
            raad0.Text = "Klik op de 5 voltooide deelwoorden, " & tbNaam.Text & "."
        ElseIf lbTel4.Text = "7" And Goed = 35 Then
            lbTel4.Text = "8"
            raad0.Text = "Klik op de 5 onvoltooide deelwoorden, " & tbNaam.Text & "."
        ElseIf lbTel4.Text = "8" And Goed = 40 Then
            ' Rounds 8 and 9 both ask for onvoltooide deelwoorden with the same prompt text, but
            ' from different sets: round 8 uses set B and round 9 uses set C.
            lbTel4.Text = "9"
            raad0.Text = "Klik op de 5 onvoltooide deelwoorden, " & tbNaam.Text & "."
        ElseIf lbTel4.Text = "9" And Goed = 45 Then
            lbTel4.Text = "10"
            raad0.Text = "Klik op de 5 persoonsvormen in de verleden tijd, " & tbNaam.Text & "."
        ElseIf lbTel4.Text = "10" And Goed = 50 Then
            lbTel4.Text = "11"
            raad0.Text = "Klik op de 5 voltooide deelwoorden, " & tbNaam.Text & "."
        ElseIf lbTel4.Text = "11" And Goed = 55 Then
            lbTel4.Text = "12"
            ' Round 12 asks for persoonsvormen in the tegenwoordige tijd and is served by set C.
            ' The tick that ends it with Goed 60 takes the branch below instead of writing a
            ' prompt.
            raad0.Text = "Klik op de 5 persoonsvormen in de tegenwoordige tijd, " & tbNaam.Text & "."
        ElseIf lbTel4.Text = "12" And Goed = 60 Then
            ' After round 12 (Goed 60) lbTel4 becomes "100". The evaluation below picks this up in
            ' this tick with Totaal "60".
            lbTel4.Text = "100"
        End If

        ' Exercises 5 and 6 reuse the ten text-box rows for sentences 11 to 20. The clearing keys
        ' on "101" itself, so it runs in the same tick as the "101" layout further down, which has
        ' to stay after it.
        If lbTel5.Text = "101" Or lbTel6.Text = "101" Then
            ' PaleGoldenrod marks the box waiting for input. Only tb1a, the first box of sentence
            ' 11, gets it here, and all other boxes go back to LemonChiffon.
            tb1a.BackColor = Color.PaleGoldenrod
            ' The reset covers 42 boxes, tb1a to tb10d plus tb4e and tb9e, the same shape as the
            ' click targets of exercises 1 and 2. Any box that a step coloured PaleGoldenrod
            ' during sentences 1 to 10 is set back here.
            tb2a.BackColor = Color.LemonChiffon
            tb3a.BackColor = Color.LemonChiffon
            tb4a.BackColor = Color.LemonChiffon
            tb5a.BackColor = Color.LemonChiffon
            tb6a.BackColor = Color.LemonChiffon
            tb7a.BackColor = Color.LemonChiffon
            tb8a.BackColor = Color.LemonChiffon
            tb9a.BackColor = Color.LemonChiffon
            tb10a.BackColor = Color.LemonChiffon
            tb1b.BackColor = Color.LemonChiffon
            tb2b.BackColor = Color.LemonChiffon
            tb3b.BackColor = Color.LemonChiffon
            tb4b.BackColor = Color.LemonChiffon
            tb5b.BackColor = Color.LemonChiffon
            tb6b.BackColor = Color.LemonChiffon
            tb7b.BackColor = Color.LemonChiffon
            tb8b.BackColor = Color.LemonChiffon
            tb9b.BackColor = Color.LemonChiffon
            tb10b.BackColor = Color.LemonChiffon
            tb1c.BackColor = Color.LemonChiffon
            tb2c.BackColor = Color.LemonChiffon
            tb3c.BackColor = Color.LemonChiffon
            tb4c.BackColor = Color.LemonChiffon
            tb5c.BackColor = Color.LemonChiffon
            tb6c.BackColor = Color.LemonChiffon
            tb7c.BackColor = Color.LemonChiffon
            tb8c.BackColor = Color.LemonChiffon
            tb9c.BackColor = Color.LemonChiffon
            tb10c.BackColor = Color.LemonChiffon
            tb1d.BackColor = Color.LemonChiffon
            tb2d.BackColor = Color.LemonChiffon
            tb3d.BackColor = Color.LemonChiffon
            tb4d.BackColor = Color.LemonChiffon
            tb5d.BackColor = Color.LemonChiffon
            tb6d.BackColor = Color.LemonChiffon
            tb7d.BackColor = Color.LemonChiffon
            tb8d.BackColor = Color.LemonChiffon
            tb9d.BackColor = Color.LemonChiffon
            tb10d.BackColor = Color.LemonChiffon
            tb4e.BackColor = Color.LemonChiffon
            tb9e.BackColor = Color.LemonChiffon

            ' tb1a is the only box left visible, and the "101" branch shows the other boxes
            ' sentence 11 needs.
            tb2a.Visible = False
            tb3a.Visible = False
            tb4a.Visible = False
            tb5a.Visible = False
            tb6a.Visible = False
            tb7a.Visible = False
            tb8a.Visible = False
            tb9a.Visible = False
            tb10a.Visible = False
            tb1b.Visible = False
            tb2b.Visible = False
            tb3b.Visible = False
            tb4b.Visible = False
            tb5b.Visible = False
            tb6b.Visible = False
            tb7b.Visible = False
            tb8b.Visible = False
            tb9b.Visible = False
            tb10b.Visible = False
            tb1c.Visible = False
            tb2c.Visible = False
            tb3c.Visible = False
            tb4c.Visible = False
            tb5c.Visible = False
            tb6c.Visible = False
            tb7c.Visible = False
            tb8c.Visible = False
            tb9c.Visible = False
            tb10c.Visible = False
            tb1d.Visible = False
            tb2d.Visible = False
            tb3d.Visible = False
            tb4d.Visible = False
            tb5d.Visible = False
            tb6d.Visible = False
            tb7d.Visible = False
            tb8d.Visible = False
            tb9d.Visible = False
            tb10d.Visible = False
            tb4e.Visible = False
            tb9e.Visible = False

            ' lb11 is not emptied here, because the "101" branch writes sentence 11 into it at
            ' once.
            lb12.Text = ""
            lb13.Text = ""
            lb14.Text = ""
            lb15.Text = ""
            lb16.Text = ""
            lb17.Text = ""
            lb18.Text = ""
            lb19.Text = ""
            lb20.Text = ""
            ' tb1a is emptied although it stays visible. The "101" branch fills only the later
            ' boxes with dashes and leaves tb1a empty for typing.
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
            tb1c.Text = ""
            tb2c.Text = ""
            tb3c.Text = ""
            tb4c.Text = ""
            tb5c.Text = ""
            tb6c.Text = ""
            tb7c.Text = ""
            tb8c.Text = ""
            tb9c.Text = ""
            tb10c.Text = ""
            tb1d.Text = ""
            tb2d.Text = ""
            tb3d.Text = ""
            tb4d.Text = ""
            tb5d.Text = ""
            tb6d.Text = ""
            tb7d.Text = ""
            tb8d.Text = ""
            tb9d.Text = ""
            tb10d.Text = ""
            tb4e.Text = ""
            tb9e.Text = ""


        End If


        ' The steps of exercise 5 are coded 10*(n-1)+k for box k of sentence n. So "43" is the
        ' third box of sentence 5 and "2" the second box of sentence 1. Each step colours its box,
        ' moves focus to it and puts the infinitive of the asked verb in infinitief.
        If lbTel5.Text = "2" Then
            ' No branch of this chain handles "1", so the first box of sentence 1 is not laid out
            ' here. Step "2" uses tb1b where it already stands and sets no Location, Size or
            ' Visible for it.
            tb1b.Text = ""
            tb1b.BackColor = Color.PaleGoldenrod
            tb1b.Focus()
            ' Each step overwrites infinitief, so it shows the verb of the box just focused. The
            ' same infinitive can come back for different forms, as "hebben" does in steps "32",
            ' "42" and "72".
            infinitief.Text = "geloven"
        ElseIf lbTel5.Text = "11" Then
            ' A k = 1 step lays out every box of the sentence and writes the sentence into lb11 to
            ' lb20. It also fills the later boxes with a dash line until their own step clears it.
            tb2a.BackColor = Color.PaleGoldenrod
            ' The dash line goes into every later box of the sentence, but their BackColor is not
            ' set here. tb2b keeps the colour it has until its own step "12" makes it
            ' PaleGoldenrod.
            tb2b.Text = "--------------------"
            tb2a.Visible = True
            tb2b.Visible = True
            ' Text boxes sit 130 px below the click labels of exercises 1 and 2. Row r is at y =
            ' 140 + 40*(r-1), so row 2 is at 180 and row 10 at 500. The x positions and widths
            ' largely repeat those of the click label for the same word.
            tb2a.Location = New Point(198, 180)
            tb2a.Size = New Size(100, 25)
            tb2b.Location = New Point(304, 180)
            tb2b.Size = New Size(78, 25)
            ' Focus is called only after Visible = True, because a WinForms control that is not
            ' visible cannot take focus. Placed above the Visible line, the call would leave focus
            ' where it was.
            tb2a.Focus()
            lb12.Text = "   2. Toen  mijn  neef  aanbelde ,  stopte  ik  met  lezen."
            infinitief.Text = "aanbellen"
        ElseIf lbTel5.Text = "12" Then
            ' A later step empties the dash line before focusing the box, so the pupil types into
            ' an empty field.
            tb2b.Text = ""
            ' A later step sets no Visible, Location or Size and relies on the k = 1 step of the
            ' same sentence having placed the box. Values between the listed steps, such as "13",
            ' match no branch and change nothing.
            tb2b.BackColor = Color.PaleGoldenrod
            tb2b.Focus()
            infinitief.Text = "stoppen"
        ElseIf lbTel5.Text = "21" Then
            tb3a.BackColor = Color.PaleGoldenrod
            tb3b.Text = "--------------------"
            tb3a.Visible = True
            tb3b.Visible = True
            ' tb3a and tb3b copy lb3a and lb3b of exercise 1 exactly (x 313 and 410, widths 90 and
            ' 83), moved down to y 220, which is 90 + 130.
            tb3a.Location = New Point(313, 220)
            tb3a.Size = New Size(90, 25)
            tb3b.Location = New Point(410, 220)
            tb3b.Size = New Size(83, 25)
            tb3a.Focus()
            lb13.Text = "   3. De  jongens  die  daarstraks  vochten ,  kregen  een  berisping."
            infinitief.Text = "vechten"
        ElseIf lbTel5.Text = "22" Then
            tb3b.Text = ""
            tb3b.BackColor = Color.PaleGoldenrod
            tb3b.Focus()
            infinitief.Text = "krijgen"
        ElseIf lbTel5.Text = "31" Then
            tb4a.BackColor = Color.PaleGoldenrod
            tb4b.Text = "--------------------"
            tb4c.Text = "--------------------"
            tb4a.Visible = True
            tb4b.Visible = True
            tb4c.Visible = True
            ' tb4a takes lb4a's x and width, 79 and 118, at y 260. That is lb4a's y of 130 plus
            ' 130, so the box stands exactly below where the click target stands in exercise 1.
            tb4a.Location = New Point(79, 260)
            tb4a.Size = New Size(118, 25)
            tb4b.Location = New Point(284, 260)
            tb4b.Size = New Size(85, 25)
            tb4c.Location = New Point(413, 260)
            tb4c.Size = New Size(117, 25)
            tb4a.Focus()
            lb14.Text = "   4. De  wachtende  kinderen  hebben  lang  uitgekeken  naar  de  sint."
            infinitief.Text = "wachten"
        ElseIf lbTel5.Text = "32" Then
            tb4b.Text = ""
            tb4b.BackColor = Color.PaleGoldenrod
            tb4b.Focus()
            infinitief.Text = "hebben"
        ElseIf lbTel5.Text = "33" Then
            tb4c.Text = ""
            tb4c.BackColor = Color.PaleGoldenrod
            tb4c.Focus()
            infinitief.Text = "uitkijken"

        ElseIf lbTel5.Text = "41" Then
            ' Sentence 5 has four boxes on row 5 at y 300, so three dash lines wait for steps "42"
            ' to "44".
            tb5a.BackColor = Color.PaleGoldenrod
            tb5b.Text = "--------------------"
            tb5c.Text = "--------------------"
            tb5d.Text = "--------------------"
            tb5a.Visible = True
            tb5b.Visible = True
            tb5c.Visible = True
            tb5d.Visible = True
            tb5a.Location = New Point(84, 300)
            tb5a.Size = New Size(124, 25)
            tb5b.Location = New Point(264, 300)
            tb5b.Size = New Size(65, 25)
            tb5c.Location = New Point(358, 300)
            tb5c.Size = New Size(128, 25)
            tb5d.Location = New Point(575, 300)
            tb5d.Size = New Size(90, 25)
            tb5a.Focus()
            lb15.Text = "   5. Die  verliezende  ploeg  heeft  de  beslissende  wedstrijd  verloren ."
            infinitief.Text = "verliezen"

        ElseIf lbTel5.Text = "42" Then
            tb5b.Text = ""
            tb5b.BackColor = Color.PaleGoldenrod
            tb5b.Focus()
            infinitief.Text = "hebben"
        ElseIf lbTel5.Text = "43" Then

            tb5c.Text = ""
            tb5c.BackColor = Color.PaleGoldenrod
            tb5c.Focus()
            infinitief.Text = "beslissen"
        ElseIf lbTel5.Text = "44" Then
            tb5d.Text = ""
            tb5d.BackColor = Color.PaleGoldenrod
            tb5d.Focus()
            infinitief.Text = "verliezen"

        ElseIf lbTel5.Text = "51" Then
            tb6a.BackColor = Color.PaleGoldenrod
            tb6b.Text = "--------------------"
            tb6c.Text = "--------------------"
            tb6d.Text = "--------------------"
            tb6a.Visible = True
            tb6b.Visible = True
            tb6c.Visible = True
            tb6d.Visible = True
            ' Row 6 at y 340 copies lb6a to lb6d of sentence 6 exactly, 130 px lower. tb6c and
            ' tb6d share the width of 118 px.
            tb6a.Location = New Point(85, 340)
            tb6a.Size = New Size(88, 25)
            tb6b.Location = New Point(242, 340)
            tb6b.Size = New Size(60, 25)
            tb6c.Location = New Point(333, 340)
            tb6c.Size = New Size(118, 25)
            tb6d.Location = New Point(541, 340)
            tb6d.Size = New Size(118, 25)
            tb6a.Focus()
            lb16.Text = "   6. Het  blaffend  hondje  komt  nu  kwispelend  naar  me  toegelopen ."
            infinitief.Text = "blaffen"

        ElseIf lbTel5.Text = "52" Then
            tb6b.Text = ""
            tb6b.BackColor = Color.PaleGoldenrod
            tb6b.Focus()
            infinitief.Text = "komen"
        ElseIf lbTel5.Text = "53" Then
            tb6c.Text = ""
            tb6c.BackColor = Color.PaleGoldenrod
            tb6c.Focus()
            infinitief.Text = "kwispelen"
        ElseIf lbTel5.Text = "54" Then

            tb6d.Text = ""
            tb6d.BackColor = Color.PaleGoldenrod
            tb6d.Focus()
            infinitief.Text = "toelopen"
        ElseIf lbTel5.Text = "61" Then
            tb7a.BackColor = Color.PaleGoldenrod
            tb7b.Text = "--------------------"
            tb7a.Visible = True
            tb7b.Visible = True
            ' Sentence 7 has two boxes. tb7b, at x 618 and 106 px wide, reaches x 724, and its
            ' dash line stays there until step "62" clears it.
            tb7a.Location = New Point(111, 380)
            tb7a.Size = New Size(52, 25)
            tb7b.Location = New Point(618, 380)
            tb7b.Size = New Size(106, 25)
            tb7a.Focus()
            lb17.Text = "   7. Veerle  kijkt  vandaag  elke  keer  naar  haar  vriendin  als  ze  antwoordt ."
            infinitief.Text = "kijken"
        ElseIf lbTel5.Text = "62" Then
            tb7b.Text = ""
            tb7b.BackColor = Color.PaleGoldenrod
            tb7b.Focus()
            infinitief.Text = "antwoorden"
        ElseIf lbTel5.Text = "71" Then
            tb8a.BackColor = Color.PaleGoldenrod
            tb8b.Text = "--------------------"
            tb8c.Text = "--------------------"
            tb8d.Text = "--------------------"
            tb8a.Visible = True
            tb8b.Visible = True
            tb8c.Visible = True
            tb8d.Visible = True
            ' The boxes of sentence 8 sit at y 420, which is 140 + 40*7, and repeat the x
            ' positions of lb8a to lb8d exactly (79, 269, 363 and 555).
            tb8a.Location = New Point(79, 420)
            tb8a.Size = New Size(132, 25)
            tb8b.Location = New Point(269, 420)
            tb8b.Size = New Size(64, 25)
            tb8c.Location = New Point(363, 420)
            tb8c.Size = New Size(112, 25)
            tb8d.Location = New Point(555, 420)
            tb8d.Size = New Size(77, 25)
            tb8a.Focus()
            lb18.Text = "   8. De  bewonderde  leider  heeft  de  vechtende  jongens  berispt ."
            infinitief.Text = "bewonderen"
        ElseIf lbTel5.Text = "72" Then
            tb8b.Text = ""
            tb8b.BackColor = Color.PaleGoldenrod
            tb8b.Focus()
            infinitief.Text = "hebben"
        ElseIf lbTel5.Text = "73" Then
            tb8c.Text = ""
            tb8c.BackColor = Color.PaleGoldenrod
            tb8c.Focus()
            infinitief.Text = "vechten"
        ElseIf lbTel5.Text = "74" Then
            tb8d.Text = ""
            tb8d.BackColor = Color.PaleGoldenrod
            tb8d.Focus()
            infinitief.Text = "berispen"
        ElseIf lbTel5.Text = "81" Then
            tb9a.BackColor = Color.PaleGoldenrod
            tb9b.Text = "--------------------"
            tb9c.Text = "--------------------"
            tb9d.Text = "--------------------"
            tb9a.Visible = True
            tb9b.Visible = True
            tb9c.Visible = True
            tb9d.Visible = True
            ' Row 9 at y 460 gets four boxes for sentence 9. tb9a starts at x 44 for "Heeft", the
            ' opening word, like its click target in exercise 1.
            tb9a.Location = New Point(44, 460)
            tb9a.Size = New Size(64, 25)
            tb9b.Location = New Point(137, 460)
            tb9b.Size = New Size(100, 25)
            tb9c.Location = New Point(372, 460)
            tb9c.Size = New Size(90, 25)
            tb9d.Location = New Point(516, 460)
            tb9d.Size = New Size(102, 25)
            tb9a.Focus()
            lb19.Text = "   9. Heeft  de  lachende  weerman  dat  stralend  weer  voorspeld ?"
            infinitief.Text = "hebben"
        ElseIf lbTel5.Text = "82" Then
            tb9b.Text = ""
            tb9b.BackColor = Color.PaleGoldenrod
            tb9b.Focus()
            infinitief.Text = "lachen"
        ElseIf lbTel5.Text = "83" Then
            tb9c.Text = ""
            tb9c.BackColor = Color.PaleGoldenrod
            tb9c.Focus()
            infinitief.Text = "stralen"
        ElseIf lbTel5.Text = "84" Then
            tb9d.Text = ""
            tb9d.BackColor = Color.PaleGoldenrod
            tb9d.Focus()
            infinitief.Text = "voorspellen"
        ElseIf lbTel5.Text = "91" Then
            tb10a.BackColor = Color.PaleGoldenrod
            tb10b.Text = "--------------------"
            tb10c.Text = "--------------------"
            tb10a.Visible = True
            tb10b.Visible = True
            tb10c.Visible = True
            ' lb20 spaces the sentence differently from lb10 in exercise 1 ("nu  doet" with two
            ' spaces instead of three), and tb10c stands at x 487 rather than lb10c's 497.
            tb10a.Location = New Point(166, 500)
            tb10a.Size = New Size(53, 25)
            tb10b.Location = New Point(229, 500)
            tb10b.Size = New Size(94, 25)
            tb10c.Location = New Point(487, 500)
            tb10c.Size = New Size(57, 25)
            tb10a.Focus()
            lb20.Text = " 10. Wie  dat  nu  doet ,  verdient  een  ferme  straf,  vind  ik."
            infinitief.Text = "doen"
        ElseIf lbTel5.Text = "92" Then
            tb10b.Text = ""
            tb10b.BackColor = Color.PaleGoldenrod
            tb10b.Focus()
            infinitief.Text = "verdienen"
        ElseIf lbTel5.Text = "93" Then
            tb10c.Text = ""
            tb10c.BackColor = Color.PaleGoldenrod
            tb10c.Focus()
            infinitief.Text = "vinden"
        ElseIf lbTel5.Text = "101" Then
            ' Sentence 11 returns to row 1 at y 140, the row whose tb1a the "101" reset kept
            ' visible.
            tb1a.BackColor = Color.PaleGoldenrod
            ' The reset above has already coloured and emptied tb1a. This branch colours it again
            ' and gives it the place of "Dacht". Steps "102" and "103" then clear the dashes in
            ' tb1b and tb1c.
            tb1b.Text = "--------------------"
            tb1c.Text = "--------------------"
            tb1a.Visible = True
            tb1b.Visible = True
            tb1c.Visible = True
            ' tb1a at 41, 140 is lb1a's position of 41, 10 moved down by 130. The y of 140 is row
            ' 1 in the 140 + 40*(r-1) scheme.
            tb1a.Location = New Point(41, 140)
            tb1a.Size = New Size(68, 25)
            tb1b.Location = New Point(329, 140)
            tb1b.Size = New Size(120, 25)
            tb1c.Location = New Point(559, 140)
            tb1c.Size = New Size(58, 25)
            tb1a.Focus()
            lb11.Text = " 11. Dacht  jij  gisteren  dat  ik  wel  vermoedde  dat  hij  dat  deed ?"
            infinitief.Text = "denken"
        ElseIf lbTel5.Text = "102" Then
            ' Steps "102" and "103" work on tb1b and tb1c as placed by "101". No branch of this
            ' chain handles "104", so sentence 11 of exercise 5 ends with tb1c.
            tb1b.Text = ""
            tb1b.BackColor = Color.PaleGoldenrod
            tb1b.Focus()
            infinitief.Text = "vermoeden"
        ElseIf lbTel5.Text = "103" Then

            tb1c.Text = ""
            tb1c.BackColor = Color.PaleGoldenrod
            tb1c.Focus()
            infinitief.Text = "doen"
        ElseIf lbTel5.Text = "111" Then

            ' Sentence 12 uses four boxes on row 2, where sentence 2 used two. tb2c and tb2d were
            ' hidden and emptied by the "101" reset and are made visible again here.
            tb2a.BackColor = Color.PaleGoldenrod
            tb2b.Text = "--------------------"
            tb2c.Text = "--------------------"
            tb2d.Text = "--------------------"
            tb2a.Visible = True
            tb2b.Visible = True
            tb2c.Visible = True
            tb2d.Visible = True
            tb2a.Location = New Point(204, 180)
            tb2a.Size = New Size(78, 25)
            tb2b.Location = New Point(290, 180)
            tb2b.Size = New Size(74, 25)
            tb2c.Location = New Point(459, 180)
            tb2c.Size = New Size(124, 25)
            tb2d.Location = New Point(673, 180)
            tb2d.Size = New Size(92, 25)
            tb2a.Focus()
            lb12.Text = " 12. Boer  en  boerin  hebben  huilend  naar  hun  uitgebrande  boerderij  gekeken ."
            infinitief.Text = "hebben"
        ElseIf lbTel5.Text = "112" Then
            tb2b.Text = ""
            tb2b.BackColor = Color.PaleGoldenrod
            tb2b.Focus()
            infinitief.Text = "huilen"
        ElseIf lbTel5.Text = "113" Then

            tb2c.Text = ""
            tb2c.BackColor = Color.PaleGoldenrod
            tb2c.Focus()
            infinitief.Text = "uitbranden"
        ElseIf lbTel5.Text = "114" Then
            tb2d.Text = ""
            tb2d.BackColor = Color.PaleGoldenrod
            tb2d.Focus()
            infinitief.Text = "kijken"
        ElseIf lbTel5.Text = "121" Then
            tb3a.BackColor = Color.PaleGoldenrod
            tb3b.Text = "--------------------"
            tb3c.Text = "--------------------"
            tb3d.Text = "--------------------"
            tb3a.Visible = True
            tb3b.Visible = True
            tb3c.Visible = True
            tb3d.Visible = True
            ' Sentence 13 fills all four boxes of row 3 at y 220. tb3c for "neerdwarrelende" is
            ' 172 px wide, the widest box in this handler.
            tb3a.Location = New Point(133, 220)
            tb3a.Size = New Size(73, 25)
            tb3b.Location = New Point(328, 220)
            tb3b.Size = New Size(81, 25)
            tb3c.Location = New Point(468, 220)
            tb3c.Size = New Size(172, 25)
            tb3d.Location = New Point(721, 220)
            tb3d.Size = New Size(95, 25)
            tb3a.Focus()
            lb13.Text = " 13. Vandaag hebben de  kinderen  joelend  in  de  neerdwarrelende  sneeuw  gespeeld ."
            infinitief.Text = "hebben"
        ElseIf lbTel5.Text = "122" Then
            tb3b.Text = ""
            tb3b.BackColor = Color.PaleGoldenrod
            tb3b.Focus()
            infinitief.Text = "joelen"
        ElseIf lbTel5.Text = "123" Then
            tb3c.Text = ""
            tb3c.BackColor = Color.PaleGoldenrod
            tb3c.Focus()
            infinitief.Text = "neerdwarrelen"

        ElseIf lbTel5.Text = "124" Then
            tb3d.Text = ""
            tb3d.BackColor = Color.PaleGoldenrod
            tb3d.Focus()
            infinitief.Text = "spelen"

        ElseIf lbTel5.Text = "131" Then

            tb4a.BackColor = Color.PaleGoldenrod
            tb4b.Text = "--------------------"
            tb4c.Text = "--------------------"
            tb4d.Text = "--------------------"
            tb4a.Visible = True
            tb4b.Visible = True
            tb4c.Visible = True
            tb4d.Visible = True
            tb4a.Location = New Point(98, 260)
            tb4a.Size = New Size(73, 25)
            tb4b.Location = New Point(200, 260)
            tb4b.Size = New Size(77, 25)
            tb4c.Location = New Point(536, 260)
            tb4c.Size = New Size(71, 25)
            tb4d.Location = New Point(646, 260)
            tb4d.Size = New Size(62, 25)
            tb4a.Focus()
            lb14.Text = " 14. Toen  lachte  en  juichte  iedereen  omdat  de  clown  danste  en   zong ."
            infinitief.Text = "lachen"
        ElseIf lbTel5.Text = "132" Then
            tb4b.Text = ""
            tb4b.BackColor = Color.PaleGoldenrod
            tb4b.Focus()
            infinitief.Text = "juichen"
        ElseIf lbTel5.Text = "133" Then

            tb4c.Text = ""
            tb4c.BackColor = Color.PaleGoldenrod
            tb4c.Focus()
            infinitief.Text = "dansen"
        ElseIf lbTel5.Text = "134" Then

            tb4d.Text = ""
            tb4d.BackColor = Color.PaleGoldenrod
            tb4d.Focus()
            infinitief.Text = "zingen"
        ElseIf lbTel5.Text = "141" Then

            ' Sentence 15 has one box only, so there is no dash line and no later step for it.
            tb5a.BackColor = Color.PaleGoldenrod
            ' tb5b to tb5d, used by sentence 5, stay hidden from the "101" reset, which is why
            ' only tb5a appears on row 5.
            tb5a.Visible = True
            tb5a.Location = New Point(99, 300)
            tb5a.Size = New Size(67, 25)
            tb5a.Focus()
            lb15.Text = " 15. Jullie  zaten  er  toen  flink  naast  met  die  oplossing."
            infinitief.Text = "zitten"
        ElseIf lbTel5.Text = "151" Then
            tb6a.BackColor = Color.PaleGoldenrod
            tb6b.Text = "--------------------"
            tb6c.Text = "--------------------"
            tb6d.Text = "--------------------"
            tb6a.Visible = True
            tb6b.Visible = True
            tb6c.Visible = True
            tb6d.Visible = True
            tb6a.Location = New Point(90, 340)
            tb6a.Size = New Size(133, 25)
            tb6b.Location = New Point(288, 340)
            tb6b.Size = New Size(60, 25)
            tb6c.Location = New Point(356, 340)
            tb6c.Size = New Size(92, 25)
            tb6d.Location = New Point(512, 340)
            tb6d.Size = New Size(96, 25)
            tb6a.Focus()
            lb16.Text = " 16. Mijn  voetballende  vriend  heeft  snurkend  bij  mij  geslapen ."
            infinitief.Text = "voetballen"
        ElseIf lbTel5.Text = "152" Then
            tb6b.Text = ""
            tb6b.BackColor = Color.PaleGoldenrod
            tb6b.Focus()
            infinitief.Text = "hebben"
        ElseIf lbTel5.Text = "153" Then

            tb6c.Text = ""
            tb6c.BackColor = Color.PaleGoldenrod
            tb6c.Focus()
            infinitief.Text = "snurken"
        ElseIf lbTel5.Text = "154" Then

            tb6d.Text = ""
            tb6d.BackColor = Color.PaleGoldenrod
            tb6d.Focus()
            infinitief.Text = "slapen"
        ElseIf lbTel5.Text = "161" Then
            tb7a.BackColor = Color.PaleGoldenrod
            tb7b.Text = "--------------------"
            tb7c.Text = "--------------------"
            tb7d.Text = "--------------------"
            tb7a.Visible = True
            tb7b.Visible = True
            tb7c.Visible = True
            tb7d.Visible = True
            ' Row 7 at y 380 gets four boxes. tb7a starts at x 154 because the sentence's first
            ' two words have no box.
            tb7a.Location = New Point(154, 380)
            tb7a.Size = New Size(125, 25)
            tb7b.Location = New Point(346, 380)
            tb7b.Size = New Size(62, 25)
            tb7c.Location = New Point(457, 380)
            tb7c.Size = New Size(135, 25)
            tb7d.Location = New Point(601, 380)
            tb7d.Size = New Size(108, 25)

            tb7a.Focus()
            lb17.Text = " 17. Het  sierlijk  schaatsend  meisje  werd  toen  bewonderend  toegejuicht ."
            infinitief.Text = "schaatsen"
        ElseIf lbTel5.Text = "162" Then
            tb7b.Text = ""
            tb7b.BackColor = Color.PaleGoldenrod
            tb7b.Focus()
            infinitief.Text = "worden"
        ElseIf lbTel5.Text = "163" Then

            tb7c.Text = ""
            tb7c.BackColor = Color.PaleGoldenrod
            tb7c.Focus()
            infinitief.Text = "bewonderen"
        ElseIf lbTel5.Text = "164" Then

            tb7d.Text = ""
            tb7d.BackColor = Color.PaleGoldenrod
            tb7d.Focus()
            infinitief.Text = "toejuichen"
        ElseIf lbTel5.Text = "171" Then
            tb8a.BackColor = Color.PaleGoldenrod
            tb8b.Text = "--------------------"
            tb8a.Visible = True
            tb8b.Visible = True
            ' Sentence 18 has two boxes, at x 102 and 642. tb8c and tb8d, used by sentence 8, stay
            ' hidden from the "101" reset.
            tb8a.Location = New Point(102, 420)
            tb8a.Size = New Size(92, 25)
            tb8b.Location = New Point(642, 420)
            tb8b.Size = New Size(68, 25)
            tb8a.Focus()
            lb18.Text = " 18. Karel  begreep  vorige  keer  niet  dat  zijn  vriend  de  weg  niet  kende ."
            infinitief.Text = "begrijpen"
        ElseIf lbTel5.Text = "172" Then
            tb8b.Text = ""
            tb8b.BackColor = Color.PaleGoldenrod
            tb8b.Focus()
            infinitief.Text = "kennen"
        ElseIf lbTel5.Text = "181" Then
            ' Sentence 19 is the only one in exercise 5 with five boxes, so steps run up to "185"
            ' and tb9e is used.
            tb9a.BackColor = Color.PaleGoldenrod
            ' The five boxes sit on row 9 at y 460, which is 140 + 40*8. tb9e is shown here and
            ' nowhere else in exercise 5, and the "101" reset is the only place in this handler
            ' that hides it.
            tb9b.Text = "--------------------"
            tb9c.Text = "--------------------"
            tb9d.Text = "--------------------"
            tb9e.Text = "--------------------"
            tb9a.Visible = True
            tb9b.Visible = True
            tb9c.Visible = True
            tb9d.Visible = True
            tb9e.Visible = True
            tb9a.Location = New Point(44, 460)
            tb9a.Size = New Size(90, 25)
            tb9b.Location = New Point(140, 460)
            tb9b.Size = New Size(57, 25)
            tb9c.Location = New Point(317, 460)
            tb9c.Size = New Size(128, 25)
            tb9d.Location = New Point(483, 460)
            tb9d.Size = New Size(122, 25)
            tb9e.Location = New Point(609, 460)
            tb9e.Size = New Size(120, 25)
            tb9a.Focus()
            lb19.Text = " 19. Zoenend  heeft  mama  haar  glunderende  zus  glimlachend  verwelkomd ."
            infinitief.Text = "zoenen"
        ElseIf lbTel5.Text = "182" Then
            tb9b.Text = ""
            tb9b.BackColor = Color.PaleGoldenrod
            tb9b.Focus()
            infinitief.Text = "hebben"
        ElseIf lbTel5.Text = "183" Then

            tb9c.Text = ""
            tb9c.BackColor = Color.PaleGoldenrod
            tb9c.Focus()
            infinitief.Text = "glunderen"
        ElseIf lbTel5.Text = "184" Then

            tb9d.Text = ""
            tb9d.BackColor = Color.PaleGoldenrod
            tb9d.Focus()
            infinitief.Text = "glimlachen"
        ElseIf lbTel5.Text = "185" Then

            tb9e.Text = ""
            tb9e.BackColor = Color.PaleGoldenrod
            tb9e.Focus()
            infinitief.Text = "verwelkomen"
        ElseIf lbTel5.Text = "191" Then
            tb10a.BackColor = Color.PaleGoldenrod
            tb10b.Text = "--------------------"
            tb10c.Text = "--------------------"
            tb10d.Text = "--------------------"
            tb10a.Visible = True
            tb10b.Visible = True
            tb10c.Visible = True
            tb10d.Visible = True
            ' tb10b for "is" is 26 px wide at x 251, the same as lb10b in sentence 20 of exercise
            ' 1, while tb10c moves to x 286 with width 88.
            tb10a.Location = New Point(85, 500)
            tb10a.Size = New Size(98, 25)
            tb10b.Location = New Point(251, 500)
            tb10b.Size = New Size(26, 25)
            tb10c.Location = New Point(286, 500)
            tb10c.Size = New Size(88, 25)
            tb10d.Location = New Point(472, 500)
            tb10d.Size = New Size(106, 25)
            tb10a.Focus()
            lb20.Text = " 20. Die  zingende  familie  is  verhuisd  naar  een  bruisende  stad."
            infinitief.Text = "zingen"
        ElseIf lbTel5.Text = "192" Then
            tb10b.Text = ""
            tb10b.BackColor = Color.PaleGoldenrod
            tb10b.Focus()
            infinitief.Text = "zijn"
        ElseIf lbTel5.Text = "193" Then

            tb10c.Text = ""
            tb10c.BackColor = Color.PaleGoldenrod
            tb10c.Focus()
            infinitief.Text = "verhuizen"
        ElseIf lbTel5.Text = "194" Then
            tb10d.Text = ""
            tb10d.BackColor = Color.PaleGoldenrod
            tb10d.Focus()
            infinitief.Text = "bruisen"
        End If

        ' Exercise 6 follows the same step coding and box rows as exercise 5 with its own
        ' sentences. It is a separate If, so it relies on lbTel5 not holding one of these values
        ' at the same time.
        If lbTel6.Text = "2" Then
            ' Exercise 6 also starts its chain at "2": tb1b is cleared, coloured and focused where
            ' it already stands, with "schijnen" as the hint.
            tb1b.Text = ""
            tb1b.BackColor = Color.PaleGoldenrod
            tb1b.Focus()
            infinitief.Text = "schijnen"
        ElseIf lbTel6.Text = "11" Then
            ' tb2a and tb2b take the x positions and widths of lb2a and lb2b in sentence 2 of
            ' exercise 2 (181 and 535, widths 96 and 64) at y 180, so the boxes follow the click
            ' layout of the same sentence.
            tb2a.BackColor = Color.PaleGoldenrod
            tb2b.Text = "--------------------"
            tb2a.Visible = True
            tb2b.Visible = True
            tb2a.Location = New Point(181, 180)
            tb2a.Size = New Size(96, 25)
            tb2b.Location = New Point(535, 180)
            tb2b.Size = New Size(64, 25)
            tb2a.Focus()
            lb12.Text = "   2. Vorige  winter  kleedden  jullie  zich  warm, want  het  vroor  hard."
            infinitief.Text = "kleden"
        ElseIf lbTel6.Text = "12" Then
            tb2b.Text = ""
            tb2b.BackColor = Color.PaleGoldenrod
            tb2b.Focus()
            infinitief.Text = "vriezen"

        ElseIf lbTel6.Text = "21" Then
            tb3a.BackColor = Color.PaleGoldenrod
            tb3b.Text = "--------------------"
            tb3c.Text = "--------------------"
            tb3d.Text = "--------------------"
            tb3a.Visible = True
            tb3b.Visible = True
            tb3c.Visible = True
            tb3d.Visible = True
            ' Sentence 3 of exercise 6 uses four boxes, while sentence 3 of exercise 5 used two.
            ' The dash lines go into tb3b to tb3d, and steps "22" to "24" clear them one by one.
            tb3a.Location = New Point(90, 220)
            tb3a.Size = New Size(112, 25)
            tb3b.Location = New Point(298, 220)
            tb3b.Size = New Size(107, 25)
            tb3c.Location = New Point(459, 220)
            tb3c.Size = New Size(32, 25)
            tb3d.Location = New Point(546, 220)
            tb3d.Size = New Size(90, 25)
            tb3a.Focus()
            lb13.Text = "   3. Mijn  tekenende  zus  haar  verbrande  hand  is  goed  genezen ."
            infinitief.Text = "tekenen"
        ElseIf lbTel6.Text = "22" Then
            tb3b.Text = ""
            tb3b.BackColor = Color.PaleGoldenrod
            tb3b.Focus()
            infinitief.Text = "verbranden"
        ElseIf lbTel6.Text = "23" Then
            tb3c.Text = ""
            tb3c.BackColor = Color.PaleGoldenrod
            tb3c.Focus()
            infinitief.Text = "zijn"
        ElseIf lbTel6.Text = "24" Then

            tb3d.Text = ""
            tb3d.BackColor = Color.PaleGoldenrod
            tb3d.Focus()
            infinitief.Text = "genezen"
        ElseIf lbTel6.Text = "31" Then
            tb4a.BackColor = Color.PaleGoldenrod
            tb4b.Text = "--------------------"
            tb4c.Text = "--------------------"
            tb4d.Text = "--------------------"
            tb4a.Visible = True
            tb4b.Visible = True
            tb4c.Visible = True
            tb4d.Visible = True
            ' tb4a and tb4b copy lb4a and lb4b of exercise 2 exactly. tb4c and tb4d sit a little
            ' to the right and are narrower (x 427 and 551, against 424 and 543).
            tb4a.Location = New Point(85, 260)
            tb4a.Size = New Size(116, 25)
            tb4b.Location = New Point(249, 260)
            tb4b.Size = New Size(62, 25)
            tb4c.Location = New Point(427, 260)
            tb4c.Size = New Size(115, 25)
            tb4d.Location = New Point(551, 260)
            tb4d.Size = New Size(144, 25)
            tb4a.Focus()
            lb14.Text = "   4. Zijn  glimmende  auto  werd  toen  zwaar  beschadigd  teruggevonden ."
            infinitief.Text = "glimmen"
        ElseIf lbTel6.Text = "32" Then
            tb4b.Text = ""
            tb4b.BackColor = Color.PaleGoldenrod
            tb4b.Focus()
            infinitief.Text = "worden"
        ElseIf lbTel6.Text = "33" Then
            tb4c.Text = ""
            tb4c.BackColor = Color.PaleGoldenrod
            tb4c.Focus()
            infinitief.Text = "beschadigen"
        ElseIf lbTel6.Text = "34" Then

            tb4d.Text = ""
            tb4d.BackColor = Color.PaleGoldenrod
            tb4d.Focus()
            infinitief.Text = "terugvinden"
        ElseIf lbTel6.Text = "41" Then
            ' Sentence 5 has two boxes far apart: tb5a for the first word at x 44 and tb5b at x
            ' 578. Only steps "41" and "42" handle this sentence.
            tb5a.BackColor = Color.PaleGoldenrod
            tb5b.Text = "--------------------"
            tb5a.Visible = True
            tb5b.Visible = True
            tb5a.Location = New Point(44, 300)
            tb5a.Size = New Size(96, 25)
            tb5b.Location = New Point(578, 300)
            tb5b.Size = New Size(68, 25)
            tb5a.Focus()
            lb15.Text = "   5. Droomde  jij  vannacht  ook  over  die  reis  die  vandaag  begint ?"
            infinitief.Text = "dromen"
        ElseIf lbTel6.Text = "42" Then

            tb5b.Text = ""
            tb5b.BackColor = Color.PaleGoldenrod
            tb5b.Focus()
            infinitief.Text = "beginnen"
        ElseIf lbTel6.Text = "51" Then
            tb6a.BackColor = Color.PaleGoldenrod
            tb6b.Text = "--------------------"
            tb6c.Text = "--------------------"
            tb6a.Visible = True
            tb6b.Visible = True
            tb6c.Visible = True
            ' The three boxes copy lb6a to lb6c of sentence 6 of exercise 2 exactly, moved down
            ' 130 px to y 340. tb6d stays hidden.
            tb6a.Location = New Point(126, 340)
            tb6a.Size = New Size(78, 25)
            tb6b.Location = New Point(452, 340)
            tb6b.Size = New Size(92, 25)
            tb6c.Location = New Point(689, 340)
            tb6c.Size = New Size(67, 25)
            tb6a.Focus()
            lb16.Text = "   6. Broertje  deelde  zijn  snoep  toen  met  zijn  huilende  kleine  zus  die  snikte ."
            infinitief.Text = "delen"

        ElseIf lbTel6.Text = "52" Then
            tb6b.Text = ""
            tb6b.BackColor = Color.PaleGoldenrod
            tb6b.Focus()
            infinitief.Text = "huilen"
        ElseIf lbTel6.Text = "53" Then
            tb6c.Text = ""
            tb6c.BackColor = Color.PaleGoldenrod
            tb6c.Focus()
            infinitief.Text = "snikken"

        ElseIf lbTel6.Text = "61" Then
            ' Sentence 7 has two boxes, at x 97 and 480, the same places as lb7a and lb7b of
            ' exercise 2.
            tb7a.BackColor = Color.PaleGoldenrod
            tb7b.Text = "--------------------"
            tb7a.Visible = True
            tb7b.Visible = True
            tb7a.Location = New Point(97, 380)
            tb7a.Size = New Size(80, 25)
            tb7b.Location = New Point(480, 380)
            tb7b.Size = New Size(104, 25)
            tb7a.Focus()
            lb17.Text = "   7. Toen  snapte  ik  ineens  de  uitleg  die  de  juf  verstrekte ."
            infinitief.Text = "snappen"
        ElseIf lbTel6.Text = "62" Then

            tb7b.Text = ""
            tb7b.BackColor = Color.PaleGoldenrod
            tb7b.Focus()
            infinitief.Text = "verstrekken"
        ElseIf lbTel6.Text = "71" Then

            tb8a.BackColor = Color.PaleGoldenrod
            tb8b.Text = "--------------------"
            tb8a.Visible = True
            tb8b.Visible = True
            ' Sentence 8 has two boxes on row 8 at y 420. tb8b, at x 611 and 78 px wide, holds its
            ' dash line until step "72".
            tb8a.Location = New Point(85, 420)
            tb8a.Size = New Size(90, 25)
            tb8b.Location = New Point(611, 420)
            tb8b.Size = New Size(78, 25)
            tb8a.Focus()
            lb18.Text = "   8.  Pa  wachtte  toen  op  zijn  zoon, die  onlangs drie  kaarsjes  uitblies ."
            infinitief.Text = "wachten"
        ElseIf lbTel6.Text = "72" Then
            tb8b.Text = ""
            tb8b.BackColor = Color.PaleGoldenrod
            tb8b.Focus()
            infinitief.Text = "uitblazen"
        ElseIf lbTel6.Text = "81" Then
            tb9a.BackColor = Color.PaleGoldenrod
            tb9b.Text = "--------------------"
            tb9c.Text = "--------------------"
            tb9a.Visible = True
            tb9b.Visible = True
            tb9c.Visible = True
            ' Row 9 holds three boxes for sentence 9, copied from lb9a to lb9c of exercise 2. tb9a
            ' for "bent" is 54 px wide.
            tb9a.Location = New Point(77, 460)
            tb9a.Size = New Size(54, 25)
            tb9b.Location = New Point(222, 460)
            tb9b.Size = New Size(114, 25)
            tb9c.Location = New Point(426, 460)
            tb9c.Size = New Size(96, 25)
            tb9a.Focus()
            lb19.Text = "   9. Je  bent  helemaal  doorweekt  door  die  gietende  regen."
            infinitief.Text = "zijn"
        ElseIf lbTel6.Text = "82" Then

            tb9b.Text = ""
            tb9b.BackColor = Color.PaleGoldenrod
            tb9b.Focus()
            infinitief.Text = "doorweken"
        ElseIf lbTel6.Text = "83" Then
            tb9c.Text = ""
            tb9c.BackColor = Color.PaleGoldenrod
            tb9c.Focus()
            infinitief.Text = "gieten"

        ElseIf lbTel6.Text = "91" Then
            tb10a.BackColor = Color.PaleGoldenrod
            tb10b.Text = "--------------------"
            tb10c.Text = "--------------------"
            tb10d.Text = "--------------------"
            tb10a.Visible = True
            tb10b.Visible = True
            tb10c.Visible = True
            tb10d.Visible = True
            ' Row 10 at y 500 gets four boxes. tb10b for "is" is 30 px wide at x 263, matching the
            ' click target of the same sentence.
            tb10a.Location = New Point(85, 500)
            tb10a.Size = New Size(93, 25)
            tb10b.Location = New Point(263, 500)
            tb10b.Size = New Size(30, 25)
            tb10c.Location = New Point(378, 500)
            tb10c.Size = New Size(112, 25)
            tb10d.Location = New Point(555, 500)
            tb10d.Size = New Size(137, 25)
            tb10a.Focus()
            lb20.Text = " 10. Die  stelende  zwerver  is  door  de  oplettende  politie  aangehouden ."
            infinitief.Text = "stelen"
        ElseIf lbTel6.Text = "92" Then

            tb10b.Text = ""
            tb10b.BackColor = Color.PaleGoldenrod
            tb10b.Focus()
            infinitief.Text = "zijn"
        ElseIf lbTel6.Text = "93" Then
            tb10c.Text = ""
            tb10c.BackColor = Color.PaleGoldenrod
            tb10c.Focus()
            infinitief.Text = "opletten"
        ElseIf lbTel6.Text = "94" Then
            tb10d.Text = ""
            tb10d.BackColor = Color.PaleGoldenrod
            tb10d.Focus()
            infinitief.Text = "aanhouden"
        ElseIf lbTel6.Text = "101" Then
            ' Sentence 11 of exercise 6 has four boxes, including tb1d, on row 1 at y 140.
            tb1a.BackColor = Color.PaleGoldenrod
            tb1b.Text = "--------------------"
            tb1c.Text = "--------------------"
            tb1d.Text = "--------------------"
            tb1a.Visible = True
            tb1b.Visible = True
            tb1c.Visible = True
            tb1d.Visible = True
            tb1a.Visible = True
            tb1a.Location = New Point(90, 140)
            tb1a.Size = New Size(85, 25)
            tb1b.Location = New Point(205, 140)
            tb1b.Size = New Size(104, 25)
            tb1c.Location = New Point(381, 140)
            tb1c.Size = New Size(95, 25)
            tb1d.Location = New Point(621, 140)
            tb1d.Size = New Size(106, 25)
            tb1a.Focus()
            lb11.Text = " 11. Bart  spreekt  nu  troostend  tot  zijn  gevallen  vriend  met  de  gezwollen  knie."
            infinitief.Text = "spreken"
        ElseIf lbTel6.Text = "102" Then
            tb1b.Text = ""
            tb1b.BackColor = Color.PaleGoldenrod
            tb1b.Focus()
            infinitief.Text = "troosten"
        ElseIf lbTel6.Text = "103" Then

            tb1c.Text = ""
            tb1c.BackColor = Color.PaleGoldenrod
            tb1c.Focus()
            infinitief.Text = "vallen"
        ElseIf lbTel6.Text = "104" Then
            ' tb1d is the last box of sentence 11 in exercise 6 and was placed by the exercise 6
            ' "101" branch. Exercise 5 has no step for tb1d.
            tb1d.Text = ""
            tb1d.BackColor = Color.PaleGoldenrod
            tb1d.Focus()
            infinitief.Text = "zwellen"
        ElseIf lbTel6.Text = "111" Then
            tb2a.BackColor = Color.PaleGoldenrod
            tb2b.Text = "--------------------"
            tb2a.Visible = True
            tb2b.Visible = True
            ' Sentence 12 has two boxes, at x 149 and 539 on row 2. tb2c and tb2d stay hidden from
            ' the "101" reset.
            tb2a.Location = New Point(149, 180)
            tb2a.Size = New Size(120, 25)
            tb2b.Location = New Point(539, 180)
            tb2b.Size = New Size(88, 25)
            tb2a.Focus()
            lb12.Text = " 12. De  jagers  beweerden  dat  ze  gisteren  drie  hazen  schoten ."
            infinitief.Text = "beweren"
        ElseIf lbTel6.Text = "112" Then

            tb2b.Text = ""
            tb2b.BackColor = Color.PaleGoldenrod
            tb2b.Focus()
            infinitief.Text = "schieten"
        ElseIf lbTel6.Text = "121" Then
            tb3a.BackColor = Color.PaleGoldenrod
            tb3b.Text = "--------------------"
            tb3a.Visible = True
            tb3b.Visible = True
            ' Sentence 13 has two boxes far apart, at x 105 for "vindt" and x 627 for "werkt".
            tb3a.Location = New Point(105, 220)
            tb3a.Size = New Size(60, 25)
            tb3b.Location = New Point(627, 220)
            tb3b.Size = New Size(62, 25)
            tb3a.Focus()
            lb13.Text = " 13. Broer  vindt  het  knap  dat zijn  zus  zich  nu  zo  in  het  zweet  werkt ."
            infinitief.Text = "vinden"
        ElseIf lbTel6.Text = "122" Then

            tb3b.Text = ""
            tb3b.BackColor = Color.PaleGoldenrod
            tb3b.Focus()
            infinitief.Text = "werken"

        ElseIf lbTel6.Text = "131" Then

            ' Sentence 14 of exercise 6 has five boxes and is the only place tb4e is used, so its
            ' steps run to "135".
            tb4a.BackColor = Color.PaleGoldenrod
            tb4b.Text = "--------------------"
            tb4c.Text = "--------------------"
            tb4d.Text = "--------------------"
            tb4e.Text = "--------------------"
            tb4a.Visible = True
            tb4b.Visible = True
            tb4c.Visible = True
            tb4d.Visible = True
            tb4e.Visible = True
            ' Row 4 at y 260 holds five boxes, from x 44 to 599 (529 + 70). tb4c to tb4e take the
            ' same x positions and widths as lb4c to lb4e in sentence 14 of exercise 2, while tb4a
            ' and tb4b sit 2 and 3 px further right.
            tb4a.Location = New Point(44, 260)
            tb4a.Size = New Size(77, 25)
            tb4b.Location = New Point(126, 260)
            tb4b.Size = New Size(58, 25)
            tb4c.Location = New Point(227, 260)
            tb4c.Size = New Size(105, 25)
            tb4d.Location = New Point(390, 260)
            tb4d.Size = New Size(85, 25)
            tb4e.Location = New Point(529, 260)
            tb4e.Size = New Size(70, 25)
            tb4a.Focus()
            lb14.Text = " 14. Hijgend  heeft  mijn  zwetende  broer  blazend  even  gerust ."
            infinitief.Text = "hijgen"
        ElseIf lbTel6.Text = "132" Then
            tb4b.Text = ""
            tb4b.BackColor = Color.PaleGoldenrod
            tb4b.Focus()
            infinitief.Text = "hebben"
        ElseIf lbTel6.Text = "133" Then

            tb4c.Text = ""
            tb4c.BackColor = Color.PaleGoldenrod
            tb4c.Focus()
            infinitief.Text = "zweten"
        ElseIf lbTel6.Text = "134" Then

            tb4d.Text = ""
            tb4d.BackColor = Color.PaleGoldenrod
            tb4d.Focus()
            infinitief.Text = "blazen"

        ElseIf lbTel6.Text = "135" Then

            tb4e.Text = ""
            tb4e.BackColor = Color.PaleGoldenrod
            tb4e.Focus()
            infinitief.Text = "rusten"

        ElseIf lbTel6.Text = "141" Then

            tb5a.BackColor = Color.PaleGoldenrod
            tb5b.Text = "--------------------"
            tb5c.Text = "--------------------"
            tb5d.Text = "--------------------"
            tb5a.Visible = True
            tb5b.Visible = True
            tb5c.Visible = True
            tb5d.Visible = True
            ' Sentence 15 fills tb5a to tb5d with the positions of lb5a to lb5d of exercise 2.
            ' tb5b for "zijn" is 45 px wide.
            tb5a.Location = New Point(140, 300)
            tb5a.Size = New Size(93, 25)
            tb5b.Location = New Point(313, 300)
            tb5b.Size = New Size(45, 25)
            tb5c.Location = New Point(390, 300)
            tb5c.Size = New Size(90, 25)
            tb5d.Location = New Point(582, 300)
            tb5d.Size = New Size(80, 25)
            tb5a.Focus()
            lb15.Text = " 15. Heel  wat  flitsende  wagens  zijn  nu  slippend  op  elkaar  gebotst ."
            infinitief.Text = "flitsen"

        ElseIf lbTel6.Text = "142" Then

            tb5b.Text = ""
            tb5b.BackColor = Color.PaleGoldenrod
            tb5b.Focus()
            infinitief.Text = "zijn"
        ElseIf lbTel6.Text = "143" Then
            tb5c.Text = ""
            tb5c.BackColor = Color.PaleGoldenrod
            tb5c.Focus()
            infinitief.Text = "slippen"
        ElseIf lbTel6.Text = "144" Then
            tb5d.Text = ""
            tb5d.BackColor = Color.PaleGoldenrod
            tb5d.Focus()
            infinitief.Text = "botsen"
        ElseIf lbTel6.Text = "151" Then

            ' Sentence 16 has two boxes, at x 105 and 580 on row 6. tb6c and tb6d stay hidden from
            ' the "101" reset.
            tb6a.BackColor = Color.PaleGoldenrod
            tb6b.Text = "--------------------"
            tb6a.Visible = True
            tb6b.Visible = True
            tb6a.Location = New Point(105, 340)
            tb6a.Size = New Size(63, 25)
            tb6b.Location = New Point(580, 340)
            tb6b.Size = New Size(84, 25)
            tb6a.Focus()
            lb16.Text = " 16. Waar  kocht  je  dat  mooie  cadeau  dat  je  me  gisteren   schonk ?"
            infinitief.Text = "kopen"
        ElseIf lbTel6.Text = "152" Then

            tb6b.Text = ""
            tb6b.BackColor = Color.PaleGoldenrod
            tb6b.Focus()
            infinitief.Text = "schenken"
        ElseIf lbTel6.Text = "161" Then
            tb7a.BackColor = Color.PaleGoldenrod
            tb7b.Text = "--------------------"
            tb7a.Visible = True
            tb7b.Visible = True
            ' Sentence 17 has two boxes, at x 136 and 578 on row 7, with one later step, "162".
            tb7a.Location = New Point(136, 380)
            tb7a.Size = New Size(88, 25)
            tb7b.Location = New Point(578, 380)
            tb7b.Size = New Size(66, 25)
            tb7a.Focus()
            lb17.Text = " 17. Die  man  bedelde  toen  hij  vorige  week  door  de  stad  zwierf ."
            infinitief.Text = "bedelen"
        ElseIf lbTel6.Text = "162" Then

            tb7b.Text = ""
            tb7b.BackColor = Color.PaleGoldenrod
            tb7b.Focus()
            infinitief.Text = "zwerven"
        ElseIf lbTel6.Text = "171" Then
            tb8a.BackColor = Color.PaleGoldenrod
            tb8b.Text = "--------------------"
            tb8c.Text = "--------------------"
            tb8a.Visible = True
            tb8b.Visible = True
            tb8c.Visible = True
            ' Sentence 18 has three boxes on row 8, at x 90, 268 and 592. Steps "172" and "173"
            ' clear the two dash lines.
            tb8a.Location = New Point(90, 420)
            tb8a.Size = New Size(97, 25)
            tb8b.Location = New Point(268, 420)
            tb8b.Size = New Size(83, 25)
            tb8c.Location = New Point(592, 420)
            tb8c.Size = New Size(66, 25)
            tb8a.Focus()
            lb18.Text = " 18. Mijn  blozende  vriendin  begrijpt  nu  alles  wat  mijn  broer  uitlegt ."
            infinitief.Text = "blozen"
        ElseIf lbTel6.Text = "172" Then

            tb8b.Text = ""
            tb8b.BackColor = Color.PaleGoldenrod
            tb8b.Focus()
            infinitief.Text = "begrijpen"
        ElseIf lbTel6.Text = "173" Then

            tb8c.Text = ""
            tb8c.BackColor = Color.PaleGoldenrod
            tb8c.Focus()
            infinitief.Text = "uitleggen"
        ElseIf lbTel6.Text = "181" Then
            ' The first box covers the third word, "luisterend", at x 198, matching lb9a of
            ' exercise 2. The four boxes run to x 751 (661 + 90).
            tb9a.BackColor = Color.PaleGoldenrod
            tb9b.Text = "--------------------"
            tb9c.Text = "--------------------"
            tb9d.Text = "--------------------"
            tb9a.Visible = True
            tb9b.Visible = True
            tb9c.Visible = True
            tb9d.Visible = True
            tb9a.Location = New Point(198, 460)
            tb9a.Size = New Size(107, 25)
            tb9b.Location = New Point(377, 460)
            tb9b.Size = New Size(62, 25)
            tb9c.Location = New Point(512, 460)
            tb9c.Size = New Size(88, 25)
            tb9d.Location = New Point(661, 460)
            tb9d.Size = New Size(90, 25)
            tb9a.Focus()
            lb19.Text = " 19. Het  aandachtig  luisterend  publiek  heeft  nu  dat  krakend  geluid  gehoord ."
            infinitief.Text = "luisteren"
        ElseIf lbTel6.Text = "182" Then
            tb9b.Text = ""
            tb9b.BackColor = Color.PaleGoldenrod
            tb9b.Focus()
            infinitief.Text = "hebben"
        ElseIf lbTel6.Text = "183" Then

            tb9c.Text = ""
            tb9c.BackColor = Color.PaleGoldenrod
            tb9c.Focus()
            infinitief.Text = "kraken"
        ElseIf lbTel6.Text = "184" Then

            tb9d.Text = ""
            tb9d.BackColor = Color.PaleGoldenrod
            tb9d.Focus()
            infinitief.Text = "horen"
        ElseIf lbTel6.Text = "191" Then
            ' tb10a takes x 44 for "Terugkerend", the first word of sentence 20, and tb10d at x
            ' 668 ends at 743. Steps "192" to "194" clear the three dash lines in turn.
            tb10a.BackColor = Color.PaleGoldenrod
            tb10b.Text = "--------------------"
            tb10c.Text = "--------------------"
            tb10d.Text = "--------------------"
            tb10a.Visible = True
            tb10b.Visible = True
            tb10c.Visible = True
            tb10d.Visible = True
            tb10a.Location = New Point(44, 500)
            tb10a.Size = New Size(126, 25)
            tb10b.Location = New Point(258, 500)
            tb10b.Size = New Size(116, 25)
            tb10c.Location = New Point(416, 500)
            tb10c.Size = New Size(86, 25)
            tb10d.Location = New Point(668, 500)
            tb10d.Size = New Size(75, 25)
            tb10a.Focus()
            lb20.Text = " 20. Terugkerend  van  hun  uitgestelde  reis  hebben  ze  er  veel  over  verteld ."
            infinitief.Text = "terugkeren"

        ElseIf lbTel6.Text = "192" Then

            tb10b.Text = ""
            tb10b.BackColor = Color.PaleGoldenrod
            tb10b.Focus()
            infinitief.Text = "uitstellen"
        ElseIf lbTel6.Text = "193" Then

            tb10c.Text = ""
            tb10c.BackColor = Color.PaleGoldenrod
            tb10c.Focus()
            infinitief.Text = "hebben"

        ElseIf lbTel6.Text = "194" Then
            tb10d.Text = ""
            tb10d.BackColor = Color.PaleGoldenrod
            tb10d.Focus()
            infinitief.Text = "vertellen"
        End If

        ' op equal to Totaal matches the "Alles juist" message, and each value above it is one
        ' more mistake. With Totaal "65", op "66" is one mistake and op "69" is four. The mark is
        ' "-" from Totaal + 5 upward (Totaal "65", op "70"), otherwise "+". The finished value is
        ' "200" for exercises 1, 2, 5 and 6 and "100" for exercises 3 and 4. For exercises 1 and
        ' 2, "100" only marks the switch to sentences 11 to 20.
        If (lbTel1.Text = "200" And Totaal = "65" And op >= "70") Or (lbTel2.Text = "200" And Totaal = "60" And op >= "65") Or (lbTel3.Text = "100" And Totaal = "80" And op >= "85") Or (lbTel4.Text = "100" And Totaal = "60" And op >= "65") Or (lbTel5.Text = "200" And Totaal = "65" And op >= "70") Or (lbTel6.Text = "200" And Totaal = "60" And op >= "65") Then
            ' evaluatiepanel is shown in both arms. Which picture and which messages appear on it
            ' is decided by the feedback chain further down, not here.
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            ' The sound is chosen by assigning the player's URL. The path is absolute, so the file
            ' has to exist at exactly this location.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf (lbTel1.Text = "200") Or (lbTel2.Text = "200") Or (lbTel3.Text = "100") Or (lbTel4.Text = "100") Or (lbTel5.Text = "200") Or (lbTel6.Text = "200") Then
            ' This arm takes every finished counter the first arm did not match, including one
            ' whose Totaal differs from the value paired with it above. For example, lbTel1 "200"
            ' with Totaal "60" gets "+", whatever op holds.
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            ' The applause is used for every "+" mark, and "-" gets the other sound above.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' This must stay after the voldoende assignment because it passes the mark just set. The
        ' chain stops at the first finished counter, so only one exercise is passed per tick.
        If lbTel1.Text = "200" Then
            ' Goed and Fout are passed as they stand on this tick; this handler only reads them
            ' and never changes them. Every tick that finds a finished counter makes this call
            ' again, so enabling the timer while a counter still holds its finished value repeats
            ' the call.
            resultaat_invoegen("1. WERKWOORDVORMEN HERHALING -- op persoonsvormen en deelwoorden klikken in zinnen in tt en vt", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "200" Then
            resultaat_invoegen("2. WERKWOORDVORMEN HERHALING -- op persoonsvormen en deelwoorden klikken in zinnen in tt en vt", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "100" Then
            ' For exercises 3 and 4, this handler writes the finished value "100" earlier in the
            ' same tick. The call therefore comes on the very tick that ends the last round.
            resultaat_invoegen("3. WERKWOORDVORMEN HERHALING -- pv en dw sorteren in pv en dw door erop te klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "100" Then
            resultaat_invoegen("4. WW-VORMEN HERHALING -- reeksen als  kijk,keek,kijkend,gekeken: klikken op gevraagde ww-vorm", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel5.Text = "200" Then
            resultaat_invoegen("5. WERKWOORDVORMEN HERHALING -- persoonsvormen en deelwoorden invullen in zinnen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel6.Text = "200" Then
            ' The descriptions of exercises 5 and 6 differ only in their leading number, as do
            ' those of exercises 1 and 2. That number is the only part of the first argument that
            ' tells each pair apart.
            resultaat_invoegen("6. WERKWOORDVORMEN HERHALING -- persoonsvormen en deelwoorden invullen in zinnen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        ' The feedback follows op minus Totaal. Zero or one mistake shows picBlij and two to four
        ' show picFier. Both send the pupil to the next menu number, and exercise 6 says they may
        ' stop. From five mistakes picSip sends the pupil back to the same number, using the same
        ' threshold as the mark above.
        If lbTel1.Text = "200" And Totaal = "65" And op = "65" Then
            ' This chain only makes pictures visible and never hides one, so it does not clear a
            ' picBlij, picFier or picSip that is already showing. A finished counter whose Totaal
            ' does not match the value tested here, or an op below Totaal, matches no branch and
            ' shows no picture.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "65" And op = "66" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "65" And op = "67" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "65" And op = "68" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "65" And op = "69" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "65" And op >= "70" Then
            ' The cut-off here is the same "70" that gives the "-" mark above. A pupil told to
            ' redo number 1 therefore always has "-" in voldoende.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' A "-" result names the pupil's own exercise number again, while every other result
            ' of exercise 1 names number 2.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."


        ElseIf lbTel2.Text = "200" And Totaal = "60" And op = "60" Then
            ' Exercise 2 has Totaal 60, so op values 60 to 64 are zero to four mistakes and 65
            ' upward gets "-".
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "60" And op = "61" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "60" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "60" And op = "64" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "60" And op >= "65" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "100" And Totaal = "80" And op = "80" Then
            ' Exercise 3 has Totaal 80, which is eight rounds of ten, so op 85 upward is "-".
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "80" And op = "81" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "80" And op = "82" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "80" And op = "83" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "80" And op = "84" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "80" And op >= "85" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."


        ElseIf lbTel4.Text = "100" And Totaal = "60" And op = "60" Then
            ' Exercise 4 has Totaal 60, which is twelve rounds of five.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "60" And op = "61" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "60" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "60" And op = "64" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "60" And op >= "65" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."


        ElseIf lbTel5.Text = "200" And Totaal = "65" And op = "65" Then
            ' Exercise 5 uses the same Totaal as exercise 1, 65, with "-" from op 70.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "200" And Totaal = "65" And op = "66" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "200" And Totaal = "65" And op = "67" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "200" And Totaal = "65" And op = "68" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "200" And Totaal = "65" And op = "69" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "200" And Totaal = "65" And op >= "70" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf lbTel6.Text = "200" And Totaal = "60" And op = "60" Then
            ' Exercise 6 is the last, so the success messages tell the pupil to stop instead of
            ' naming a next menu number.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "200" And Totaal = "60" And op = "61" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "200" And Totaal = "60" And op = "62" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "200" And Totaal = "60" And op = "63" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "200" And Totaal = "60" And op = "64" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel6.Text = "200" And Totaal = "60" And op >= "65" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' A "-" in exercise 6 still points back to number 6, so the last exercise keeps the
            ' same redo rule as the others, even though its success messages name no number.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."


        End If

    End Sub


End Class
