' Grades the learner's typed participles one text box per btVerbeter click. The string in lbTel4
' acts as a step counter that names the box being graded. Each step has a pair of branches: one
' for the expected word and one for any other non-empty text. A match colours the box
' LemonChiffon, shows goedx plus goed1 or goed2, and writes the next step code into lbTel4. A
' mismatch colours the box LightSkyBlue, shows fout0 and foutx, splits the expected word over the
' labels pv0 to pv3, and leaves the counter where it was. The codes form two rounds over the same
' boxes with different words: 1 to 93 ending at 100, and 101 to 193 ending at 200.
Partial Public Class deelwoord8
    Inherits System.Windows.Forms.Form

    Private Sub btVerbeter_Click(sender As System.Object, e As System.EventArgs) Handles btVerbeter.Click
        ' This runs before any test, so it happens on every click. That includes clicks with an
        ' empty box and clicks while lbTel4 holds a code that no branch tests, such as 100 or 200.
        Timer80.Enabled = True
        ' Step codes read as row then box: the leading digits pick the row and the last digit
        ' picks the box in that row. So 1, 2 and 3 grade tb1a, tb1b and tb1c, and 11 grades tb2a.
        ' The text is compared to the expected string as it stands, with no trimming, so an added
        ' space makes the answer wrong. The correct branch and its wrong branch can never both
        ' match, because the wrong branch excludes the expected word.
        If lbTel4.Text = "1" And tb1a.Text = "tekenende" Then
            ' Writing the next code is the only thing that moves grading on. After this the next
            ' click tests tb1b, and tb1a is not looked at again in this round.
            lbTel4.Text = "2"
            ' LemonChiffon replaces any LightSkyBlue left on this box by earlier wrong attempts.
            tb1a.BackColor = Color.LemonChiffon
            ' goed1 and goed2 alternate along the whole sequence in both rounds: step 1 shows
            ' goed1, 2 shows goed2, 3 shows goed1, 11 shows goed2, and so on. Neither is hidden by
            ' this method. Marks from an earlier miss stay shown, except at step 121.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1a.Text <> "tekenende" And tb1a.Text <> "" Then
            ' The expected word is laid out over labels, with pv2 holding the stem and pv3 the
            ' ending. Here "tekenen" + "de" gives "tekenende". Plain branches like this one write
            ' only pv2 and pv3.
            pv2.Text = "tekenen"
            pv3.Text = "de"
            tb1a.BackColor = Color.LightSkyBlue
            ' fout0 and foutx are shown on every mismatch. This method never hides foutx again.
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" And tb1b.Text = "verbrande" Then
            lbTel4.Text = "3"
            tb1b.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And tb1b.Text <> "verbrande" And tb1b.Text <> "" Then
            ' pv2 "verbrand" + pv3 "e" gives "verbrande". Here the stem shown differs from the
            ' infinitive because the ending is only "e".
            pv2.Text = "verbrand"
            pv3.Text = "e"
            tb1b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "3" And tb1c.Text = "genezen" Then
            lbTel4.Text = "11"
            tb1c.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And tb1c.Text <> "genezen" And tb1c.Text <> "" Then
            pv2.Text = "genezen"
            ' pv3 is emptied because "genezen" is shown whole in pv2 with no separate ending.
            ' Otherwise the ending left from a previous miss would still follow it.
            pv3.Text = ""
            tb1c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "11" And tb2a.Text = "wachtende" Then
            lbTel4.Text = "12"
            tb2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" And tb2a.Text <> "wachtende" And tb2a.Text <> "" Then
            pv2.Text = "wachten"
            pv3.Text = "de"
            tb2a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2b.Text = "uitgekeken" Then
            lbTel4.Text = "21"
            tb2b.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2b.Text <> "uitgekeken" And tb2b.Text <> "" Then
            ' For a participle with a separable prefix the word uses all four labels, with pv2
            ' left-aligned against pv1. Here "uit" + "ge" + "keken" + "" gives "uitgekeken". This
            ' method never resets the alignment, so pv2 stays left-aligned for any later feedback
            ' shown in the same form.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv0.Text = "uit"
            pv1.Text = "ge"
            pv2.Text = "keken"
            pv3.Text = ""
            tb2b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "21" And tb3a.Text = "verliezende" Then
            lbTel4.Text = "22"
            tb3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" And tb3a.Text <> "verliezende" And tb3a.Text <> "" Then
            pv2.Text = "verliezen"
            pv3.Text = "de"
            tb3a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "22" And tb3b.Text = "beslissende" Then
            lbTel4.Text = "23"
            tb3b.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" And tb3b.Text <> "beslissende" And tb3b.Text <> "" Then
            pv2.Text = "beslissen"
            pv3.Text = "de"
            tb3b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "23" And tb3c.Text = "verloren" Then
            ' Row 3 has three boxes, so the third match (23) moves to 31.
            lbTel4.Text = "31"
            tb3c.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" And tb3c.Text <> "verloren" And tb3c.Text <> "" Then
            pv2.Text = "verloren"
            pv3.Text = ""
            tb3c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "31" And tb4a.Text = "blaffend" Then
            lbTel4.Text = "32"
            tb4a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" And tb4a.Text <> "blaffend" And tb4a.Text <> "" Then
            pv2.Text = "blaffen"
            pv3.Text = "d"
            tb4a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "32" And tb4b.Text = "kwispelend" Then
            lbTel4.Text = "33"
            tb4b.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" And tb4b.Text <> "kwispelend" And tb4b.Text <> "" Then
            pv2.Text = "kwispelen"
            pv3.Text = "d"
            tb4b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "33" And tb4c.Text = "toegelopen" Then
            ' 33 finishes row 4 and moves on to 41.
            lbTel4.Text = "41"
            tb4c.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "33" And tb4c.Text <> "toegelopen" And tb4c.Text <> "" Then
            ' The layout is the same as for "uitgekeken": "toe" + "ge" + "lopen" gives
            ' "toegelopen", and pv3 is cleared because the last piece holds the rest of the word.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv0.Text = "toe"
            pv1.Text = "ge"
            pv2.Text = "lopen"
            pv3.Text = ""
            tb4c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "41" And tb5a.Text = "glimmende" Then
            lbTel4.Text = "42"
            tb5a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" And tb5a.Text <> "glimmende" And tb5a.Text <> "" Then
            pv2.Text = "glimmen"
            pv3.Text = "de"
            tb5a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "42" And tb5b.Text = "beschadigd" Then
            lbTel4.Text = "43"
            tb5b.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42" And tb5b.Text <> "beschadigd" And tb5b.Text <> "" Then
            ' pv2 "beschadig" + pv3 "d" gives "beschadigd". The stem is cut before the final
            ' letter, not at an infinitive.
            pv2.Text = "beschadig"
            pv3.Text = "d"
            tb5b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "43" And tb5c.Text = "teruggevonden" Then
            ' 43 finishes row 5 and moves on to 51.
            lbTel4.Text = "51"
            tb5c.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "43" And tb5c.Text <> "teruggevonden" And tb5c.Text <> "" Then
            ' "terug" + "ge" + "vonden" gives "teruggevonden". pv3 is emptied because the whole
            ' past form sits in pv2.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv0.Text = "terug"
            pv1.Text = "ge"
            pv2.Text = "vonden"
            pv3.Text = ""
            tb5c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "51" And tb6a.Text = "zingende" Then
            lbTel4.Text = "52"
            tb6a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" And tb6a.Text <> "zingende" And tb6a.Text <> "" Then
            pv2.Text = "zingen"
            pv3.Text = "de"
            tb6a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "52" And tb6b.Text = "verhuisd" Then
            lbTel4.Text = "53"
            tb6b.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "52" And tb6b.Text <> "verhuisd" And tb6b.Text <> "" Then
            pv2.Text = "verhuis"
            pv3.Text = "d"
            tb6b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "53" And tb6c.Text = "bruisende" Then
            ' 53 finishes row 6 and moves on to 61.
            lbTel4.Text = "61"
            tb6c.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "53" And tb6c.Text <> "bruisende" And tb6c.Text <> "" Then
            pv2.Text = "bruisen"
            pv3.Text = "de"
            tb6c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "61" And tb7a.Text = "bewonderde" Then
            lbTel4.Text = "62"
            tb7a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "61" And tb7a.Text <> "bewonderde" And tb7a.Text <> "" Then
            pv2.Text = "bewonder"
            pv3.Text = "de"
            tb7a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "62" And tb7b.Text = "vechtende" Then
            lbTel4.Text = "63"
            tb7b.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "62" And tb7b.Text <> "vechtende" And tb7b.Text <> "" Then
            pv2.Text = "vechten"
            pv3.Text = "de"
            tb7b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "63" And tb7c.Text = "berispt" Then
            lbTel4.Text = "71"
            tb7c.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "63" And tb7c.Text <> "berispt" And tb7c.Text <> "" Then
            ' The ending is "t": pv2 "berisp" + pv3 "t" gives "berispt".
            pv2.Text = "berisp"
            pv3.Text = "t"
            tb7c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "71" And tb8a.Text = "doorweekt" Then
            lbTel4.Text = "72"
            tb8a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "71" And tb8a.Text <> "doorweekt" And tb8a.Text <> "" Then
            pv2.Text = "doorweek"
            pv3.Text = "t"
            tb8a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "72" And tb8b.Text = "gietende" Then
            lbTel4.Text = "81"
            tb8b.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "72" And tb8b.Text <> "gietende" And tb8b.Text <> "" Then
            pv2.Text = "gieten"
            pv3.Text = "de"
            tb8b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "81" And tb9a.Text = "lachende" Then
            lbTel4.Text = "82"
            tb9a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "81" And tb9a.Text <> "lachende" And tb9a.Text <> "" Then
            pv2.Text = "lachen"
            pv3.Text = "de"
            tb9a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "82" And tb9b.Text = "stralend" Then
            lbTel4.Text = "83"
            tb9b.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "82" And tb9b.Text <> "stralend" And tb9b.Text <> "" Then
            pv2.Text = "stralen"
            pv3.Text = "d"
            tb9b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "83" And tb9c.Text = "voorspeld" Then
            ' 83 finishes row 9 and moves on to 91, the last row of this round.
            lbTel4.Text = "91"
            tb9c.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "83" And tb9c.Text <> "voorspeld" And tb9c.Text <> "" Then
            pv2.Text = "voorspel"
            pv3.Text = "d"
            tb9c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "91" And tb10a.Text = "stelende" Then
            lbTel4.Text = "92"
            tb10a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "91" And tb10a.Text <> "stelende" And tb10a.Text <> "" Then
            pv2.Text = "stelen"
            pv3.Text = "de"
            tb10a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "92" And tb10b.Text = "oplettende" Then
            lbTel4.Text = "93"
            tb10b.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "92" And tb10b.Text <> "oplettende" And tb10b.Text <> "" Then
            pv2.Text = "opletten"
            pv3.Text = "de"
            tb10b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "93" And tb10c.Text = "aangehouden" Then
            ' This is the last box of the first round, and the counter becomes 100. No branch
            ' tests 100, so later clicks only re-enable Timer80. This handler never writes 101,
            ' the code at which the second round starts.
            lbTel4.Text = "100"
            tb10c.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "93" And tb10c.Text <> "aangehouden" And tb10c.Text <> "" Then
            ' "aan" + "ge" + "houden" gives "aangehouden", using the same four-label layout.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv0.Text = "aan"
            pv1.Text = "ge"
            pv2.Text = "houden"
            pv3.Text = ""
            tb10c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "101" And tb1a.Text = "voetballende" Then
            lbTel4.Text = "102"
            tb1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "101" And tb1a.Text <> "voetballende" And tb1a.Text <> "" Then
            pv2.Text = "voetballen"
            pv3.Text = "de"
            tb1a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "102" And tb1b.Text = "snurkend" Then
            lbTel4.Text = "103"
            tb1b.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "102" And tb1b.Text <> "snurkend" And tb1b.Text <> "" Then
            pv2.Text = "snurken"
            pv3.Text = "d"
            tb1b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "103" And tb1c.Text = "geslapen" Then
            ' 103 finishes row 1 of this round and moves on to 111.
            lbTel4.Text = "111"
            tb1c.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "103" And tb1c.Text <> "geslapen" And tb1c.Text <> "" Then
            ' This is a participle with only the "ge" prefix: pv1 "ge" + pv2 "slapen" gives
            ' "geslapen", with pv2 left-aligned. This branch does not assign pv0.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv1.Text = "ge"
            pv2.Text = "slapen"
            pv3.Text = ""
            tb1c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "111" And tb2a.Text = "troostend" Then
            lbTel4.Text = "112"
            tb2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "111" And tb2a.Text <> "troostend" And tb2a.Text <> "" Then
            pv2.Text = "troosten"
            pv3.Text = "d"
            tb2a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "112" And tb2b.Text = "gevallen" Then
            lbTel4.Text = "113"
            tb2b.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "112" And tb2b.Text <> "gevallen" And tb2b.Text <> "" Then
            ' Same pattern as "geslapen": "ge" + "vallen" gives "gevallen", with pv3 cleared.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv1.Text = "ge"
            pv2.Text = "vallen"
            pv3.Text = ""
            tb2b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "113" And tb2c.Text = "gezwollen" Then
            ' tb2c is graded only in this round. 113 ends row 2 and moves on to 121.
            lbTel4.Text = "121"
            tb2c.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "113" And tb2c.Text <> "gezwollen" And tb2c.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv1.Text = "ge"
            pv2.Text = "zwollen"
            pv3.Text = ""
            tb2c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "121" And tb3a.Text = "schaatsend" Then
            lbTel4.Text = "122"
            tb3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            ' This is the only correct branch that hides anything. It clears fout0 left by an
            ' earlier miss, and foutx keeps whatever visibility it had.
            fout0.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "121" And tb3a.Text <> "schaatsend" And tb3a.Text <> "" Then
            pv2.Text = "schaatsen"
            pv3.Text = "d"
            tb3a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "122" And tb3b.Text = "bewonderend" Then
            lbTel4.Text = "123"
            tb3b.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "122" And tb3b.Text <> "bewonderend" And tb3b.Text <> "" Then
            pv2.Text = "bewonderen"
            pv3.Text = "d"
            tb3b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "123" And tb3c.Text = "toegejuicht" Then
            lbTel4.Text = "131"
            tb3c.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "123" And tb3c.Text <> "toegejuicht" And tb3c.Text <> "" Then
            ' With pv2 left-aligned and an ending still to show, pv3 is moved to a fixed x
            ' position so the ending can follow the stem text. Each such branch uses its own x:
            ' 182 here for "juich", 177 for "bots", 193 for "speel", 180 for "hoor", 198 for
            ' "brand" and 168 for "stel". This method never moves pv3 back.
            pv3.Location = New Point(182, 5)
            pv2.TextAlign = ContentAlignment.MiddleLeft
            ' "toe" + "ge" + "juich" + "t" gives "toegejuicht". This is one of the few splits
            ' where all four labels carry text.
            pv0.Text = "toe"
            pv1.Text = "ge"
            pv2.Text = "juich"
            pv3.Text = "t"
            tb3c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "131" And tb4a.Text = "flitsende" Then
            lbTel4.Text = "132"
            tb4a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "131" And tb4a.Text <> "flitsende" And tb4a.Text <> "" Then
            pv2.Text = "flitsen"
            pv3.Text = "de"
            tb4a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "132" And tb4b.Text = "slippend" Then
            lbTel4.Text = "133"
            tb4b.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "132" And tb4b.Text <> "slippend" And tb4b.Text <> "" Then
            pv2.Text = "slippen"
            pv3.Text = "d"
            tb4b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "133" And tb4c.Text = "gebotst" Then
            lbTel4.Text = "141"
            tb4c.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "133" And tb4c.Text <> "gebotst" And tb4c.Text <> "" Then
            ' pv1 "ge" + pv2 "bots" + pv3 "t" gives "gebotst". pv3 is placed at x 177, nearer than
            ' for the longer stem "juich".
            pv3.Location = New Point(177, 5)
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv1.Text = "ge"
            pv2.Text = "bots"
            pv3.Text = "t"
            tb4c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "141" And tb5a.Text = "Hijgend" Then
            ' The expected string is written with a capital, and on a miss pv2 shows "Hijgen" with
            ' the same capital.
            lbTel4.Text = "142"
            tb5a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "141" And tb5a.Text <> "Hijgend" And tb5a.Text <> "" Then
            pv2.Text = "Hijgen"
            pv3.Text = "d"
            tb5a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "142" And tb5b.Text = "zwetende" Then
            lbTel4.Text = "143"
            tb5b.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "142" And tb5b.Text <> "zwetende" And tb5b.Text <> "" Then
            pv2.Text = "zweten"
            pv3.Text = "de"
            tb5b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "143" And tb5c.Text = "blazend" Then
            lbTel4.Text = "144"
            tb5c.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "143" And tb5c.Text <> "blazend" And tb5c.Text <> "" Then
            pv2.Text = "blazen"
            pv3.Text = "d"
            tb5c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "144" And tb5d.Text = "gerust" Then
            lbTel4.Text = "151"
            tb5d.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "144" And tb5d.Text <> "gerust" And tb5d.Text <> "" Then
            ' "ge" + "rust" gives "gerust". pv3 is cleared instead of holding "t", so pv3 keeps
            ' its position.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv1.Text = "ge"
            pv2.Text = "rust"
            pv3.Text = ""
            tb5d.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "151" And tb6a.Text = "joelend" Then
            lbTel4.Text = "152"
            tb6a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "151" And tb6a.Text <> "joelend" And tb6a.Text <> "" Then
            pv2.Text = "joelen"
            pv3.Text = "d"
            tb6a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "152" And tb6b.Text = "neerdwarrelende" Then
            lbTel4.Text = "153"
            tb6b.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "152" And tb6b.Text <> "neerdwarrelende" And tb6b.Text <> "" Then
            ' The stem is the longest one shown: "neerdwarrelen" + "de" gives "neerdwarrelende",
            ' in the default alignment.
            pv2.Text = "neerdwarrelen"
            pv3.Text = "de"
            tb6b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "153" And tb6c.Text = "gespeeld" Then
            lbTel4.Text = "161"
            tb6c.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "153" And tb6c.Text <> "gespeeld" And tb6c.Text <> "" Then
            ' "ge" + "speel" + "d" gives "gespeeld", with the ending placed at x 193.
            pv3.Location = New Point(193, 5)
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv1.Text = "ge"
            pv2.Text = "speel"
            pv3.Text = "d"
            tb6c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "161" And tb7a.Text = "luisterend" Then
            lbTel4.Text = "162"
            tb7a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "161" And tb7a.Text <> "luisterend" And tb7a.Text <> "" Then
            pv2.Text = "luisteren"
            pv3.Text = "d"
            tb7a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "162" And tb7b.Text = "krakend" Then
            lbTel4.Text = "163"
            tb7b.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "162" And tb7b.Text <> "krakend" And tb7b.Text <> "" Then
            pv2.Text = "kraken"
            pv3.Text = "d"
            tb7b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "163" And tb7c.Text = "gehoord" Then
            lbTel4.Text = "171"
            tb7c.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "163" And tb7c.Text <> "gehoord" And tb7c.Text <> "" Then
            ' "ge" + "hoor" + "d" gives "gehoord", with the ending placed at x 180.
            pv3.Location = New Point(180, 5)
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv1.Text = "ge"
            pv2.Text = "hoor"
            pv3.Text = "d"
            tb7c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "171" And tb8a.Text = "Zoenend" Then
            ' This is another capitalised expected word. On a miss pv2 shows "Zoenen" with the
            ' capital.
            lbTel4.Text = "172"
            tb8a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "171" And tb8a.Text <> "Zoenend" And tb8a.Text <> "" Then
            pv2.Text = "Zoenen"
            pv3.Text = "d"
            tb8a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "172" And tb8b.Text = "glunderende" Then
            lbTel4.Text = "173"
            tb8b.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "172" And tb8b.Text <> "glunderende" And tb8b.Text <> "" Then
            pv2.Text = "glunderen"
            pv3.Text = "de"
            tb8b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "173" And tb8c.Text = "glimlachend" Then
            ' Row 8 also has four boxes in this round: 173 moves to 174 to grade tb8d, and only
            ' 174 moves on to 181.
            lbTel4.Text = "174"
            tb8c.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "173" And tb8c.Text <> "glimlachend" And tb8c.Text <> "" Then
            pv2.Text = "glimlachen"
            pv3.Text = "d"
            tb8c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "174" And tb8d.Text = "verwelkomd" Then
            lbTel4.Text = "181"
            tb8d.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "174" And tb8d.Text <> "verwelkomd" And tb8d.Text <> "" Then
            pv2.Text = "verwelkom"
            pv3.Text = "d"
            tb8d.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "181" And tb9a.Text = "huilend" Then
            lbTel4.Text = "182"
            tb9a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "181" And tb9a.Text <> "huilend" And tb9a.Text <> "" Then
            pv2.Text = "huilen"
            pv3.Text = "d"
            tb9a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "182" And tb9b.Text = "uitgebrande" Then
            lbTel4.Text = "183"
            tb9b.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "182" And tb9b.Text <> "uitgebrande" And tb9b.Text <> "" Then
            ' "uit" + "ge" + "brand" + "e" gives "uitgebrande", with pv3 placed at x 198 after the
            ' left-aligned stem.
            pv3.Location = New Point(198, 5)
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv0.Text = "uit"
            pv1.Text = "ge"
            pv2.Text = "brand"
            pv3.Text = "e"
            tb9b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "183" And tb9c.Text = "gekeken" Then
            lbTel4.Text = "191"
            tb9c.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "183" And tb9c.Text <> "gekeken" And tb9c.Text <> "" Then
            ' "ge" + "keken" gives "gekeken". pv3 is cleared so that any ending from an earlier
            ' miss does not follow it.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv1.Text = "ge"
            pv2.Text = "keken"
            pv3.Text = ""
            tb9c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True


            'tel 19x

        ElseIf lbTel4.Text = "191" And tb10a.Text = "Terugkerend" Then
            ' The expected string is capitalised, and on a miss pv2 shows "Terugkeren" + pv3 "d".
            lbTel4.Text = "192"
            tb10a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "191" And tb10a.Text <> "Terugkerend" And tb10a.Text <> "" Then
            pv2.Text = "Terugkeren"
            pv3.Text = "d"
            tb10a.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "192" And tb10b.Text = "uitgestelde" Then
            lbTel4.Text = "193"
            tb10b.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "192" And tb10b.Text <> "uitgestelde" And tb10b.Text <> "" Then
            ' "uit" + "ge" + "stel" + "de" gives "uitgestelde", with the two-letter ending placed
            ' at x 168.
            pv3.Location = New Point(168, 5)
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv0.Text = "uit"
            pv1.Text = "ge"
            pv2.Text = "stel"
            pv3.Text = "de"
            tb10b.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "193" And tb10c.Text = "verteld" Then
            ' This is the final step. The counter becomes 200, which no branch tests, so after
            ' this the handler grades nothing and only re-enables Timer80.
            lbTel4.Text = "200"
            tb10c.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "193" And tb10c.Text <> "verteld" And tb10c.Text <> "" Then
            ' pv2 "vertel" + pv3 "d" gives "verteld", shown in whatever alignment and position pv2
            ' and pv3 were last given.
            pv2.Text = "vertel"
            pv3.Text = "d"
            tb10c.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            foutx.Visible = True

        End If
    End Sub

End Class
