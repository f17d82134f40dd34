' Grades one answer per click of btVerbeter and writes the verdict back into the form's own
' controls. Five label texts, lbTel3 to lbTel7, serve as string step counters. The first three
' walk twenty verbs each through stem, ending and finite form in stam1a, uitgang1a and pv1a, and
' the last two walk thirty sentences each through the boxes tb1 to tb10. One long If/ElseIf chain
' pairs each listed counter text with a right branch and a wrong branch, and the first counter
' that holds a listed text decides the click. A right answer rewrites that counter so the next
' click tests the next field, while a wrong one colours the box, shows the fout marks and, in the
' sentence sections, spells the expected word into pv1, pv2 and pv3. Progress between clicks is
' carried only by these control properties, with no variable involved.
Partial Public Class pv_tt_herhaling
    Inherits Form

    ''' <summary>
    ''' Checks the answer for the current step of whichever exercise is active and marks it right or
    ''' wrong. Each counter label, lbTel3 to lbTel7, holds its step as text. Only the first ElseIf
    ''' whose counter text and answer both match runs. A right answer moves its counter on; a wrong
    ''' answer leaves the counter where it is, so the same step is checked again on the next click.
    ''' </summary>
    Private Sub btVerbeter_Click(sender As Object, e As EventArgs) Handles btVerbeter.Click
        ' Enabled on every click, before any answer is checked, including clicks where no branch
        ' below matches. Setting Enabled to True on a Windows Forms timer that is already running
        ' does not restart its interval.
        Timer80.Enabled = True
        ' The sections are tested in order: lbTel3, lbTel4, lbTel5, lbTel6, then lbTel7. A later
        ' section is reached only when every earlier counter holds a text that none of its
        ' branches list, such as "3", "60" or a value outside the numbered steps. While one
        ' section is in use, every other counter must hold such an unlisted text, or a click can
        ' be judged against another exercise.
        If lbTel3.Text = "1" And stam1a.Text = "werk" Then
            ' Step pattern for the first verb: "1" checks the stem, "1-" the ending and "2" the
            ' finite form, and a right finite form leaves "3". Every later verb here uses "n-" for
            ' the stem, n+1 for the ending and n+2 for the finite form, where n is a multiple of
            ' 3, and finishes on n+3. For example, "3-", "4" and "5" lead to "6". Twenty verbs
            ' take the counter from "1" to "60".
            lbTel3.Text = "1-"
            ' LemonChiffon replaces the blue that a wrong attempt may have left. The same box is
            ' checked again on each retry of this step.
            stam1a.BackColor = Color.LemonChiffon
            ' The mark matches the field just checked: goed1 for the stem, goed2 for the ending,
            ' goed3 for the finite form, and goedx every time. No branch in this handler hides any
            ' goed or fout mark again.
            goed1.Visible = True
            ' goedx appears together with whichever numbered goed mark the branch shows, so it is
            ' the one mark common to every right answer in the three step sections. The wrong
            ' branches show foutx, so a right answer that follows a wrong one can leave goedx and
            ' foutx visible at the same time, as far as this handler is concerned.
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text <> "werk" Then
            ' A wrong or empty stem keeps the counter at "1", turns the box blue and shows fout1
            ' with foutx. Every wrong answer in the step sections shows fout1, whichever field was
            ' checked.
            stam1a.BackColor = Color.LightSkyBlue
            ' The counter is not touched here, so it still reads "1" and the next click lands on
            ' this same pair of branches. The stem box is read again on that click, so the text
            ' the learner has typed by then is what gets judged. Nothing stores the rejected
            ' answer.
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "1-" And uitgang1a.Text = "t" Then
            ' Writing "2" moves the counter past both "1-" branches. The counters are plain
            ' strings, so every written step text must exactly match a literal tested further
            ' down. If this "2" and the "2" in the finite-form branches below ever differ, the
            ' counter is left on a text that no branch lists, and later clicks fall through to the
            ' next section.
            lbTel3.Text = "2"
            ' Under the default binary comparison, only the exact text "t" is accepted. "T" or "t
            ' " with a trailing space goes to the wrong branch below.
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1-" And uitgang1a.Text <> "t" Then
            ' Visual Basic's And does not short-circuit, so both comparisons of every earlier
            ' ElseIf were evaluated on the way here. While the counter reads "1-", exactly one of
            ' the two "1-" branches is true for any text in uitgang1a. A listed counter text
            ' therefore always ends the search at its own pair.
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "2" And pv1a.Text = "werkt" Then
            ' Three right clicks finish a verb. From "1", a right stem gives "1-", a right ending
            ' gives "2" and a right finite form gives "3". Wrong clicks add no step, so a verb
            ' whose ending needs two tries still ends on "3", after four clicks instead of three.
            lbTel3.Text = "3"
            ' The finite form is compared as one whole literal, not built from the stem and ending
            ' already accepted. Even after "werk" and "t" were right, pv1a must still equal
            ' "werkt" on its own. The finite forms in this section reappear as the expected
            ' answers in the lbTel6 sentence branches, in the same order, so a changed verb has to
            ' be edited in both places.
            pv1a.BackColor = Color.LemonChiffon
            ' In this handler goed3 is shown only by the finite-form branches of the three step
            ' sections. The sentence branches further down use only goed1 and goed2.
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" And pv1a.Text <> "werkt" Then
            ' A wrong finite form keeps the counter at "2". The stem and ending boxes keep the
            ' LemonChiffon from their earlier right answers, so only pv1a turns blue.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "3-" And stam1a.Text = "leef" Then
            ' The stem of this verb is checked on "3-", but the branch before wrote the plain "3",
            ' and no branch in this section lists "3". This handler never writes "3-", "6-", "9-"
            ' or any other "n-" after the first verb. So the counter text must change from "3" to
            ' "3-" before this check can run. Until then a click falls through to the lbTel4
            ' branches.
            lbTel3.Text = "4"
            ' From "3-", a right stem writes "4", so the second verb runs through "3-", "4" and
            ' "5" and ends on "6". At each multiple of 3 the number part equals three times the
            ' count of finished verbs, here 3 after the first verb.
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3-" And stam1a.Text <> "leef" Then
            ' No branch in this handler clears an answer box, so stam1a still holds "werk" from
            ' the first verb unless the learner retyped it. A click on "3-" with the old stem
            ' still in place lands here and turns the box blue.
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "4" And uitgang1a.Text = "t" Then
            ' uitgang1a still reads "t" from the first verb unless it was changed, and "t" is also
            ' the ending expected here. If the box is left untouched, this branch accepts it on
            ' the first click at "4", because the check compares only the box's current text.
            lbTel3.Text = "5"
            ' LemonChiffon on a right answer and LightSkyBlue on a wrong one are the only two
            ' colours this handler writes to stam1a, uitgang1a and pv1a. Each box's colour
            ' therefore shows the result of the latest check of that box.
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "5" And pv1a.Text = "leeft" Then
            ' A right "leeft" writes "6" and ends the second verb. The third verb's stem is
            ' checked on "6-", so the same change from a plain multiple of 3 to its hyphenated
            ' text is needed before "rijd" can be judged.
            lbTel3.Text = "6"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" And pv1a.Text <> "leeft" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "6-" And stam1a.Text = "rijd" Then
            ' A right stem "rijd" writes "7". The ending and the form of this verb are then
            ' checked on "7" and "8", and the verb ends on "9".
            lbTel3.Text = "7"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6-" And stam1a.Text <> "rijd" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang1a.Text = "en" Then
            ' With ending "en" the finite form here is simply the stem plus "en": "rijd" + "en" =
            ' "rijden".
            lbTel3.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang1a.Text <> "en" Then
            ' The first two verbs both took "t", so unless it was retyped the ending box still
            ' reads "t" when the counter reaches "7". A click with that leftover text lands here,
            ' because this verb expects "en".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "8" And pv1a.Text = "rijden" Then
            ' Stem "rijd" keeps its "d" before "en": the accepted form is "rijden".
            lbTel3.Text = "9"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" And pv1a.Text <> "rijden" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "9-" And stam1a.Text = "leer" Then
            ' Stem "leer" moves the counter to "10", the first two-character step in this section.
            ' Every test compares whole strings, so "10" can never be taken for "1" or "1-".
            lbTel3.Text = "10"
            stam1a.BackColor = Color.LemonChiffon
            ' This is the only branch in the handler that sets uitgang1a.Visible. Every other step
            ' leaves the ending box's visibility as it finds it.
            uitgang1a.Visible = True
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9-" And stam1a.Text <> "leer" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "10" And uitgang1a.Text = "en" Then
            ' The previous verb also took "en", so uitgang1a may still hold "en" from it and be
            ' accepted here without retyping.
            lbTel3.Text = "11"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "11" And pv1a.Text = "leren" Then
            ' This shows why the finite form is stored rather than joined from the two earlier
            ' answers. Joining stem "leer" and ending "en" would give "leeren", but the accepted
            ' form is "leren".
            lbTel3.Text = "12"
            ' pv1a changes colour only on finite-form steps. It keeps this LemonChiffon through
            ' the next verb's stem and ending steps, because those branches only touch stam1a and
            ' uitgang1a.
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" And pv1a.Text <> "leren" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "12-" And stam1a.Text = "lijd" Then
            ' From "12-", a right stem writes "13", so the fifth verb runs from "12-" to "15",
            ' following the n, n+1, n+2 pattern with n = 12.
            lbTel3.Text = "13"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12-" And stam1a.Text <> "lijd" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "13" And uitgang1a.Text = "t" Then
            lbTel3.Text = "14"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" And uitgang1a.Text <> "t" Then
            ' The two verbs before this one took "en", so a leftover "en" in the ending box lands
            ' here when the counter reads "13". "lijd" takes "t".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "14" And pv1a.Text = "lijdt" Then
            ' "lijdt" keeps the "d" of the stem and adds "t". Only that exact text passes, so
            ' "lijt" or the bare stem "lijd" both land in the wrong branch below.
            lbTel3.Text = "15"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" And pv1a.Text <> "lijdt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "15-" And stam1a.Text = "blijf" Then
            lbTel3.Text = "16"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15-" And stam1a.Text <> "blijf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "16" And uitgang1a.Text = "t" Then
            ' The stem "blijf" ends in "f", and its form "blijft" just adds "t" with no change of
            ' letter. Stems ending in "f" that take "en" further down are accepted only with "v",
            ' as in "beleven" and "draven".
            lbTel3.Text = "17"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "17" And pv1a.Text = "blijft" Then
            lbTel3.Text = "18"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" And pv1a.Text <> "blijft" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "18-" And stam1a.Text = "denk" Then
            ' A right stem "denk" writes "19". The next step expects "/" instead of an ending
            ' letter, the first time that happens in this section.
            lbTel3.Text = "19"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18-" And stam1a.Text <> "denk" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "19" And uitgang1a.Text = "/" Then
            lbTel3.Text = "20"
            ' "/" stands for an empty ending. In every step that expects "/", the finite form that
            ' follows equals the stem, for example stem "denk", ending "/", finite form "Denk". An
            ' empty box is not accepted in place of "/". The <> test is also true for "", so an
            ' empty box counts as wrong.
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "20" And pv1a.Text = "Denk" Then
            ' The finite form is stored as "Denk" while the stem is "denk". Under Visual Basic's
            ' default binary text comparison, a lowercase "denk" in pv1a is marked wrong here. The
            ' lbTel6 sentence check for this verb expects the same capital.
            lbTel3.Text = "21"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" And pv1a.Text <> "Denk" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "21-" And stam1a.Text = "durf" Then
            ' After "Denk" the stem box may still hold "denk", which differs from "durf" and lands
            ' in the wrong branch below until it is retyped.
            lbTel3.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21-" And stam1a.Text <> "durf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text = "/" Then
            ' "denk" and "durf" both take "/", so a "/" left in uitgang1a from the previous verb
            ' is accepted again at "22".
            lbTel3.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "23" And pv1a.Text = "durf" Then
            ' With ending "/" the form equals the stem, "durf", lowercase here, unlike "Denk"
            ' above.
            lbTel3.Text = "24"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" And pv1a.Text <> "durf" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "24-" And stam1a.Text = "snijd" Then
            lbTel3.Text = "25"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24-" And stam1a.Text <> "snijd" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "25" And uitgang1a.Text = "t" Then
            ' "snijd" ends in "d" like "rijd", but here the expected ending is "t", giving
            ' "snijdt", where "rijd" took "en" and gave "rijden". The expected ending is fixed by
            ' the counter's branch, so stems with the same final letter can lead to different
            ' endings.
            lbTel3.Text = "26"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "26" And pv1a.Text = "snijdt" Then
            lbTel3.Text = "27"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" And pv1a.Text <> "snijdt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "27-" And stam1a.Text = "bloed" Then
            ' "bloed" is the tenth verb. Its steps run "27-", "28" and "29", and a right form
            ' writes "30".
            lbTel3.Text = "28"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27-" And stam1a.Text <> "bloed" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "28" And uitgang1a.Text = "t" Then
            lbTel3.Text = "29"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "29" And pv1a.Text = "bloedt" Then
            ' A right "bloedt" writes "30", so ten of the twenty lbTel3 verbs are done. The
            ' counter at every multiple of 3 divided by three gives the number of finished verbs,
            ' here 30 / 3 = 10.
            lbTel3.Text = "30"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" And pv1a.Text <> "bloedt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "30-" And stam1a.Text = "krijg" Then
            lbTel3.Text = "31"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "30-" And stam1a.Text <> "krijg" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "31" And uitgang1a.Text = "/" Then
            ' "krijg" has the same shape as "denk" and "durf": "/" at "31", then the bare stem as
            ' the form at "32".
            lbTel3.Text = "32"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "32" And pv1a.Text = "krijg" Then
            ' Ending "/" again: the form is the bare stem "krijg".
            lbTel3.Text = "33"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" And pv1a.Text <> "krijg" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "33-" And stam1a.Text = "sterf" Then
            lbTel3.Text = "34"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33-" And stam1a.Text <> "sterf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "34" And uitgang1a.Text = "t" Then
            ' "sterf" takes "t" like "blijf", so its form is "sterft" with no change of letter.
            lbTel3.Text = "35"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "35" And pv1a.Text = "sterft" Then
            ' A right "sterft" writes "36" and hands over to "vind", whose ending step expects "/"
            ' again.
            lbTel3.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" And pv1a.Text <> "sterft" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "36-" And stam1a.Text = "vind" Then
            lbTel3.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36-" And stam1a.Text <> "vind" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "37" And uitgang1a.Text = "/" Then
            lbTel3.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" And uitgang1a.Text <> "/" Then
            ' After "sterf" took "t", the ending box may still read "t", which lands here at "37"
            ' until it is changed to "/".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "38" And pv1a.Text = "vind" Then
            ' Ending "/" again: the form is the bare stem "vind".
            lbTel3.Text = "39"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "38" And pv1a.Text <> "vind" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "39-" And stam1a.Text = "juich" Then
            lbTel3.Text = "40"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "39-" And stam1a.Text <> "juich" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "40" And uitgang1a.Text = "en" Then
            ' "juich" takes "en", and its form "juichen" is the plain join "juich" + "en". Here
            ' the stored literal and the join agree.
            lbTel3.Text = "41"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "40" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "41" And pv1a.Text = "juichen" Then
            lbTel3.Text = "42"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" And pv1a.Text <> "juichen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "42-" And stam1a.Text = "bereid" Then
            lbTel3.Text = "43"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42-" And stam1a.Text <> "bereid" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "43" And uitgang1a.Text = "t" Then
            lbTel3.Text = "44"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "44" And pv1a.Text = "bereidt" Then
            ' "bereidt" keeps the "d" and adds "t", like "lijdt" and "snijdt" earlier in this
            ' section.
            lbTel3.Text = "45"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" And pv1a.Text <> "bereidt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "45-" And stam1a.Text = "beleef" Then
            lbTel3.Text = "46"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45-" And stam1a.Text <> "beleef" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "46" And uitgang1a.Text = "en" Then
            ' The previous verb, "bereid", took "t", so a leftover "t" lands in the "46" wrong
            ' branch. "beleef" needs "en".
            lbTel3.Text = "47"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "47" And pv1a.Text = "beleven" Then
            ' Stem "beleef" with ending "en" becomes "beleven": one "e" fewer and "v" for "f".
            lbTel3.Text = "48"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" And pv1a.Text <> "beleven" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "48-" And stam1a.Text = "huil" Then
            lbTel3.Text = "49"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48-" And stam1a.Text <> "huil" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "49" And uitgang1a.Text = "t" Then
            lbTel3.Text = "50"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "49" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "50" And pv1a.Text = "huilt" Then
            ' "huilt" is the plain join "huil" + "t", with no change of letter.
            lbTel3.Text = "51"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "50" And pv1a.Text <> "huilt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "51-" And stam1a.Text = "raad" Then
            lbTel3.Text = "52"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51-" And stam1a.Text <> "raad" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "52" And uitgang1a.Text = "t" Then
            lbTel3.Text = "53"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "53" And pv1a.Text = "raadt" Then
            ' "raadt" keeps the double "a" and the "d": "raad" + "t". The next verb, "draaf",
            ' drops an "a" in front of "en" and is accepted only as "draven".
            lbTel3.Text = "54"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" And pv1a.Text <> "raadt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "54-" And stam1a.Text = "draaf" Then
            lbTel3.Text = "55"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54-" And stam1a.Text <> "draaf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "55" And uitgang1a.Text = "en" Then
            ' "draaf" takes "en", while the previous verb took "t", so a leftover "t" in the
            ' ending box lands in the "55" wrong branch.
            lbTel3.Text = "56"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "55" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "56" And pv1a.Text = "draven" Then
            ' Stem "draaf" with ending "en" becomes "draven": one "a" fewer and "v" for "f".
            lbTel3.Text = "57"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "56" And pv1a.Text <> "draven" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel3.Text = "57-" And stam1a.Text = "zing" Then
            lbTel3.Text = "58"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "57-" And stam1a.Text <> "zing" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "58" And uitgang1a.Text = "t" Then
            ' "zing" takes "t", so a leftover "en" from "draaf" lands in the "58" wrong branch
            ' until it is retyped.
            lbTel3.Text = "59"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "58" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "59" And pv1a.Text = "zingt" Then
            ' Last step of the lbTel3 range. The counter stays at "60", which no branch lists, so
            ' further clicks fall through to the lbTel4 branches.
            lbTel3.Text = "60"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "59" And pv1a.Text <> "zingt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================================================


            '========================================================================================================
        ElseIf lbTel4.Text = "1" And stam1a.Text = "bederf" Then
            ' Same three-step pattern as lbTel3, with its own counter from "1" to "60" over twenty
            ' verbs. It is reached only when lbTel3 holds a text none of its branches list, for
            ' example "60" after its last verb. The first ten finite forms are the answers for
            ' lbTel6 from "21-" on, and the last ten the answers for lbTel7 up to "10".
            lbTel4.Text = "1-"
            ' When the lbTel3 verbs end on "zing", stam1a still holds "zing" unless it was
            ' changed. That text lands in the wrong branch below until the learner types "bederf".
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And stam1a.Text <> "bederf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "1-" And uitgang1a.Text = "/" Then
            ' "/" means no ending, so the finite form checked next is the stem itself, "Bederf",
            ' with a capital.
            lbTel4.Text = "2"
            ' A right "/" writes "2", so the finite form is checked next, on the same counter text
            ' that the lbTel3 section used for its own first finite form.
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1-" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" And pv1a.Text = "Bederf" Then
            ' The stem was accepted as "bederf", but the finite form expects the capital "B". A
            ' lowercase "bederf" goes to the wrong branch.
            lbTel4.Text = "3"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And pv1a.Text <> "Bederf" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel4.Text = "3-" And stam1a.Text = "klets" Then
            lbTel4.Text = "4"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3-" And stam1a.Text <> "klets" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "4" And uitgang1a.Text = "t" Then
            lbTel4.Text = "5"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "5" And pv1a.Text = "kletst" Then
            ' "klets" already ends in "s", and its form still adds "t": "klets" + "t" = "kletst".
            lbTel4.Text = "6"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And pv1a.Text <> "kletst" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel4.Text = "6-" And stam1a.Text = "verdrijf" Then
            lbTel4.Text = "7"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6-" And stam1a.Text <> "verdrijf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "7" And uitgang1a.Text = "t" Then
            lbTel4.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "8" And pv1a.Text = "verdrijft" Then
            ' "verdrijft" adds "t" to the stem ending in "f" with no change, like "blijft" and
            ' "sterft".
            lbTel4.Text = "9"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" And pv1a.Text <> "verdrijft" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel4.Text = "9-" And stam1a.Text = "brand" Then
            lbTel4.Text = "10"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9-" And stam1a.Text <> "brand" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "10" And uitgang1a.Text = "t" Then
            ' "brand" takes "t", the same ending as the two verbs before it, so a leftover "t" in
            ' uitgang1a is accepted here without retyping.
            lbTel4.Text = "11"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "11" And pv1a.Text = "Brandt" Then
            ' Stem "brand" plus "t" gives "brandt", keeping the "d". The accepted form is
            ' "Brandt", with a capital.
            lbTel4.Text = "12"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" And pv1a.Text <> "Brandt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel4.Text = "12-" And stam1a.Text = "sneeuw" Then
            lbTel4.Text = "13"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12-" And stam1a.Text <> "sneeuw" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "13" And uitgang1a.Text = "t" Then
            lbTel4.Text = "14"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" And pv1a.Text = "sneeuwt" Then
            ' "sneeuwt" is the plain join "sneeuw" + "t".
            lbTel4.Text = "15"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And pv1a.Text <> "sneeuwt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel4.Text = "15-" And stam1a.Text = "graas" Then
            lbTel4.Text = "16"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15-" And stam1a.Text <> "graas" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "16" And uitgang1a.Text = "en" Then
            ' "graas" needs "en", while the previous verb took "t", so the ending box has to
            ' change before this branch can run.
            lbTel4.Text = "17"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "17" And pv1a.Text = "grazen" Then
            ' Stem "graas" with ending "en" is accepted as "grazen", not "graasen". The double "a"
            ' becomes single and "s" becomes "z".
            lbTel4.Text = "18"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" And pv1a.Text <> "grazen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel4.Text = "18-" And stam1a.Text = "lees" Then
            lbTel4.Text = "19"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18-" And stam1a.Text <> "lees" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "19" And uitgang1a.Text = "t" Then
            lbTel4.Text = "20"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "20" And pv1a.Text = "leest" Then
            ' "lees" takes "t" and becomes "leest", keeping its "s". The previous verb, "graas",
            ' took "en" and was accepted only as "grazen" with a "z".
            lbTel4.Text = "21"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" And pv1a.Text <> "leest" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel4.Text = "21-" And stam1a.Text = "luister" Then
            lbTel4.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21-" And stam1a.Text <> "luister" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "22" And uitgang1a.Text = "t" Then
            lbTel4.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "23" And pv1a.Text = "Luistert" Then
            ' The stem "luister" already ends in "r"; adding "t" gives "Luistert", expected with a
            ' capital.
            lbTel4.Text = "24"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" And pv1a.Text <> "Luistert" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel4.Text = "24-" And stam1a.Text = "bons" Then
            lbTel4.Text = "25"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24-" And stam1a.Text <> "bons" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "25" And uitgang1a.Text = "t" Then
            lbTel4.Text = "26"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "26" And pv1a.Text = "bonst" Then
            ' "bonst" is the plain join "bons" + "t".
            lbTel4.Text = "27"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" And pv1a.Text <> "bonst" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel4.Text = "27-" And stam1a.Text = "vermeld" Then
            lbTel4.Text = "28"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "27-" And stam1a.Text <> "vermeld" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "28" And uitgang1a.Text = "t" Then
            lbTel4.Text = "29"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "28" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "29" And pv1a.Text = "vermeldt" Then
            ' A right "vermeldt" writes "30". This tenth verb is the last of the ten whose forms
            ' come back as lbTel6 sentence answers from "21-" to "30".
            lbTel4.Text = "30"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" And pv1a.Text <> "vermeldt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
            '========================================================================
        ElseIf lbTel4.Text = "30-" And stam1a.Text = "open" Then
            lbTel4.Text = "31"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "30-" And stam1a.Text <> "open" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "31" And uitgang1a.Text = "en" Then
            ' "open" takes "en" after "vermeld" took "t", so a leftover "t" in the ending box
            ' lands in the "31" wrong branch.
            lbTel4.Text = "32"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "32" And pv1a.Text = "openen" Then
            ' The stem "open" already ends in "en", so the form has "en" twice: "open" + "en" =
            ' "openen".
            lbTel4.Text = "33"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" And pv1a.Text <> "openen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
            '========================================================================
        ElseIf lbTel4.Text = "33-" And stam1a.Text = "schrijf" Then
            lbTel4.Text = "34"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "33-" And stam1a.Text <> "schrijf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "34" And uitgang1a.Text = "en" Then
            ' "schrijf" takes "en" like "open" before it, so a leftover "en" is accepted here at
            ' "34".
            lbTel4.Text = "35"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "34" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "35" And pv1a.Text = "schrijven" Then
            ' Stem "schrijf" with ending "en" is accepted only as "schrijven", with "v" in place
            ' of "f".
            lbTel4.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "35" And pv1a.Text <> "schrijven" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
            '========================================================================
        ElseIf lbTel4.Text = "36-" And stam1a.Text = "geloof" Then
            lbTel4.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "36-" And stam1a.Text <> "geloof" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "37" And uitgang1a.Text = "en" Then
            lbTel4.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "37" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "38" And pv1a.Text = "Geloven" Then
            ' Stem "geloof" with ending "en" becomes "Geloven": one "o" fewer, "v" for "f", and a
            ' capital "G".
            lbTel4.Text = "39"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "38" And pv1a.Text <> "Geloven" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
            '========================================================================
        ElseIf lbTel4.Text = "39-" And stam1a.Text = "reken" Then
            lbTel4.Text = "40"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "39-" And stam1a.Text <> "reken" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "40" And uitgang1a.Text = "en" Then
            ' "reken" already ends in "en" like "open", and its accepted form "Rekenen" repeats
            ' "en" in the same way, but with a capital "R".
            lbTel4.Text = "41"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "40" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "41" And pv1a.Text = "Rekenen" Then
            ' Stem "reken" plus "en" gives "Rekenen", expected with a capital.
            lbTel4.Text = "42"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" And pv1a.Text <> "Rekenen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
            '========================================================================
        ElseIf lbTel4.Text = "42-" And stam1a.Text = "reis" Then
            lbTel4.Text = "43"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42-" And stam1a.Text <> "reis" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "43" And uitgang1a.Text = "/" Then
            ' With ending "/", the form checked at "44" is the stem alone, "Reis", expected with a
            ' capital.
            lbTel4.Text = "44"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "43" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "44" And pv1a.Text = "Reis" Then
            ' Ending "/" means the form is the stem alone, but it is expected as "Reis" with a
            ' capital, although the stem was "reis".
            lbTel4.Text = "45"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "44" And pv1a.Text <> "Reis" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
            '========================================================================
        ElseIf lbTel4.Text = "45-" And stam1a.Text = "glijd" Then
            lbTel4.Text = "46"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "45-" And stam1a.Text <> "glijd" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "46" And uitgang1a.Text = "en" Then
            lbTel4.Text = "47"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "47" And pv1a.Text = "glijden" Then
            ' "glijden" is the plain join "glijd" + "en", as with "rijd" and "rijden" in the
            ' lbTel3 section.
            lbTel4.Text = "48"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "47" And pv1a.Text <> "glijden" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel4.Text = "48-" And stam1a.Text = "babbel" Then
            lbTel4.Text = "49"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "48-" And stam1a.Text <> "babbel" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "49" And uitgang1a.Text = "t" Then
            lbTel4.Text = "50"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "49" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "50" And pv1a.Text = "babbelt" Then
            ' "babbelt" is the plain join "babbel" + "t".
            lbTel4.Text = "51"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "50" And pv1a.Text <> "babbelt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel4.Text = "51-" And stam1a.Text = "nies" Then
            lbTel4.Text = "52"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51-" And stam1a.Text <> "nies" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "52" And uitgang1a.Text = "/" Then
            lbTel4.Text = "53"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "52" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "53" And pv1a.Text = "nies" Then
            ' Unlike "Reis", "Bied" and "Bederf" in this section, the bare-stem form "nies" is
            ' expected in lowercase.
            lbTel4.Text = "54"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "53" And pv1a.Text <> "nies" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel4.Text = "54-" And stam1a.Text = "bied" Then
            lbTel4.Text = "55"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "54-" And stam1a.Text <> "bied" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "55" And uitgang1a.Text = "/" Then
            lbTel4.Text = "56"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "55" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "56" And pv1a.Text = "Bied" Then
            ' The stem was accepted as lowercase "bied", but the form is compared against "Bied",
            ' so a lowercase entry lands in the wrong branch below.
            lbTel4.Text = "57"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "56" And pv1a.Text <> "Bied" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel4.Text = "57-" And stam1a.Text = "wandel" Then
            lbTel4.Text = "58"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "57-" And stam1a.Text <> "wandel" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "58" And uitgang1a.Text = "/" Then
            ' The last lbTel4 verb, "wandel", takes "/" like "nies" and "bied" before it, so a
            ' leftover "/" is accepted here.
            lbTel4.Text = "59"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "58" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "59" And pv1a.Text = "wandel" Then
            ' Last step of the lbTel4 range. After this the counter reads "60", which has no
            ' branch, so later clicks reach the lbTel5 branches.
            lbTel4.Text = "60"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "59" And pv1a.Text <> "wandel" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================================================
            '========================================================================================================
        ElseIf lbTel5.Text = "1" And stam1a.Text = "omhels" Then
            ' Same three-step pattern again, with its own counter from "1" to "60" over twenty
            ' verbs. It is reached only when neither lbTel3 nor lbTel4 holds a listed step. Its
            ' finite forms are the answers for lbTel7 from "11-" to "30".
            lbTel5.Text = "1-"
            ' After the lbTel4 verbs end on "wandel", stam1a still holds "wandel" unless it was
            ' changed. That text lands in the wrong branch below until "omhels" is typed.
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" And stam1a.Text <> "omhels" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "1-" And uitgang1a.Text = "t" Then
            ' uitgang1a may still read "/" from "wandel". "omhels" needs "t", so that leftover
            ' lands in the "1-" wrong branch.
            lbTel5.Text = "2"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1-" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "2" And pv1a.Text = "Omhelst" Then
            ' Stem "omhels" plus "t" gives "omhelst". The accepted form starts with a capital:
            ' "Omhelst".
            lbTel5.Text = "3"
            ' A capital "O" is required here although the stem was accepted in lowercase, so
            ' "omhelst" lands in the wrong branch below.
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" And pv1a.Text <> "Omhelst" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "3-" And stam1a.Text = "antwoord" Then
            lbTel5.Text = "4"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3-" And stam1a.Text <> "antwoord" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "4" And uitgang1a.Text = "/" Then
            ' "antwoord" takes "/", so the form checked at "5" is the bare stem.
            lbTel5.Text = "5"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "5" And pv1a.Text = "antwoord" Then
            ' The bare-stem form "antwoord" is expected in lowercase, unlike "Reis" or "Bied" in
            ' the lbTel4 section.
            lbTel5.Text = "6"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" And pv1a.Text <> "antwoord" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "6-" And stam1a.Text = "regen" Then
            lbTel5.Text = "7"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6-" And stam1a.Text <> "regen" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "7" And uitgang1a.Text = "t" Then
            lbTel5.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "8" And pv1a.Text = "regent" Then
            ' "regen" ends in "en" but takes "t" here and becomes "regent". "reken" and "open",
            ' with the same final letters, took "en", which again shows that the ending belongs to
            ' the counter's branch and not to the shape of the stem.
            lbTel5.Text = "9"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8" And pv1a.Text <> "regent" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "9-" And stam1a.Text = "vrees" Then
            lbTel5.Text = "10"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9-" And stam1a.Text <> "vrees" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "10" And uitgang1a.Text = "en" Then
            ' "vrees" takes "en", while "regen" before it took "t", so a leftover "t" lands in the
            ' "10" wrong branch.
            lbTel5.Text = "11"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "11" And pv1a.Text = "vrezen" Then
            ' Stem "vrees" with ending "en" becomes "vrezen": one "e" fewer and "z" for "s".
            lbTel5.Text = "12"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" And pv1a.Text <> "vrezen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "12-" And stam1a.Text = "verbied" Then
            lbTel5.Text = "13"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12-" And stam1a.Text <> "verbied" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "13" And uitgang1a.Text = "t" Then
            lbTel5.Text = "14"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" And pv1a.Text = "Verbiedt" Then
            ' The stem is accepted as lowercase "verbied", while the form must be "Verbiedt" with
            ' a capital "V". It keeps the "d" and adds "t".
            lbTel5.Text = "15"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" And pv1a.Text <> "Verbiedt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "15-" And stam1a.Text = "vertrek" Then
            lbTel5.Text = "16"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15-" And stam1a.Text <> "vertrek" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "16" And uitgang1a.Text = "en" Then
            ' "vertrek" takes "en", and the form checked next at "17" doubles the "k".
            lbTel5.Text = "17"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "17" And pv1a.Text = "Vertrekken" Then
            ' Stem "vertrek" with ending "en" is accepted as "Vertrekken", with the "k" doubled
            ' and a capital "V".
            lbTel5.Text = "18"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" And pv1a.Text <> "Vertrekken" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "18-" And stam1a.Text = "bevries" Then
            lbTel5.Text = "19"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18-" And stam1a.Text <> "bevries" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "19" And uitgang1a.Text = "en" Then
            ' "bevries" takes "en", the same ending as "vertrek" before it, so a leftover "en" is
            ' accepted here at "19".
            lbTel5.Text = "20"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "20" And pv1a.Text = "bevriezen" Then
            ' Stem "bevries" with ending "en" becomes "bevriezen", with "z" for "s".
            lbTel5.Text = "21"
            ' A right "bevriezen" writes "21", and the counter moves on to the first of the two
            ' "word" entries.
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" And pv1a.Text <> "bevriezen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "21-" And stam1a.Text = "word" Then
            ' First of the two "word" entries. The one at "27-" expects ending "/" and form "word"
            ' for the same stem.
            lbTel5.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21-" And stam1a.Text <> "word" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "22" And uitgang1a.Text = "t" Then
            lbTel5.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "23" And pv1a.Text = "wordt" Then
            ' A right "wordt" writes "24". The form keeps the "d" and adds "t".
            lbTel5.Text = "24"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" And pv1a.Text <> "wordt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "24-" And stam1a.Text = "begin" Then
            lbTel5.Text = "25"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "24-" And stam1a.Text <> "begin" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "25" And uitgang1a.Text = "/" Then
            ' "begin" takes "/", so its form at "26" is the bare stem "begin" in lowercase.
            lbTel5.Text = "26"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "25" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "26" And pv1a.Text = "begin" Then
            lbTel5.Text = "27"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" And pv1a.Text <> "begin" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "27-" And stam1a.Text = "word" Then
            ' "word" also appears at "21-", but there the ending is "t" and the form "wordt". Here
            ' the ending is "/" and the form "word". The expected answer is tied to the counter
            ' value, not to the stem, so the two entries cannot be folded into one lookup by verb.
            lbTel5.Text = "28"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "27-" And stam1a.Text <> "word" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "28" And uitgang1a.Text = "/" Then
            ' uitgang1a still reads "/" from "begin" unless it was changed, and "/" is also
            ' expected here, so the previous verb's ending is accepted again.
            lbTel5.Text = "29"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "28" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "29" And pv1a.Text = "word" Then
            ' A right "word" writes "30". Ten of the twenty lbTel5 verbs are now done, and the
            ' form here has no "t", unlike the "wordt" at "23".
            lbTel5.Text = "30"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "29" And pv1a.Text <> "word" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "30-" And stam1a.Text = "vermoed" Then
            lbTel5.Text = "31"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "30-" And stam1a.Text <> "vermoed" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "31" And uitgang1a.Text = "en" Then
            lbTel5.Text = "32"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "31" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "32" And pv1a.Text = "vermoeden" Then
            ' "vermoeden" is the plain join "vermoed" + "en".
            lbTel5.Text = "33"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "32" And pv1a.Text <> "vermoeden" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "33-" And stam1a.Text = "verbaas" Then
            lbTel5.Text = "34"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "33-" And stam1a.Text <> "verbaas" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "34" And uitgang1a.Text = "t" Then
            lbTel5.Text = "35"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "34" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "35" And pv1a.Text = "verbaast" Then
            ' "verbaast" keeps the double "a" and the "s" before "t". The stem is joined to "t"
            ' unchanged.
            lbTel5.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" And pv1a.Text <> "verbaast" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "36-" And stam1a.Text = "verlies" Then
            lbTel5.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "36-" And stam1a.Text <> "verlies" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "37" And uitgang1a.Text = "/" Then
            ' "verlies" takes "/", so its form at "38" is the stem alone.
            lbTel5.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "37" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "38" And pv1a.Text = "verlies" Then
            lbTel5.Text = "39"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "38" And pv1a.Text <> "verlies" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "39-" And stam1a.Text = "verzend" Then
            lbTel5.Text = "40"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "39-" And stam1a.Text <> "verzend" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "40" And uitgang1a.Text = "en" Then
            lbTel5.Text = "41"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "40" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "41" And pv1a.Text = "Verzenden" Then
            ' The form must be "Verzenden" with a capital "V", although the stem was accepted as
            ' lowercase "verzend".
            lbTel5.Text = "42"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "41" And pv1a.Text <> "Verzenden" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "42-" And stam1a.Text = "verzamel" Then
            lbTel5.Text = "43"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "42-" And stam1a.Text <> "verzamel" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "43" And uitgang1a.Text = "/" Then
            lbTel5.Text = "44"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "43" And uitgang1a.Text <> "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "44" And pv1a.Text = "Verzamel" Then
            ' With ending "/" the form is the stem alone, but it is compared against "Verzamel"
            ' with a capital, so a lowercase "verzamel" lands in the wrong branch below.
            lbTel5.Text = "45"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "44" And pv1a.Text <> "Verzamel" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "45-" And stam1a.Text = "braad" Then
            lbTel5.Text = "46"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "45-" And stam1a.Text <> "braad" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "46" And uitgang1a.Text = "t" Then
            lbTel5.Text = "47"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "46" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "47" And pv1a.Text = "Braadt" Then
            ' "Braadt" keeps the double "a" and the "d", adds "t" and needs a capital "B".
            lbTel5.Text = "48"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "47" And pv1a.Text <> "Braadt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "48-" And stam1a.Text = "bewonder" Then
            lbTel5.Text = "49"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "48-" And stam1a.Text <> "bewonder" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "49" And uitgang1a.Text = "t" Then
            lbTel5.Text = "50"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "49" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "50" And pv1a.Text = "bewondert" Then
            ' "bewondert" is the plain join "bewonder" + "t".
            lbTel5.Text = "51"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "50" And pv1a.Text <> "bewondert" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "51-" And stam1a.Text = "verwond" Then
            lbTel5.Text = "52"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "51-" And stam1a.Text <> "verwond" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "52" And uitgang1a.Text = "t" Then
            lbTel5.Text = "53"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "52" And uitgang1a.Text <> "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "53" And pv1a.Text = "verwondt" Then
            ' "verwondt" keeps the "d" and adds "t", like "vermeldt" in the lbTel4 section.
            lbTel5.Text = "54"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "53" And pv1a.Text <> "verwondt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "54-" And stam1a.Text = "vergezel" Then
            lbTel5.Text = "55"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "54-" And stam1a.Text <> "vergezel" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "55" And uitgang1a.Text = "en" Then
            ' "vergezel" takes "en", while "verwond" before it took "t", so a leftover "t" lands
            ' in the "55" wrong branch.
            lbTel5.Text = "56"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "55" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "56" And pv1a.Text = "vergezellen" Then
            ' Stem "vergezel" with ending "en" is accepted as "vergezellen", with the "l" doubled.
            lbTel5.Text = "57"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "56" And pv1a.Text <> "vergezellen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================
        ElseIf lbTel5.Text = "57-" And stam1a.Text = "woed" Then
            lbTel5.Text = "58"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "57-" And stam1a.Text <> "woed" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "58" And uitgang1a.Text = "en" Then
            ' "woed" takes "en", the same ending as "vergezel", so a leftover "en" is accepted
            ' here at "58".
            lbTel5.Text = "59"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "58" And uitgang1a.Text <> "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "59" And pv1a.Text = "woeden" Then
            ' Last step of the lbTel5 range. The counter stays at "60", which has no branch, so
            ' later clicks reach the sentence sections.
            lbTel5.Text = "60"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "59" And pv1a.Text <> "woeden" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '========================================================================================================


        ElseIf lbTel6.Text = "1" And tb1.Text = "werkt" Then
            ' Sentence exercise: one whole finite form is checked per box, tb1 to tb10. Counter
            ' "1" to "10" checks tb1 to tb10. "11-" to "20" checks tb1 to tb10 again for the next
            ' ten sentences, and "21-" to "30" does so a third time. For example, counter "14"
            ' checks tb4 against "juichen". The expected words are the finite forms of the twenty
            ' lbTel3 verbs, then the first ten lbTel4 verbs, in the same order.
            lbTel6.Text = "2"
            ' A right sentence answer moves the counter on and shows goed1 or goed2 together with
            ' goedx. The box's colour is not touched, so a box turned blue by an earlier wrong try
            ' stays blue. No branch in this handler sets a tb box back.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" And tb1.Text <> "werkt" And tb1.Text <> "" Then
            ' On a wrong sentence answer, the correct spelling is shown in three pieces. pv1 holds
            ' the stem, pv2 a letter added or written instead, and pv3 the ending. Read in order
            ' they give the expected word: "werk" + "" + "t" = "werkt". Any new entry needs its
            ' three pieces to add up the same way.
            pv1.Text = "werk"
            pv2.Text = ""
            pv3.Text = "t"
            ' Because of the extra <> "" test, an empty box matches neither branch for this step.
            ' The click then changes nothing in this section, and evaluation goes on through the
            ' lbTel7 branches, which can still match. In the lbTel3 to lbTel5 sections, by
            ' contrast, an empty box counts as wrong.
            tb1.BackColor = Color.LightSkyBlue
            ' The counter stays at "1", so tb1 is judged again on the next click. The hint in pv1,
            ' pv2 and pv3 stays until a later wrong sentence answer overwrites it, because the
            ' right branches leave those labels alone.
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "2" And tb2.Text = "leeft" Then
            ' A right "leeft" moves the counter to "3". In the step sections each verb needs three
            ' right clicks, one per field, but each sentence here needs only one.
            lbTel6.Text = "3"
            ' In this first round goed1 and goed2 alternate: goed1 on counters "1", "3", "5", "7"
            ' and "9", and goed2 on the even ones, so the two pictures take turns as the counter
            ' climbs.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" And tb2.Text <> "leeft" And tb2.Text <> "" Then
            ' A letter in parentheses is left out when the pieces are read together, and pv2 holds
            ' the letter written in its place. "lee(v)" without "(v)" is "lee", then "f" and "t"
            ' give "leeft". "(z)" with "s" works the same way: "lee(z)" + "s" + "t" = "leest".
            pv1.Text = "lee(v)"
            pv2.Text = "f"
            pv3.Text = "t"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "3" And tb3.Text = "rijden" Then
            lbTel6.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" And tb3.Text <> "rijden" And tb3.Text <> "" Then
            pv1.Text = "rijd"
            pv2.Text = ""
            ' "rijd" + "" + "en" spells "rijden". No letter changes, so pv2 is empty and only pv3
            ' adds to the stem.
            pv3.Text = "en"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "4" And tb4.Text = "leren" Then
            lbTel6.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" And tb4.Text <> "leren" And tb4.Text <> "" Then
            ' Here the letter in parentheses is only dropped, and pv2 stays empty. "le(e)r"
            ' without "(e)" is "ler", and "ler" + "en" = "leren".
            pv1.Text = "le(e)r"
            pv2.Text = ""
            pv3.Text = "en"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "5" And tb5.Text = "lijdt" Then
            lbTel6.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" And tb5.Text <> "lijdt" And tb5.Text <> "" Then
            pv1.Text = "lijd"
            pv2.Text = ""
            pv3.Text = "t"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "6" And tb6.Text = "blijft" Then
            lbTel6.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" And tb6.Text <> "blijft" And tb6.Text <> "" Then
            ' "blij(v)" read without "(v)" is "blij". Adding pv2 "f" and pv3 "t" gives "blijft".
            pv1.Text = "blij(v)"
            pv2.Text = "f"
            pv3.Text = "t"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "7" And tb7.Text = "Denk" Then
            lbTel6.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" And tb7.Text <> "Denk" And tb7.Text <> "" Then
            ' pv2 and pv3 are both empty because the finite form is the stem alone. This matches
            ' the "/" ending in the step exercise for the same verb.
            pv1.Text = "Denk"
            pv2.Text = ""
            pv3.Text = ""
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "8" And tb8.Text = "durf" Then
            lbTel6.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" And tb8.Text <> "durf" And tb8.Text <> "" Then
            ' "dur(v)" without "(v)" is "dur". pv2 "f" and an empty pv3 give "durf", because this
            ' verb's ending is "/".
            pv1.Text = "dur(v)"
            pv2.Text = "f"
            pv3.Text = ""
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "9" And tb9.Text = "snijdt" Then
            lbTel6.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" And tb9.Text <> "snijdt" And tb9.Text <> "" Then
            pv1.Text = "snijd"
            pv2.Text = ""
            pv3.Text = "t"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "10" And tb10.Text = "bloedt" Then
            lbTel6.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" And tb10.Text <> "bloedt" And tb10.Text <> "" Then
            pv1.Text = "bloed"
            pv2.Text = ""
            pv3.Text = "t"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "11-" And tb1.Text = "krijg" Then
            ' After the tenth sentence the counter reads "11", which no branch lists. The second
            ' round starts on "11-" with tb1 again, then jumps straight to "12". This handler
            ' never writes "11-", so until the counter text changes, a click finds no lbTel6
            ' branch and falls through to lbTel7.
            lbTel6.Text = "12"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11-" And tb1.Text <> "krijg" And tb1.Text <> "" Then
            ' The finite form is the bare stem, so pv2 and pv3 are empty. "krijg" + "" + "" =
            ' "krijg".
            pv1.Text = "krijg"
            ' tb1 still holds "werkt" from the first round unless it was retyped. That text
            ' differs from "krijg" and is not empty, so a first click at "11-" with the old text
            ' lands here and turns the box blue.
            pv2.Text = ""
            pv3.Text = ""
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "12" And tb2.Text = "sterft" Then
            lbTel6.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" And tb2.Text <> "sterft" And tb2.Text <> "" Then
            ' "ster(v)" without "(v)" plus "f" and "t" spells "sterft". tb2 still holds "leeft"
            ' from the first round unless it was retyped, so a first click at "12" with that text
            ' lands here as well.
            pv1.Text = "ster(v)"
            pv2.Text = "f"
            pv3.Text = "t"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "13" And tb3.Text = "vind" Then
            lbTel6.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" And tb3.Text <> "vind" And tb3.Text <> "" Then
            ' "vind" takes "/", so pv2 and pv3 are both empty and the stem alone is the expected
            ' word.
            pv1.Text = "vind"
            pv2.Text = ""
            pv3.Text = ""
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "14" And tb4.Text = "juichen" Then
            lbTel6.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" And tb4.Text <> "juichen" And tb4.Text <> "" Then
            ' "juich" + "" + "en" spells "juichen", the plain join, so no letter in parentheses is
            ' needed.
            pv1.Text = "juich"
            pv2.Text = ""
            pv3.Text = "en"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "15" And tb5.Text = "bereidt" Then
            lbTel6.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" And tb5.Text <> "bereidt" And tb5.Text <> "" Then
            pv1.Text = "bereid"
            pv2.Text = ""
            pv3.Text = "t"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "16" And tb6.Text = "beleven" Then
            lbTel6.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" And tb6.Text <> "beleven" And tb6.Text <> "" Then
            ' The parenthesised "e" is dropped and no letter replaces it: "belev" + "en" =
            ' "beleven".
            pv1.Text = "bele(e)v"
            pv2.Text = ""
            pv3.Text = "en"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "17" And tb7.Text = "huilt" Then
            lbTel6.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" And tb7.Text <> "huilt" And tb7.Text <> "" Then
            pv1.Text = "huil"
            pv2.Text = ""
            pv3.Text = "t"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "18" And tb8.Text = "raadt" Then
            lbTel6.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" And tb8.Text <> "raadt" And tb8.Text <> "" Then
            pv1.Text = "raad"
            pv2.Text = ""
            pv3.Text = "t"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "19" And tb9.Text = "draven" Then
            lbTel6.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" And tb9.Text <> "draven" And tb9.Text <> "" Then
            ' "dra(a)v" without "(a)" is "drav", and "drav" + "en" = "draven". pv2 is empty
            ' because the "v" already sits in pv1.
            pv1.Text = "dra(a)v"
            pv2.Text = ""
            pv3.Text = "en"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "20" And tb10.Text = "zingt" Then
            lbTel6.Text = "21"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" And tb10.Text <> "zingt" And tb10.Text <> "" Then
            pv1.Text = "zing"
            pv2.Text = ""
            pv3.Text = "t"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "21-" And tb1.Text = "Bederf" Then
            ' Third round of ten sentences, same scheme as "11-". The plain "21" written after the
            ' twentieth sentence has no branch, and this handler never writes "21-".
            lbTel6.Text = "22"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21-" And tb1.Text <> "Bederf" And tb1.Text <> "" Then
            ' "Beder(v)" without "(v)" plus "f" gives "Bederf". The capital comes from pv1, and
            ' pv3 stays empty because the verb's ending is "/".
            pv1.Text = "Beder(v)"
            pv2.Text = "f"
            pv3.Text = ""
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "22" And tb2.Text = "kletst" Then
            lbTel6.Text = "23"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" And tb2.Text <> "kletst" And tb2.Text <> "" Then
            pv1.Text = "klets"
            pv2.Text = ""
            pv3.Text = "t"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "23" And tb3.Text = "verdrijft" Then
            lbTel6.Text = "24"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" And tb3.Text <> "verdrijft" And tb3.Text <> "" Then
            ' "verdrij(v)" without "(v)" is "verdrij", then "f" and "t" give "verdrijft".
            pv1.Text = "verdrij(v)"
            pv2.Text = "f"
            pv3.Text = "t"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "24" And tb4.Text = "Brandt" Then
            lbTel6.Text = "25"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "24" And tb4.Text <> "Brandt" And tb4.Text <> "" Then
            ' pv1 holds the capitalised "Brand", so "Brand" + "" + "t" spells "Brandt" with the
            ' capital that the comparison above requires.
            pv1.Text = "Brand"
            pv2.Text = ""
            pv3.Text = "t"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "25" And tb5.Text = "sneeuwt" Then
            lbTel6.Text = "26"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "25" And tb5.Text <> "sneeuwt" And tb5.Text <> "" Then
            pv1.Text = "sneeuw"
            pv2.Text = ""
            pv3.Text = "t"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "26" And tb6.Text = "grazen" Then
            lbTel6.Text = "27"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "26" And tb6.Text <> "grazen" And tb6.Text <> "" Then
            ' "gra(a)z" without "(a)" is "graz", and "graz" + "en" = "grazen".
            pv1.Text = "gra(a)z"
            pv2.Text = ""
            pv3.Text = "en"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "27" And tb7.Text = "leest" Then
            lbTel6.Text = "28"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "27" And tb7.Text <> "leest" And tb7.Text <> "" Then
            pv1.Text = "lee(z)"
            pv2.Text = "s"
            pv3.Text = "t"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "28" And tb8.Text = "Luistert" Then
            lbTel6.Text = "29"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" And tb8.Text <> "Luistert" And tb8.Text <> "" Then
            pv1.Text = "Luister"
            pv2.Text = ""
            pv3.Text = "t"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "29" And tb9.Text = "bonst" Then
            lbTel6.Text = "30"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "29" And tb9.Text <> "bonst" And tb9.Text <> "" Then
            ' "bon(z)" without "(z)" is "bon". pv2 "s" and pv3 "t" follow, giving "bonst".
            pv1.Text = "bon(z)"
            pv2.Text = "s"
            pv3.Text = "t"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "30" And tb10.Text = "vermeldt" Then
            lbTel6.Text = "31"
            ' Only the last sentence of the lbTel6 range clears infinitief. No other branch in the
            ' handler writes it. The counter is left at "31", for which no lbTel6 branch exists.
            infinitief.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "30" And tb10.Text <> "vermeldt" And tb10.Text <> "" Then
            pv1.Text = "vermeld"
            pv2.Text = ""
            pv3.Text = "t"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '=======================================================================================================
        ElseIf lbTel7.Text = "1" And tb1.Text = "openen" Then
            ' Same sentence scheme as lbTel6, with rounds starting on "1", "11-" and "21-" and
            ' ending on "31". It covers the last ten lbTel4 verbs, then all twenty lbTel5 verbs,
            ' in the order of their step entries. It is reached only when lbTel6 holds a text none
            ' of its branches list.
            lbTel7.Text = "2"
            ' goed1 and goed2 alternate here as in the first lbTel6 round, with goed1 on odd
            ' counters and goed2 on even counters up to "10".
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "1" And tb1.Text <> "openen" And tb1.Text <> "" Then
            ' tb1 still holds "Bederf" from the last lbTel6 round unless it was retyped, so a
            ' first click at "1" with that text lands here.
            pv1.Text = "open"
            pv2.Text = ""
            pv3.Text = "en"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "2" And tb2.Text = "schrijven" Then
            lbTel7.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "2" And tb2.Text <> "schrijven" And tb2.Text <> "" Then
            ' Unlike most hints, pv1 here already holds the changed letter, "schrijv", with no
            ' part in parentheses. "schrijv" + "" + "en" spells "schrijven" directly.
            pv1.Text = "schrijv"
            pv2.Text = ""
            pv3.Text = "en"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "3" And tb3.Text = "Geloven" Then
            lbTel7.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" And tb3.Text <> "Geloven" And tb3.Text <> "" Then
            ' "Gelo(o)v" without "(o)" gives "Gelov", and "Gelov" + "en" = "Geloven". The capital
            ' matches the step check under lbTel4.
            pv1.Text = "Gelo(o)v"
            pv2.Text = ""
            pv3.Text = "en"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "4" And tb4.Text = "Rekenen" Then
            lbTel7.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" And tb4.Text <> "Rekenen" And tb4.Text <> "" Then
            pv1.Text = "Reken"
            pv2.Text = ""
            pv3.Text = "en"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "5" And tb5.Text = "Reis" Then
            lbTel7.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" And tb5.Text <> "Reis" And tb5.Text <> "" Then
            ' "Rei(z)" without "(z)" plus "s" gives "Reis". pv3 is empty for the "/" ending.
            pv1.Text = "Rei(z)"
            pv2.Text = "s"
            pv3.Text = ""
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "6" And tb6.Text = "glijden" Then
            lbTel7.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" And tb6.Text <> "glijden" And tb6.Text <> "" Then
            pv1.Text = "glijd"
            pv2.Text = ""
            pv3.Text = "en"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "7" And tb7.Text = "babbelt" Then
            lbTel7.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" And tb7.Text <> "babbelt" And tb7.Text <> "" Then
            pv1.Text = "babbel"
            pv2.Text = ""
            pv3.Text = "t"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "8" And tb8.Text = "nies" Then
            lbTel7.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8" And tb8.Text <> "nies" And tb8.Text <> "" Then
            ' "nie(z)" without "(z)" plus "s" reads "nies", and pv3 stays empty.
            pv1.Text = "nie(z)"
            pv2.Text = "s"
            pv3.Text = ""
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "9" And tb9.Text = "Bied" Then
            lbTel7.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9" And tb9.Text <> "Bied" And tb9.Text <> "" Then
            pv1.Text = "Bied"
            pv2.Text = ""
            pv3.Text = ""
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "10" And tb10.Text = "wandel" Then
            lbTel7.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" And tb10.Text <> "wandel" And tb10.Text <> "" Then
            pv1.Text = "wandel"
            pv2.Text = ""
            pv3.Text = ""
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "11-" And tb1.Text = "Omhelst" Then
            lbTel7.Text = "12"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11-" And tb1.Text <> "Omhelst" And tb1.Text <> "" Then
            ' "Omhel(z)" without "(z)" is "Omhel", and "s" and "t" give "Omhelst". tb1 still holds
            ' "openen" from the first round unless it was retyped, so a first click at "11-" with
            ' that text lands here.
            pv1.Text = "Omhel(z)"
            pv2.Text = "s"
            pv3.Text = "t"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "12" And tb2.Text = "antwoord" Then
            lbTel7.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" And tb2.Text <> "antwoord" And tb2.Text <> "" Then
            pv1.Text = "antwoord"
            pv2.Text = ""
            pv3.Text = ""
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "13" And tb3.Text = "regent" Then
            lbTel7.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" And tb3.Text <> "regent" And tb3.Text <> "" Then
            pv1.Text = "regen"
            pv2.Text = ""
            pv3.Text = "t"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "14" And tb4.Text = "vrezen" Then
            lbTel7.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" And tb4.Text <> "vrezen" And tb4.Text <> "" Then
            ' "vre(e)z" without "(e)" is "vrez", and "vrez" + "en" = "vrezen".
            pv1.Text = "vre(e)z"
            pv2.Text = ""
            pv3.Text = "en"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "15" And tb5.Text = "Verbiedt" Then
            lbTel7.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" And tb5.Text <> "Verbiedt" And tb5.Text <> "" Then
            pv1.Text = "Verbied"
            pv2.Text = ""
            pv3.Text = "t"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "16" And tb6.Text = "Vertrekken" Then
            lbTel7.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" And tb6.Text <> "Vertrekken" And tb6.Text <> "" Then
            pv1.Text = "Vertrek"
            ' In this case pv2 adds a letter instead of replacing one: "Vertrek" + "k" + "en" =
            ' "Vertrekken". Reading pv1 and pv3 alone would give "Vertreken".
            pv2.Text = "k"
            pv3.Text = "en"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "17" And tb7.Text = "bevriezen" Then
            lbTel7.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" And tb7.Text <> "bevriezen" And tb7.Text <> "" Then
            ' "bevriez" already carries the "z", so the pieces join directly: "bevriez" + "en" =
            ' "bevriezen".
            pv1.Text = "bevriez"
            pv2.Text = ""
            pv3.Text = "en"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "18" And tb8.Text = "wordt" Then
            lbTel7.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" And tb8.Text <> "wordt" And tb8.Text <> "" Then
            ' "word" + "" + "t" spells "wordt", the first of the two "word" sentences.
            pv1.Text = "word"
            pv2.Text = ""
            pv3.Text = "t"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "19" And tb9.Text = "begin" Then
            lbTel7.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" And tb9.Text <> "begin" And tb9.Text <> "" Then
            pv1.Text = "begin"
            pv2.Text = ""
            pv3.Text = ""
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "20" And tb10.Text = "word" Then
            lbTel7.Text = "21"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" And tb10.Text <> "word" And tb10.Text <> "" Then
            ' Second "word" sentence: the form is the stem alone, unlike the "wordt" sentence at
            ' counter "18". pv3 is therefore empty here.
            pv1.Text = "word"
            pv2.Text = ""
            pv3.Text = ""
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "21-" And tb1.Text = "vermoeden" Then
            lbTel7.Text = "22"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "21-" And tb1.Text <> "vermoeden" And tb1.Text <> "" Then
            pv1.Text = "vermoed"
            pv2.Text = ""
            pv3.Text = "en"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "22" And tb2.Text = "verbaast" Then
            lbTel7.Text = "23"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "22" And tb2.Text <> "verbaast" And tb2.Text <> "" Then
            ' "verbaa(z)" without "(z)" is "verbaa", and "s" and "t" give "verbaast".
            pv1.Text = "verbaa(z)"
            pv2.Text = "s"
            pv3.Text = "t"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "23" And tb3.Text = "verlies" Then
            lbTel7.Text = "24"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "23" And tb3.Text <> "verlies" And tb3.Text <> "" Then
            ' "verlie(z)" without "(z)" plus "s" and an empty pv3 reads "verlies".
            pv1.Text = "verlie(z)"
            pv2.Text = "s"
            pv3.Text = ""
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "24" And tb4.Text = "Verzenden" Then
            lbTel7.Text = "25"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "24" And tb4.Text <> "Verzenden" And tb4.Text <> "" Then
            pv1.Text = "Verzend"
            pv2.Text = ""
            pv3.Text = "en"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "25" And tb5.Text = "Verzamel" Then
            lbTel7.Text = "26"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "25" And tb5.Text <> "Verzamel" And tb5.Text <> "" Then
            pv1.Text = "Verzamel"
            pv2.Text = ""
            pv3.Text = ""
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "26" And tb6.Text = "Braadt" Then
            lbTel7.Text = "27"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "26" And tb6.Text <> "Braadt" And tb6.Text <> "" Then
            ' pv1 carries the capital, so "Braad" + "" + "t" spells "Braadt" exactly as the
            ' comparison above expects.
            pv1.Text = "Braad"
            pv2.Text = ""
            pv3.Text = "t"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "27" And tb7.Text = "bewondert" Then
            lbTel7.Text = "28"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "27" And tb7.Text <> "bewondert" And tb7.Text <> "" Then
            pv1.Text = "bewonder"
            pv2.Text = ""
            pv3.Text = "t"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "28" And tb8.Text = "verwondt" Then
            lbTel7.Text = "29"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "28" And tb8.Text <> "verwondt" And tb8.Text <> "" Then
            pv1.Text = "verwond"
            pv2.Text = ""
            pv3.Text = "t"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "29" And tb9.Text = "vergezellen" Then
            lbTel7.Text = "30"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "29" And tb9.Text <> "vergezellen" And tb9.Text <> "" Then
            ' pv2 below adds a letter instead of replacing one, so reading only pv1 and pv3 would
            ' give "vergezelen" instead of the expected word.
            pv1.Text = "vergezel"
            ' pv2 again adds a letter: "vergezel" + "l" + "en" = "vergezellen".
            pv2.Text = "l"
            pv3.Text = "en"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel7.Text = "30" And tb10.Text = "woeden" Then
            lbTel7.Text = "31"
            ' As in lbTel6, only the last sentence of the range clears infinitief and leaves the
            ' counter at "31", which has no branch.
            infinitief.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "30" And tb10.Text <> "woeden" And tb10.Text <> "" Then
            ' "woed" + "" + "en" spells "woeden". This is the hint for the thirtieth and last
            ' lbTel7 sentence.
            pv1.Text = "woed"
            pv2.Text = ""
            pv3.Text = "en"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '=====================================================================================================================
        End If
    End Sub
End Class
