' Judges one typed past-tense answer per click against literals and moves a text counter on.
' lbTel3, lbTel4 and lbTel5 each drive a lesson of twenty verbs answered in three steps (stam1a,
' uitgang1a, pv1a); lbTel6 and lbTel7 then drive a sentence exercise over tb1 to tb10; the
' counters are tested in that order. A right answer advances the counter and shows a tick. A wrong
' one keeps the counter, turns the field blue, shows a cross and writes the correct text to vb, or
' its parts to pv0 to pv3. No answer box is cleared here, and apart from "1-" no value ending in
' "-" is ever written, though every later verb and page starts at one.
Partial Public Class pv_vt_herhaling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Judges one answer per click. The If/ElseIf chain runs at most one branch. The progress
    ''' counters lbTel3 to lbTel7 are read in that order, and their label text is compared with
    ''' string literals. The first counter that matches decides which field is checked.
    ''' </summary>
    Private Sub btVerbeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerbeter.Click
        ' Timer80 is switched on before any test. It therefore runs on every click, including
        ' clicks where no branch below matches and nothing is judged.
        Timer80.Enabled = True

        '----PV LES1-----------------------------------------------------------------------------
        If lbTel3.Text = "1" And stam1a.Text = "raak" Then
            ' Lesson 1 runs through twenty verbs, each in three steps: the stem in stam1a, the
            ' ending in uitgang1a and the full form in pv1a. Counting raak as verb 0, verb k from
            ' 1 on uses the states "3k-", "3k+1" and "3k+2" and leaves "3k+3". For haast (k = 1)
            ' that is "3-", "4", "5", then "6". Only the first verb starts at "1" and uses "1-" as
            ' its ending state.
            lbTel3.Text = "1-"
            ' Clearing vb removes the correct stem that a wrong try may have written there. The
            ' hint does not stay on screen once the pupil has typed the stem right.
            vb.Text = ""
            ' Yellow marks the stem as right. The counter has already moved to the ending step, so
            ' this field is not checked again for this verb.
            stam1a.BackColor = Color.LemonChiffon
            ' Each field has its own tick: goed1 for the stem, goed2 for the ending and goed3 for
            ' the full form, plus the shared goedx. This method only makes ticks and crosses
            ' visible. It never hides them.
            goed1.Visible = True
            ' goedx appears in every right branch of all five groups and foutx in every wrong one.
            ' Together they only show that some answer was right or wrong; goed1, goed2 and goed3
            ' show which field it was.
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text <> "raak" Then
            ' The two tests for one counter value are opposites. Whenever the counter is "1", one
            ' of them runs. A wrong stem leaves the counter as it is, so the next click checks the
            ' stem again and the ending box is ignored. The raw text is compared without trimming,
            ' so "raak " with a trailing space counts as wrong.
            vb.Text = "raak"
            ' The blue colour stays until a correct answer for the same field sets yellow. A
            ' second wrong try just sets blue again.
            stam1a.BackColor = Color.LightSkyBlue
            ' Every wrong branch shows fout1, whichever field was wrong. Only the ticks differ per
            ' field.
            fout1.Visible = True
            ' After a wrong stem the counter is still "1", so the next click reads only stam1a. An
            ' empty stam1a also lands here, so clicking with the box blank writes "raak" into vb.
            foutx.Visible = True
        ElseIf lbTel3.Text = "1-" And uitgang1a.Text = "ten" Then
            ' No part is derived from another. The stem, the ending and the full form are three
            ' separate literals, here "raak", "ten" and "raakten". Changing a verb means editing
            ' all of them, in both the right and the wrong branch of each step.
            lbTel3.Text = "2"
            ' stam1a keeps the yellow it got at the stem step, and the ending box now turns yellow
            ' as well. Each stays yellow until a later wrong answer in that same field sets it
            ' blue.
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1-" And uitgang1a.Text <> "ten" Then
            ' A wrong ending does not write vb, unlike the stem and full-form branches. The
            ' correct stem just cleared vb, so nothing is revealed here. Only the blue colour and
            ' the cross mark the mistake.
            uitgang1a.BackColor = Color.LightSkyBlue
            ' With the counter at "1-" the stem is not read again for this verb. Changing stam1a
            ' now, even to something wrong, has no effect on screen.
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "2" And pv1a.Text = "raakten" Then
            ' A correct full form leaves the counter at "3", and no lesson 1 branch tests "3".
            ' This method never turns "3" into "3-". Until the counter changes, a click falls
            ' through to the lbTel4, lbTel5, lbTel6 and lbTel7 tests, and those counters alone
            ' decide whether anything is judged.
            lbTel3.Text = "3"
            ' vb is cleared again because a wrong full form writes the whole correct word there.
            vb.Text = ""
            ' None of the three boxes is cleared, so "raak", "ten" and "raakten" are still in them
            ' when the counter later reaches "3-" for haast.
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" And pv1a.Text <> "raakten" Then
            ' In lessons 1 to 3 a wrong full form is revealed as one word, "raakten". The sentence
            ' exercise instead shows it in parts through pv0 to pv3.
            vb.Text = "raakten"
            pv1a.BackColor = Color.LightSkyBlue
            ' A blank pv1a also takes this branch, because "" differs from "raakten", and so the
            ' whole word is revealed in vb.
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "3-" And stam1a.Text = "haast" Then       '-----------------------
            ' haast is verb 1. It begins at "3-", three states after raak began, and ends at "6".
            lbTel3.Text = "4"
            ' stam1a still holds "raak" from verb 0. A click at "3-" before the pupil overwrites
            ' it takes the wrong branch below and shows "haast" in vb.
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3-" And stam1a.Text <> "haast" Then
            ' The counter stays at "3-". The correct stem goes to vb, and the ending is not
            ' checked until the stem passes.
            vb.Text = "haast"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "4" And uitgang1a.Text = "ten" Then
            ' The expected ending is "ten". The full form "haastten" keeps the stem whole and
            ' appends the ending, so both t's stay.
            lbTel3.Text = "5"
            ' uitgang1a still holds the "ten" accepted for raak. At "4" a click with the ending
            ' box untouched is therefore accepted at once and moves the counter to "5".
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" And uitgang1a.Text <> "ten" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "5" And pv1a.Text = "haastten" Then
            ' Trace for haast: the stem turns "3-" into "4", the ending turns "4" into "5", and
            ' the full form turns "5" into "6" here, three right clicks in all. Each wrong click
            ' in between leaves the value where it was.
            lbTel3.Text = "6"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" And pv1a.Text <> "haastten" Then
            ' The counter stays at "5". The next click checks pv1a again, and the stem and ending
            ' fields are not looked at.
            vb.Text = "haastten"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "6-" And stam1a.Text = "zucht" Then        '-----------------------
            ' The ending differs per verb even between stems that end in t. haast expected "ten",
            ' and zucht expects "te", giving "zuchtte". The literal is the only place where this
            ' is decided.
            lbTel3.Text = "7"
            ' zucht is verb 2, so by the 3k rule it begins at "6-" and, once all three fields
            ' pass, leaves the counter at "9".
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6-" And stam1a.Text <> "zucht" Then
            vb.Text = "zucht"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang1a.Text = "te" Then
            lbTel3.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang1a.Text <> "te" Then
            ' A "ten" left over from haast lands here, because the ending box is not emptied
            ' between verbs and zucht expects "te".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "8" And pv1a.Text = "zuchtte" Then
            ' zuchtte writes the final t of the stem and the t of "te" side by side. "zuchte" with
            ' one t takes the wrong branch below.
            lbTel3.Text = "9"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" And pv1a.Text <> "zuchtte" Then
            vb.Text = "zuchtte"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "9-" And stam1a.Text = "snap" Then         '-----------------------
            ' snap + te = snapte. The counter goes from "9-" to "10".
            lbTel3.Text = "10"
            ' snap is verb 3 and covers "9-", "10" and "11". From here to the end of the lesson
            ' the counter text has two digits.
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9-" And stam1a.Text <> "snap" Then
            vb.Text = "snap"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "10" And uitgang1a.Text = "te" Then
            ' zucht's "te" may still be in the ending box, and snap expects the same text, so this
            ' step can pass without the ending being retyped.
            lbTel3.Text = "11"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "11" And pv1a.Text = "snapte" Then
            lbTel3.Text = "12"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" And pv1a.Text <> "snapte" Then
            vb.Text = "snapte"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "12-" And stam1a.Text = "mis" Then         '-----------------------
            ' mis + ten = misten. The stem keeps a single s in the full form.
            lbTel3.Text = "13"
            ' mis is verb 4 and runs from "12-" to "15".
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12-" And stam1a.Text <> "mis" Then
            vb.Text = "mis"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "13" And uitgang1a.Text = "ten" Then
            ' mis goes back to "ten" after two verbs with "te", so a leftover "te" takes the wrong
            ' branch below.
            lbTel3.Text = "14"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" And uitgang1a.Text <> "ten" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "14" And pv1a.Text = "misten" Then
            ' misten keeps the single s of the stem. "missten" fails the exact match.
            lbTel3.Text = "15"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" And pv1a.Text <> "misten" Then
            vb.Text = "misten"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "15-" And stam1a.Text = "vond" Then        '-----------------------
            ' vond is the first verb whose ending step expects "/". The pupil must type the slash
            ' itself, and an empty ending box counts as wrong.
            lbTel3.Text = "16"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15-" And stam1a.Text <> "vond" Then
            vb.Text = "vond"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "16" And uitgang1a.Text = "/" Then
            ' Only the single character "/" passes. "-", " /" and "/ " with a space all take the
            ' wrong branch.
            lbTel3.Text = "17"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "17" And pv1a.Text = "Vond" Then
            ' The full form expected here is "Vond" with a capital, while the stem was "vond". The
            ' match is against the exact literal. Whether case matters follows from the project's
            ' comparison mode, which is binary, and so case-sensitive, unless set otherwise.
            lbTel3.Text = "18"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" And pv1a.Text <> "Vond" Then
            ' The hint is capitalised like the test above, so copying it from vb gives exactly the
            ' text that is accepted.
            vb.Text = "Vond"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "18-" And stam1a.Text = "zong" Then        '-----------------------
            ' zong expects the same text for the stem and the full form, with "/" as ending. It
            ' still takes three separate clicks, one per field.
            lbTel3.Text = "19"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18-" And stam1a.Text <> "zong" Then
            vb.Text = "zong"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "19" And uitgang1a.Text = "/" Then
            ' The "/" accepted for vond is still in uitgang1a when zong reaches this step, so it
            ' passes without retyping.
            lbTel3.Text = "20"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "20" And pv1a.Text = "zong" Then
            lbTel3.Text = "21"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" And pv1a.Text <> "zong" Then
            ' The stem hint and this full-form hint are both "zong", so vb shows the same word
            ' whichever of the two fields was wrong.
            vb.Text = "zong"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "21-" And stam1a.Text = "keek" Then        '-----------------------
            ' keek + en = keken, so the full form drops one e of the stem. Because each literal
            ' stands alone, the code does not have to build keken from its parts.
            lbTel3.Text = "22"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21-" And stam1a.Text <> "keek" Then
            vb.Text = "keek"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text = "en" Then
            ' keek is the first lesson 1 verb with the ending "en". A "/" left over from zong
            ' fails here and turns the box blue.
            lbTel3.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "23" And pv1a.Text = "keken" Then
            ' keken has five letters, while joining "keek" and "en" would give six. Only this
            ' literal is compared, so "keeken" is wrong.
            lbTel3.Text = "24"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" And pv1a.Text <> "keken" Then
            vb.Text = "keken"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "24-" And stam1a.Text = "leed" Then      '-----------------------
            ' leed + en = leden, again with one e less in the full form.
            lbTel3.Text = "25"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24-" And stam1a.Text <> "leed" Then
            vb.Text = "leed"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "25" And uitgang1a.Text = "en" Then
            ' leed expects "en" like keek, so the ending left in the box passes without being
            ' typed again.
            lbTel3.Text = "26"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "26" And pv1a.Text = "leden" Then
            ' leden drops one e of "leed", just as keken dropped one e of "keek".
            lbTel3.Text = "27"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" And pv1a.Text <> "leden" Then
            vb.Text = "leden"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "27-" And stam1a.Text = "schoot" Then          '-----------------------
            ' schoot is verb 9: "27-", "28" and "29", then "30" by the 3k rule with k = 9.
            lbTel3.Text = "28"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            ' Only this stem branch moves the cursor to the ending box after a correct answer. The
            ' other stem branches leave the focus where it was.
            uitgang1a.Focus()
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27-" And stam1a.Text <> "schoot" Then
            vb.Text = "schoot"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "28" And uitgang1a.Text = "en" Then
            ' Focus was moved to this box when the stem passed, so the pupil can type the ending
            ' and click without first selecting the field.
            lbTel3.Text = "29"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "29" And pv1a.Text = "schoten" Then
            ' schoot + en = schoten. The counter reaches "30", half way through lesson 1.
            lbTel3.Text = "30"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" And pv1a.Text <> "schoten" Then
            ' The hint "schoten" has one o, while the stem hint for the same verb was "schoot"
            ' with two.
            vb.Text = "schoten"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "30-" And stam1a.Text = "wacht" Then      '-----------------------
            ' wacht + te = wachtte, with both t's kept.
            lbTel3.Text = "31"
            ' wacht is verb 10 and starts at "30-", which is 3 × 10 followed by "-".
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "30-" And stam1a.Text <> "wacht" Then
            vb.Text = "wacht"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "31" And uitgang1a.Text = "te" Then
            ' wacht expects "te", while schoot's "en" may still be in the box. A click without
            ' retyping therefore lands in the wrong branch below.
            lbTel3.Text = "32"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "32" And pv1a.Text = "wachtte" Then
            ' wachtte keeps both t's, like zuchtte: five letters of stem plus two of ending make
            ' seven.
            lbTel3.Text = "33"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" And pv1a.Text <> "wachtte" Then
            vb.Text = "wachtte"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "33-" And stam1a.Text = "werk" Then                 '-----------------------
            ' werk + te = werkte. The counter goes from "33-" to "34".
            lbTel3.Text = "34"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33-" And stam1a.Text <> "werk" Then
            vb.Text = "werk"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "34" And uitgang1a.Text = "te" Then
            ' werk expects the same "te" as wacht, so the ending left in the box passes.
            lbTel3.Text = "35"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "35" And pv1a.Text = "werkte" Then
            ' werkte is a plain join of "werk" and "te", six letters.
            lbTel3.Text = "36"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" And pv1a.Text <> "werkte" Then
            vb.Text = "werkte"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "36-" And stam1a.Text = "smaak" Then                       '-----------------------
            ' smaak + te = smaakte, where the stem keeps its double a.
            lbTel3.Text = "37"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36-" And stam1a.Text <> "smaak" Then
            vb.Text = "smaak"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "37" And uitgang1a.Text = "te" Then
            ' smaak is the third verb in a row with "te", after wacht and werk.
            lbTel3.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "38" And pv1a.Text = "smaakte" Then
            ' smaakte keeps the double a of the stem. "smakte" fails the exact match.
            lbTel3.Text = "39"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "38" And pv1a.Text <> "smaakte" Then
            vb.Text = "smaakte"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "39-" And stam1a.Text = "rust" Then                      '-----------------------
            ' rust + ten = rustten.
            lbTel3.Text = "40"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "39-" And stam1a.Text <> "rust" Then
            vb.Text = "rust"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "40" And uitgang1a.Text = "ten" Then
            ' rust takes "ten" after three verbs with "te", so a leftover "te" fails here.
            lbTel3.Text = "41"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "40" And uitgang1a.Text <> "ten" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "41" And pv1a.Text = "rustten" Then
            ' rustten keeps the t of the stem and adds "ten", seven letters.
            lbTel3.Text = "42"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" And pv1a.Text <> "rustten" Then
            vb.Text = "rustten"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "42-" And stam1a.Text = "kost" Then                                    '-----------------------
            ' kost + te = kostte.
            lbTel3.Text = "43"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42-" And stam1a.Text <> "kost" Then
            vb.Text = "kost"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "43" And uitgang1a.Text = "te" Then
            ' kost goes back to "te" right after rust's "ten", so the leftover ending fails.
            lbTel3.Text = "44"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "44" And pv1a.Text = "kostte" Then
            ' kostte is built like wachtte: the stem plus "te", with both t's kept.
            lbTel3.Text = "45"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" And pv1a.Text <> "kostte" Then
            vb.Text = "kostte"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "45-" And stam1a.Text = "zwierf" Then                 '-----------------------
            ' zwierf expects "/" as ending and "zwierf" as full form, the same pattern as zong.
            lbTel3.Text = "46"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45-" And stam1a.Text <> "zwierf" Then
            vb.Text = "zwierf"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "46" And uitgang1a.Text = "/" Then
            ' zwierf is verb 15 (45 = 3 × 15). Its ending step accepts only "/".
            lbTel3.Text = "47"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "47" And pv1a.Text = "zwierf" Then
            ' When zwierf is done, stam1a and pv1a both hold "zwierf".
            lbTel3.Text = "48"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" And pv1a.Text <> "zwierf" Then
            vb.Text = "zwierf"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "48-" And stam1a.Text = "sloot" Then                      '-----------------------
            ' sloot is judged like zwierf: the stem, "/" and the unchanged full form.
            lbTel3.Text = "49"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48-" And stam1a.Text <> "sloot" Then
            vb.Text = "sloot"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "49" And uitgang1a.Text = "/" Then
            ' sloot is the second "/" ending in a row, so the "/" left from zwierf passes here.
            lbTel3.Text = "50"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "49" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "50" And pv1a.Text = "sloot" Then
            ' sloot leaves the counter at "51", the value just before wierp's "51-".
            lbTel3.Text = "51"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "50" And pv1a.Text <> "sloot" Then
            vb.Text = "sloot"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "51-" And stam1a.Text = "wierp" Then           '-----------------------
            ' wierp + en = wierpen, a plain join of stem and ending.
            lbTel3.Text = "52"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51-" And stam1a.Text <> "wierp" Then
            vb.Text = "wierp"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "52" And uitgang1a.Text = "en" Then
            ' wierp ends the run of "/" endings, so a "/" left from sloot fails.
            lbTel3.Text = "53"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "53" And pv1a.Text = "wierpen" Then
            ' wierpen is "wierp" and "en" joined without any change, seven letters.
            lbTel3.Text = "54"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" And pv1a.Text <> "wierpen" Then
            vb.Text = "wierpen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "54-" And stam1a.Text = "at" Then             '-----------------------
            ' at is the shortest stem here. A one-letter slip such as "a" is simply wrong, with no
            ' partial credit.
            lbTel3.Text = "55"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54-" And stam1a.Text <> "at" Then
            ' A longer stem such as "att" is as wrong as an empty box. Both reveal "at" and leave
            ' the counter at "54-".
            vb.Text = "at"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "55" And uitgang1a.Text = "/" Then
            ' at expects "/" after wierp's "en", so the leftover ending fails.
            lbTel3.Text = "56"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "55" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "56" And pv1a.Text = "at" Then
            ' The full form equals the stem, so stam1a and pv1a both hold "at" when the verb is
            ' done.
            lbTel3.Text = "57"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "56" And pv1a.Text <> "at" Then
            vb.Text = "at"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "57-" And stam1a.Text = "won" Then                 '-----------------------
            ' won + en = wonnen, where the full form doubles the n.
            lbTel3.Text = "58"
            ' won is verb 19, the last of lesson 1: "57-", "58", "59", then "60".
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "57-" And stam1a.Text <> "won" Then
            vb.Text = "won"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "58" And uitgang1a.Text = "en" Then
            ' won expects "en", while at's "/" may still be in the box.
            lbTel3.Text = "59"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "58" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "59" And pv1a.Text = "wonnen" Then
            ' After won the counter holds "60", the end of lesson 1. No branch tests "60".
            lbTel3.Text = "60"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "59" And pv1a.Text <> "wonnen" Then
            ' The hint shows the doubled n. Joining "won" and "en" would give "wonen", which this
            ' test rejects.
            vb.Text = "wonnen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '-----PV LES2--------------------------------------------------------------------------
        ElseIf lbTel4.Text = "1" And stam1a.Text = "deel" Then
            ' Lesson 2 uses lbTel4 with the same numbering as lesson 1. Its tests are reached only
            ' when no lesson 1 test matched. While lbTel3 is at a value lesson 1 uses, lbTel4 is
            ' never read.
            lbTel4.Text = "1-"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And stam1a.Text <> "deel" Then
            ' If stam1a still holds "won", the stem accepted at the end of lesson 1, the first
            ' lesson 2 click lands here and shows "deel" in vb.
            vb.Text = "deel"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "1-" And uitgang1a.Text = "de" Then
            ' deel + de = deelde. Lesson 2 brings the endings "de" and "den".
            lbTel4.Text = "2"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1-" And uitgang1a.Text <> "de" Then
            ' Lesson 2 opens with the ending "de", so an "en" left over from won fails here.
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" And pv1a.Text = "deelde" Then
            ' deelde keeps the double e of the stem, unlike keken and leden in lesson 1, which
            ' drop one.
            lbTel4.Text = "3"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And pv1a.Text <> "deelde" Then
            vb.Text = "deelde"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "3-" And stam1a.Text = "land" Then         '--------------------------
            ' land uses "3-" to "6", the same values as haast. Each lesson 2 verb sits at the same
            ' counter values as the lesson 1 verb in the same position.
            lbTel4.Text = "4"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3-" And stam1a.Text <> "land" Then
            vb.Text = "land"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "4" And uitgang1a.Text = "de" Then
            ' land + de = landde, keeping the stem's d before the ending.
            lbTel4.Text = "5"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "5" And pv1a.Text = "landde" Then
            ' landde has the d of the stem and the d of the ending side by side. "lande" fails.
            lbTel4.Text = "6"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And pv1a.Text <> "landde" Then
            vb.Text = "landde"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "6-" And stam1a.Text = "kleed" Then        '---------------------
            ' kleed is the first lesson 2 verb whose ending is "den". A "de" left over from land
            ' fails at the next step.
            lbTel4.Text = "7"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6-" And stam1a.Text <> "kleed" Then
            vb.Text = "kleed"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "7" And uitgang1a.Text = "den" Then
            ' kleed + den = kleedden, with the d written twice.
            lbTel4.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" And uitgang1a.Text <> "den" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "8" And pv1a.Text = "kleedden" Then
            ' kleedden is eight letters, "kleed" plus "den".
            lbTel4.Text = "9"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" And pv1a.Text <> "kleedden" Then
            vb.Text = "kleedden"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "9-" And stam1a.Text = "schrob" Then         '-------------------------
            ' schrob + de = schrobde.
            lbTel4.Text = "10"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9-" And stam1a.Text <> "schrob" Then
            vb.Text = "schrob"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "10" And uitgang1a.Text = "de" Then
            ' schrob goes back to "de", so a "den" left over from kleed is wrong here.
            lbTel4.Text = "11"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "11" And pv1a.Text = "schrobde" Then
            ' schrobde is "schrob" plus "de", with no letter doubled.
            lbTel4.Text = "12"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" And pv1a.Text <> "schrobde" Then
            vb.Text = "schrobde"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "12-" And stam1a.Text = "droom" Then        '-----------------------
            ' droom starts at "12-" as the fifth lesson 2 verb, the position mis holds in lesson
            ' 1.
            lbTel4.Text = "13"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12-" And stam1a.Text <> "droom" Then
            vb.Text = "droom"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "13" And uitgang1a.Text = "de" Then
            ' droom expects the same "de" as schrob just before it, so the ending left in the box
            ' passes.
            lbTel4.Text = "14"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" And pv1a.Text = "Droomde" Then
            ' The full form is "Droomde" with a capital, while the stem was "droom". The sentence
            ' exercise expects "Droomde" as well.
            lbTel4.Text = "15"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And pv1a.Text <> "Droomde" Then
            vb.Text = "Droomde"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "15-" And stam1a.Text = "bood" Then         '----------------------
            ' bood expects "/" as ending and "Bood", capitalised, as full form.
            lbTel4.Text = "16"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15-" And stam1a.Text <> "bood" Then
            vb.Text = "bood"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "16" And uitgang1a.Text = "/" Then
            ' bood is the first lesson 2 verb whose ending is "/". A "de" left over from droom
            ' fails.
            lbTel4.Text = "17"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "17" And pv1a.Text = "Bood" Then
            ' After bood, stam1a holds "bood" and pv1a holds "Bood". They differ only in the first
            ' letter.
            lbTel4.Text = "18"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" And pv1a.Text <> "Bood" Then
            vb.Text = "Bood"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "18-" And stam1a.Text = "bleef" Then         '---------------------
            ' bleef + en = bleven. The f of the stem becomes v in the full form, and only the
            ' literal says so.
            lbTel4.Text = "19"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18-" And stam1a.Text <> "bleef" Then
            vb.Text = "bleef"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "19" And uitgang1a.Text = "en" Then
            ' bleef expects "en" after bood's "/", so the leftover ending fails.
            lbTel4.Text = "20"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "20" And pv1a.Text = "bleven" Then
            lbTel4.Text = "21"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" And pv1a.Text <> "bleven" Then
            vb.Text = "bleven"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "21-" And stam1a.Text = "vocht" Then           '-----------------
            ' vocht + en = vochten.
            lbTel4.Text = "22"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21-" And stam1a.Text <> "vocht" Then
            vb.Text = "vocht"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "22" And uitgang1a.Text = "en" Then
            ' vocht expects the same "en" as bleef, so the leftover ending passes.
            lbTel4.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "23" And pv1a.Text = "vochten" Then
            ' vochten is "vocht" plus "en", unchanged.
            lbTel4.Text = "24"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" And pv1a.Text <> "vochten" Then
            vb.Text = "vochten"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "24-" And stam1a.Text = "gaf" Then             '-----------------
            ' gaf expects "/", and the full form equals the stem.
            lbTel4.Text = "25"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24-" And stam1a.Text <> "gaf" Then
            vb.Text = "gaf"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "25" And uitgang1a.Text = "/" Then
            ' gaf expects "/" after vocht's "en".
            lbTel4.Text = "26"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "26" And pv1a.Text = "gaf" Then
            ' gaf leaves the counter at "27", the value just before sneed's "27-".
            lbTel4.Text = "27"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" And pv1a.Text <> "gaf" Then
            vb.Text = "gaf"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "27-" And stam1a.Text = "sneed" Then           '------------------
            ' sneed is judged like gaf: the stem, "/" and the same word again.
            lbTel4.Text = "28"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "27-" And stam1a.Text <> "sneed" Then
            vb.Text = "sneed"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "28" And uitgang1a.Text = "/" Then
            ' sneed is the second "/" in a row, so the "/" left from gaf passes.
            lbTel4.Text = "29"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "28" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "29" And pv1a.Text = "sneed" Then
            ' sneed ends at "30" as the tenth lesson 2 verb, as schoot did in lesson 1.
            lbTel4.Text = "30"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" And pv1a.Text <> "sneed" Then
            vb.Text = "sneed"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "30-" And stam1a.Text = "schreeuw" Then        '------------------
            ' schreeuw + den = schreeuwden.
            lbTel4.Text = "31"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "30-" And stam1a.Text <> "schreeuw" Then
            vb.Text = "schreeuw"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "31" And uitgang1a.Text = "den" Then
            ' schreeuw expects "den", so a "/" left over from sneed fails.
            lbTel4.Text = "32"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" And uitgang1a.Text <> "den" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "32" And pv1a.Text = "schreeuwden" Then
            ' schreeuwden, at eleven letters, is the longest full form in lesson 2.
            lbTel4.Text = "33"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" And pv1a.Text <> "schreeuwden" Then
            vb.Text = "schreeuwden"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "33-" And stam1a.Text = "speld" Then             '------------------------
            ' speld + de = speldde.
            lbTel4.Text = "34"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "33-" And stam1a.Text <> "speld" Then
            vb.Text = "speld"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "34" And uitgang1a.Text = "de" Then
            ' speld goes back to "de" after schreeuw's "den".
            lbTel4.Text = "35"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "34" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "35" And pv1a.Text = "speldde" Then
            ' speldde has the d of the stem and the d of "de" side by side.
            lbTel4.Text = "36"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "35" And pv1a.Text <> "speldde" Then
            vb.Text = "speldde"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "36-" And stam1a.Text = "raad" Then             '------------------------
            ' raad + de = raadde.
            lbTel4.Text = "37"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "36-" And stam1a.Text <> "raad" Then
            vb.Text = "raad"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "37" And uitgang1a.Text = "de" Then
            ' raad expects "de" like speld, so the leftover ending passes.
            lbTel4.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "37" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "38" And pv1a.Text = "raadde" Then
            ' raadde keeps the double a and adds "de".
            lbTel4.Text = "39"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "38" And pv1a.Text <> "raadde" Then
            vb.Text = "raadde"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "39-" And stam1a.Text = "luister" Then        '------------------------
            ' luister + den. The full form is expected as "Luisterden" with a capital.
            lbTel4.Text = "40"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "39-" And stam1a.Text <> "luister" Then
            vb.Text = "luister"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "40" And uitgang1a.Text = "den" Then
            ' luister expects "den" after two verbs with "de".
            lbTel4.Text = "41"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "40" And uitgang1a.Text <> "den" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "41" And pv1a.Text = "Luisterden" Then
            lbTel4.Text = "42"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" And pv1a.Text <> "Luisterden" Then
            vb.Text = "Luisterden"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "42-" And stam1a.Text = "brand" Then           '----------------------
            ' brand + den = brandden.
            lbTel4.Text = "43"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42-" And stam1a.Text <> "brand" Then
            vb.Text = "brand"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "43" And uitgang1a.Text = "den" Then
            ' brand expects "den" like luister, so the leftover ending passes.
            lbTel4.Text = "44"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "43" And uitgang1a.Text <> "den" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "44" And pv1a.Text = "brandden" Then
            ' brandden holds a double d, the d of "brand" and the d of "den".
            lbTel4.Text = "45"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "44" And pv1a.Text <> "brandden" Then
            vb.Text = "brandden"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "45-" And stam1a.Text = "zat" Then    '------------------------
            ' zat + en = zaten.
            lbTel4.Text = "46"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "45-" And stam1a.Text <> "zat" Then
            vb.Text = "zat"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "46" And uitgang1a.Text = "en" Then
            ' zat expects "en" after brand's "den".
            lbTel4.Text = "47"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "47" And pv1a.Text = "zaten" Then
            ' zaten is "zat" plus "en". The t is not doubled, and "zatten" fails.
            lbTel4.Text = "48"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "47" And pv1a.Text <> "zaten" Then
            vb.Text = "zaten"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "48-" And stam1a.Text = "vroeg" Then            '-----------------
            ' vroeg expects "/", and the full form equals the stem.
            lbTel4.Text = "49"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "48-" And stam1a.Text <> "vroeg" Then
            vb.Text = "vroeg"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "49" And uitgang1a.Text = "/" Then
            ' vroeg expects "/" after zat's "en".
            lbTel4.Text = "50"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "49" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "50" And pv1a.Text = "vroeg" Then
            ' vroeg leaves the counter at "51", just before trof's "51-".
            lbTel4.Text = "51"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "50" And pv1a.Text <> "vroeg" Then
            vb.Text = "vroeg"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "51-" And stam1a.Text = "trof" Then            '-----------------
            ' trof expects "/". The full form is expected as "Trof" with a capital.
            lbTel4.Text = "52"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51-" And stam1a.Text <> "trof" Then
            vb.Text = "trof"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "52" And uitgang1a.Text = "/" Then
            ' trof is the second "/" in a row, after vroeg.
            lbTel4.Text = "53"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "52" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "53" And pv1a.Text = "Trof" Then
            ' trof ends at "54". stam1a then holds "trof" and pv1a holds "Trof".
            lbTel4.Text = "54"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "53" And pv1a.Text <> "Trof" Then
            vb.Text = "Trof"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "54-" And stam1a.Text = "floot" Then         '------------------
            ' floot + en = floten, one o less in the full form.
            lbTel4.Text = "55"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "54-" And stam1a.Text <> "floot" Then
            vb.Text = "floot"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "55" And uitgang1a.Text = "en" Then
            ' floot expects "en" after trof's "/".
            lbTel4.Text = "56"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "55" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "56" And pv1a.Text = "floten" Then
            ' floten drops one o of "floot", six letters against the stem's five.
            lbTel4.Text = "57"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "56" And pv1a.Text <> "floten" Then
            vb.Text = "floten"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "57-" And stam1a.Text = "trad" Then        '------------------
            ' trad + en = traden. This is the last verb of lesson 2, and lbTel4 ends at "60".
            lbTel4.Text = "58"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "57-" And stam1a.Text <> "trad" Then
            vb.Text = "trad"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "58" And uitgang1a.Text = "en" Then
            ' trad expects the same "en" as floot, so the leftover ending passes.
            lbTel4.Text = "59"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "58" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "59" And pv1a.Text = "traden" Then
            ' With lbTel3 and lbTel4 both at "60", every lesson 1 and lesson 2 test fails, and
            ' clicks reach the lbTel5 tests.
            lbTel4.Text = "60"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "59" And pv1a.Text <> "traden" Then
            vb.Text = "traden"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '----PV LES3---------------------------------------------------------------------------------
        ElseIf lbTel5.Text = "1" And stam1a.Text = "ontdek" Then
            ' Lesson 3 uses lbTel5 with the same numbering. It is reached only when neither the
            ' lbTel3 nor the lbTel4 tests matched.
            lbTel5.Text = "1-"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" And stam1a.Text <> "ontdek" Then
            ' Trace for ontdek: the stem turns "1" into "1-", the ending turns it into "2", the
            ' full form into "3". A wrong click at any of these steps keeps the value and checks
            ' the same field again.
            vb.Text = "ontdek"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "1-" And uitgang1a.Text = "te" Then
            ' ontdek + te = ontdekte.
            lbTel5.Text = "2"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1-" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "2" And pv1a.Text = "ontdekte" Then
            ' ontdekte is "ontdek" plus "te", eight letters.
            lbTel5.Text = "3"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" And pv1a.Text <> "ontdekte" Then
            vb.Text = "ontdekte"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "3-" And stam1a.Text = "verplicht" Then        '----------------------
            ' verplicht + te = verplichtte.
            lbTel5.Text = "4"
            ' verplicht is the second lesson 3 verb and sits at "3-", like haast and land.
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3-" And stam1a.Text <> "verplicht" Then
            vb.Text = "verplicht"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "4" And uitgang1a.Text = "te" Then
            lbTel5.Text = "5"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "5" And pv1a.Text = "verplichtte" Then
            ' verplichtte keeps the stem's t before "te", eleven letters.
            lbTel5.Text = "6"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" And pv1a.Text <> "verplichtte" Then
            vb.Text = "verplichtte"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "6-" And stam1a.Text = "vergis" Then           '-----------------
            ' vergis + te = vergiste, with a single s.
            lbTel5.Text = "7"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6-" And stam1a.Text <> "vergis" Then
            vb.Text = "vergis"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "7" And uitgang1a.Text = "te" Then
            ' vergis expects the same "te" as verplicht, so the leftover ending passes.
            lbTel5.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "8" And pv1a.Text = "vergiste" Then
            ' vergiste is "vergis" plus "te", with a single s.
            lbTel5.Text = "9"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8" And pv1a.Text <> "vergiste" Then
            vb.Text = "vergiste"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "9-" And stam1a.Text = "vergroot" Then        '-------------------------
            ' vergroot + ten = vergrootten. The counter goes from "9-" to "10".
            lbTel5.Text = "10"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9-" And stam1a.Text <> "vergroot" Then
            vb.Text = "vergroot"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "10" And uitgang1a.Text = "ten" Then
            ' vergroot expects "ten" after two "te" endings, so a leftover "te" fails.
            lbTel5.Text = "11"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10" And uitgang1a.Text <> "ten" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "11" And pv1a.Text = "vergrootten" Then
            ' vergrootten keeps the double o and the t of the stem, eleven letters.
            lbTel5.Text = "12"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" And pv1a.Text <> "vergrootten" Then
            vb.Text = "vergrootten"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "12-" And stam1a.Text = "misluk" Then            '-----------------
            ' misluk + ten = mislukten.
            lbTel5.Text = "13"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12-" And stam1a.Text <> "misluk" Then
            vb.Text = "misluk"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "13" And uitgang1a.Text = "ten" Then
            ' misluk is the second "ten" in a row, so vergroot's leftover ending passes.
            lbTel5.Text = "14"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" And uitgang1a.Text <> "ten" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" And pv1a.Text = "mislukten" Then
            ' mislukten is "misluk" plus "ten".
            lbTel5.Text = "15"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" And pv1a.Text <> "mislukten" Then
            vb.Text = "mislukten"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "15-" And stam1a.Text = "overtrad" Then       '--------------
            ' overtrad expects "/", and the full form equals the stem.
            lbTel5.Text = "16"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15-" And stam1a.Text <> "overtrad" Then
            vb.Text = "overtrad"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "16" And uitgang1a.Text = "/" Then
            ' overtrad expects "/" after misluk's "ten".
            lbTel5.Text = "17"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "17" And pv1a.Text = "overtrad" Then
            ' When overtrad is done, stam1a and pv1a hold the same word.
            lbTel5.Text = "18"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" And pv1a.Text <> "overtrad" Then
            vb.Text = "overtrad"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "18-" And stam1a.Text = "overwon" Then       '--------------
            ' overwon + en gives "Overwonnen", capitalised, with the n doubled.
            lbTel5.Text = "19"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18-" And stam1a.Text <> "overwon" Then
            vb.Text = "overwon"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "19" And uitgang1a.Text = "en" Then
            ' overwon expects "en" after overtrad's "/".
            lbTel5.Text = "20"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "20" And pv1a.Text = "Overwonnen" Then
            lbTel5.Text = "21"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" And pv1a.Text <> "Overwonnen" Then
            vb.Text = "Overwonnen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "21-" And stam1a.Text = "besloot" Then         '----------------------
            ' besloot + en = besloten.
            lbTel5.Text = "22"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21-" And stam1a.Text <> "besloot" Then
            vb.Text = "besloot"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "22" And uitgang1a.Text = "en" Then
            ' besloot expects the same "en" as overwon.
            lbTel5.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "23" And pv1a.Text = "besloten" Then
            ' besloten drops one o of "besloot", as floot became floten in lesson 2.
            lbTel5.Text = "24"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" And pv1a.Text <> "besloten" Then
            vb.Text = "besloten"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "24-" And stam1a.Text = "versprak" Then         '------------------------
            ' versprak expects "/", and the full form equals the stem.
            lbTel5.Text = "25"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "24-" And stam1a.Text <> "versprak" Then
            vb.Text = "versprak"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "25" And uitgang1a.Text = "/" Then
            ' versprak expects "/" after besloot's "en".
            lbTel5.Text = "26"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "25" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "26" And pv1a.Text = "versprak" Then
            ' versprak ends at "27" with the same word in stam1a and pv1a.
            lbTel5.Text = "27"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" And pv1a.Text <> "versprak" Then
            vb.Text = "versprak"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "27-" And stam1a.Text = "genoot" Then      '--------------------------
            ' genoot + en = genoten.
            lbTel5.Text = "28"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "27-" And stam1a.Text <> "genoot" Then
            vb.Text = "genoot"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "28" And uitgang1a.Text = "en" Then
            ' genoot expects "en" after versprak's "/".
            lbTel5.Text = "29"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "28" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "29" And pv1a.Text = "genoten" Then
            ' genoot ends at "30" as the tenth lesson 3 verb, as schoot and sneed did in lessons 1
            ' and 2.
            lbTel5.Text = "30"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "29" And pv1a.Text <> "genoten" Then
            vb.Text = "genoten"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "30-" And stam1a.Text = "beticht" Then      ''------------------------
            ' beticht + te = betichtte.
            lbTel5.Text = "31"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "30-" And stam1a.Text <> "beticht" Then
            vb.Text = "beticht"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "31" And uitgang1a.Text = "te" Then
            ' beticht expects "te" after genoot's "en".
            lbTel5.Text = "32"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "31" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "32" And pv1a.Text = "betichtte" Then
            ' betichtte keeps both t's.
            lbTel5.Text = "33"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "32" And pv1a.Text <> "betichtte" Then
            vb.Text = "betichtte"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "33-" And stam1a.Text = "verwittig" Then     '-------------------------
            ' verwittig + de gives "Verwittigde" with a capital.
            lbTel5.Text = "34"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "33-" And stam1a.Text <> "verwittig" Then
            vb.Text = "verwittig"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "34" And uitgang1a.Text = "de" Then
            ' verwittig expects "de" after beticht's "te".
            lbTel5.Text = "35"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "34" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "35" And pv1a.Text = "Verwittigde" Then
            lbTel5.Text = "36"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" And pv1a.Text <> "Verwittigde" Then
            vb.Text = "Verwittigde"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "36-" And stam1a.Text = "ontmoet" Then      '-------------------------
            ' ontmoet + ten = ontmoetten.
            lbTel5.Text = "37"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "36-" And stam1a.Text <> "ontmoet" Then
            vb.Text = "ontmoet"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "37" And uitgang1a.Text = "ten" Then
            ' ontmoet expects "ten" after verwittig's "de".
            lbTel5.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "37" And uitgang1a.Text <> "ten" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "38" And pv1a.Text = "ontmoetten" Then
            ' ontmoetten keeps the stem's t and adds "ten", ten letters.
            lbTel5.Text = "39"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "38" And pv1a.Text <> "ontmoetten" Then
            vb.Text = "ontmoetten"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "39-" And stam1a.Text = "bedoel" Then       '-------------------------------
            ' bedoel + den = bedoelden.
            lbTel5.Text = "40"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "39-" And stam1a.Text <> "bedoel" Then
            vb.Text = "bedoel"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "40" And uitgang1a.Text = "den" Then
            ' bedoel expects "den" after ontmoet's "ten".
            lbTel5.Text = "41"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "40" And uitgang1a.Text <> "den" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "41" And pv1a.Text = "bedoelden" Then
            ' bedoelden is "bedoel" plus "den".
            lbTel5.Text = "42"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "41" And pv1a.Text <> "bedoelden" Then
            vb.Text = "bedoelden"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "42-" And stam1a.Text = "verwacht" Then      '--------------------
            ' verwacht + te = verwachtte.
            lbTel5.Text = "43"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "42-" And stam1a.Text <> "verwacht" Then
            vb.Text = "verwacht"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "43" And uitgang1a.Text = "te" Then
            ' verwacht expects "te" after bedoel's "den".
            lbTel5.Text = "44"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "43" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "44" And pv1a.Text = "verwachtte" Then
            ' verwachtte keeps both t's, as wachtte did in lesson 1.
            lbTel5.Text = "45"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "44" And pv1a.Text <> "verwachtte" Then
            vb.Text = "verwachtte"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "45-" And stam1a.Text = "begoot" Then       '--------------------
            ' begoot expects "/", and the full form equals the stem.
            lbTel5.Text = "46"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "45-" And stam1a.Text <> "begoot" Then
            vb.Text = "begoot"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "46" And uitgang1a.Text = "/" Then
            ' begoot expects "/" after verwacht's "te".
            lbTel5.Text = "47"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "46" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "47" And pv1a.Text = "begoot" Then
            ' begoot ends at "48" with the same word in stam1a and pv1a.
            lbTel5.Text = "48"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "47" And pv1a.Text <> "begoot" Then
            vb.Text = "begoot"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "48-" And stam1a.Text = "verbond" Then       '--------------------
            ' verbond expects "/", and the full form equals the stem.
            lbTel5.Text = "49"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "48-" And stam1a.Text <> "verbond" Then
            vb.Text = "verbond"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "49" And uitgang1a.Text = "/" Then
            ' verbond is the second "/" in a row, so begoot's leftover ending passes.
            lbTel5.Text = "50"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "49" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "50" And pv1a.Text = "verbond" Then
            ' verbond leaves the counter at "51", just before verkoos at "51-".
            lbTel5.Text = "51"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "50" And pv1a.Text <> "verbond" Then
            vb.Text = "verbond"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "51-" And stam1a.Text = "verkoos" Then       '--------------------
            ' verkoos + en = verkozen. The s becomes z in the full form.
            lbTel5.Text = "52"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "51-" And stam1a.Text <> "verkoos" Then
            vb.Text = "verkoos"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "52" And uitgang1a.Text = "en" Then
            ' verkoos expects "en" after verbond's "/".
            lbTel5.Text = "53"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "52" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "53" And pv1a.Text = "verkozen" Then
            ' verkozen also has one o fewer than "verkoos".
            lbTel5.Text = "54"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "53" And pv1a.Text <> "verkozen" Then
            vb.Text = "verkozen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "54-" And stam1a.Text = "verzond" Then       '--------------------
            ' verzond + en = verzonden.
            lbTel5.Text = "55"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "54-" And stam1a.Text <> "verzond" Then
            vb.Text = "verzond"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "55" And uitgang1a.Text = "en" Then
            ' verzond expects the same "en" as verkoos.
            lbTel5.Text = "56"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "55" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "56" And pv1a.Text = "verzonden" Then
            ' verzonden is "verzond" plus "en".
            lbTel5.Text = "57"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "56" And pv1a.Text <> "verzonden" Then
            vb.Text = "verzonden"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "57-" And stam1a.Text = "verdween" Then       '---------------------------
            ' verdween + en = verdwenen. This is the last verb of lesson 3, and lbTel5 ends at
            ' "60".
            lbTel5.Text = "58"
            vb.Text = ""
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "57-" And stam1a.Text <> "verdween" Then
            vb.Text = "verdween"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "58" And uitgang1a.Text = "en" Then
            ' verdween expects the same "en" as verzond.
            lbTel5.Text = "59"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "58" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "59" And pv1a.Text = "verdwenen" Then
            ' With lbTel3, lbTel4 and lbTel5 all at "60", every lesson test fails, and clicks
            ' reach the sentence tests.
            lbTel5.Text = "60"
            vb.Text = ""
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "59" And pv1a.Text <> "verdwenen" Then
            ' This is the last place vb is written. The sentence exercise below shows its hints in
            ' pv0 to pv3 only.
            vb.Text = "verdwenen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '----LES4------------------------------------------------------------------------------------
        ElseIf lbTel6.Text = "1" And tb1.Text = "raakten" Then
            ' Sentence exercise. One box per sentence, tb1 to tb10, judged through lbTel6 and then
            ' lbTel7. Counter value n checks box n on the first page. The second page reuses tb1
            ' to tb10 for "11-" to "20", and the third for "21-" to "30". For example, "14" checks
            ' tb4 and "20" checks tb10. A correct answer only moves the counter on and shows a
            ' tick. The box colour is not set, so a box that turned blue after a wrong try stays
            ' blue.
            lbTel6.Text = "2"
            ' In this group, odd boxes show goed1 and even boxes show goed2. The first box of the
            ' second and third pages shows goed2.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" And tb1.Text <> "raakten" And tb1.Text <> "" Then
            ' The wrong branch also needs tb1 to be non-empty. With an empty box neither test for
            ' "1" matches, so nothing is judged in this group and the chain goes on to the lbTel7
            ' tests. The counter stays at "1", so the same sentence is asked again.
            pv1.Text = "raak"
            ' pv1, pv2 and pv3 are written in every wrong branch of this group. A letter left by
            ' an earlier sentence therefore never stays in these three. pv2 only holds text where
            ' a consonant is added, as in wonnen.
            pv2.Text = ""
            ' "raak" in pv1, an empty pv2 and "ten" in pv3, read together, spell "raakten".
            pv3.Text = "ten"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "2" And tb2.Text = "haastten" Then
            ' Right answers write none of pv0 to pv3, so a hint from a wrong try on sentence 1
            ' stays on screen while sentence 2 is asked.
            lbTel6.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" And tb2.Text <> "haastten" And tb2.Text <> "" Then
            ' The hint for sentence 2 is "haast" with "ten", which spells "haastten" as in lesson
            ' 1.
            pv1.Text = "haast"
            pv2.Text = ""
            pv3.Text = "ten"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "3" And tb3.Text = "zuchtte" Then
            lbTel6.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" And tb3.Text <> "zuchtte" And tb3.Text <> "" Then
            pv1.Text = "zucht"
            pv2.Text = ""
            ' "zucht" and "te" spell "zuchtte".
            pv3.Text = "te"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "4" And tb4.Text = "snapte" Then
            lbTel6.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" And tb4.Text <> "snapte" And tb4.Text <> "" Then
            pv1.Text = "snap"
            pv2.Text = ""
            pv3.Text = "te"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "5" And tb5.Text = "misten" Then
            ' tb5 is judged only while lbTel6 holds "5". Text already typed in tb6 to tb10 is left
            ' alone until its turn.
            lbTel6.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" And tb5.Text <> "misten" And tb5.Text <> "" Then
            pv1.Text = "mis"
            pv2.Text = ""
            pv3.Text = "ten"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "6" And tb6.Text = "Vond" Then
            ' Vond needs its capital here too, the same literal as at lbTel3 "17" in lesson 1.
            lbTel6.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" And tb6.Text <> "Vond" And tb6.Text <> "" Then
            ' pv0 gets the vowel "o", and pv1 the stem "V(i)nd" with the vowel to replace in
            ' brackets. pv3 is empty because there is no ending. Putting "o" in place of "(i)"
            ' gives "Vond".
            pv0.Text = "o"
            pv1.Text = "V(i)nd"
            pv2.Text = ""
            pv3.Text = ""
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "7" And tb7.Text = "zong" Then
            ' zong answers sentence 7. lbTel6 moves to "8", and goed1 shows, as for the other odd
            ' boxes.
            lbTel6.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" And tb7.Text <> "zong" And tb7.Text <> "" Then
            ' "z(i)ng" with "o" in place of "(i)" gives "zong".
            pv0.Text = "o"
            pv1.Text = "z(i)ng"
            pv2.Text = ""
            pv3.Text = ""
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "8" And tb8.Text = "keken" Then
            lbTel6.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" And tb8.Text <> "keken" And tb8.Text <> "" Then
            ' "k(ij)k" with "e", plus ending "en", gives "keken".
            pv0.Text = "e"
            pv1.Text = "k(ij)k"
            pv2.Text = ""
            pv3.Text = "en"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "9" And tb9.Text = "leden" Then
            lbTel6.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" And tb9.Text <> "leden" And tb9.Text <> "" Then
            ' "l(ij)d" with "e", plus "en", gives "leden".
            pv0.Text = "e"
            pv1.Text = "l(ij)d"
            pv2.Text = ""
            pv3.Text = "en"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "10" And tb10.Text = "schoten" Then
            ' lbTel6 now reads "11", and no lbTel6 test uses that value. Clicks go on to the
            ' lbTel7 tests: if lbTel7 already holds "1", tb1 is judged against "schreeuwden"
            ' there.
            lbTel6.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" And tb10.Text <> "schoten" And tb10.Text <> "" Then
            ' "sch(ie)t" with "o", plus "en", gives "schoten".
            pv0.Text = "o"
            pv1.Text = "sch(ie)t"
            pv2.Text = ""
            pv3.Text = "en"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "11-" And tb1.Text = "wachtte" Then
            ' The sentence answers are the full forms of lessons 1 to 3 in the same order. lbTel6
            ' 1 to 20 are the twenty lesson 1 verbs, lbTel6 21 to 30 and lbTel7 1 to 10 are the
            ' lesson 2 verbs, and lbTel7 11 to 30 are the lesson 3 verbs. The literals match
            ' exactly, capitals included, so a changed verb must be changed in both places.
            lbTel6.Text = "12"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11-" And tb1.Text <> "wachtte" And tb1.Text <> "" Then
            ' pv0 is not written here, so an "o" left by a wrong schoten on sentence 10 still
            ' shows beside "wacht" and "te".
            pv1.Text = "wacht"
            pv2.Text = ""
            pv3.Text = "te"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "12" And tb2.Text = "werkte" Then
            ' werkte is checked in tb2, the second box of the second page, at "12".
            lbTel6.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" And tb2.Text <> "werkte" And tb2.Text <> "" Then
            pv1.Text = "werk"
            pv2.Text = ""
            pv3.Text = "te"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "13" And tb3.Text = "smaakte" Then
            lbTel6.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" And tb3.Text <> "smaakte" And tb3.Text <> "" Then
            pv1.Text = "smaak"
            pv2.Text = ""
            pv3.Text = "te"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "14" And tb4.Text = "rustten" Then
            lbTel6.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" And tb4.Text <> "rustten" And tb4.Text <> "" Then
            ' "rust" and "ten" spell "rustten".
            pv1.Text = "rust"
            pv2.Text = ""
            pv3.Text = "ten"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "15" And tb5.Text = "kostte" Then
            ' kostte at "15" is checked in tb5, the fifth box of the second page.
            lbTel6.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" And tb5.Text <> "kostte" And tb5.Text <> "" Then
            pv1.Text = "kost"
            pv2.Text = ""
            pv3.Text = "te"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "16" And tb6.Text = "zwierf" Then
            ' zwierf at "16" uses tb6, the box that held Vond on the first page.
            lbTel6.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" And tb6.Text <> "zwierf" And tb6.Text <> "" Then
            ' "zw(e)rf" with "ie" gives "zwierf".
            pv0.Text = "ie"
            pv1.Text = "zw(e)rf"
            pv2.Text = ""
            pv3.Text = ""
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "17" And tb7.Text = "sloot" Then
            lbTel6.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" And tb7.Text <> "sloot" And tb7.Text <> "" Then
            ' "sl(ui)t" with "oo" gives "sloot".
            pv0.Text = "oo"
            pv1.Text = "sl(ui)t"
            pv2.Text = ""
            pv3.Text = ""
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "18" And tb8.Text = "wierpen" Then
            lbTel6.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" And tb8.Text <> "wierpen" And tb8.Text <> "" Then
            ' "w(e)rp" with "ie", plus "en", gives "wierpen".
            pv0.Text = "ie"
            pv1.Text = "w(e)rp"
            pv2.Text = ""
            pv3.Text = "en"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "19" And tb9.Text = "at" Then
            ' at at "19" is checked in tb9. A blank tb9 judges nothing in this group.
            lbTel6.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" And tb9.Text <> "at" And tb9.Text <> "" Then
            ' "(ee)t" with "a" gives "at". Here the whole vowel sits in brackets.
            pv0.Text = "a"
            pv1.Text = "(ee)t"
            pv2.Text = ""
            pv3.Text = ""
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "20" And tb10.Text = "wonnen" Then
            ' lbTel6 now reads "21", which no lbTel6 test uses, just as "11" before. The third
            ' page starts only at "21-".
            lbTel6.Text = "21"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" And tb10.Text <> "wonnen" And tb10.Text <> "" Then
            ' "w(i)n" with "o", then pv2 "n" and pv3 "en", gives "wonnen". This is where pv2 holds
            ' a letter.
            pv0.Text = "o"
            pv1.Text = "w(i)n"
            pv2.Text = "n"
            pv3.Text = "en"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "21-" And tb1.Text = "deelde" Then
            ' This is the first box of the third page. Like the first box of the second page at
            ' "11-", it shows goed2.
            lbTel6.Text = "22"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21-" And tb1.Text <> "deelde" And tb1.Text <> "" Then
            ' This branch and the one for betichtte blank pv0. The other weak-verb branches of the
            ' sentence exercise leave pv0 as it is.
            pv0.Text = ""
            pv1.Text = "deel"
            pv2.Text = ""
            pv3.Text = "de"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "22" And tb2.Text = "landde" Then
            lbTel6.Text = "23"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" And tb2.Text <> "landde" And tb2.Text <> "" Then
            ' "land" and "de" spell "landde".
            pv1.Text = "land"
            pv2.Text = ""
            pv3.Text = "de"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "23" And tb3.Text = "kleedden" Then
            lbTel6.Text = "24"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" And tb3.Text <> "kleedden" And tb3.Text <> "" Then
            ' "kleed" and "den" spell "kleedden". The doubled d comes from joining the two parts.
            pv1.Text = "kleed"
            pv2.Text = ""
            pv3.Text = "den"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "24" And tb4.Text = "schrobde" Then
            lbTel6.Text = "25"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "24" And tb4.Text <> "schrobde" And tb4.Text <> "" Then
            ' "schrob" and "de" spell "schrobde".
            pv1.Text = "schrob"
            pv2.Text = ""
            pv3.Text = "de"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "25" And tb5.Text = "Droomde" Then
            lbTel6.Text = "26"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "25" And tb5.Text <> "Droomde" And tb5.Text <> "" Then
            ' pv1 is capitalised, so "Droom" and "de" spell the expected "Droomde" exactly.
            pv1.Text = "Droom"
            pv2.Text = ""
            pv3.Text = "de"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "26" And tb6.Text = "Bood" Then
            lbTel6.Text = "27"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "26" And tb6.Text <> "Bood" And tb6.Text <> "" Then
            ' "B(ie)d" with "oo" gives "Bood". pv1 is capitalised to match the expected answer.
            pv0.Text = "oo"
            pv1.Text = "B(ie)d"
            pv2.Text = ""
            pv3.Text = ""
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "27" And tb7.Text = "bleven" Then
            lbTel6.Text = "28"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "27" And tb7.Text <> "bleven" And tb7.Text <> "" Then
            ' "bl(ij)v" with "e", plus "en", gives "bleven".
            pv0.Text = "e"
            pv1.Text = "bl(ij)v"
            pv2.Text = ""
            pv3.Text = "en"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "28" And tb8.Text = "vochten" Then
            lbTel6.Text = "29"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" And tb8.Text <> "vochten" And tb8.Text <> "" Then
            ' "v(e)cht" with "o" in place of "(e)", plus "en", gives "vochten".
            pv0.Text = "o"
            pv1.Text = "v(e)cht"
            pv2.Text = ""
            pv3.Text = "en"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "29" And tb9.Text = "gaf" Then
            lbTel6.Text = "30"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "29" And tb9.Text <> "gaf" And tb9.Text <> "" Then
            ' "g(ee)(v)" has two bracketed parts. With "a" for "(ee)" and pv2 "f" for "(v)" it
            ' gives "gaf".
            pv0.Text = "a"
            pv1.Text = "g(ee)(v)"
            pv2.Text = "f"
            pv3.Text = ""
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "30" And tb10.Text = "sneed" Then
            lbTel6.Text = "31"
            ' infinitief is cleared after the tenth sentence of the third page, when lbTel6 goes
            ' from "30" to "31". No test uses "31", so from then on clicks are handled by the
            ' lbTel7 group.
            infinitief.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "30" And tb10.Text <> "sneed" And tb10.Text <> "" Then
            ' "sn(ij)d" with "ee" gives "sneed".
            pv0.Text = "ee"
            pv1.Text = "sn(ij)d"
            pv2.Text = ""
            pv3.Text = ""
            ' A wrong sneed keeps lbTel6 at "30", so infinitief keeps its text until tb10 is
            ' right.
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "1" And tb1.Text = "schreeuwden" Then
            ' The lbTel7 group repeats the lbTel6 layout: boxes tb1 to tb10 per page and pages
            ' starting at "1", "11-" and "21-". It is reached only when no lbTel6 test matched,
            ' for example once lbTel6 holds "31".
            lbTel7.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "1" And tb1.Text <> "schreeuwden" And tb1.Text <> "" Then
            ' The lbTel7 wrong branches write the same pv fields, so the last hint from the lbTel6
            ' pages is replaced here.
            pv1.Text = "schreeuw"
            pv2.Text = ""
            pv3.Text = "den"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "2" And tb2.Text = "speldde" Then
            lbTel7.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "2" And tb2.Text <> "speldde" And tb2.Text <> "" Then
            pv1.Text = "speld"
            pv2.Text = ""
            pv3.Text = "de"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "3" And tb3.Text = "raadde" Then
            lbTel7.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" And tb3.Text <> "raadde" And tb3.Text <> "" Then
            pv1.Text = "raad"
            pv2.Text = ""
            pv3.Text = "de"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "4" And tb4.Text = "Luisterden" Then
            lbTel7.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" And tb4.Text <> "Luisterden" And tb4.Text <> "" Then
            ' pv1 is capitalised, so "Luister" and "den" spell the expected "Luisterden".
            pv1.Text = "Luister"
            pv2.Text = ""
            pv3.Text = "den"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "5" And tb5.Text = "brandden" Then
            lbTel7.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" And tb5.Text <> "brandden" And tb5.Text <> "" Then
            pv1.Text = "brand"
            pv2.Text = ""
            pv3.Text = "den"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "6" And tb6.Text = "zaten" Then
            lbTel7.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" And tb6.Text <> "zaten" And tb6.Text <> "" Then
            ' "z(i)t" with "a", plus "en", gives "zaten".
            pv0.Text = "a"
            pv1.Text = "z(i)t"
            pv2.Text = ""
            pv3.Text = "en"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "7" And tb7.Text = "vroeg" Then
            lbTel7.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" And tb7.Text <> "vroeg" And tb7.Text <> "" Then
            ' "vr(aa)g" with "oe" gives "vroeg".
            pv0.Text = "oe"
            pv1.Text = "vr(aa)g"
            pv2.Text = ""
            pv3.Text = ""
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "8" And tb8.Text = "Trof" Then
            lbTel7.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8" And tb8.Text <> "Trof" And tb8.Text <> "" Then
            ' "Tr(e)f" with "o" gives "Trof".
            pv0.Text = "o"
            pv1.Text = "Tr(e)f"
            pv2.Text = ""
            pv3.Text = ""
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "9" And tb9.Text = "floten" Then
            lbTel7.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9" And tb9.Text <> "floten" And tb9.Text <> "" Then
            ' "fl(ui)t" with "o", plus "en", gives "floten".
            pv0.Text = "o"
            pv1.Text = "fl(ui)t"
            pv2.Text = ""
            pv3.Text = "en"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "10" And tb10.Text = "traden" Then
            ' lbTel7 now reads "11". If lbTel6 is past "30", no test in any group matches, so
            ' clicks judge nothing.
            lbTel7.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" And tb10.Text <> "traden" And tb10.Text <> "" Then
            ' "tr(ee)d" with "a", plus "en", gives "traden".
            pv0.Text = "a"
            pv1.Text = "tr(ee)d"
            pv2.Text = ""
            pv3.Text = "en"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "11-" And tb1.Text = "ontdekte" Then
            lbTel7.Text = "12"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11-" And tb1.Text <> "ontdekte" And tb1.Text <> "" Then
            ' "ontdek" and "te" spell "ontdekte".
            pv1.Text = "ontdek"
            pv2.Text = ""
            pv3.Text = "te"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "12" And tb2.Text = "verplichtte" Then
            lbTel7.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" And tb2.Text <> "verplichtte" And tb2.Text <> "" Then
            ' "verplicht" and "te" spell "verplichtte".
            pv1.Text = "verplicht"
            pv2.Text = ""
            pv3.Text = "te"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "13" And tb3.Text = "vergiste" Then
            lbTel7.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" And tb3.Text <> "vergiste" And tb3.Text <> "" Then
            pv1.Text = "vergis"
            pv2.Text = ""
            pv3.Text = "te"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "14" And tb4.Text = "vergrootten" Then
            lbTel7.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" And tb4.Text <> "vergrootten" And tb4.Text <> "" Then
            ' "vergroot" and "ten" spell "vergrootten".
            pv1.Text = "vergroot"
            pv2.Text = ""
            pv3.Text = "ten"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "15" And tb5.Text = "mislukten" Then
            lbTel7.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" And tb5.Text <> "mislukten" And tb5.Text <> "" Then
            pv1.Text = "misluk"
            pv2.Text = ""
            pv3.Text = "ten"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "16" And tb6.Text = "overtrad" Then
            lbTel7.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" And tb6.Text <> "overtrad" And tb6.Text <> "" Then
            ' "overtr(ee)d" with "a" in place of "(ee)" gives "overtrad".
            pv0.Text = "a"
            pv1.Text = "overtr(ee)d"
            pv2.Text = ""
            pv3.Text = ""
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "17" And tb7.Text = "Overwonnen" Then
            lbTel7.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" And tb7.Text <> "Overwonnen" And tb7.Text <> "" Then
            ' "Overw(i)n" with "o", then "n" and "en", gives "Overwonnen".
            pv0.Text = "o"
            pv1.Text = "Overw(i)n"
            pv2.Text = "n"
            pv3.Text = "en"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "18" And tb8.Text = "besloten" Then
            lbTel7.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" And tb8.Text <> "besloten" And tb8.Text <> "" Then
            ' "besl(ui)t" with "o", plus "en", gives "besloten".
            pv0.Text = "o"
            pv1.Text = "besl(ui)t"
            pv2.Text = ""
            pv3.Text = "en"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "19" And tb9.Text = "versprak" Then
            lbTel7.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" And tb9.Text <> "versprak" And tb9.Text <> "" Then
            pv0.Text = "a"
            ' "verspr(ee)k" with "a" gives "versprak".
            pv1.Text = "verspr(ee)k"
            pv2.Text = ""
            pv3.Text = ""
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "20" And tb10.Text = "genoten" Then
            ' lbTel7 now reads "21". No test matches until it reads "21-" for the third page.
            lbTel7.Text = "21"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" And tb10.Text <> "genoten" And tb10.Text <> "" Then
            ' "gen(ie)t" with "o", plus "en", gives "genoten".
            pv0.Text = "o"
            pv1.Text = "gen(ie)t"
            pv2.Text = ""
            pv3.Text = "en"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "21-" And tb1.Text = "betichtte" Then
            lbTel7.Text = "22"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "21-" And tb1.Text <> "betichtte" And tb1.Text <> "" Then
            ' With pv0 blanked, an "o" left by a wrong genoten does not stay beside "beticht" and
            ' "te".
            pv0.Text = ""
            pv1.Text = "beticht"
            pv2.Text = ""
            pv3.Text = "te"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "22" And tb2.Text = "Verwittigde" Then
            lbTel7.Text = "23"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "22" And tb2.Text <> "Verwittigde" And tb2.Text <> "" Then
            ' pv1 is capitalised, so "Verwittig" and "de" spell the expected "Verwittigde".
            pv1.Text = "Verwittig"
            pv2.Text = ""
            pv3.Text = "de"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "23" And tb3.Text = "ontmoetten" Then
            lbTel7.Text = "24"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "23" And tb3.Text <> "ontmoetten" And tb3.Text <> "" Then
            ' "ontmoet" and "ten" spell "ontmoetten".
            pv1.Text = "ontmoet"
            pv2.Text = ""
            pv3.Text = "ten"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "24" And tb4.Text = "bedoelden" Then
            lbTel7.Text = "25"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "24" And tb4.Text <> "bedoelden" And tb4.Text <> "" Then
            ' "bedoel" and "den" spell "bedoelden".
            pv1.Text = "bedoel"
            pv2.Text = ""
            pv3.Text = "den"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "25" And tb5.Text = "verwachtte" Then
            lbTel7.Text = "26"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "25" And tb5.Text <> "verwachtte" And tb5.Text <> "" Then
            ' "verwacht" and "te" spell "verwachtte".
            pv1.Text = "verwacht"
            pv2.Text = ""
            pv3.Text = "te"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "26" And tb6.Text = "begoot" Then
            lbTel7.Text = "27"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "26" And tb6.Text <> "begoot" And tb6.Text <> "" Then
            ' "beg(ie)t" with "oo" gives "begoot".
            pv0.Text = "oo"
            pv1.Text = "beg(ie)t"
            pv2.Text = ""
            pv3.Text = ""
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "27" And tb7.Text = "verbond" Then
            lbTel7.Text = "28"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "27" And tb7.Text <> "verbond" And tb7.Text <> "" Then
            ' "verb(i)nd" with "o" gives "verbond".
            pv0.Text = "o"
            pv1.Text = "verb(i)nd"
            pv2.Text = ""
            pv3.Text = ""
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "28" And tb8.Text = "verkozen" Then
            lbTel7.Text = "29"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "28" And tb8.Text <> "verkozen" And tb8.Text <> "" Then
            pv0.Text = "o"
            ' "verk(ie)z" with "o", plus "en", gives "verkozen".
            pv1.Text = "verk(ie)z"
            pv2.Text = ""
            pv3.Text = "en"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "29" And tb9.Text = "verzonden" Then
            lbTel7.Text = "30"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "29" And tb9.Text <> "verzonden" And tb9.Text <> "" Then
            ' "verz(e)nd" with "o", plus "en", gives "verzonden".
            pv0.Text = "o"
            pv1.Text = "verz(e)nd"
            pv2.Text = ""
            pv3.Text = "en"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "30" And tb10.Text = "verdwenen" Then
            lbTel7.Text = "31"
            ' infinitief is cleared after the last sentence, and lbTel7 moves to "31". No test
            ' uses "31", so later clicks are not judged here.
            infinitief.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "30" And tb10.Text <> "verdwenen" And tb10.Text <> "" Then
            ' "verdw(ij)n" with "e", plus "en", gives "verdwenen".
            pv0.Text = "e"
            pv1.Text = "verdw(ij)n"
            pv2.Text = ""
            pv3.Text = "en"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            ' This is the last branch of the chain. A click with every counter at a value no test
            ' uses, such as lbTel7 at "31", runs only the Timer80 line at the top.
            foutx.Visible = True
        End If
    End Sub
End Class
