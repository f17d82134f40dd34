' Runs a step-by-step exercise on Dutch present-tense verb forms from one button, where each click
' of btVerbeter checks a single answer and gives feedback. Progress is held as text in three
' labels, lbTel2, lbTel3 and lbTel4, which are read in that order inside one ElseIf chain, so only
' the first branch whose counter value and field test both match runs. The lbTel2 and lbTel3
' series each walk ten verbs through five fields: stem, ending, stem again, ending again and full
' form. The lbTel4 series asks for twenty full forms typed whole into tb1 to tb10, and after a
' wrong answer it shows a stem-plus-ending hint in pv1 and pv3. Accepted and rejected fields are
' told apart by background colour and by showing goed or fout indicator controls, and every click
' also enables Timer80.
Partial Public Class pv_tt_rijden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Click handler that checks one answer per click. Three text counters (lbTel2, lbTel3, lbTel4)
    ''' hold the current step, and the first branch whose counter and field both match wins. A
    ''' correct answer advances the counter and marks the field as accepted. A wrong answer leaves
    ''' the counter unchanged, so the same field is checked again on the next click.
    ''' </summary>
    Private Sub btVerbeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerbeter.Click
        ' Enabled before any check, so the timer starts on every click, including clicks that
        ' match no branch.
        Timer80.Enabled = True
        ' lbTel2 series: ten verbs of five steps each, in this order: stam1a, uitgang1a, stam2a,
        ' uitgang2a, pv1a. Verb k uses counter values 5k-4 to 5k+1. For example, the third verb
        ' ("rijd") starts at "11-", runs "12" to "15", and ends on "16".
        If lbTel2.Text = "1" And stam1a.Text = "vind" Then
            ' The counter is label text, not a number, so every comparison is a string match. "6"
            ' and "6-" are different values, and each step writes the next value literally.
            lbTel2.Text = "2"
            ' LemonChiffon marks an accepted field. LightSkyBlue, set in the wrong-answer
            ' branches, marks a rejected one.
            stam1a.BackColor = Color.LemonChiffon


            ' In these two series, stem fields show goed1, ending fields show goed2 and the
            ' full-verb field shows goed3. goedx appears with each of them.
            goed1.Visible = True
            ' This handler only ever sets the goed and fout indicators to True and never hides
            ' them. After a wrong click followed by a right one, a fout indicator and a goed
            ' indicator can therefore both be visible at once, and a maintainer adding a reset
            ' must do it outside this chain.
            goedx.Visible = True
        ElseIf (lbTel2.Text = "1") And (stam1a.Text <> "vind") Then
            ' The counter stays at "1", so the next click re-checks stam1a. The blue colour is
            ' only ever replaced by a later assignment.
            stam1a.BackColor = Color.LightSkyBlue

            ' fout1 is the only wrong indicator used, whichever field was checked.
            fout1.Visible = True
            ' Each tested counter value has a right branch and a wrong branch whose field tests
            ' are exact opposites. Once lbTel2 holds such a value, every click is taken by that
            ' pair and never reaches the lbTel3 or lbTel4 tests further down.
            foutx.Visible = True
        ElseIf lbTel2.Text = "2" And uitgang1a.Text = "/" Then
            ' "/" stands for an empty ending: stem "vind" plus "/" gives the full form "vind"
            ' expected at step 5.
            lbTel2.Text = "3"
            ' The match is exact text with no trimming. For example, "/ " with a trailing space
            ' does not equal "/", so the following branch colours uitgang1a blue instead and the
            ' counter stays at "2".
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "2") And (uitgang1a.Text <> "/") Then
            ' Unlike the lbTel4 series, this series has no empty-text test. A blank uitgang1a
            ' differs from "/", so it is treated as a wrong answer and turns blue like any other
            ' mistake.
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            ' VB's And evaluates both operands rather than stopping early. Both operands are plain
            ' Text reads, so evaluating them in full changes nothing, and the branch order alone
            ' decides which pair runs.
            foutx.Visible = True
        ElseIf lbTel2.Text = "3" And stam2a.Text = "vind" Then
            ' stam2a repeats the stem already typed in stam1a, yet the two fields are checked
            ' separately against the same literal. Accepting stam1a neither fills nor accepts
            ' stam2a, so the learner must type the stem twice per verb.
            lbTel2.Text = "4"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "3") And (stam2a.Text <> "vind") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "4" And uitgang2a.Text = "/" Then
            ' Fields are accepted strictly in the order stam1a, uitgang1a, stam2a, uitgang2a,
            ' pv1a. A correct pv1a typed early is read only once the counter reaches "5", and
            ' until then it has no effect on the counter or the colours.
            lbTel2.Text = "5"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "4") And (uitgang2a.Text <> "/") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "5" And pv1a.Text = "vind" Then
            ' After the full verb is accepted the counter reads "6". No branch tests plain "6", so
            ' further clicks match nothing in this series until the counter holds "6-".
            lbTel2.Text = "6"
            ' With no branch for "6" in this series, a click now falls through to the lbTel3 tests
            ' and, if none of those match either, to the lbTel4 tests.
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "5") And (pv1a.Text <> "vind") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "6-" And stam1a.Text = "bereid" Then
            ' "6-" is the entry value for the second verb. Each later verb likewise starts at a
            ' value ending in "-" that no previous step writes here.
            lbTel2.Text = "7"
            ' The second verb reuses the same five fields. This handler never resets their
            ' colours, so each field keeps the colour it got for the first verb until its own step
            ' comes round again and a right or wrong answer recolours it.
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "6-") And (stam1a.Text <> "bereid") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "7" And uitgang1a.Text = "t" Then
            ' Trace for this verb: "6-" with stam1a "bereid" gives "7", uitgang1a "t" gives "8",
            ' stam2a "bereid" gives "9", uitgang2a "t" gives "10", and pv1a "bereidt" gives "11".
            ' That is five correct clicks, with any number of wrong clicks in between.
            lbTel2.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "7") And (uitgang1a.Text <> "t") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "8" And stam2a.Text = "bereid" Then
            lbTel2.Text = "9"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "8") And (stam2a.Text <> "bereid") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "9" And uitgang2a.Text = "t" Then
            ' The counter passes from one to two digits here. Values are compared as text, so "10"
            ' is just another literal and no numeric ordering is involved; a value such as "010"
            ' would match no branch at all.
            lbTel2.Text = "10"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "9") And (uitgang2a.Text <> "t") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "10" And pv1a.Text = "bereidt" Then
            ' Worked example: stem "bereid" plus ending "t" gives "bereidt".
            lbTel2.Text = "11"
            ' Like "6", the value "11" has no branch in this series, so the third verb starts only
            ' once the counter holds "11-".
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "10") And (pv1a.Text <> "bereidt") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "11-" And stam1a.Text = "rijd" Then
            lbTel2.Text = "12"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "11-") And (stam1a.Text <> "rijd") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "12" And uitgang1a.Text = "en" Then
            ' The ending "en" is two characters, so uitgang1a must hold exactly "en". A lone "n",
            ' or "en" followed by a space, goes to the wrong-answer branch below.
            lbTel2.Text = "13"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "12") And (uitgang1a.Text <> "en") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "13" And stam2a.Text = "rijd" Then
            lbTel2.Text = "14"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "13") And (stam2a.Text <> "rijd") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "14" And uitgang2a.Text = "en" Then
            ' uitgang2a repeats the ending accepted in uitgang1a two steps earlier. In both the
            ' lbTel2 and lbTel3 series the two ending steps of a verb test the same literal, and
            ' so do the two stem steps.
            lbTel2.Text = "15"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "14") And (uitgang2a.Text <> "en") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "15" And pv1a.Text = "rijden" Then
            ' Worked example: stem "rijd" plus ending "en" gives "rijden". The full form repeats
            ' the stem's d before the ending.
            lbTel2.Text = "16"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "15") And (pv1a.Text <> "rijden") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "16-" And stam1a.Text = "raad" Then
            ' Verb 4 by the same rule: k = 4 gives entry "16-", steps "17" to "20", and a final
            ' value of "21", which is written when pv1a is accepted.
            lbTel2.Text = "17"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "16-") And (stam1a.Text <> "raad") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "17" And uitgang1a.Text = "t" Then
            ' Worked example: with the counter at "17", an ending of "d" goes to the next branch,
            ' which colours uitgang1a blue and shows fout1. Retyping "t" and clicking again lands
            ' here and moves the counter to "18".
            lbTel2.Text = "18"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "17") And (uitgang1a.Text <> "t") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "18" And stam2a.Text = "raad" Then
            lbTel2.Text = "19"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "18") And (stam2a.Text <> "raad") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "19" And uitgang2a.Text = "t" Then
            ' This is the second ending step of the verb. Like the first one at "17", it expects
            ' "t", so an uitgang2a copied from uitgang1a passes.
            lbTel2.Text = "20"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "19") And (uitgang2a.Text <> "t") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "20" And pv1a.Text = "raadt" Then
            ' Worked example: stem "raad" plus ending "t" gives "raadt".
            lbTel2.Text = "21"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "20") And (pv1a.Text <> "raadt") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "21-" And stam1a.Text = "brand" Then
            ' Verb 5 by the same rule: k = 5 gives entry "21-", steps "22" to "25", and final
            ' value "26".
            lbTel2.Text = "22"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "21-") And (stam1a.Text <> "brand") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "22" And uitgang1a.Text = "t" Then
            lbTel2.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "22") And (uitgang1a.Text <> "t") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "23" And stam2a.Text = "brand" Then
            lbTel2.Text = "24"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "23") And (stam2a.Text <> "brand") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "24" And uitgang2a.Text = "t" Then
            lbTel2.Text = "25"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "24") And (uitgang2a.Text <> "t") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "25" And pv1a.Text = "Brandt" Then
            ' The expected full form begins with a capital letter here, unlike the stem "brand"
            ' checked at step 21-.
            lbTel2.Text = "26"
            ' The value "26" rests like the other final values, because nothing in this series
            ' changes it. The sixth verb waits for "26-".
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "25") And (pv1a.Text <> "Brandt") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "26-" And stam1a.Text = "glijd" Then
            ' The sixth verb, "glijd", takes the two-letter ending "en" at both ending steps, as
            ' "rijd" did in the third verb.
            lbTel2.Text = "27"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "26-") And (stam1a.Text <> "glijd") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "27" And uitgang1a.Text = "en" Then
            ' Trace for this verb: "26-" with stam1a "glijd" gives "27", uitgang1a "en" gives
            ' "28", stam2a "glijd" gives "29", uitgang2a "en" gives "30", and pv1a "glijden" gives
            ' "31".
            lbTel2.Text = "28"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "27") And (uitgang1a.Text <> "en") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "28" And stam2a.Text = "glijd" Then
            lbTel2.Text = "29"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "28") And (stam2a.Text <> "glijd") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "29" And uitgang2a.Text = "en" Then
            lbTel2.Text = "30"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "29") And (uitgang2a.Text <> "en") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "30" And pv1a.Text = "glijden" Then
            ' Worked example: stem "glijd" plus ending "en" gives "glijden", the text pv1a must
            ' match to move the counter to "31".
            lbTel2.Text = "31"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "30") And (pv1a.Text <> "glijden") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "31-" And stam1a.Text = "lijd" Then
            ' Seventh verb by the same rule: k = 7 gives entry "31-", steps "32" to "35", and
            ' final value "36".
            lbTel2.Text = "32"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "31-") And (stam1a.Text <> "lijd") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "32" And uitgang1a.Text = "t" Then
            lbTel2.Text = "33"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "32") And (uitgang1a.Text <> "t") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "33" And stam2a.Text = "lijd" Then
            lbTel2.Text = "34"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "33") And (stam2a.Text <> "lijd") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "34" And uitgang2a.Text = "t" Then
            lbTel2.Text = "35"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "34") And (uitgang2a.Text <> "t") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "35" And pv1a.Text = "lijdt" Then
            ' Worked example: stem "lijd" plus ending "t" gives "lijdt".
            lbTel2.Text = "36"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "35") And (pv1a.Text <> "lijdt") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "36-" And stam1a.Text = "bied" Then
            lbTel2.Text = "37"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "36-") And (stam1a.Text <> "bied") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "37" And uitgang1a.Text = "/" Then
            ' As with "vind", the ending step expects the literal "/" and not an empty field. An
            ' empty uitgang1a takes the wrong-answer branch below, since "" differs from "/".
            lbTel2.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "37") And (uitgang1a.Text <> "/") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "38" And stam2a.Text = "bied" Then
            lbTel2.Text = "39"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "38") And (stam2a.Text <> "bied") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "39" And uitgang2a.Text = "/" Then
            ' This is the second "/" step for the verb, so the full form checked next has no
            ' letters added after the stem.
            lbTel2.Text = "40"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "39") And (uitgang2a.Text <> "/") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "40" And pv1a.Text = "Bied" Then
            ' Stem "bied" with ending "/" gives "Bied". The expected form is written with a
            ' capital letter.
            lbTel2.Text = "41"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "40") And (pv1a.Text <> "Bied") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "41-" And stam1a.Text = "snijd" Then
            ' Ninth verb by the same rule: k = 9 gives entry "41-", steps "42" to "45", and final
            ' value "46".
            lbTel2.Text = "42"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "41-") And (stam1a.Text <> "snijd") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "42" And uitgang1a.Text = "t" Then
            lbTel2.Text = "43"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "42") And (uitgang1a.Text <> "t") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "43" And stam2a.Text = "snijd" Then
            lbTel2.Text = "44"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "43") And (stam2a.Text <> "snijd") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "44" And uitgang2a.Text = "t" Then
            lbTel2.Text = "45"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "44") And (uitgang2a.Text <> "t") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "45" And pv1a.Text = "snijdt" Then
            ' Worked example: stem "snijd" plus ending "t" gives "snijdt".
            lbTel2.Text = "46"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "45") And (pv1a.Text <> "snijdt") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "46-" And stam1a.Text = "bloed" Then
            ' Tenth and last verb of this series: k = 10 gives entry "46-", steps "47" to "50",
            ' and final value "51".
            lbTel2.Text = "47"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "46-") And (stam1a.Text <> "bloed") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "47" And uitgang1a.Text = "t" Then
            lbTel2.Text = "48"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "47") And (uitgang1a.Text <> "t") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "48" And stam2a.Text = "bloed" Then
            lbTel2.Text = "49"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "48") And (stam2a.Text <> "bloed") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "49" And uitgang2a.Text = "t" Then
            ' Worked example for the full form checked next: stem "bloed" plus ending "t" gives
            ' "bloedt".
            lbTel2.Text = "50"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "49") And (uitgang2a.Text <> "t") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "50" And pv1a.Text = "bloedt" Then
            ' Last verb of this series. Once the counter reads "51", no branch in this series
            ' matches again.
            lbTel2.Text = "51"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "50") And (pv1a.Text <> "bloedt") Then
            ' A wrong final answer keeps lbTel2 at "50", so this series goes on taking every click
            ' until pv1a holds "bloedt".
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

            ' ================= tel 3 =============

        ElseIf lbTel3.Text = "1" And stam1a.Text = "braad" Then
            ' This series is reached only when lbTel2.Text matches none of the values tested
            ' above. While lbTel3 drives the exercise, lbTel2 must hold an untested value such as
            ' "51" or "6", or these branches never run. The same five-step layout and "-" entry
            ' values apply, and the series reuses the same five fields.
            lbTel3.Text = "2"
            ' lbTel3 keeps its own count. Its literals "1" to "51" and its "-" entry values are
            ' independent of the identical literals in lbTel2. If both labels held "1", the lbTel2
            ' pair would take the click and this branch would not run.
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "1") And (stam1a.Text <> "braad") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "2" And uitgang1a.Text = "t" Then
            lbTel3.Text = "3"
            ' Trace for "braad": "1" with stam1a "braad" gives "2", uitgang1a "t" gives "3",
            ' stam2a "braad" gives "4", uitgang2a "t" gives "5", and pv1a "Braadt" gives "6".
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "2") And (uitgang1a.Text <> "t") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "3" And stam2a.Text = "braad" Then
            lbTel3.Text = "4"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "3") And (stam2a.Text <> "braad") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "4" And uitgang2a.Text = "t" Then
            lbTel3.Text = "5"
            ' This handler sets the same colours and the same goed and fout indicators for the
            ' lbTel3 series as for lbTel2, so the feedback it gives does not show which counter
            ' accepted a field.
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "4") And (uitgang2a.Text <> "t") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "5" And pv1a.Text = "Braadt" Then
            ' Worked example: stem "braad" plus ending "t" gives "Braadt". The expected form is
            ' capitalised.
            lbTel3.Text = "6"
            ' As in the lbTel2 series, "6" is a resting value with no branch of its own. The
            ' second lbTel3 verb starts only from "6-".
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "5") And (pv1a.Text <> "Braadt") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "6-" And stam1a.Text = "word" Then
            ' The stem "word" appears in two consecutive verbs. This one takes the ending "/",
            ' giving "word". The next one, starting at "11-", takes "t", giving "wordt".
            lbTel3.Text = "7"
            ' The stem steps of both "word" items test the same literal, so a stem accepted here
            ' is also the correct stem at "11-" and "13".
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "6-") And (stam1a.Text <> "word") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang1a.Text = "/" Then
            lbTel3.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "7") And (uitgang1a.Text <> "/") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "8" And stam2a.Text = "word" Then
            lbTel3.Text = "9"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "8") And (stam2a.Text <> "word") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "9" And uitgang2a.Text = "/" Then
            ' Trace for the first "word" item: "6-" with stam1a "word" gives "7", uitgang1a "/"
            ' gives "8", stam2a "word" gives "9", uitgang2a "/" gives "10", and pv1a "word" gives
            ' "11".
            lbTel3.Text = "10"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "9") And (uitgang2a.Text <> "/") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "10" And pv1a.Text = "word" Then
            ' Counter "11" likewise rests until "11-" starts the second "word" item.
            lbTel3.Text = "11"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "10") And (pv1a.Text <> "word") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "11-" And stam1a.Text = "word" Then
            ' Same stem as the previous verb. Only the ending step ("t" instead of "/") and the
            ' full form ("wordt") differ.
            lbTel3.Text = "12"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "11-") And (stam1a.Text <> "word") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "12" And uitgang1a.Text = "t" Then
            ' Here the ending step expects "t" where the previous item expected "/", so the same
            ' uitgang1a text cannot pass both items.
            lbTel3.Text = "13"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "12") And (uitgang1a.Text <> "t") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "13" And stam2a.Text = "word" Then
            lbTel3.Text = "14"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "13") And (stam2a.Text <> "word") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "14" And uitgang2a.Text = "t" Then
            lbTel3.Text = "15"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "14") And (uitgang2a.Text <> "t") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "15" And pv1a.Text = "wordt" Then
            ' Worked example: stem "word" plus ending "t" gives "wordt".
            lbTel3.Text = "16"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "15") And (pv1a.Text <> "wordt") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "16-" And stam1a.Text = "verbied" Then
            ' Fourth lbTel3 verb by the same rule: k = 4 gives entry "16-", steps "17" to "20",
            ' and final value "21".
            lbTel3.Text = "17"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "16-") And (stam1a.Text <> "verbied") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "17" And uitgang1a.Text = "t" Then
            lbTel3.Text = "18"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "17") And (uitgang1a.Text <> "t") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "18" And stam2a.Text = "verbied" Then
            lbTel3.Text = "19"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "18") And (stam2a.Text <> "verbied") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "19" And uitgang2a.Text = "t" Then
            lbTel3.Text = "20"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "19") And (uitgang2a.Text <> "t") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "20" And pv1a.Text = "Verbiedt" Then
            ' Worked example: stem "verbied" plus ending "t" gives "Verbiedt". The expected full
            ' form is capitalised.
            lbTel3.Text = "21"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "20") And (pv1a.Text <> "Verbiedt") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "21-" And stam1a.Text = "woed" Then
            ' Fifth lbTel3 verb: entry "21-", steps "22" to "25", and final value "26". Both
            ' ending steps take "en".
            lbTel3.Text = "22"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "21-") And (stam1a.Text <> "woed") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text = "en" Then
            ' The ending "en" is accepted only as exactly those two letters, as in the lbTel2
            ' series.
            lbTel3.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "22") And (uitgang1a.Text <> "en") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "23" And stam2a.Text = "woed" Then
            lbTel3.Text = "24"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "23") And (stam2a.Text <> "woed") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "24" And uitgang2a.Text = "en" Then
            lbTel3.Text = "25"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "24") And (uitgang2a.Text <> "en") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "25" And pv1a.Text = "woeden" Then
            ' Worked example: stem "woed" plus ending "en" gives "woeden".
            lbTel3.Text = "26"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "25") And (pv1a.Text <> "woeden") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "26-" And stam1a.Text = "vermeld" Then
            ' Sixth lbTel3 verb: entry "26-", steps "27" to "30", and final value "31", with
            ' ending "t" at both ending steps.
            lbTel3.Text = "27"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "26-") And (stam1a.Text <> "vermeld") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "27" And uitgang1a.Text = "t" Then
            lbTel3.Text = "28"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "27") And (uitgang1a.Text <> "t") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "28" And stam2a.Text = "vermeld" Then
            lbTel3.Text = "29"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "28") And (stam2a.Text <> "vermeld") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "29" And uitgang2a.Text = "t" Then
            lbTel3.Text = "30"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "29") And (uitgang2a.Text <> "t") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "30" And pv1a.Text = "vermeldt" Then
            ' Worked example: stem "vermeld" plus ending "t" gives "vermeldt".
            lbTel3.Text = "31"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "30") And (pv1a.Text <> "vermeldt") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "31-" And stam1a.Text = "vermoed" Then
            ' Seventh lbTel3 verb: entry "31-", steps "32" to "35", and final value "36", with
            ' ending "en" at both ending steps.
            lbTel3.Text = "32"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "31-") And (stam1a.Text <> "vermoed") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "32" And uitgang1a.Text = "en" Then
            lbTel3.Text = "33"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "32") And (uitgang1a.Text <> "en") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "33" And stam2a.Text = "vermoed" Then
            lbTel3.Text = "34"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "33") And (stam2a.Text <> "vermoed") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "34" And uitgang2a.Text = "en" Then
            lbTel3.Text = "35"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "34") And (uitgang2a.Text <> "en") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "35" And pv1a.Text = "vermoeden" Then
            ' Worked example: stem "vermoed" plus ending "en" gives "vermoeden".
            lbTel3.Text = "36"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "35") And (pv1a.Text <> "vermoeden") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "36-" And stam1a.Text = "verzend" Then
            ' The eighth lbTel3 verb, "verzend", is checked in lowercase at its stem steps, while
            ' its full form at step "40" begins with a capital letter.
            lbTel3.Text = "37"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "36-") And (stam1a.Text <> "verzend") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "37" And uitgang1a.Text = "en" Then
            lbTel3.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "37") And (uitgang1a.Text <> "en") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "38" And stam2a.Text = "verzend" Then
            lbTel3.Text = "39"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "38") And (stam2a.Text <> "verzend") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "39" And uitgang2a.Text = "en" Then
            lbTel3.Text = "40"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "39") And (uitgang2a.Text <> "en") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "40" And pv1a.Text = "Verzenden" Then
            ' Worked example: stem "verzend" plus ending "en" gives "Verzenden". The expected full
            ' form is capitalised.
            lbTel3.Text = "41"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "40") And (pv1a.Text <> "Verzenden") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "41-" And stam1a.Text = "antwoord" Then
            ' Ninth lbTel3 verb, "antwoord": entry "41-", steps "42" to "45", and final value
            ' "46".
            lbTel3.Text = "42"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "41-") And (stam1a.Text <> "antwoord") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "42" And uitgang1a.Text = "/" Then
            ' "/" again means no ending, so the full form at step 45 equals the stem "antwoord".
            lbTel3.Text = "43"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "42") And (uitgang1a.Text <> "/") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "43" And stam2a.Text = "antwoord" Then
            lbTel3.Text = "44"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "43") And (stam2a.Text <> "antwoord") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "44" And uitgang2a.Text = "/" Then
            ' This is the second "/" step for "antwoord", so both ending fields of this verb must
            ' hold the slash.
            lbTel3.Text = "45"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "44") And (uitgang2a.Text <> "/") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "45" And pv1a.Text = "antwoord" Then
            lbTel3.Text = "46"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "45") And (pv1a.Text <> "antwoord") Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "46-" And stam1a.Text = "verwond" Then
            ' Tenth and last lbTel3 verb: entry "46-", steps "47" to "50", and final value "51".
            lbTel3.Text = "47"
            stam1a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "46-") And (stam1a.Text <> "verwond") Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "47" And uitgang1a.Text = "t" Then
            lbTel3.Text = "48"
            uitgang1a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "47") And (uitgang1a.Text <> "t") Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "48" And stam2a.Text = "verwond" Then
            lbTel3.Text = "49"
            stam2a.BackColor = Color.LemonChiffon

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "48") And (stam2a.Text <> "verwond") Then
            stam2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "49" And uitgang2a.Text = "t" Then
            ' Worked example for the full form checked next: stem "verwond" plus ending "t" gives
            ' "verwondt".
            lbTel3.Text = "50"
            uitgang2a.BackColor = Color.LemonChiffon

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "49") And (uitgang2a.Text <> "t") Then
            uitgang2a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "50" And pv1a.Text = "verwondt" Then
            ' Last verb of this series. Once the counter reads "51", no branch in this series
            ' matches again.
            lbTel3.Text = "51"
            pv1a.BackColor = Color.LemonChiffon

            goed3.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "50") And (pv1a.Text <> "verwondt") Then
            ' A wrong final answer keeps lbTel3 at "50". While lbTel2 holds an untested value,
            ' every further click lands in this pair until pv1a holds "verwondt".
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

            ' ============ tel4 ===========

        ElseIf lbTel4.Text = "1" And tb1.Text = "vind" Then
            ' lbTel4 series: reached only if neither lbTel2 nor lbTel3 matched a tested value.
            ' Here the learner types only the full verb, one per box. Items 1 to 10 use tb1 to
            ' tb10, and items "11-" to 20 reuse tb1 to tb10 in the same order.
            lbTel4.Text = "2"
            ' Accepted boxes in this series are coloured PaleGoldenrod instead of LemonChiffon.
            tb1.BackColor = Color.PaleGoldenrod

            ' The expected texts of items 1 to 10 are the full forms of the ten lbTel2 verbs in
            ' the same order, and items "11-" to 20 are those of the ten lbTel3 verbs. For the
            ' indicators, odd items show goed1 and even items goed2 in the first round. In the
            ' second round, items "11-" and "12" both show goed2, and from "13" on odd items show
            ' goed1 and even items goed2.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "1") And (tb1.Text <> "vind") And (tb1.Text <> "") Then
            ' A wrong, non-empty answer shows the split of the correct form as a hint: stem in
            ' pv1, ending in pv3. An empty box matches no branch, so clicking with it leaves the
            ' counter, colours and indicators as they were.
            pv1.Text = "vind"
            ' The ending is empty because this form is the bare stem: "vind" plus "" gives "vind".
            pv3.Text = ""

            ' No correct branch in this series writes pv1 or pv3. This handler therefore leaves
            ' the hint from a wrong answer in place after the item is answered correctly, until
            ' another wrong answer overwrites it.
            tb1.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" And tb2.Text = "bereidt" Then
            lbTel4.Text = "3"
            ' Worked example for item 2: tb2 holding "bereid" is non-empty and differs from
            ' "bereidt". The next branch therefore sets pv1 to "bereid" and pv3 to "t" and colours
            ' tb2 blue, while the counter stays at "2".
            tb2.BackColor = Color.PaleGoldenrod

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "2") And (tb2.Text <> "bereidt") And (tb2.Text <> "") Then
            ' Hint for "bereidt": pv1 "bereid" plus pv3 "t".
            pv1.Text = "bereid"
            ' The hint overwrites whatever pv1 and pv3 held from an earlier item's wrong answer,
            ' so only the latest rejected item's split is shown.
            pv3.Text = "t"
            tb2.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "3" And tb3.Text = "rijden" Then
            lbTel4.Text = "4"
            ' tb3 is read only while the counter is "3". Text typed into later boxes beforehand
            ' waits until its own item comes up.
            tb3.BackColor = Color.PaleGoldenrod

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "3") And (tb3.Text <> "rijden") And (tb3.Text <> "") Then
            ' Hint for "rijden": pv1 "rijd" plus pv3 "en".
            pv1.Text = "rijd"
            pv3.Text = "en"
            tb3.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "4" And tb4.Text = "raadt" Then
            lbTel4.Text = "5"
            tb4.BackColor = Color.PaleGoldenrod

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "4") And (tb4.Text <> "raadt") And (tb4.Text <> "") Then
            ' In every hint pair, pv1 joined with pv3 spells the expected answer of the same
            ' branch pair. Here "raad" plus "t" gives "raadt", the text tb4 must match.
            pv1.Text = "raad"
            pv3.Text = "t"
            tb4.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" And tb5.Text = "Brandt" Then
            ' Item 5 expects "Brandt" with a capital letter, the same text pv1a must match at
            ' lbTel2 step "25".
            lbTel4.Text = "6"
            tb5.BackColor = Color.PaleGoldenrod

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "5") And (tb5.Text <> "Brandt") And (tb5.Text <> "") Then
            ' The hint stem keeps the capital letter of the expected answer: "Brand" plus "t"
            ' gives "Brandt".
            pv1.Text = "Brand"
            pv3.Text = "t"
            tb5.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "6" And tb6.Text = "glijden" Then
            lbTel4.Text = "7"
            tb6.BackColor = Color.PaleGoldenrod

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "6") And (tb6.Text <> "glijden") And (tb6.Text <> "") Then
            ' Hint for "glijden": pv1 "glijd" plus pv3 "en".
            pv1.Text = "glijd"
            pv3.Text = "en"
            tb6.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "7" And tb7.Text = "lijdt" Then
            lbTel4.Text = "8"
            tb7.BackColor = Color.PaleGoldenrod

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "7") And (tb7.Text <> "lijdt") And (tb7.Text <> "") Then
            ' Hint for "lijdt": pv1 "lijd" plus pv3 "t".
            pv1.Text = "lijd"
            pv3.Text = "t"
            tb7.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "8" And tb8.Text = "Bied" Then
            ' tb8 must match "Bied" with its capital letter, and the hint for a wrong answer below
            ' is capitalised the same way.
            lbTel4.Text = "9"
            tb8.BackColor = Color.PaleGoldenrod

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "8") And (tb8.Text <> "Bied") And (tb8.Text <> "") Then
            ' The expected form has no ending, so the hint shows only the stem and clears pv3.
            pv1.Text = "Bied"
            pv3.Text = ""
            tb8.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "9" And tb9.Text = "snijdt" Then
            lbTel4.Text = "10"
            tb9.BackColor = Color.PaleGoldenrod

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "9") And (tb9.Text <> "snijdt") And (tb9.Text <> "") Then
            ' Hint for "snijdt": pv1 "snijd" plus pv3 "t".
            pv1.Text = "snijd"
            pv3.Text = "t"
            tb9.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "10" And tb10.Text = "bloedt" Then
            ' Item 10 uses the last box of the first round. After it, while lbTel4 reads "11",
            ' every click runs through the entire chain without matching a branch.
            lbTel4.Text = "11"
            tb10.BackColor = Color.PaleGoldenrod

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "10") And (tb10.Text <> "bloedt") And (tb10.Text <> "") Then
            ' Hint for "bloedt": pv1 "bloed" plus pv3 "t".
            pv1.Text = "bloed"
            pv3.Text = "t"
            tb10.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "11-" And tb1.Text = "Braadt" Then
            ' Second round of ten in this series, starting again at tb1. The counter passes from
            ' "11" to "12" only through this "11-" entry value.
            lbTel4.Text = "12"
            tb1.BackColor = Color.PaleGoldenrod

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "11-") And (tb1.Text <> "Braadt") And (tb1.Text <> "") Then
            ' Hint for "Braadt": pv1 "Braad" plus pv3 "t", again keeping the capital letter.
            pv1.Text = "Braad"
            pv3.Text = "t"
            tb1.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "12" And tb2.Text = "word" Then
            ' tb2 now expects "word", although the same box expected "bereidt" in the first round.
            ' What a box must hold depends on the counter, not on the box itself.
            lbTel4.Text = "13"
            tb2.BackColor = Color.PaleGoldenrod

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "12") And (tb2.Text <> "word") And (tb2.Text <> "") Then
            ' Same stem as the next item. This form takes no ending, while item 13 expects
            ' "wordt".
            pv1.Text = "word"
            pv3.Text = ""
            tb2.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "13" And tb3.Text = "wordt" Then
            lbTel4.Text = "14"
            tb3.BackColor = Color.PaleGoldenrod

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "13") And (tb3.Text <> "wordt") And (tb3.Text <> "") Then
            ' Hint for "wordt": the same stem as item 12's hint, now followed by pv3 "t".
            pv1.Text = "word"
            pv3.Text = "t"
            tb3.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "14" And tb4.Text = "Verbiedt" Then
            lbTel4.Text = "15"
            tb4.BackColor = Color.PaleGoldenrod

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "14") And (tb4.Text <> "Verbiedt") And (tb4.Text <> "") Then
            ' Hint for "Verbiedt": pv1 "Verbied" plus pv3 "t".
            pv1.Text = "Verbied"
            pv3.Text = "t"
            tb4.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "15" And tb5.Text = "woeden" Then
            lbTel4.Text = "16"
            tb5.BackColor = Color.PaleGoldenrod

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "15") And (tb5.Text <> "woeden") And (tb5.Text <> "") Then
            ' Hint for "woeden": pv1 "woed" plus pv3 "en".
            pv1.Text = "woed"
            pv3.Text = "en"
            tb5.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "16" And tb6.Text = "vermeldt" Then
            lbTel4.Text = "17"
            tb6.BackColor = Color.PaleGoldenrod

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "16") And (tb6.Text <> "vermeldt") And (tb6.Text <> "") Then
            ' Hint for "vermeldt": pv1 "vermeld" plus pv3 "t".
            pv1.Text = "vermeld"
            pv3.Text = "t"
            tb6.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "17" And tb7.Text = "vermoeden" Then
            lbTel4.Text = "18"
            tb7.BackColor = Color.PaleGoldenrod

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "17") And (tb7.Text <> "vermoeden") And (tb7.Text <> "") Then
            ' Hint for "vermoeden": pv1 "vermoed" plus pv3 "en".
            pv1.Text = "vermoed"
            pv3.Text = "en"
            tb7.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "18" And tb8.Text = "Verzenden" Then
            lbTel4.Text = "19"
            tb8.BackColor = Color.PaleGoldenrod

            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "18") And (tb8.Text <> "Verzenden") And (tb8.Text <> "") Then
            ' Hint for "Verzenden": pv1 "Verzend" plus pv3 "en", capitalised like the expected
            ' answer.
            pv1.Text = "Verzend"
            pv3.Text = "en"
            tb8.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "19" And tb9.Text = "antwoord" Then
            ' Item 19 expects the bare stem "antwoord" in tb9, the same full form accepted at step
            ' "45" of the lbTel3 series.
            lbTel4.Text = "20"
            tb9.BackColor = Color.PaleGoldenrod

            goed1.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "19") And (tb9.Text <> "antwoord") And (tb9.Text <> "") Then
            ' The hint leaves pv3 empty because "antwoord" takes no ending here.
            pv1.Text = "antwoord"
            pv3.Text = ""
            tb9.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "20" And tb10.Text = "verwondt" Then
            ' Final item: the counter moves to "21", which no branch tests, so later clicks match
            ' nothing in this series.
            lbTel4.Text = "21"

            tb10.BackColor = Color.PaleGoldenrod
            ' Cleared only on the final correct answer of the series.
            infinitief.Text = ""
            ' The final branches of the lbTel2 and lbTel3 series leave infinitief untouched. This
            ' is the one place in the handler that writes it.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "20") And (tb10.Text <> "verwondt") And (tb10.Text <> "") Then
            ' A wrong final answer keeps lbTel4 at "20", so this handler leaves infinitief
            ' unchanged until tb10 holds "verwondt".
            pv1.Text = "verwond"
            pv3.Text = "t"

            ' As in every wrong branch of this series, the counter is not changed, so tb10 is
            ' checked again on the next non-empty click.
            tb10.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
