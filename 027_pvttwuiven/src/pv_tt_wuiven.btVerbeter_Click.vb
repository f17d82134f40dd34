' Grades a Dutch verb-spelling drill one button click at a time, and keeps its progress only in
' the text of three counter labels. The two step-by-step exercises read the stem, the ending and
' the finite verb from five boxes they share, and compare each with a fixed string. The whole-word
' exercise reads one box per verb instead. A match moves the matching counter on and colours the
' box, a mismatch colours it LightSkyBlue, and either outcome shows marker controls after Timer80
' has been enabled. Each verb after the first is only graded once its counter text carries a
' trailing dash, and the handler itself never writes one.
Imports System.Data.SqlServerCe

Partial Public Class pv_tt_wuiven
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler grades three exercises in turn, each tracked by the text of a counter label:
    ''' lbTel2 and lbTel3 for the step-by-step verbs, lbTel4 for the whole-word boxes. Each click
    ''' runs through one If/ElseIf chain, and only the first branch whose condition holds is acted
    ''' on. So a click grades exactly one step or does nothing.
    ''' </summary>
    Private Sub btVerbeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerbeter.Click
        ' The timer is switched on before any test. It therefore runs after every click, including
        ' a click that matches no branch, such as a blank box in the lbTel4 chain.
        Timer80.Enabled = True
        ' The lbTel2 tests come first, then lbTel3, then lbTel4. A counter whose text matches none
        ' of its own values lets the click fall through to the next counter's tests. The exercises
        ' stay apart only while at most one counter holds a value that one of its branches tests
        ' for.
        If lbTel2.Text = "1" And stam1a.Text = "blijf" Then
            ' A correct answer moves the counter on one step. A wrong one leaves it unchanged, so
            ' the next click grades the same box again. A corrected box turns from LightSkyBlue to
            ' LemonChiffon.
            lbTel2.Text = "2"
            ' Only the box just graded is recoloured. The other boxes of the row keep whatever
            ' colour they had, so after several clicks the row shows which parts have been
            ' accepted so far.
            stam1a.BackColor = Color.LemonChiffon
            ' Both step-by-step chains pick the marker by the kind of step. Stem steps show goed1,
            ' ending steps show goed2 and finite-verb steps show goed3, and goedx is shown with
            ' each of them.
            goed1.Visible = True
            ' This method only ever sets goed1, goed2, goed3, goedx, fout1 and foutx to visible
            ' and never hides them. After a wrong click followed by a right one, both the fout and
            ' goed markers can be showing at once.
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" And stam1a.Text <> "blijf" Then
            ' An empty box is not skipped in this chain and counts as wrong. Text is compared as a
            ' whole string with no trimming, so a leading or trailing space also makes the answer
            ' wrong.
            stam1a.BackColor = Color.LightSkyBlue
            ' Trace: lbTel2 reads "1" and stam1a holds "blijv". The first test fails and this one
            ' holds, so stam1a turns blue and the fout markers appear while the counter stays at
            ' "1". After the pupil changes the text to "blijf", the next click takes the branch
            ' above: the counter becomes "2", stam1a turns LemonChiffon and goed1 appears.
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "2" And uitgang1a.Text = "t" Then
            ' The row asks for the stem and the ending twice. stam1a and uitgang1a come first,
            ' then stam2a and uitgang2a are checked against the very same strings, and pv1a is
            ' graded only after both pairs. For blijf the expected ending is "t".
            lbTel2.Text = "3"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" And uitgang1a.Text <> "t" Then
            ' Each tested counter value has one branch for the right text and one for any other
            ' text, so together they cover every input. Any click while lbTel2 reads "2" is
            ' therefore graded here, and the lbTel3 and lbTel4 tests are not reached.
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "3" And stam2a.Text = "blijf" Then
            lbTel2.Text = "4"
            stam2a.BackColor = Color.LemonChiffon
            ' Only this step makes plus visible. No other branch in the method changes it.
            plus.Visible = True
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" And stam2a.Text <> "blijf" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "4" And uitgang2a.Text = "t" Then
            ' Once "5" is set, the next click grades pv1a, the joined form, and the four part
            ' boxes are not read again. Changing a part after it turned LemonChiffon has no effect
            ' on how the finite verb is graded.
            lbTel2.Text = "5"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "5" And pv1a.Text = "blijft" Then
            ' A correct finite verb sets "6", but the next verb waits for "6-", and no branch here
            ' tests "6". The lbTel2 chain therefore stalls, and clicks fall through to the lbTel3
            ' and lbTel4 tests until the counter text reads "6-". No branch in this method writes
            ' a dash value.
            lbTel2.Text = "6"
            ' Worked case: "blijf" joined with "t" gives "blijft" letter for letter, so for this
            ' verb the finite verb is simply stem plus ending. The next verb is the first whose
            ' expected form differs from its joined parts.
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" And pv1a.Text <> "blijft" Then
            ' A wrong finite verb leaves the counter at "5". The accepted part boxes stay as they
            ' are, and only pv1a has to be retyped. The stem and ending steps of the same verb are
            ' never asked again.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "6-" And stam1a.Text = "draaf" Then
            ' Each verb takes five counter values: stem1, ending1, stem2, ending2, finite verb.
            ' Verb k (1-based) starts at 5k-4, written with a trailing dash for k above 1. For
            ' example, the third verb starts at "11-" and its last correct step sets "16", which
            ' the fourth verb then needs as "16-".
            lbTel2.Text = "7"
            ' This handler never resets a colour, so stam1a may already show LemonChiffon from the
            ' verb before. A wrong first answer on this verb still turns it LightSkyBlue, because
            ' every graded click writes the colour again.
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6-" And stam1a.Text <> "draaf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "7" And uitgang1a.Text = "en" Then
            ' The expected ending for draaf is "en". It is the first verb in this chain whose
            ' ending is not "t", so an ending carried over from blijf is graded wrong.
            lbTel2.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "8" And stam2a.Text = "draaf" Then
            lbTel2.Text = "9"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" And stam2a.Text <> "draaf" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "9" And uitgang2a.Text = "en" Then
            ' Counter "10" is the last stage of draaf, whose steps began at "6-". The next click
            ' reads only pv1a, where joining the two accepted parts is not enough.
            lbTel2.Text = "10"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "10" And pv1a.Text = "draven" Then
            ' The expected finite verb is not stem plus ending. "draaf" + "en" written out would
            ' be "draafen", but the answer is "draven": the f becomes v and the double vowel is
            ' cut to one. The pupil must enter the changed spelling, not the joined parts.
            lbTel2.Text = "11"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" And pv1a.Text <> "draven" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "11-" And stam1a.Text = "sterf" Then
            ' sterf, like blijf, takes the ending "t", and "sterf" plus "t" joins letter for
            ' letter to "sterft". No spelling change is tested for this verb.
            lbTel2.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11-" And stam1a.Text <> "sterf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "12" And uitgang1a.Text = "t" Then
            ' The ending for sterf is "t" again. An "en" left in uitgang1a from draaf turns the
            ' box blue and leaves the counter at "12".
            lbTel2.Text = "13"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "13" And stam2a.Text = "sterf" Then
            lbTel2.Text = "14"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" And stam2a.Text <> "sterf" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "14" And uitgang2a.Text = "t" Then
            lbTel2.Text = "15"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "15" And pv1a.Text = "sterft" Then
            lbTel2.Text = "16"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" And pv1a.Text <> "sterft" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "16-" And stam1a.Text = "leef" Then
            ' leef is the fourth verb and runs from "16-" to "20". Its stem is typed unchanged
            ' into both stem boxes.
            lbTel2.Text = "17"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16-" And stam1a.Text <> "leef" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "17" And uitgang1a.Text = "t" Then
            lbTel2.Text = "18"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "18" And stam2a.Text = "leef" Then
            lbTel2.Text = "19"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "18" And stam2a.Text <> "leef" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "19" And uitgang2a.Text = "t" Then
            lbTel2.Text = "20"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "20" And pv1a.Text = "leeft" Then
            ' Worked case: "leef" plus "t" gives "leeft" and keeps both e's, while "beleef" plus
            ' "en" further down becomes "beleven" with one e dropped. In the expected answers
            ' here, a double vowel is cut only before the ending "en".
            lbTel2.Text = "21"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" And pv1a.Text <> "leeft" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "21-" And stam1a.Text = "durf" Then
            ' durf is the fifth verb and runs from "21-" to "25". Both of its ending steps expect
            ' "/" rather than a letter.
            lbTel2.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21-" And stam1a.Text <> "durf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "22" And uitgang1a.Text = "/" Then
            ' An empty ending is entered as "/". A blank ending box does not count as a missing
            ' ending here and is graded wrong. In this case the finite verb equals the stem, as in
            ' "durf".
            lbTel2.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "23" And stam2a.Text = "durf" Then
            lbTel2.Text = "24"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" And stam2a.Text <> "durf" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "24" And uitgang2a.Text = "/" Then
            lbTel2.Text = "25"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "25" And pv1a.Text = "durf" Then
            ' The finite verb here is a lowercase "durf", the same text as both stem boxes. The
            ' later "/" verb bederf expects "Bederf" with a capital instead, so the case typed in
            ' pv1a has to follow each answer exactly.
            lbTel2.Text = "26"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" And pv1a.Text <> "durf" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "26-" And stam1a.Text = "schrijf" Then
            ' schrijf is the sixth verb, so by five steps per verb it opens at "26-" (5 × 6 − 4 =
            ' 26) and closes when its finite verb sets "31".
            lbTel2.Text = "27"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26-" And stam1a.Text <> "schrijf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "27" And uitgang1a.Text = "en" Then
            lbTel2.Text = "28"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "28" And stam2a.Text = "schrijf" Then
            lbTel2.Text = "29"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" And stam2a.Text <> "schrijf" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "29" And uitgang2a.Text = "en" Then
            lbTel2.Text = "30"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "30" And pv1a.Text = "schrijven" Then
            ' Worked case: "schrijf" plus "en" must be typed "schrijven". The f turns into v, but
            ' unlike draaf nothing is shortened, because the ij in the stem is not a doubled
            ' letter.
            lbTel2.Text = "31"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "30" And pv1a.Text <> "schrijven" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "31-" And stam1a.Text = "beleef" Then
            ' beleef opens at "31-" as the seventh verb. Its stem is expected in lowercase, as is
            ' every stem in both step-by-step chains, whatever the case of the finite verb.
            lbTel2.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31-" And stam1a.Text <> "beleef" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "32" And uitgang1a.Text = "en" Then
            lbTel2.Text = "33"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "33" And stam2a.Text = "beleef" Then
            lbTel2.Text = "34"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" And stam2a.Text <> "beleef" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "34" And uitgang2a.Text = "en" Then
            lbTel2.Text = "35"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "35" And pv1a.Text = "beleven" Then
            ' Worked case: "beleef" plus "en" gives "beleven". The f becomes v and "ee" is cut to
            ' "e", the same two changes as draaf to draven.
            lbTel2.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" And pv1a.Text <> "beleven" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "36-" And stam1a.Text = "bederf" Then
            ' bederf is the second verb with the ending "/". Its finite verb is the stem with a
            ' capital B, so pv1a differs from the stem boxes only in case.
            lbTel2.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "36-" And stam1a.Text <> "bederf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "37" And uitgang1a.Text = "/" Then
            ' Like durf, bederf expects "/" in both ending boxes, so it passes through two "/"
            ' steps before pv1a is graded.
            lbTel2.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "38" And stam2a.Text = "bederf" Then
            lbTel2.Text = "39"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "38" And stam2a.Text <> "bederf" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "39" And uitgang2a.Text = "/" Then
            lbTel2.Text = "40"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "39" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "40" And pv1a.Text = "Bederf" Then
            ' The expected text starts with a capital. With Visual Basic's default binary string
            ' comparison, "bederf" does not equal "Bederf" and is graded wrong. The same holds for
            ' "Geloven", "Reis" and "Omhelst".
            lbTel2.Text = "41"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "40" And pv1a.Text <> "Bederf" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "41-" And stam1a.Text = "geloof" Then
            ' geloof has a lowercase stem in stam1a and stam2a but a capitalised finite verb, like
            ' bederf before it.
            lbTel2.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41-" And stam1a.Text <> "geloof" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "42" And uitgang1a.Text = "en" Then
            lbTel2.Text = "43"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "43" And stam2a.Text = "geloof" Then
            lbTel2.Text = "44"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" And stam2a.Text <> "geloof" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "44" And uitgang2a.Text = "en" Then
            lbTel2.Text = "45"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "45" And pv1a.Text = "Geloven" Then
            ' Worked case: "geloof" plus "en" must be typed "Geloven". That means a capital G, f
            ' turned to v and "oo" cut to "o", all three at once.
            lbTel2.Text = "46"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" And pv1a.Text <> "Geloven" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "46-" And stam1a.Text = "verdrijf" Then
            ' verdrijf is the tenth and last verb of this chain and opens at "46-" (5 × 10 − 4).
            lbTel2.Text = "47"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46-" And stam1a.Text <> "verdrijf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "47" And uitgang1a.Text = "t" Then
            lbTel2.Text = "48"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "48" And stam2a.Text = "verdrijf" Then
            lbTel2.Text = "49"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "48" And stam2a.Text <> "verdrijf" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "49" And uitgang2a.Text = "t" Then
            ' Only pv1a remains for verdrijf. A wrong answer keeps the counter at "50" until
            ' "verdrijft" is typed.
            lbTel2.Text = "50"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "49" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "50" And pv1a.Text = "verdrijft" Then
            ' "51" is past the last verb, and no branch tests it. From here on the lbTel2 tests
            ' never match, so every click falls through to lbTel3 and lbTel4.
            lbTel2.Text = "51"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "50" And pv1a.Text <> "verdrijft" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text = "reis" Then
            ' This chain uses the same five-step scheme and the same boxes as lbTel2, now for
            ' verbs whose stems change between s and z. It is only reached while lbTel2 holds a
            ' value none of its branches tests.
            lbTel3.Text = "2"
            ' The lbTel3 chain grades stam1a, uitgang1a, stam2a, uitgang2a and pv1a again, and
            ' this handler never clears their text or colour between chains. Its stems end in s
            ' where the first chain's end in f.
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text <> "reis" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "2" And uitgang1a.Text = "/" Then
            ' reis expects "/" in both ending boxes, as durf and bederf do in the first chain.
            lbTel3.Text = "3"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" And uitgang1a.Text <> "/" Then
            ' A wrong ending is graded the same way in every step-by-step branch: only the ending
            ' box turns blue, and the stem already marked correct keeps its colour.
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "3" And stam2a.Text = "reis" Then
            lbTel3.Text = "4"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" And stam2a.Text <> "reis" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "4" And uitgang2a.Text = "/" Then
            lbTel3.Text = "5"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "5" And pv1a.Text = "Reis" Then
            ' Reis is graded with a capital R, although both stem boxes expect a lowercase "reis".
            ' With the ending "/", the finite verb is otherwise the bare stem.
            lbTel3.Text = "6"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" And pv1a.Text <> "Reis" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "6-" And stam1a.Text = "bons" Then
            ' bons opens at "6-" as the second verb of this chain, by the same five-step count as
            ' lbTel2.
            lbTel3.Text = "7"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6-" And stam1a.Text <> "bons" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang1a.Text = "t" Then
            lbTel3.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "8" And stam2a.Text = "bons" Then
            lbTel3.Text = "9"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" And stam2a.Text <> "bons" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "9" And uitgang2a.Text = "t" Then
            lbTel3.Text = "10"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "10" And pv1a.Text = "bonst" Then
            ' Worked case: "bons" plus "t" joins letter for letter to "bonst". It is the s-stem
            ' counterpart of blijft in the first chain.
            lbTel3.Text = "11"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" And pv1a.Text <> "bonst" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "11-" And stam1a.Text = "vrees" Then
            ' vrees is the third verb here and runs from "11-" to "15". It is the first verb in
            ' this chain whose ending is "en".
            lbTel3.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11-" And stam1a.Text <> "vrees" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "12" And uitgang1a.Text = "en" Then
            lbTel3.Text = "13"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "13" And stam2a.Text = "vrees" Then
            lbTel3.Text = "14"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" And stam2a.Text <> "vrees" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "14" And uitgang2a.Text = "en" Then
            lbTel3.Text = "15"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "15" And pv1a.Text = "vrezen" Then
            ' This is the z/s case of the same rule: "vrees" + "en" is written "vrezen", with s
            ' becoming z and the double vowel cut to one.
            lbTel3.Text = "16"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" And pv1a.Text <> "vrezen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "16-" And stam1a.Text = "graas" Then
            ' graas opens at "16-" and expects the ending "en".
            lbTel3.Text = "17"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16-" And stam1a.Text <> "graas" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "17" And uitgang1a.Text = "en" Then
            lbTel3.Text = "18"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "18" And stam2a.Text = "graas" Then
            lbTel3.Text = "19"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" And stam2a.Text <> "graas" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "19" And uitgang2a.Text = "en" Then
            lbTel3.Text = "20"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "20" And pv1a.Text = "grazen" Then
            ' Worked case: "graas" plus "en" becomes "grazen". The s changes to z and "aa" is cut
            ' to "a", as with draaf and draven.
            lbTel3.Text = "21"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" And pv1a.Text <> "grazen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "21-" And stam1a.Text = "nies" Then
            ' nies runs from "21-" to "25". It is the second verb in this chain whose ending boxes
            ' expect "/".
            lbTel3.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21-" And stam1a.Text <> "nies" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text = "/" Then
            lbTel3.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "23" And stam2a.Text = "nies" Then
            lbTel3.Text = "24"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" And stam2a.Text <> "nies" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "24" And uitgang2a.Text = "/" Then
            lbTel3.Text = "25"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "25" And pv1a.Text = "nies" Then
            ' nies has the ending "/", and unlike Reis its finite verb is lowercase, the same text
            ' as the stem boxes.
            lbTel3.Text = "26"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" And pv1a.Text <> "nies" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "26-" And stam1a.Text = "lees" Then
            ' lees is the sixth verb of this chain, opens at "26-" and takes the ending "t".
            lbTel3.Text = "27"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26-" And stam1a.Text <> "lees" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "27" And uitgang1a.Text = "t" Then
            lbTel3.Text = "28"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "28" And stam2a.Text = "lees" Then
            lbTel3.Text = "29"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" And stam2a.Text <> "lees" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "29" And uitgang2a.Text = "t" Then
            lbTel3.Text = "30"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "30" And pv1a.Text = "leest" Then
            ' Worked case: "lees" plus "t" gives "leest" with both e's kept, while "vrees" plus
            ' "en" earlier lost one. The expected answers cut a double vowel only before "en".
            lbTel3.Text = "31"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "30" And pv1a.Text <> "leest" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "31-" And stam1a.Text = "bevries" Then
            ' bevries opens at "31-" and expects the ending "en".
            lbTel3.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31-" And stam1a.Text <> "bevries" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "32" And uitgang1a.Text = "en" Then
            lbTel3.Text = "33"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "33" And stam2a.Text = "bevries" Then
            lbTel3.Text = "34"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" And stam2a.Text <> "bevries" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "34" And uitgang2a.Text = "en" Then
            lbTel3.Text = "35"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "35" And pv1a.Text = "bevriezen" Then
            ' Worked case: "bevries" plus "en" becomes "bevriezen". The s turns to z, and the "ie"
            ' stays whole because it is not a doubled vowel.
            lbTel3.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" And pv1a.Text <> "bevriezen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "36-" And stam1a.Text = "verbaas" Then
            ' verbaas opens at "36-" and takes the ending "t", so its double a is kept in the
            ' finite verb.
            lbTel3.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36-" And stam1a.Text <> "verbaas" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "37" And uitgang1a.Text = "t" Then
            lbTel3.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "38" And stam2a.Text = "verbaas" Then
            lbTel3.Text = "39"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "38" And stam2a.Text <> "verbaas" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "39" And uitgang2a.Text = "t" Then
            lbTel3.Text = "40"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "39" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "40" And pv1a.Text = "verbaast" Then
            ' Setting "41" closes the eighth verb of this chain. The omhels branches only take
            ' over once the counter reads "41-".
            lbTel3.Text = "41"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "40" And pv1a.Text <> "verbaast" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "41-" And stam1a.Text = "omhels" Then
            lbTel3.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41-" And stam1a.Text <> "omhels" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "42" And uitgang1a.Text = "t" Then
            lbTel3.Text = "43"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "43" And stam2a.Text = "omhels" Then
            lbTel3.Text = "44"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" And stam2a.Text <> "omhels" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "44" And uitgang2a.Text = "t" Then
            lbTel3.Text = "45"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "45" And pv1a.Text = "Omhelst" Then
            ' Omhelst combines a capital with an added ending. The stem boxes hold "omhels" and
            ' the endings "t", but the finite verb must be typed "Omhelst".
            lbTel3.Text = "46"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" And pv1a.Text <> "Omhelst" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "46-" And stam1a.Text = "verlies" Then
            ' verlies is the last verb of this chain and runs from "46-" to "50".
            lbTel3.Text = "47"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46-" And stam1a.Text <> "verlies" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "47" And uitgang1a.Text = "/" Then
            lbTel3.Text = "48"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "48" And stam2a.Text = "verlies" Then
            lbTel3.Text = "49"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48" And stam2a.Text <> "verlies" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "49" And uitgang2a.Text = "/" Then
            lbTel3.Text = "50"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "49" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "50" And pv1a.Text = "verlies" Then
            ' For "verlies" the ending is "/" and the finite verb equals the stem. Setting "51"
            ' leaves this chain inert as well, so later clicks reach only the lbTel4 tests.
            lbTel3.Text = "51"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "50" And pv1a.Text <> "verlies" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1.Text = "blijft" Then
            ' Here each verb has its own box, tb1 to tb10, and is graded as a whole word. The
            ' expected words are the same as the finite-verb answers in the lbTel2 and lbTel3
            ' chains, including their capitals. PaleGoldenrod marks a correct box in this chain
            ' instead of LemonChiffon.
            lbTel4.Text = "2"
            ' In this chain the counter moves one step per verb, not five. Box k of the first list
            ' is graded while the counter reads k, so tb3 is read only when lbTel4 is "3".
            tb1.BackColor = Color.PaleGoldenrod
            ' In the first list the markers alternate by box. tb1, tb3, tb5, tb7 and tb9 show
            ' goed1, the even boxes show goed2, and goed3 is not used anywhere in this chain.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1.Text <> "blijft" And tb1.Text <> "" Then
            ' Wrong answers in this chain fill pv1, pv2 and pv3 with a breakdown of the right
            ' form. For example, "blij(v)" + "f" + "t" gives blijft: the letter in brackets is the
            ' one the spelling replaces, pv2 is the letter actually written, and pv3 is the
            ' ending. Correct branches never touch pv1 to pv3, so the last breakdown stays on
            ' screen after a right answer.
            pv1.Text = "blij(v)"
            pv2.Text = "f"
            pv3.Text = "t"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text = "draven" Then
            ' A correct tb2 needs the changed spelling "draven", the same word pv1a expected for
            ' the second verb of the lbTel2 chain.
            lbTel4.Text = "3"
            tb2.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text <> "draven" And tb2.Text <> "" Then
            ' An empty pv2 means no letter is swapped in at that point. The bracketed "a" is the
            ' vowel dropped in the plural: "dra(a)v" + "" + "en" reads as draven.
            pv1.Text = "dra(a)v"
            pv2.Text = ""
            pv3.Text = "en"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text = "sterft" Then
            lbTel4.Text = "4"
            tb3.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text <> "sterft" And tb3.Text <> "" Then
            ' Worked case: "ster(v)" plus "f" plus "t" reads as sterft. The bracketed v is
            ' replaced by the f actually written, and t is the ending.
            pv1.Text = "ster(v)"
            pv2.Text = "f"
            pv3.Text = "t"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text = "leeft" Then
            lbTel4.Text = "5"
            tb4.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text <> "leeft" And tb4.Text <> "" Then
            ' lee(v) keeps both e's because the ending is "t". In bele(e)v below, the bracketed e
            ' is the one dropped before "en".
            pv1.Text = "lee(v)"
            pv2.Text = "f"
            pv3.Text = "t"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text = "durf" Then
            lbTel4.Text = "6"
            tb5.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text <> "durf" And tb5.Text <> "" Then
            ' An empty pv3 means the form has no ending, matching the "/" used in the step-by-step
            ' chains: "dur(v)" + "f" gives durf.
            pv1.Text = "dur(v)"
            pv2.Text = "f"
            pv3.Text = ""
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text = "schrijven" Then
            lbTel4.Text = "7"
            tb6.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text <> "schrijven" And tb6.Text <> "" Then
            ' There are no brackets here, so nothing is dropped or swapped: "schrijv" + "en" is
            ' schrijven. "bevriez" + "en" works the same way further down.
            pv1.Text = "schrijv"
            pv2.Text = ""
            pv3.Text = "en"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text = "beleven" Then
            lbTel4.Text = "8"
            tb7.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text <> "beleven" And tb7.Text <> "" Then
            ' bele(e)v follows the dra(a)v pattern. One bracketed e is dropped, the v is already
            ' written so pv2 is empty, and "en" is the ending, which together read as beleven.
            pv1.Text = "bele(e)v"
            pv2.Text = ""
            pv3.Text = "en"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text = "Bederf" Then
            lbTel4.Text = "9"
            tb8.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text <> "Bederf" And tb8.Text <> "" Then
            ' The breakdown keeps the capital of the expected answer, so "Beder(v)" + "f" spells
            ' "Bederf" as graded above.
            pv1.Text = "Beder(v)"
            pv2.Text = "f"
            pv3.Text = ""
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text = "Geloven" Then
            lbTel4.Text = "10"
            tb9.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text <> "Geloven" And tb9.Text <> "" Then
            ' Gelo(o)v shows both changes at once. The bracketed o is dropped, the v is already in
            ' place so pv2 stays empty, and with "en" the breakdown spells Geloven.
            pv1.Text = "Gelo(o)v"
            pv2.Text = ""
            pv3.Text = "en"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text = "verdrijft" Then
            ' tb10 is the last box of the first list, so its correct answer ends that list at
            ' counter "11".
            lbTel4.Text = "11"
            tb10.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text <> "verdrijft" And tb10.Text <> "" Then
            ' verdrij(v) plus "f" plus "t" gives verdrijft, the last breakdown of the first list.
            pv1.Text = "verdrij(v)"
            pv2.Text = "f"
            pv3.Text = "t"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text = "Reis" Then
            ' The second list reuses tb1 to tb10, and this step tests tb1 for "Reis". If tb1 still
            ' holds "blijft" from the first list, the next click takes the wrong branch for it.
            ' Like "6-" above, "11-" is only reached once the counter text is changed from the
            ' "11" set by the tb10 step.
            lbTel4.Text = "12"
            tb1.BackColor = Color.PaleGoldenrod
            ' In the second list tb1 and tb2 both show goed2. From tb3 on, odd boxes show goed1
            ' and even boxes show goed2 again.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text <> "Reis" And tb1.Text <> "" Then
            ' These are the z/s forms. "Rei(z)" + "s" with no ending gives Reis, and "bon(z)" +
            ' "s" + "t" gives bonst.
            pv1.Text = "Rei(z)"
            pv2.Text = "s"
            pv3.Text = ""
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text = "bonst" Then
            ' Box k of the second list is graded at counter 10 + k, so tb2 needs "12". Only "11-",
            ' the first value of the list, carries a dash.
            lbTel4.Text = "13"
            tb2.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text <> "bonst" And tb2.Text <> "" Then
            pv1.Text = "bon(z)"
            pv2.Text = "s"
            pv3.Text = "t"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text = "vrezen" Then
            lbTel4.Text = "14"
            tb3.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text <> "vrezen" And tb3.Text <> "" Then
            ' vre(e)z puts the dropped e in brackets and writes the z directly, so pv2 is empty.
            ' With "en" it reads vrezen.
            pv1.Text = "vre(e)z"
            pv2.Text = ""
            pv3.Text = "en"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text = "grazen" Then
            lbTel4.Text = "15"
            tb4.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text <> "grazen" And tb4.Text <> "" Then
            ' gra(a)z with an empty pv2 and "en" reads as grazen.
            pv1.Text = "gra(a)z"
            pv2.Text = ""
            pv3.Text = "en"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text = "nies" Then
            lbTel4.Text = "16"
            tb5.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text <> "nies" And tb5.Text <> "" Then
            ' nie(z) plus "s" with an empty pv3 gives nies, with no ending, like the "/" answer
            ' for nies in the lbTel3 chain.
            pv1.Text = "nie(z)"
            pv2.Text = "s"
            pv3.Text = ""
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text = "leest" Then
            lbTel4.Text = "17"
            tb6.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text <> "leest" And tb6.Text <> "" Then
            ' lee(z) plus "s" plus "t" gives leest. The double e stays, as in lee(v) for leeft.
            pv1.Text = "lee(z)"
            pv2.Text = "s"
            pv3.Text = "t"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text = "bevriezen" Then
            lbTel4.Text = "18"
            tb7.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text <> "bevriezen" And tb7.Text <> "" Then
            pv1.Text = "bevriez"
            pv2.Text = ""
            pv3.Text = "en"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text = "verbaast" Then
            lbTel4.Text = "19"
            tb8.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text <> "verbaast" And tb8.Text <> "" Then
            ' verbaa(z) plus "s" plus "t" gives verbaast. The double a is kept because the ending
            ' is "t".
            pv1.Text = "verbaa(z)"
            pv2.Text = "s"
            pv3.Text = "t"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text = "Omhelst" Then
            lbTel4.Text = "20"
            tb9.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text <> "Omhelst" And tb9.Text <> "" Then
            pv1.Text = "Omhel(z)"
            pv2.Text = "s"
            pv3.Text = "t"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text = "verlies" Then
            lbTel4.Text = "21"
            ' tb10 of the second list is graded at counter "20", ten steps after "11-" opened the
            ' list.
            tb10.BackColor = Color.PaleGoldenrod
            ' This is the last item of the whole exercise, and its correct branch also clears
            ' infinitief. The counter becomes "21", which no branch tests, so any further click
            ' marks nothing.
            infinitief.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text <> "verlies" And tb10.Text <> "" Then
            ' verlie(z) plus "s" with an empty pv3 spells verlies.
            pv1.Text = "verlie(z)"
            pv2.Text = "s"
            pv3.Text = ""
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
