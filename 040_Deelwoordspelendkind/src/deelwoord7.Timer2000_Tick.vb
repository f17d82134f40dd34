' Advances a Dutch participle exercise form by one step each time Timer2000 fires, and grades the
' exercise once it is finished. The form hosts four exercises. Each has its own counter label
' (lbTel1 to lbTel4), and the text of that label encodes how far the exercise has got. The tick
' first hides the previous feedback icons, then lets every counter drive its own display: it
' reveals the next sentence, unlocks the next input step, or moves and highlights the next answer
' box. Sentences 11 to 20 reuse the controls of sentences 1 to 10 after a page switch at counter
' 11. When a counter reaches its end value (21 for exercises 1 and 4, 100 for exercises 2 and 3),
' the result is stored through resultaat_invoegen and an evaluation panel shows a message chosen
' from Totaal and op, which this handler only reads.
Imports System.Math
Imports System.Drawing.Printing
Imports System.Data.SqlServerCe
Imports AxWMPLib
Imports WMPLib

Partial Public Class deelwoord7
    Inherits System.Windows.Forms.Form

#Region "timer"
    ''' <summary>
    ''' Runs after an answer has been handled and does all follow-up work in one pass. The four
    ''' counter blocks run in sequence and each checks only its own label, so a counter that does
    ''' not match any branch leaves its controls untouched.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Disabling the timer first makes each enabling of the timer produce exactly one tick.
        ' Without it the handler would repeat on every interval and keep advancing the counters.
        Timer2000.Enabled = False

        ' Hides whichever feedback icon is showing together with its hint label. The ElseIf chain
        ' clears only the first visible icon in the order goed2, goed1, goed3.
        If goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
        ElseIf goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            raad2.Visible = False
            ' The goed3 case also resets the four step input boxes of exercises 2 and 3 to their
            ' neutral background colour.
            stam1a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            naamw1.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        End If
        ' Switches exercise 1 from sentences 1–10 to 11–20. The counter becomes "11-" so this
        ' reset cannot run again on a later tick. It runs before the sentence chain below, so the
        ' chain's "11-" branch writes sentence 11 into lb1 in this same tick.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "11-"
            ' Words from the first round may have been recoloured, so every word label is set back
            ' to the default blue for the second round.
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

            ' Each word label is moved over the position of the participle in its second-round
            ' sentence. For example, lb1a goes to (83,10) at width 99 for "blaffende" in sentence
            ' 11. These values have to change together with the sentence texts below.
            lb1a.Location = New Point(83, 10)
            lb1a.Size = New Size(99, 25)
            lb2a.Location = New Point(343, 55)
            lb2a.Size = New Size(135, 25)
            lb3a.Location = New Point(214, 100)
            lb3a.Size = New Size(86, 25)
            lb4a.Location = New Point(80, 145)
            lb4a.Size = New Size(100, 25)
            lb5a.Location = New Point(328, 190)
            lb5a.Size = New Size(128, 25)
            lb6a.Location = New Point(129, 235)
            lb6a.Size = New Size(150, 25)
            lb7a.Location = New Point(483, 280)
            lb7a.Size = New Size(95, 25)
            lb8a.Location = New Point(357, 325)
            lb8a.Size = New Size(133, 25)
            lb9a.Location = New Point(81, 370)
            lb9a.Size = New Size(100, 25)
            lb10a.Location = New Point(81, 415)
            lb10a.Size = New Size(115, 25)

            ' Rows 2–10 are hidden and emptied so that the second round reveals them one by one
            ' again. Row 1 stays visible because it is reused at once for sentence 11.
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
        ' Reveals the sentence row that matches the counter and puts the participle to click into
        ' its word label. Counter values 2–10 fill rows 2–10, "11-" refills row 1, and 12–20 fill
        ' rows 2–10 again. For example, "13" shows row 3 with "razende".
        If lbTel1.Text = "2" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "   2. Met  verwachtende  ogen  keek  de  kleuter  de  sint   aan."
            lb2a.Text = "verwachtende"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "   3. Zondag  speelt   onze  ploeg  een  beslissende  wedstrijd."
            lb3a.Text = "beslissende"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "   4. Wat  een  vervelend  werkje,  zucht  mijn  vriendin."
            lb4a.Text = "vervelend"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "   5. Door  het  ontsnappend  gas  ontstond  er  paniek  in  de  straat."
            lb5a.Text = "ontsnappend"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "   6. De  priester  sprak  troostende  woorden  tijdens  de  begrafenis."
            lb6a.Text = "troostende"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "   7. Je  bent  mijn  reddende  engel,  lachte  tante."
            lb7a.Text = "reddende"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "   8. De  leider  strafte  de  vechtende  jongens  met  een  karwei."
            lb8a.Text = "vechtende"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "   9. Eindelijk  kwam  de  slippende  vrachtwagen  tot  stilstand."
            lb9a.Text = "slippende"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = " 10. Het  niezend  meisje  kreeg  de  tranen  in  de  ogen."
            lb10a.Text = "niezend"
        ElseIf lbTel1.Text = "11-" Then
            ' Row 1 is not made visible here because it was never hidden during the switch above.
            lb1.Text = " 11. Die  blaffende  hond  blijft  achter  mij  aanlopen."
            lb1a.Text = "blaffende"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = " 12. Dat  is  inderdaad  een  telkens  terugkerende  klacht,  beaamt  zij."
            lb2a.Text = "terugkerende"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = " 13. Heb  je  ooit  zo'n  razende  man  bezig  gezien ?"
            lb3a.Text = "razende"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = " 14. De  juichende  menigte  wist  van  geen  ophouden."
            lb4a.Text = "juichende"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = " 15. De  kinderen  liepen  naar  de  aanmerende  boot  van  de  sint."
            lb5a.Text = "aanmerende"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = " 16. De  flink  doorstappende  wandelaars  kwamen  net  op  tijd  binnen."
            lb6a.Text = "doorstappende"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = " 17. Van op  de  bank  kijken  de  ouders  naar  hun  spelende  kleuters."
            lb7a.Text = "spelende"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = " 18. De  reiziger  haalde  nog  net  de  vertrekkende  trein."
            lb8a.Text = "vertrekkende"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = " 19. De  winnende  ploeg  was  vol  lof  over  de  scheidsrechter."
            lb9a.Text = "winnende"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = " 20. De  genietende  oudjes  koesteren  zich  in  het  lentezonnetje."
            lb10a.Text = "genietende"
        End If
        ' Exercise 2: And binds tighter than Or, so this reads as lbTel2 > "1" together with any
        ' Goed value among 4, 8, …, 40. These are the multiples of four up to the Totaal of 40
        ' used for this exercise. In that case all four step boxes are cleared, the covers
        ' uitgang1x and naamw1x are shown again, and focus returns to the first box. Because this
        ' is the first branch, the step-reveal branches below are skipped on that tick.
        If lbTel2.Text > "1" And Goed = "4" Or lbTel2.Text > "1" And Goed = "8" Or lbTel2.Text > "1" And Goed = "12" Or lbTel2.Text > "1" And Goed = "16" Or lbTel2.Text > "1" And Goed = "20" Or lbTel2.Text > "1" And Goed = "24" Or lbTel2.Text > "1" And Goed = "28" Or lbTel2.Text > "1" And Goed = "32" Or lbTel2.Text > "1" And Goed = "36" Or lbTel2.Text > "1" And Goed = "40" Then
            stam1a.Focus()
            stam1a.Text = ""
            uitgang1a.Text = ""
            naamw1.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            naamw1x.Visible = True

        ElseIf lbTel2.Text = "2" Or lbTel2.Text = "12" Or lbTel2.Text = "22" Or lbTel2.Text = "32" Or lbTel2.Text = "42" Or lbTel2.Text = "52" Or lbTel2.Text = "62" Or lbTel2.Text = "72" Or lbTel2.Text = "82" Or lbTel2.Text = "92" Then
            ' The units digit of the counter selects the step within the current sentence. The
            ' second, third and fourth step values of each ten (2/12/…/92, then 3/…, then 4/…)
            ' remove the matching cover and move focus to the next box.
            uitgang1x.Visible = False
            uitgang1a.Focus()

        ElseIf lbTel2.Text = "3" Or lbTel2.Text = "13" Or lbTel2.Text = "23" Or lbTel2.Text = "33" Or lbTel2.Text = "43" Or lbTel2.Text = "53" Or lbTel2.Text = "63" Or lbTel2.Text = "73" Or lbTel2.Text = "83" Or lbTel2.Text = "93" Then
            naamw1x.Visible = False
            naamw1.Focus()

        ElseIf lbTel2.Text = "4" Or lbTel2.Text = "14" Or lbTel2.Text = "24" Or lbTel2.Text = "34" Or lbTel2.Text = "44" Or lbTel2.Text = "54" Or lbTel2.Text = "64" Or lbTel2.Text = "74" Or lbTel2.Text = "84" Or lbTel2.Text = "94" Then
            ' The fourth step clears pv1a before focusing it, so no earlier text is left in the
            ' box to be typed over.
            pv1a.Text = ""
            pv1a.Focus()

        End If

        ' Counter values 10, 20, …, 90 mark the end of a sentence. Adding one starts the next
        ' sentence, which loads a new infinitive into infini and a new sentence into zin, and
        ' moves pv1a. For example, "10" becomes "11" and pv1a goes to (98,330) at width 144 for
        ' "verwachten". The step block above has already run on this tick, so the new sentence
        ' only takes effect on its steps from the next tick on.
        If lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            ' The x position and width of pv1a follow the participle's place and length in the
            ' sentence shown in zin. Only y stays fixed at 330.
            pv1a.Location = New Point(98, 330)
            pv1a.Size = New Size(144, 25)
            infini.Text = "verwachten"
            zin.Text = "   2. Met  verwachtende  ogen  keek  de  kleuter  de  sint   aan."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            pv1a.Location = New Point(373, 330)
            pv1a.Size = New Size(122, 25)
            infini.Text = "beslissen"
            zin.Text = "   3. Zondag  speelt   onze  ploeg  een  beslissende  wedstrijd."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            pv1a.Location = New Point(149, 330)
            pv1a.Size = New Size(103, 25)
            infini.Text = "vervelen"
            zin.Text = "   4. Wat  een  vervelend  werkje,  zucht  mijn  vriendin."
            stam1a.Text = ""
            ' vandaag is set for only some sentences: "het" for sentences 4 and 10, and "de" for
            ' sentence 6. The others keep whatever value the label had before.
            vandaag.Text = "het"
        ElseIf lbTel2.Text = "40" Then
            lbTel2.Text = "41"
            pv1a.Location = New Point(152, 330)
            pv1a.Size = New Size(130, 25)
            infini.Text = "ontsnappen"
            zin.Text = "   5. Door  het  ontsnappend  gas  ontstond  er  paniek  in  de  straat."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            pv1a.Location = New Point(237, 330)
            pv1a.Size = New Size(112, 25)
            infini.Text = "troosten"
            zin.Text = "   6. De  priester  sprak  troostende  woorden  tijdens  de  begrafenis."
            stam1a.Text = ""
            vandaag.Text = "de"
        ElseIf lbTel2.Text = "60" Then
            lbTel2.Text = "61"
            pv1a.Location = New Point(187, 330)
            pv1a.Size = New Size(99, 25)
            infini.Text = "redden"
            zin.Text = "   7. Je  bent  mijn  reddende  engel,  lachte  tante."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            pv1a.Location = New Point(261, 330)
            pv1a.Size = New Size(106, 25)
            infini.Text = "vechten"
            zin.Text = "   8. De  leider  strafte  de  vechtende  jongens  met  een  karwei."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "80" Then
            lbTel2.Text = "81"
            pv1a.Location = New Point(240, 330)
            pv1a.Size = New Size(100, 25)
            infini.Text = "slippen"
            zin.Text = "   9. Eindelijk  kwam  de  slippende  vrachtwagen  tot  stilstand."
            stam1a.Text = ""
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            pv1a.Location = New Point(97, 330)
            pv1a.Size = New Size(82, 25)
            infini.Text = "niezen"
            zin.Text = " 10. Het  niezend  meisje  kreeg  de  tranen  in  de  ogen."
            stam1a.Text = ""
            vandaag.Text = "het"

        End If

        ' Exercise 3 repeats the step logic of exercise 2 using lbTel3, with the same grouping by
        ' And before Or. The two blocks share the step boxes, so they rely on the inactive counter
        ' not matching any of these values.
        If lbTel3.Text > "1" And Goed = "4" Or lbTel3.Text > "1" And Goed = "8" Or lbTel3.Text > "1" And Goed = "12" Or lbTel3.Text > "1" And Goed = "16" Or lbTel3.Text > "1" And Goed = "20" Or lbTel3.Text > "1" And Goed = "24" Or lbTel3.Text > "1" And Goed = "28" Or lbTel3.Text > "1" And Goed = "32" Or lbTel3.Text > "1" And Goed = "36" Or lbTel3.Text > "1" And Goed = "40" Then
            stam1a.Focus()
            stam1a.Text = ""
            uitgang1a.Text = ""
            naamw1.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            naamw1x.Visible = True

        ElseIf lbTel3.Text = "2" Or lbTel3.Text = "12" Or lbTel3.Text = "22" Or lbTel3.Text = "32" Or lbTel3.Text = "42" Or lbTel3.Text = "52" Or lbTel3.Text = "62" Or lbTel3.Text = "72" Or lbTel3.Text = "82" Or lbTel3.Text = "92" Then
            ' Same step mapping as exercise 2: the units digit 2, 3 or 4 unlocks uitgang1a, naamw1
            ' or pv1a respectively.
            uitgang1x.Visible = False
            uitgang1a.Focus()

        ElseIf lbTel3.Text = "3" Or lbTel3.Text = "13" Or lbTel3.Text = "23" Or lbTel3.Text = "33" Or lbTel3.Text = "43" Or lbTel3.Text = "53" Or lbTel3.Text = "63" Or lbTel3.Text = "73" Or lbTel3.Text = "83" Or lbTel3.Text = "93" Then
            naamw1x.Visible = False
            naamw1.Focus()

        ElseIf lbTel3.Text = "4" Or lbTel3.Text = "14" Or lbTel3.Text = "24" Or lbTel3.Text = "34" Or lbTel3.Text = "44" Or lbTel3.Text = "54" Or lbTel3.Text = "64" Or lbTel3.Text = "74" Or lbTel3.Text = "84" Or lbTel3.Text = "94" Then
            pv1a.Text = ""
            pv1a.Focus()

        End If
        ' Loads the sentences for exercise 3 at each counter value ending in zero. The sentences
        ' are numbered 2–10 in zin, while exercise 1 and exercise 4 show them as 12–20.
        If lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            ' These positions and widths match those given to lb2a–lb10a and tb2–tb10 for the same
            ' sentences elsewhere in this handler. For example, "terugkerende" uses (343, width
            ' 135) in every case.
            pv1a.Location = New Point(343, 330)
            pv1a.Size = New Size(135, 25)
            infini.Text = "terugkeren"
            zin.Text = " 2. Dat  is  inderdaad  een  telkens  terugkerende  klacht,  beaamt  zij."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            pv1a.Location = New Point(214, 330)
            pv1a.Size = New Size(86, 25)
            infini.Text = "razen"
            zin.Text = " 3. Heb  je  ooit  zo'n  razende  man  bezig  gezien ?"
            stam1a.Text = ""
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            pv1a.Location = New Point(80, 330)
            pv1a.Size = New Size(100, 25)
            infini.Text = "juichen"
            zin.Text = " 4. De  juichende  menigte  wist  van  geen  ophouden."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "40" Then
            lbTel3.Text = "41"
            pv1a.Location = New Point(328, 330)
            pv1a.Size = New Size(128, 25)
            infini.Text = "aanmeren"
            zin.Text = " 5. De  kinderen  liepen  naar  de  aanmerende  boot  van  de  sint."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            pv1a.Location = New Point(129, 330)
            pv1a.Size = New Size(150, 25)
            infini.Text = "doorstappen"
            zin.Text = " 6. De  flink  doorstappende  wandelaars  kwamen  net  op  tijd  binnen."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "60" Then
            lbTel3.Text = "61"
            pv1a.Location = New Point(483, 330)
            pv1a.Size = New Size(95, 25)
            infini.Text = "spelen"
            zin.Text = " 7. Van op  de  bank  kijken  de  ouders  naar  hun  spelende  kleuters."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            pv1a.Location = New Point(357, 330)
            pv1a.Size = New Size(133, 25)
            infini.Text = "vertrekken"
            zin.Text = " 8. De  reiziger  haalde  nog  net  de  vertrekkende  trein."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "80" Then
            lbTel3.Text = "81"
            pv1a.Location = New Point(81, 330)
            pv1a.Size = New Size(100, 25)
            infini.Text = "winnen"
            zin.Text = " 9. De  winnende  ploeg  was  vol  lof  over  de  scheidsrechter."
            stam1a.Text = ""
        ElseIf lbTel3.Text = "90" Then
            lbTel3.Text = "91"
            pv1a.Location = New Point(81, 330)
            pv1a.Size = New Size(115, 25)
            infini.Text = "genieten"
            zin.Text = "10. De  genietende  oudjes  koesteren  zich  in  het  lentezonnetje."
            stam1a.Text = ""
        End If

#Region "telefoon4000"

        ' Exercise 4 highlights the answer box for the current sentence in PaleGoldenrod, places
        ' it over the participle, focuses it, writes the sentence into the matching lb#b label,
        ' and shows its infinitive. Counter values 2–10 and 12–20 reuse the boxes tb2–tb10, and 11
        ' uses tb1.
        If lbTel4.Text = "2" Then
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(88, 135)
            tb2.Size = New Size(144, 25)
            tb2.Focus()
            lb2b.Text = "   2. Met  verwachtende  ogen  keek  de  kleuter  de  sint   aan."
            infinitief.Text = "verwachten"

        ElseIf lbTel4.Text = "3" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(363, 180)
            tb3.Size = New Size(122, 25)
            tb3.Focus()
            lb3b.Text = "   3. Zondag  speelt   onze  ploeg  een  beslissende  wedstrijd."
            infinitief.Text = "beslissen"

        ElseIf lbTel4.Text = "4" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(139, 225)
            tb4.Size = New Size(103, 25)
            tb4.Focus()
            lb4b.Text = "   4. Wat  een  vervelend  werkje,  zucht  mijn  vriendin."
            infinitief.Text = "vervelen"

        ElseIf lbTel4.Text = "5" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(142, 270)
            tb5.Size = New Size(130, 25)
            tb5.Focus()
            lb5b.Text = "   5. Door  het  ontsnappend  gas  ontstond  er  paniek  in  de  straat."
            infinitief.Text = "ontsnappen"

        ElseIf lbTel4.Text = "6" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(227, 315)
            tb6.Size = New Size(112, 25)
            tb6.Focus()
            lb6b.Text = "   6. De  priester  sprak  troostende  woorden  tijdens  de  begrafenis."
            infinitief.Text = "troosten"

        ElseIf lbTel4.Text = "7" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(177, 360)
            tb7.Size = New Size(99, 25)
            tb7.Focus()
            lb7b.Text = "   7. Je  bent  mijn  reddende  engel,  lachte  tante."
            infinitief.Text = "redden"

        ElseIf lbTel4.Text = "8" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(251, 405)
            tb8.Size = New Size(106, 25)
            tb8.Focus()
            lb8b.Text = "   8. De  leider  strafte  de  vechtende  jongens  met  een  karwei."
            infinitief.Text = "vechten"

        ElseIf lbTel4.Text = "9" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(230, 450)
            tb9.Size = New Size(100, 25)
            tb9.Focus()
            lb9b.Text = "   9. Eindelijk  kwam  de  slippende  vrachtwagen  tot  stilstand."
            infinitief.Text = "slippen"

        ElseIf lbTel4.Text = "10" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(87, 495)
            tb10.Size = New Size(82, 25)
            tb10.Focus()
            lb10b.Text = " 10. Het  niezend  meisje  kreeg  de  tranen  in  de  ogen."
            infinitief.Text = "niezen"

        ElseIf lbTel4.Text = "11" Then
            ' For counter "11" this branch runs before the reset below. That way sentence 11 is
            ' already in lb1b and tb1 is placed before the other rows are cleared. The reset
            ' clears texts only for rows 2–10, so lb1b keeps its new sentence.
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New Point(83, 90)
            tb1.Size = New Size(99, 25)
            tb1.Focus()
            lb1b.Text = " 11. Die  blaffende  hond  blijft  achter  mij  aanlopen."
            infinitief.Text = "blaffen"

        ElseIf lbTel4.Text = "12" Then
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(343, 135)
            tb2.Size = New Size(135, 25)
            tb2.Focus()
            lb2b.Text = " 12. Dat  is  inderdaad  een  telkens  terugkerende  klacht,  beaamt  zij."
            infinitief.Text = "terugkeren"

        ElseIf lbTel4.Text = "13" Then
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(214, 180)
            tb3.Size = New Size(86, 25)
            tb3.Focus()
            lb3b.Text = " 13. Heb  je  ooit  zo'n  razende  man  bezig  gezien ?"
            infinitief.Text = "razen"

        ElseIf lbTel4.Text = "14" Then
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(80, 225)
            tb4.Size = New Size(100, 25)
            tb4.Focus()
            lb4b.Text = " 14. De  juichende  menigte  wist  van  geen  ophouden."
            infinitief.Text = "juichen"

        ElseIf lbTel4.Text = "15" Then
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(328, 270)
            tb5.Size = New Size(128, 25)
            tb5.Focus()
            lb5b.Text = " 15. De  kinderen  liepen  naar  de  aanmerende  boot  van  de  sint."
            infinitief.Text = "aanmeren"

        ElseIf lbTel4.Text = "16" Then
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(129, 315)
            tb6.Size = New Size(150, 25)
            tb6.Focus()
            lb6b.Text = " 16. De  flink  doorstappende  wandelaars  kwamen  net  op  tijd  binnen."
            infinitief.Text = "doorstappen"

        ElseIf lbTel4.Text = "17" Then
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(483, 360)
            tb7.Size = New Size(95, 25)
            tb7.Focus()
            lb7b.Text = " 17. Van op  de  bank  kijken  de  ouders  naar  hun  spelende  kleuters."
            infinitief.Text = "spelen"

        ElseIf lbTel4.Text = "18" Then
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(357, 405)
            tb8.Size = New Size(133, 25)
            tb8.Focus()
            lb8b.Text = " 18. De  reiziger  haalde  nog  net  de  vertrekkende  trein."
            infinitief.Text = "vertrekken"

        ElseIf lbTel4.Text = "19" Then
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(81, 450)
            tb9.Size = New Size(100, 25)
            tb9.Focus()
            lb9b.Text = " 19. De  winnende  ploeg  was  vol  lof  over  de  scheidsrechter."
            infinitief.Text = "winnen"

        ElseIf lbTel4.Text = "20" Then
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(81, 495)
            tb10.Size = New Size(115, 25)
            tb10.Focus()
            lb10b.Text = " 20. De  genietende  oudjes  koesteren  zich  in  het  lentezonnetje."
            infinitief.Text = "genieten"
        End If

        ' Second-round switch for exercise 4, run after the highlighting above. The counter
        ' becomes "11-" so this reset happens only once. tb1 keeps its highlight, while tb2–tb10
        ' are returned to the plain colour.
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
            ' Boxes tb2–tb10 are parked at (3,0) with a 1×1 size instead of being hidden. They
            ' stay out of view until the chain above moves and resizes each one again at counter
            ' 12 to 20.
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

            ' Only lb2b–lb10b are cleared, so the sentence just written into lb1b stays visible.
            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""

            ' All typed answers are emptied, including tb1, so sentence 11 starts with an empty
            ' box. pv1 and pv2 are cleared here as well.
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

#End Region

#Region "resultaat"
        ' Grading: And binds tighter than Or, so each group pairs one finished counter with its
        ' Totaal and an op threshold. The threshold is Totaal+3 for the 20-sentence exercises 1
        ' and 4, and Totaal+5 for the 40-step exercises 2 and 3. The same thresholds select the
        ' "too many errors" messages below. For example, exercise 2 ending with op "45" gives "-".
        If lbTel1.Text = "21" And Totaal = "20" And op >= "23" Or lbTel2.Text = "100" And Totaal = "40" And op >= "45" Or lbTel3.Text = "100" And Totaal = "40" And op >= "45" Or lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            ' Assigning URL to the media player control loads the sound for the failed result. The
            ' "+" branch loads a different sound file.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "100" Or lbTel3.Text = "100" Or lbTel4.Text = "21" Then
            ' Any finished counter that does not meet the first condition ends up here, including
            ' the case where Totaal does not match, and is marked "+".
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' voldoende is filled above before this call, so the stored record carries the "+" or "-"
        ' of this tick. The exercise title passed in depends on which counter finished. If more
        ' than one counter is at its end value, lbTel1 takes priority, then lbTel2, lbTel3 and
        ' lbTel4.
        If lbTel1.Text = "21" Then
            ' Passes the exercise title, the entries tbFam and tbNaam, the Goed and Fout values
            ' and the mark to resultaat_invoegen, which stores the result.
            resultaat_invoegen("1. OD BIJ NAAMWOORD -- op vd klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "100" Then
            resultaat_invoegen("2. OD BIJ NAAMWOORD -- vd samenstellen: een dansend kind", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "100" Then
            resultaat_invoegen("3. OD BIJ NAAMWOORD -- vd samenstellen: de juichende mensen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "21" Then
            resultaat_invoegen("4. OD BIJ NAAMWOORD -- vd invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

#Region "geldig"
        ' The difference op − Totaal selects the message: 0 means all correct, 1 means one error,
        ' and so on. Exercises 1 and 4 allow up to 2; exercises 2 and 3 allow up to 4. For
        ' example, exercise 3 with Totaal "40" and op "43" shows picFier and "Drie fouten". Each
        ' message also points to the next menu number, or back to the same number after too many
        ' errors.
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
        ElseIf lbTel2.Text = "100" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "40" And op = "41" Then
            ' In exercise 2 one error still shows picBlij, while exercises 1 and 4 show picFier
            ' for one error.
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "40" And op >= "45" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf lbTel3.Text = "100" And Totaal = "40" And op = "40" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "40" And op = "41" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "40" And op = "42" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "40" And op = "43" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "40" And op = "44" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "40" And op >= "45" Then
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
            ' A failed exercise 4 sends the pupil back to menu number 4.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If
#End Region
#End Region
    End Sub
#End Region
End Class
