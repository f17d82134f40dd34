' Drives a Dutch past-participle exercise form on each timer tick. Four exercises each keep their
' progress in a counter label, lbTel1 to lbTel4, whose text is read as a code. The tick hides the
' last answer's feedback and shows or resets the rows for the next sentence. In the split-word
' exercises it also moves focus to the next input field. Each counter has one end value: "21" for
' the first and fourth exercise, "100" for the second and third. At that value the tick grades the
' run from Totaal and op, sets voldoende, plays a sound, stores a record through
' resultaat_invoegen and shows a matching picture and message. The four counter sections run one
' after another in a single pass, and each acts only on its own values.
Partial Public Class deelwoord2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one tick of Timer2000 and runs every section below in a fixed order: feedback reset,
    ''' exercise 1, exercise 2, exercise 3, exercise 4, grading, record, message. Later sections do
    ''' not depend on earlier ones except through the shared labels and the Goed, Fout, Totaal and
    ''' op values they read.
    ''' </summary>
    Private Sub Timer2000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2000.Tick
        ' The timer is switched off first, so each Enabled = True elsewhere gives exactly one
        ' pass. Left running, the handler would repeat every interval and re-run the transitions
        ' and the record insert below.
        Timer2000.Enabled = False
        ' Only the first visible feedback pair in the order goed2, goed1, goed3 is hidden on a
        ' tick. If two pairs were shown at once, the second stays visible until a later tick.
        If goed2.Visible = True Then
            goed2.Visible = False : raad2.Visible = False
        ElseIf goed1.Visible = True Then
            goed1.Visible = False : raad1.Visible = False
        ElseIf goed3.Visible = True Then
            goed3.Visible = False : raad2.Visible = False
            ' After a goed3 answer, all seven entry fields of the split-word exercises get their
            ' neutral LightYellow background back, so the next step starts uncoloured.
            stam1a.BackColor = System.Drawing.Color.LightYellow
            stam2a.BackColor = System.Drawing.Color.LightYellow
            stam3a.BackColor = System.Drawing.Color.LightYellow
            ge2.BackColor = System.Drawing.Color.LightYellow
            uitgang1a.BackColor = System.Drawing.Color.LightYellow
            uitgang2a.BackColor = System.Drawing.Color.LightYellow
            pv1a.BackColor = System.Drawing.Color.LightYellow
        End If
        ' "11" marks the switch from sentences 1–10 to 11–20 in exercise 1. The reset runs here
        ' and rewrites the counter to "11-" before the sentence chain below. The same tick then
        ' matches the "11-" case and fills row 1 with sentence 11. The marker also keeps the reset
        ' from repeating on later ticks.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "11-"
            ' All ten answer labels go back to blue text, and their rows go back to LemonChiffon
            ' below. Any colouring left from the first ten sentences is removed before the second
            ' ten are shown.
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
            lb1.BackColor = System.Drawing.Color.LemonChiffon
            lb2.BackColor = System.Drawing.Color.LemonChiffon
            lb3.BackColor = System.Drawing.Color.LemonChiffon
            lb4.BackColor = System.Drawing.Color.LemonChiffon
            lb5.BackColor = System.Drawing.Color.LemonChiffon
            lb6.BackColor = System.Drawing.Color.LemonChiffon
            lb7.BackColor = System.Drawing.Color.LemonChiffon
            lb8.BackColor = System.Drawing.Color.LemonChiffon
            lb9.BackColor = System.Drawing.Color.LemonChiffon
            lb10.BackColor = System.Drawing.Color.LemonChiffon
            ' The answer labels are placed 45 pixels apart, starting at y 10, with x and width
            ' fitted to the participle in sentences 11–20. For example, lb2a at x 180 and width 89
            ' lines up with the tb2 placement that exercise 4 uses for sentence 12.
            lb1a.Location = New System.Drawing.Point(412, 10)
            lb1a.Size = New System.Drawing.Size(74, 25)
            lb2a.Location = New System.Drawing.Point(180, 55)
            lb2a.Size = New System.Drawing.Size(89, 25)
            lb3a.Location = New System.Drawing.Point(456, 100)
            lb3a.Size = New System.Drawing.Size(84, 25)
            lb4a.Location = New System.Drawing.Point(316, 145)
            lb4a.Size = New System.Drawing.Size(91, 25)
            lb5a.Location = New System.Drawing.Point(311, 190)
            lb5a.Size = New System.Drawing.Size(98, 25)
            lb6a.Location = New System.Drawing.Point(475, 235)
            lb6a.Size = New System.Drawing.Size(100, 25)
            lb7a.Location = New System.Drawing.Point(410, 280)
            lb7a.Size = New System.Drawing.Size(85, 25)
            lb8a.Location = New System.Drawing.Point(281, 325)
            lb8a.Size = New System.Drawing.Size(94, 25)
            lb9a.Location = New System.Drawing.Point(461, 370)
            lb9a.Size = New System.Drawing.Size(69, 25)
            lb10a.Location = New System.Drawing.Point(267, 415)
            lb10a.Size = New System.Drawing.Size(79, 25)
            ' Rows 2–10 are hidden, but row 1 is not, because row 1 receives sentence 11 in this
            ' same pass.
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
            ' Both the sentence and the answer text of rows 2–10 are cleared. A row that reappears
            ' only shows what its own case in the chain below writes.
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
        ' Each counter value shows one sentence row: value n uses row ((n − 1) mod 10) + 1. For
        ' example, "13" makes row 3 visible and writes sentence 13 with its participle "geniesd"
        ' into lb3a. Values 2–10 and 12–20 both set Visible, while "11-" does not.
        If lbTel1.Text = "2" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "   2.  Dat  kind  werd  door  Jan  gered  uit  het  water."
            lb2a.Text = "gered"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "   3.  Vandaag  heeft  papa  lang  gearbeid  aan  het  nieuwe  huis."
            lb3a.Text = "gearbeid"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "   4.  Na  het  voetbal  werd  er  fel  getwist  over  de  doelpunten."
            lb4a.Text = "getwist"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "   5.  Peter  is  niet  gehaast  om  aan  zijn  werk  te  beginnen."
            lb5a.Text = "gehaast"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "   6.  Heb  jij  dat  helemaal  alleen  getekend , Kareltje ?"
            lb6a.Text = "getekend"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "   7.  Waar  heeft  mama  die  foto's  toch  gelegd ?"
            lb7a.Text = "gelegd"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "   8.  Vorige  winter  heb  ik  heerlijk  geschaatst  op  de  vijver."
            lb8a.Text = "geschaatst"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "   9.  Je  wagen  was  verkeerd  geparkeerd ,  zei  de  agent."
            lb9a.Text = "geparkeerd"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = " 10.  Hoera, vannacht  heeft  het  gesneeuwd , juichen  de  kinderen."
            lb10a.Text = "gesneeuwd"
        ElseIf lbTel1.Text = "11-" Then
            lb1.Text = " 11.  In  de  sneeuw  zijn  heel  wat  wagens  geslipt ."
            lb1a.Text = "geslipt"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = " 12.  Je  hebt  flink  gewerkt , Els, prijst  papa  zijn  dochter."
            lb2a.Text = "gewerkt"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = " 13.  Mijn  neef  Leo  heeft  al  de  hele  ochtend  geniesd ."
            lb3a.Text = "geniesd"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = " 14.  Heb  je  dat  nieuws  ook  al  gehoord  over  de  radio ?"
            lb4a.Text = "gehoord"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = " 15.  Vorige  maand  is  mijn  zus  getrouwd  voor  de  kerk."
            lb5a.Text = "getrouwd"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = " 16.  De  gauwdief  werd  door  de  rechter  streng  gevonnist ."
            lb6a.Text = "gevonnist"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = " 17.  Van  aan  het  bos  is  dat  hondje  me  gevolgd  tot  thuis."
            lb7a.Text = "gevolgd"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = " 18.  Heb  je  de  voordeur  al  geopend  voor  de  bezoekers ?"
            lb8a.Text = "geopend"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = " 19.  Op  zijn  verjaardag  heeft  Koen  zijn  broer  gefopt ."
            lb9a.Text = "gefopt"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = " 20.  Er  wordt  op  de  deur  geklopt  door  Zwarte  Piet."
            lb10a.Text = "geklopt"
        End If


        ' VB's And binds tighter than Or, so this is ten alternatives, each "lbTel2.Text > "1" And
        ' Goed = k" for k = 7, 14, … 70. The > is a string comparison: "10", "2" and "100" pass,
        ' but "1" and an empty text do not. This branch comes first, so at those Goed values it
        ' wins over the step branches below.
        If lbTel2.Text > "1" And Goed = "7" Or _
           lbTel2.Text > "1" And Goed = "14" Or _
           lbTel2.Text > "1" And Goed = "21" Or _
           lbTel2.Text > "1" And Goed = "28" Or _
           lbTel2.Text > "1" And Goed = "35" Or _
           lbTel2.Text > "1" And Goed = "42" Or _
           lbTel2.Text > "1" And Goed = "49" Or _
           lbTel2.Text > "1" And Goed = "56" Or _
           lbTel2.Text > "1" And Goed = "63" Or _
           lbTel2.Text > "1" And Goed = "70" Then
            ' The later step fields are emptied, and each one gets its x control shown again,
            ' ready for the next sentence. Focus goes back to stam1a. stam1a's own text is not
            ' cleared here; the tens-boundary block below clears it.
            stam1a.Focus()
            stam2a.Text = ""
            stam3a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            ge2.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True
            stam3x.Visible = True
            ge2x.Visible = True
        ElseIf lbTel2.Text = "2" Or _
                lbTel2.Text = "12" Or _
                lbTel2.Text = "22" Or _
                lbTel2.Text = "32" Or _
                lbTel2.Text = "42" Or _
                lbTel2.Text = "52" Or _
                lbTel2.Text = "62" Or _
                lbTel2.Text = "72" Or _
                lbTel2.Text = "82" Or _
                lbTel2.Text = "92" Then
            ' For counter values 2–97, the units digit selects the step and the tens digit the
            ' sentence. Units 2 uncovers stam2a by hiding stam2x and focuses it. For example, "32"
            ' is step 2 of sentence 4.
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel2.Text = "3" Or _
                lbTel2.Text = "13" Or _
                lbTel2.Text = "23" Or _
                lbTel2.Text = "33" Or _
                lbTel2.Text = "43" Or _
                lbTel2.Text = "53" Or _
                lbTel2.Text = "63" Or _
                lbTel2.Text = "73" Or _
                lbTel2.Text = "83" Or _
                lbTel2.Text = "93" Then
            ' Units 3 uncovers uitgang1a by hiding uitgang1x, so the first ending field is the
            ' third step.
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel2.Text = "4" Or _
                lbTel2.Text = "14" Or _
                lbTel2.Text = "24" Or _
                lbTel2.Text = "34" Or _
                lbTel2.Text = "44" Or _
                lbTel2.Text = "54" Or _
                lbTel2.Text = "64" Or _
                lbTel2.Text = "74" Or _
                lbTel2.Text = "84" Or _
                lbTel2.Text = "94" Then
            ' Units 4 is the ge2 step; ge2 is focused and its cover ge2x hidden.
            ge2.Focus()
            ge2x.Visible = False
        ElseIf lbTel2.Text = "5" Or _
                lbTel2.Text = "15" Or _
                lbTel2.Text = "25" Or _
                lbTel2.Text = "35" Or _
                lbTel2.Text = "45" Or _
                lbTel2.Text = "55" Or _
                lbTel2.Text = "65" Or _
                lbTel2.Text = "75" Or _
                lbTel2.Text = "85" Or _
                lbTel2.Text = "95" Then
            ' Units 5 uncovers stam3a by hiding stam3x.
            stam3x.Visible = False
            stam3a.Focus()
        ElseIf lbTel2.Text = "6" Or _
                lbTel2.Text = "16" Or _
                lbTel2.Text = "26" Or _
                lbTel2.Text = "36" Or _
                lbTel2.Text = "46" Or _
                lbTel2.Text = "56" Or _
                lbTel2.Text = "66" Or _
                lbTel2.Text = "76" Or _
                lbTel2.Text = "86" Or _
                lbTel2.Text = "96" Then
            ' Units 6 uncovers uitgang2a by hiding uitgang2x.
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel2.Text = "7" Or _
                lbTel2.Text = "17" Or _
                lbTel2.Text = "27" Or _
                lbTel2.Text = "37" Or _
                lbTel2.Text = "47" Or _
                lbTel2.Text = "57" Or _
                lbTel2.Text = "67" Or _
                lbTel2.Text = "77" Or _
                lbTel2.Text = "87" Or _
                lbTel2.Text = "97" Then
            ' Units 7 has no cover to hide. pv1a is emptied and focused for the final step of the
            ' sentence.
            pv1a.Text = ""
            pv1a.Focus()
        End If
        ' Only the values "10" to "90" are rewritten, each to the next value ending in 1. This
        ' loads sentences 2–10: for example, "20" becomes "21" with the sentence for "arbeiden".
        ' "100" is left alone as the end value tested in the grading below.
        If lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            ' pv1a keeps y 330 in every case, while its x and width change per sentence to match
            ' the participle's length. It is 69 wide for "gered" and 118 for "geschaatst".
            pv1a.Location = New System.Drawing.Point(307, 330)
            pv1a.Size = New System.Drawing.Size(69, 25)
            infini.Text = "redden"
            zin.Text = "   2.  Dat  kind  werd  door  Jan  gered  uit  het  water."
            ' stam1a is the first step field. Clearing it here goes with the clearing of the other
            ' fields in the Goed branch above, so the new sentence starts with all fields empty.
            stam1a.Text = ""
            ' The auxiliary prompt follows the verb. "Ik ben" is used for haasten at "40", and "Ik
            ' heb" for the rest of this exercise.
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            pv1a.Location = New System.Drawing.Point(315, 330)
            pv1a.Size = New System.Drawing.Size(100, 25)
            infini.Text = "arbeiden"
            zin.Text = "   3.  Vandaag  heeft  papa  lang  gearbeid  aan  het  nieuwe  huis."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            pv1a.Location = New System.Drawing.Point(337, 330)
            pv1a.Size = New System.Drawing.Size(82, 25)
            infini.Text = "twisten"
            zin.Text = "   4.  Na  het  voetbal  werd  er  fel  getwist  over  de  doelpunten."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "40" Then
            lbTel2.Text = "41"
            pv1a.Location = New System.Drawing.Point(194, 330)
            pv1a.Size = New System.Drawing.Size(90, 25)
            infini.Text = "haasten"
            zin.Text = "   5.  Peter  is  niet  gehaast  om  aan  zijn  werk  te  beginnen."
            stam1a.Text = ""
            ' Here the auxiliary is "Ik ben" instead of "Ik heb". This is the only such case among
            ' the nine sentences loaded in this section.
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            pv1a.Location = New System.Drawing.Point(333, 330)
            pv1a.Size = New System.Drawing.Size(95, 25)
            infini.Text = "tekenen"
            zin.Text = "   6.  Heb  jij  dat  helemaal  alleen  getekend , Kareltje ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "60" Then
            lbTel2.Text = "61"
            pv1a.Location = New System.Drawing.Point(402, 330)
            pv1a.Size = New System.Drawing.Size(72, 25)
            infini.Text = "leggen"
            zin.Text = "   7.  Waar  heeft  mama  die  foto's  toch  gelegd ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            pv1a.Location = New System.Drawing.Point(345, 330)
            pv1a.Size = New System.Drawing.Size(118, 25)
            infini.Text = "schaatsen"
            zin.Text = "   8.  Vorige  winter  heb  ik  heerlijk  geschaatst  op  de  vijver."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "80" Then
            lbTel2.Text = "81"
            pv1a.Location = New System.Drawing.Point(308, 330)
            pv1a.Size = New System.Drawing.Size(118, 25)
            infini.Text = "parkeren"
            zin.Text = "   9.  Je  wagen  was  verkeerd  geparkeerd ,  zei  de  agent."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            pv1a.Location = New System.Drawing.Point(420, 330)
            pv1a.Size = New System.Drawing.Size(108, 25)
            infini.Text = "geeuwen"
            zin.Text = " 10.  Waarom  heb  je  al  de  hele  ochtend  gegeeuwd , Dirk ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        End If


        ' This repeats the exercise 2 step logic for lbTel3, with the same precedence and string
        ' comparisons. Both sections run on every tick, so each counter must stay in range only
        ' for its own exercise. Otherwise, a value that matches in both sections would move focus
        ' twice in one pass.
        If lbTel3.Text > "1" And Goed = "7" Or _
           lbTel3.Text > "1" And Goed = "14" Or _
           lbTel3.Text > "1" And Goed = "21" Or _
           lbTel3.Text > "1" And Goed = "28" Or _
           lbTel3.Text > "1" And Goed = "35" Or _
           lbTel3.Text > "1" And Goed = "42" Or _
           lbTel3.Text > "1" And Goed = "49" Or _
           lbTel3.Text > "1" And Goed = "56" Or _
           lbTel3.Text > "1" And Goed = "63" Or _
           lbTel3.Text > "1" And Goed = "70" Then
            stam1a.Focus()
            stam2a.Text = ""
            stam3a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            ge2.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True
            stam3x.Visible = True
            ge2x.Visible = True
        ElseIf lbTel3.Text = "2" Or _
                lbTel3.Text = "12" Or _
                lbTel3.Text = "22" Or _
                lbTel3.Text = "32" Or _
                lbTel3.Text = "42" Or _
                lbTel3.Text = "52" Or _
                lbTel3.Text = "62" Or _
                lbTel3.Text = "72" Or _
                lbTel3.Text = "82" Or _
                lbTel3.Text = "92" Then
            stam2x.Visible = False
            stam2a.Focus()
        ElseIf lbTel3.Text = "3" Or _
                lbTel3.Text = "13" Or _
                lbTel3.Text = "23" Or _
                lbTel3.Text = "33" Or _
                lbTel3.Text = "43" Or _
                lbTel3.Text = "53" Or _
                lbTel3.Text = "63" Or _
                lbTel3.Text = "73" Or _
                lbTel3.Text = "83" Or _
                lbTel3.Text = "93" Then
            uitgang1x.Visible = False
            uitgang1a.Focus()
        ElseIf lbTel3.Text = "4" Or _
                lbTel3.Text = "14" Or _
                lbTel3.Text = "24" Or _
                lbTel3.Text = "34" Or _
                lbTel3.Text = "44" Or _
                lbTel3.Text = "54" Or _
                lbTel3.Text = "64" Or _
                lbTel3.Text = "74" Or _
                lbTel3.Text = "84" Or _
                lbTel3.Text = "94" Then
            ge2.Focus()
            ge2x.Visible = False
        ElseIf lbTel3.Text = "5" Or _
                lbTel3.Text = "15" Or _
                lbTel3.Text = "25" Or _
                lbTel3.Text = "35" Or _
                lbTel3.Text = "45" Or _
                lbTel3.Text = "55" Or _
                lbTel3.Text = "65" Or _
                lbTel3.Text = "75" Or _
                lbTel3.Text = "85" Or _
                lbTel3.Text = "95" Then
            stam3x.Visible = False
            stam3a.Focus()
        ElseIf lbTel3.Text = "6" Or _
                lbTel3.Text = "16" Or _
                lbTel3.Text = "26" Or _
                lbTel3.Text = "36" Or _
                lbTel3.Text = "46" Or _
                lbTel3.Text = "56" Or _
                lbTel3.Text = "66" Or _
                lbTel3.Text = "76" Or _
                lbTel3.Text = "86" Or _
                lbTel3.Text = "96" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()
        ElseIf lbTel3.Text = "7" Or _
                lbTel3.Text = "17" Or _
                lbTel3.Text = "27" Or _
                lbTel3.Text = "37" Or _
                lbTel3.Text = "47" Or _
                lbTel3.Text = "57" Or _
                lbTel3.Text = "67" Or _
                lbTel3.Text = "77" Or _
                lbTel3.Text = "87" Or _
                lbTel3.Text = "97" Then
            pv1a.Text = ""
            pv1a.Focus()
        End If
        ' These tens boundaries load sentences 12–20 of exercise 1 under the numbers 2–10. Most
        ' pv1a placements reuse the x and width of the matching lb*a label set in the exercise 1
        ' reset. For example, "niezen" uses x 456 and width 84, the same as lb3a.
        If lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            pv1a.Location = New System.Drawing.Point(178, 330)
            pv1a.Size = New System.Drawing.Size(89, 25)
            infini.Text = "werken"
            zin.Text = " 2.  Je  hebt  flink  gewerkt , Els, prijst  papa  zijn  dochter."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            pv1a.Location = New System.Drawing.Point(456, 330)
            pv1a.Size = New System.Drawing.Size(84, 25)
            infini.Text = "niezen"
            zin.Text = " 3.  Mijn  neef  Leo  heeft  al  de  hele  ochtend  geniesd ."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            pv1a.Location = New System.Drawing.Point(316, 330)
            pv1a.Size = New System.Drawing.Size(91, 25)
            infini.Text = "horen"
            zin.Text = " 4.  Heb  je  dat  nieuws  ook  al  gehoord  over  de  radio ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "40" Then
            lbTel3.Text = "41"
            pv1a.Location = New System.Drawing.Point(311, 330)
            pv1a.Size = New System.Drawing.Size(98, 25)
            infini.Text = "trouwen"
            zin.Text = " 5.  Vorige  maand  is  mijn  zus  getrouwd  voor  de  kerk."
            stam1a.Text = ""
            ' "Ik ben" is set for trouwen here, and again for volgen at "60"; the other sentences
            ' of this exercise use "Ik heb".
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            pv1a.Location = New System.Drawing.Point(475, 330)
            pv1a.Size = New System.Drawing.Size(100, 25)
            infini.Text = "vonnissen"
            zin.Text = " 6.  De  gauwdief  werd  door  de  rechter  streng  gevonnist ."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "60" Then
            lbTel3.Text = "61"
            pv1a.Location = New System.Drawing.Point(410, 330)
            pv1a.Size = New System.Drawing.Size(85, 25)
            infini.Text = "volgen"
            zin.Text = " 7.  Van  aan  het  bos  is  dat  hondje  me  gevolgd  tot  thuis."
            stam1a.Text = ""
            deelwoord.Text = "Ik  ben"
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            pv1a.Location = New System.Drawing.Point(281, 330)
            pv1a.Size = New System.Drawing.Size(94, 25)
            infini.Text = "openen"
            zin.Text = " 8.  Heb  je  de  voordeur  al  geopend  voor  de  bezoekers ?"
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "80" Then
            lbTel3.Text = "81"
            pv1a.Location = New System.Drawing.Point(461, 330)
            pv1a.Size = New System.Drawing.Size(69, 25)
            infini.Text = "foppen"
            zin.Text = " 9.  Op  zijn  verjaardag  heeft  Koen  zijn  broer  gefopt ."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        ElseIf lbTel3.Text = "90" Then
            lbTel3.Text = "91"
            pv1a.Location = New System.Drawing.Point(267, 330)
            pv1a.Size = New System.Drawing.Size(79, 25)
            infini.Text = "kloppen"
            zin.Text = "10.  Er  wordt  op  de  deur  geklopt  door  Zwarte  Piet."
            stam1a.Text = ""
            deelwoord.Text = "Ik  heb"
        End If


        ' In exercise 4, counter value n highlights one fill-in box, tb((n − 1) mod 10 + 1). The
        ' box is placed on its row at y 90 + 45 × (row − 1) with a participle-sized width and then
        ' focused. For example, "13" puts tb3 at (456, 180). The sentence label and the infinitive
        ' are filled as well.
        If lbTel4.Text = "2" Then
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New System.Drawing.Point(297, 135)
            tb2.Size = New System.Drawing.Size(69, 25)
            tb2.Focus()
            lb2b.Text = "   2.  Dat  kind  werd  door  Jan  gered  uit  het  water."
            infinitief.Text = "redden"
        ElseIf lbTel4.Text = "3" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New System.Drawing.Point(305, 180)
            tb3.Size = New System.Drawing.Size(100, 25)
            tb3.Focus()
            lb3b.Text = "   3.  Vandaag  heeft  papa  lang  gearbeid  aan  het  nieuwe  huis."
            infinitief.Text = "arbeiden"
        ElseIf lbTel4.Text = "4" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New System.Drawing.Point(327, 225)
            tb4.Size = New System.Drawing.Size(82, 25)
            tb4.Focus()
            lb4b.Text = "   4.  Na  het  voetbal  werd  er  fel  getwist  over  de  doelpunten."
            infinitief.Text = "twisten"
        ElseIf lbTel4.Text = "5" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New System.Drawing.Point(184, 270)
            tb5.Size = New System.Drawing.Size(90, 25)
            tb5.Focus()
            lb5b.Text = "   5.  Peter  is  niet  gehaast  om  aan  zijn  werk  te  beginnen."
            infinitief.Text = "haasten"
        ElseIf lbTel4.Text = "6" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New System.Drawing.Point(323, 315)
            tb6.Size = New System.Drawing.Size(95, 25)
            tb6.Focus()
            lb6b.Text = "   6.  Heb  jij  dat  helemaal  alleen  getekend , Kareltje ?"
            infinitief.Text = "tekenen"
        ElseIf lbTel4.Text = "7" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New System.Drawing.Point(392, 360)
            tb7.Size = New System.Drawing.Size(72, 25)
            tb7.Focus()
            lb7b.Text = "   7.  Waar  heeft  mama  die  foto's  toch  gelegd ?"
            infinitief.Text = "leggen"
        ElseIf lbTel4.Text = "8" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New System.Drawing.Point(335, 405)
            tb8.Size = New System.Drawing.Size(118, 25)
            tb8.Focus()
            lb8b.Text = "   8.  Vorige  winter  heb  ik  heerlijk  geschaatst  op  de  vijver."
            infinitief.Text = "schaatsen"
        ElseIf lbTel4.Text = "9" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New System.Drawing.Point(298, 450)
            tb9.Size = New System.Drawing.Size(118, 25)
            tb9.Focus()
            lb9b.Text = "   9.  Je  wagen  was  verkeerd  geparkeerd ,  zei  de  agent."
            infinitief.Text = "parkeren"
        ElseIf lbTel4.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New System.Drawing.Point(312, 495)
            tb10.Size = New System.Drawing.Size(118, 25)
            tb10.Focus()
            lb10b.Text = " 10.  Hoera, vannacht  heeft  het  gesneeuwd , juichen  de  kinderen."
            infinitief.Text = "sneeuwen"
        ElseIf lbTel4.Text = "11" Then
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New System.Drawing.Point(412, 90)
            tb1.Size = New System.Drawing.Size(74, 25)
            tb1.Focus()
            lb1b.Text = " 11.  In  de  sneeuw  zijn  heel  wat  wagens  geslipt ."
            infinitief.Text = "slippen"
        ElseIf lbTel4.Text = "12" Then
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New System.Drawing.Point(180, 135)
            tb2.Size = New System.Drawing.Size(89, 25)
            tb2.Focus()
            lb2b.Text = " 12.  Je  hebt  flink  gewerkt , Els, prijst  papa  zijn  dochter."
            infinitief.Text = "werken"
        ElseIf lbTel4.Text = "13" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New System.Drawing.Point(456, 180)
            tb3.Size = New System.Drawing.Size(84, 25)
            tb3.Focus()
            lb3b.Text = " 13.  Mijn  neef  Leo  heeft  al  de  hele  ochtend  geniesd ."
            infinitief.Text = "niezen"
        ElseIf lbTel4.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New System.Drawing.Point(316, 225)
            tb4.Size = New System.Drawing.Size(91, 25)
            tb4.Focus()
            lb4b.Text = " 14.  Heb  je  dat  nieuws  ook  al  gehoord  over  de  radio ?"
            infinitief.Text = "horen"
        ElseIf lbTel4.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New System.Drawing.Point(311, 270)
            tb5.Size = New System.Drawing.Size(98, 25)
            tb5.Focus()
            lb5b.Text = " 15.  Vorige  maand  is  mijn  zus  getrouwd  voor  de  kerk."
            infinitief.Text = "trouwen"
        ElseIf lbTel4.Text = "16" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New System.Drawing.Point(475, 315)
            tb6.Size = New System.Drawing.Size(100, 25)
            tb6.Focus()
            lb6b.Text = " 16.  De  gauwdief  werd  door  de  rechter  streng  gevonnist ."
            infinitief.Text = "vonnissen"
        ElseIf lbTel4.Text = "17" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New System.Drawing.Point(410, 360)
            tb7.Size = New System.Drawing.Size(85, 25)
            tb7.Focus()
            lb7b.Text = " 17.  Van  aan  het  bos  is  dat  hondje  me  gevolgd  tot  thuis."
            infinitief.Text = "volgen"
        ElseIf lbTel4.Text = "18" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New System.Drawing.Point(281, 405)
            tb8.Size = New System.Drawing.Size(94, 25)
            tb8.Focus()
            lb8b.Text = " 18.  Heb  je  de  voordeur  al  geopend  voor  de  bezoekers ?"
            infinitief.Text = "openen"
        ElseIf lbTel4.Text = "19" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New System.Drawing.Point(461, 450)
            tb9.Size = New System.Drawing.Size(69, 25)
            tb9.Focus()
            lb9b.Text = " 19.  Op  zijn  verjaardag  heeft  Koen  zijn  broer  gefopt ."
            infinitief.Text = "foppen"
        ElseIf lbTel4.Text = "20" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New System.Drawing.Point(267, 495)
            tb10.Size = New System.Drawing.Size(79, 25)
            tb10.Focus()
            lb10b.Text = " 20.  Er  wordt  op  de  deur  geklopt  door  Zwarte  Piet."
            infinitief.Text = "kloppen"
        End If
        ' This is the reset for sentences 11–20, done after the chain above. It sets tb1's
        ' PaleGoldenrod again and empties its text. tb2–tb10 are shrunk to 1×1 boxes at (3, 0),
        ' which removes them from view without changing Visible. Their rows are also cleared. The
        ' "11-" marker keeps this from repeating on later ticks.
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
            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""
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
            ' pv1, pv2 and pv3 are cleared together with the boxes, so no answer from the first
            ' ten sentences carries into sentence 11.
            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
        End If

        'matrix vragen , uitrekening massa , definitive score per deelwoord
        If lbTel1.Text = "21" And Totaal = "20" And op >= "23" Or _
           lbTel2.Text = "100" And Totaal = "70" And op >= "75" Or _
           lbTel3.Text = "100" And Totaal = "70" And op >= "75" Or _
           lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            ' The run fails when op reaches the fail threshold: "23" when Totaal is "20", or "75"
            ' when Totaal is "70". Since op = Totaal means no errors, that is three or more errors
            ' in exercises 1 and 4, and five or more in exercises 2 and 3. For example, Totaal
            ' "20" with op "23" sets "-". The verdict goes into voldoende.Text, which the record
            ' call below reads.
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            ' The failing verdict is paired with the logoff sound file, while a pass below uses
            ' the clap file.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or _
            lbTel2.Text = "100" Or _
            lbTel3.Text = "100" Or _
            lbTel4.Text = "21" Then
            ' Any end value that does not meet the fail condition counts as a pass, including one
            ' whose Totaal is neither "20" nor "70".
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' resultaat-tabel samendvoegen :
        If lbTel1.Text = "21" Then
            ' voldoende is assigned before this call, so the stored record carries the verdict.
            ' The ElseIf order means one record per tick, from the first finished counter in order
            ' 1–4. A record is added on every tick in which a counter still holds its end value.
            resultaat_invoegen("1. VD GESPEELD EN GEWERKT -- op vd klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "100" Then
            resultaat_invoegen("2. VD GERED EN GETWIST -- vd samenstellen: ge+ik-vorm", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "100" Then
            resultaat_invoegen("3. VD GESPEELD EN GEWERKT -- vd samenstellen: ge+ik-vorm+d/t", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4. VD GESPEELD EN GEWERKT -- vd invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        ' The number of errors is op minus Totaal. For example, Totaal "20" with op "22" gives two
        ' errors, "Twee fouten", the proud picture, and a pointer to menu item 2. In exercise 1
        ' the happy picture is kept for zero errors only.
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

            'TELLEFOON 2
        ElseIf lbTel2.Text = "100" And Totaal = "70" And op = "70" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "70" And op = "71" Then
            ' Unlike exercises 1 and 4, one error here still earns the happy picture. The proud
            ' picture starts at two errors.
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "70" And op = "72" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "70" And op = "73" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "70" And op = "74" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "70" And op >= "75" Then
            ' Five or more errors sends the pupil back to menu item 2. This matches the "75"
            ' threshold that set voldoende to "-" above.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

            'TELLEFOON 3
        ElseIf lbTel3.Text = "100" And Totaal = "70" And op = "70" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "70" And op = "71" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "70" And op = "72" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "70" And op = "73" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "70" And op = "74" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "70" And op >= "75" Then
            ' The fail message for exercise 3 repeats its own menu item, 3.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

            'TELLEFOON4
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
            ' Failing exercise 4 points back to menu item 4. The threshold is the same "23" used
            ' for the "-" verdict above.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If 'uitrekening einde
    End Sub

End Class
