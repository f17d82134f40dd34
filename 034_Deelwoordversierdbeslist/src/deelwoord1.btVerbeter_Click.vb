' Checks a learner's typed answers for Dutch past participles each time btVerbeter is clicked,
' using three step counters held as label text to decide which single field is judged. lbTel2 and
' then lbTel3 each take ten verbs through six fields per verb: stam1a, stam2a, uitgang1a, stam3a,
' uitgang2a and pv1a. lbTel4 then takes ten free-entry boxes, tb1 to tb10, in two rounds. A match
' advances the active counter, turns the field LemonChiffon and shows goed labels. A mismatch
' keeps the counter, turns the field LightSkyBlue and shows fout1 and foutx. The same Timer80 that
' the word and answer-box click handlers in this class enable is enabled here on every click.
Partial Public Class deelwoord1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks one answer per click. The three parts are tested in a fixed order: lbTel2 first, then
    ''' lbTel3, then lbTel4. The first branch that matches ends the check. Each part keeps its
    ''' current step as text in a label and compares it as a string, so "1" and "01" would be
    ''' different steps.
    ''' </summary>
    Private Sub btVerbeter_Click(sender As Object, e As EventArgs) Handles btVerbeter.Click
        ' The timer is started on every click, before any answer is checked, and also when no
        ' branch matches.
        Timer80.Enabled = True
        ' Each lbTel2 step value from "1" to "96" appears in exactly two branches, one testing =
        ' and one testing <>, so for a step value one of the pair always fires. While lbTel2 is
        ' part-way through a verb, the lbTel3 and lbTel4 branches further down therefore cannot
        ' run. The check on stam1a is plain string equality on the whole Text.
        If lbTel2.Text = "1" And stam1a.Text = "beantwoord" Then
            ' Each verb in lbTel2 and lbTel3 is checked in six steps: first stem, second stem,
            ' first ending, third stem, second ending, full participle. For verb n the steps are
            ' numbered (n-1)*10+1 to (n-1)*10+6. For example, the fifth verb "beslis" uses "41" to
            ' "46". Only a correct answer moves the counter on.
            lbTel2.Text = "2"
            ' LemonChiffon marks a correct field and LightSkyBlue a wrong one. This handler only
            ' ever makes the goed and fout labels visible and never hides them again.
            stam1a.BackColor = Color.LemonChiffon
            ' In lbTel2 and lbTel3, correct answers at steps 1, 3 and 5 show goed1, steps 2 and 4
            ' show goed2, and step 6 shows goed3. goedx comes with every correct answer, and fout1
            ' with foutx with every wrong one.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" And stam1a.Text <> "beantwoord" Then
            ' A wrong answer leaves lbTel2 as it was, so the next click checks the same field
            ' again. Any text other than the exact answer lands here, including an empty field or
            ' one with a trailing space.
            stam1a.BackColor = Color.LightSkyBlue
            ' This handler uses only fout1 for wrong answers. fout0, which the row-word clicks
            ' show, is never touched here, so the two kinds of mistake light different labels.
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "2" And stam2a.Text = "beantwoord" Then
            ' The second stem box is judged only after stam1a has been accepted. If a learner
            ' fills stam2a first and clicks, the counter is still "1", so stam1a is what gets
            ' checked.
            lbTel2.Text = "3"
            ' The stem is asked three times, in stam1a, stam2a and stam3a, and each must hold
            ' exactly the same text.
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" And stam2a.Text <> "beantwoord" Then
            ' Only stam2a changes colour here. stam1a keeps the LemonChiffon it got one step
            ' earlier, so the row shows which part is still wrong.
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "3" And uitgang1a.Text = "de" Then
            ' The first ending must be "de" or "te". The expected one is fixed per verb; for
            ' "beantwoord" it is "de".
            lbTel2.Text = "4"
            ' This handler never clears uitgang1a. Whatever text the box holds when the counter
            ' reaches a verb's third step is what gets judged, including text left over from the
            ' verb before.
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" And uitgang1a.Text <> "de" Then
            ' For example, typing "te" for "beantwoord" lands here. uitgang1a turns LightSkyBlue
            ' and lbTel2 stays at "3" until "de" is entered and the button is clicked again.
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "4" And stam3a.Text = "beantwoord" Then
            ' For "beantwoord" the stem is entered a third time, now in stam3a. A match moves
            ' lbTel2 from "4" to "5", and the next check is the second ending.
            lbTel2.Text = "5"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" And stam3a.Text <> "beantwoord" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "5" And uitgang2a.Text = "/" Then
            ' The second ending is the consonant of the first ending, "d" for "de" and "t" for
            ' "te". It becomes "/" when the stem already ends in that consonant. "beantwoord"
            ' already ends in d, so the answer is "/".
            lbTel2.Text = "6"
            ' A "/" typed in uitgang2a is accepted as the answer for a second ending that adds
            ' nothing. A blank box, "d" or "t" does not match, so it falls to the branch below.
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" And uitgang2a.Text <> "/" Then
            ' For example, "d" typed here for "beantwoord" is rejected, because only "/" passes at
            ' step "5". The learner must replace it before the participle step is reached.
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "6" And pv1a.Text = "beantwoord" Then
            ' After the sixth step the counter jumps to the next multiple of ten rather than to
            ' the next step. No branch in this handler tests "10", "20" and so on up to "100".
            ' While the counter holds one of those values, a click falls through to the lbTel3 and
            ' lbTel4 checks. The next verb's steps begin at "11".
            lbTel2.Text = "10"
            ' The participle is the stem followed by the second ending, where "/" adds nothing:
            ' "beantwoord" + "/" gives "beantwoord". The counter then moves from "6" to "10".
            pv1a.BackColor = Color.LemonChiffon
            ' goed3 is shown only on a verb's sixth step. In the lbTel2 and lbTel3 parts it marks
            ' that the whole participle was right, not just one part.
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" And pv1a.Text <> "beantwoord" Then
            ' A wrong participle keeps lbTel2 at "6". The five fields already accepted for this
            ' verb keep their LemonChiffon, and only pv1a turns LightSkyBlue.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "11" And stam1a.Text = "verbrand" Then
            ' The second verb uses steps "11" to "16".
            lbTel2.Text = "12"
            ' This handler writes "10" after the first verb, never "11". This branch therefore
            ' runs only when lbTel2 already holds "11" as the click begins.
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" And stam1a.Text <> "verbrand" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "12" And stam2a.Text = "verbrand" Then
            lbTel2.Text = "13"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" And stam2a.Text <> "verbrand" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "13" And uitgang1a.Text = "de" Then
            ' For "verbrand" the expected first ending is again "de". Text left as "de" in
            ' uitgang1a from "beantwoord" matches straight away, while "te" turns the box
            ' LightSkyBlue and keeps the counter at "13".
            lbTel2.Text = "14"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "14" And stam3a.Text = "verbrand" Then
            lbTel2.Text = "15"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" And stam3a.Text <> "verbrand" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "15" And uitgang2a.Text = "/" Then
            ' "verbrand" takes "de" and already ends in d, so the second ending is "/".
            lbTel2.Text = "16"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" And uitgang2a.Text <> "/" Then
            ' Any text other than "/" lands here at step "15", including "d". The participle check
            ' at step "16" is not reached until uitgang2a holds exactly "/".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "16" And pv1a.Text = "verbrand" Then
            lbTel2.Text = "20"
            ' "verbrand" + "/" gives "verbrand". The counter moves from "16" to "20".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" And pv1a.Text <> "verbrand" Then
            ' The participle for "verbrand" must equal the stem. "verbrandd" or "verbrant" keeps
            ' lbTel2 at "16" and turns pv1a LightSkyBlue.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "21" And stam1a.Text = "verwacht" Then
            ' The third verb, "verwacht", begins at "21". The previous verb left lbTel2 at "20",
            ' so "21" is never written by this handler either.
            lbTel2.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" And stam1a.Text <> "verwacht" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "22" And stam2a.Text = "verwacht" Then
            lbTel2.Text = "23"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" And stam2a.Text <> "verwacht" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "23" And uitgang1a.Text = "te" Then
            ' For "verwacht" the first ending is "te".
            lbTel2.Text = "24"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" And uitgang1a.Text <> "te" Then
            ' At this verb the expected first ending switches from "de" to "te". A "de" still in
            ' uitgang1a from the first two verbs, which passed there, fails here and keeps lbTel2
            ' at "23".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "24" And stam3a.Text = "verwacht" Then
            lbTel2.Text = "25"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" And stam3a.Text <> "verwacht" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "25" And uitgang2a.Text = "/" Then
            ' "verwacht" already ends in t, so the second ending is "/" rather than "t".
            lbTel2.Text = "26"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" And uitgang2a.Text <> "/" Then
            ' For example, "t" typed after "verwacht" lands here, because only "/" passes at step
            ' "25". The stem already ends in t, so nothing is added.
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "26" And pv1a.Text = "verwacht" Then
            lbTel2.Text = "30"
            ' "verwacht" + "/" gives "verwacht".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" And pv1a.Text <> "verwacht" Then
            ' A wrong participle for "verwacht" keeps lbTel2 at "26". The correct entry is the
            ' stem unchanged, since the second ending was "/".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "31" And stam1a.Text = "besteed" Then
            ' The fourth verb, "besteed", uses steps "31" to "36". Its stem is checked first in
            ' stam1a, as for every verb.
            lbTel2.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" And stam1a.Text <> "besteed" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "32" And stam2a.Text = "besteed" Then
            lbTel2.Text = "33"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" And stam2a.Text <> "besteed" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "33" And uitgang1a.Text = "de" Then
            ' "besteed" expects "de" as its first ending, like "beantwoord" and "verbrand". A "te"
            ' left over from "verwacht" fails at step "33".
            lbTel2.Text = "34"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "34" And stam3a.Text = "besteed" Then
            lbTel2.Text = "35"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" And stam3a.Text <> "besteed" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "35" And uitgang2a.Text = "/" Then
            ' "besteed" takes "de" and already ends in d, so the second ending is "/".
            lbTel2.Text = "36"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "36" And pv1a.Text = "besteed" Then
            lbTel2.Text = "40"
            ' "besteed" + "/" gives "besteed".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "36" And pv1a.Text <> "besteed" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "41" And stam1a.Text = "beslis" Then
            ' With "beslis", the participle is no longer the same word as the stem. The stem boxes
            ' must hold "beslis", while pv1a later needs "beslist".
            lbTel2.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" And stam1a.Text <> "beslis" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "42" And stam2a.Text = "beslis" Then
            lbTel2.Text = "43"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" And stam2a.Text <> "beslis" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "43" And uitgang1a.Text = "te" Then
            ' "beslis" expects "te". For example, uitgang1a holding "de" from "besteed" turns
            ' LightSkyBlue here, and lbTel2 stays at "43".
            lbTel2.Text = "44"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "44" And stam3a.Text = "beslis" Then
            lbTel2.Text = "45"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" And stam3a.Text <> "beslis" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "45" And uitgang2a.Text = "t" Then
            ' "beslis" takes "te" and does not end in t, so the second ending is "t".
            lbTel2.Text = "46"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" And uitgang2a.Text <> "t" Then
            ' At step "45" only "t" passes. "/" fails here even though it was right for the first
            ' four verbs, and so does "d".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "46" And pv1a.Text = "beslist" Then
            lbTel2.Text = "50"
            ' "beslis" + "t" gives "beslist".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" And pv1a.Text <> "beslist" Then
            ' Typing only the stem "beslis" into pv1a lands here, because the exact text "beslist"
            ' is required at step "46".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "51" And stam1a.Text = "geluk" Then
            ' The sixth verb, "geluk", uses steps "51" to "56". The stem boxes need "geluk"
            ' without the final t that the participle carries.
            lbTel2.Text = "52"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" And stam1a.Text <> "geluk" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "52" And stam2a.Text = "geluk" Then
            lbTel2.Text = "53"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" And stam2a.Text <> "geluk" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "53" And uitgang1a.Text = "te" Then
            ' "geluk" expects "te" as its first ending. The value is fixed in this branch, not
            ' worked out from the stem.
            lbTel2.Text = "54"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "54" And stam3a.Text = "geluk" Then
            lbTel2.Text = "55"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" And stam3a.Text <> "geluk" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "55" And uitgang2a.Text = "t" Then
            ' The second ending for "geluk" is "t", because its stem does not end in t. For
            ' example, "/" here is rejected and lbTel2 stays at "55".
            lbTel2.Text = "56"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "56" And pv1a.Text = "gelukt" Then
            lbTel2.Text = "60"
            ' "geluk" + "t" gives "gelukt".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "56" And pv1a.Text <> "gelukt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "61" And stam1a.Text = "veroorzaak" Then
            ' The seventh verb, "veroorzaak", runs from "61" to "66". Its stem ends in k, like
            ' "geluk".
            lbTel2.Text = "62"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" And stam1a.Text <> "veroorzaak" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "62" And stam2a.Text = "veroorzaak" Then
            lbTel2.Text = "63"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" And stam2a.Text <> "veroorzaak" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "63" And uitgang1a.Text = "te" Then
            ' "veroorzaak" expects "te". A match moves lbTel2 from "63" to "64".
            lbTel2.Text = "64"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "64" And stam3a.Text = "veroorzaak" Then
            lbTel2.Text = "65"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" And stam3a.Text <> "veroorzaak" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "65" And uitgang2a.Text = "t" Then
            ' The second ending is "t", so pv1a must then read "veroorzaakt". "/" or "d" keeps the
            ' counter at "65".
            lbTel2.Text = "66"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "66" And pv1a.Text = "veroorzaakt" Then
            lbTel2.Text = "70"
            ' "veroorzaak" + "t" gives "veroorzaakt".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "66" And pv1a.Text <> "veroorzaakt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "71" And stam1a.Text = "beschadig" Then
            ' The eighth verb, "beschadig", runs from "71" to "76". From here on the expected
            ' endings move back to "de" and "d".
            lbTel2.Text = "72"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" And stam1a.Text <> "beschadig" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "72" And stam2a.Text = "beschadig" Then
            lbTel2.Text = "73"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" And stam2a.Text <> "beschadig" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "73" And uitgang1a.Text = "de" Then
            ' "beschadig" expects "de". A "te" left in uitgang1a from "veroorzaak" fails at step
            ' "73".
            lbTel2.Text = "74"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "74" And stam3a.Text = "beschadig" Then
            lbTel2.Text = "75"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" And stam3a.Text <> "beschadig" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "75" And uitgang2a.Text = "d" Then
            ' "beschadig" takes "de" and does not end in d, so the second ending is "d".
            lbTel2.Text = "76"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "75" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "76" And pv1a.Text = "beschadigd" Then
            lbTel2.Text = "80"
            ' "beschadig" + "d" gives "beschadigd".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "76" And pv1a.Text <> "beschadigd" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "81" And stam1a.Text = "verhuis" Then
            ' The ninth verb, "verhuis", runs from "81" to "86".
            lbTel2.Text = "82"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "81" And stam1a.Text <> "verhuis" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "82" And stam2a.Text = "verhuis" Then
            lbTel2.Text = "83"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" And stam2a.Text <> "verhuis" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "83" And uitgang1a.Text = "de" Then
            ' "verhuis" ends in s like "beslis", yet this branch expects "de" where "beslis"
            ' expected "te". The ending is fixed per verb in each branch and is never derived from
            ' the last letter of the stem.
            lbTel2.Text = "84"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "84" And stam3a.Text = "verhuis" Then
            lbTel2.Text = "85"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" And stam3a.Text <> "verhuis" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "85" And uitgang2a.Text = "d" Then
            ' The second ending for "verhuis" is "d", so pv1a must read "verhuisd". A "t" carried
            ' over from "beslis"-style thinking is rejected at step "85".
            lbTel2.Text = "86"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "85" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "86" And pv1a.Text = "verhuisd" Then
            lbTel2.Text = "90"
            ' "verhuis" + "d" gives "verhuisd".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "86" And pv1a.Text <> "verhuisd" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "91" And stam1a.Text = "bestraf" Then
            ' The tenth and last verb of this part, "bestraf", runs from "91" to "96".
            lbTel2.Text = "92"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" And stam1a.Text <> "bestraf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "92" And stam2a.Text = "bestraf" Then
            lbTel2.Text = "93"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" And stam2a.Text <> "bestraf" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "93" And uitgang1a.Text = "te" Then
            ' "bestraf" expects "te". A match moves lbTel2 from "93" to "94".
            lbTel2.Text = "94"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "93" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "94" And stam3a.Text = "bestraf" Then
            lbTel2.Text = "95"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "94" And stam3a.Text <> "bestraf" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "95" And uitgang2a.Text = "t" Then
            ' The second ending for "bestraf" is "t", giving the participle "bestraft" checked at
            ' step "96".
            lbTel2.Text = "96"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "95" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "96" And pv1a.Text = "bestraft" Then
            lbTel2.Text = "100"
            ' "bestraf" + "t" gives "bestraft". The counter ends at "100", which no branch tests,
            ' so from here on no lbTel2 branch matches again.
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "96" And pv1a.Text <> "bestraft" Then
            ' A wrong last participle keeps lbTel2 at "96". The lbTel3 part stays out of reach
            ' until "bestraft" is entered, because "96" is still a step value.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text = "verbeter" Then
            ' The ten verbs here follow the same step numbering as lbTel2, starting at "1" and
            ' jumping to each multiple of ten after the sixth step.
            lbTel3.Text = "2"
            ' The lbTel3 part reuses stam1a and the other answer boxes from the lbTel2 part. Their
            ' text and LemonChiffon colour from the last lbTel2 verb remain until a click here
            ' changes them.
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text <> "verbeter" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "2" And stam2a.Text = "verbeter" Then
            lbTel3.Text = "3"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" And stam2a.Text <> "verbeter" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "3" And uitgang1a.Text = "de" Then
            ' "verbeter" expects "de". For example, "te" left in uitgang1a from "bestraf" turns
            ' the box LightSkyBlue and keeps lbTel3 at "3".
            lbTel3.Text = "4"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "4" And stam3a.Text = "verbeter" Then
            lbTel3.Text = "5"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" And stam3a.Text <> "verbeter" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "5" And uitgang2a.Text = "d" Then
            ' The second ending for "verbeter" is "d", because its stem does not end in d. "/"
            ' fails here.
            lbTel3.Text = "6"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "6" And pv1a.Text = "verbeterd" Then
            lbTel3.Text = "10"
            ' "verbeter" + "d" gives "verbeterd". The counter moves from "6" to "10", which no
            ' branch tests.
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" And pv1a.Text <> "verbeterd" Then
            ' A wrong participle keeps lbTel3 at "6". "verbeterd" is the only accepted text.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "11" And stam1a.Text = "voltooi" Then
            ' "voltooi" begins at "11". This handler sets lbTel3 to "10" after the first verb, so
            ' "11" must already be in lbTel3 when the click begins.
            lbTel3.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" And stam1a.Text <> "voltooi" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "12" And stam2a.Text = "voltooi" Then
            lbTel3.Text = "13"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" And stam2a.Text <> "voltooi" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "13" And uitgang1a.Text = "de" Then
            ' "voltooi" expects "de", and the branch after it expects "d", giving "voltooid".
            lbTel3.Text = "14"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "14" And stam3a.Text = "voltooi" Then
            lbTel3.Text = "15"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" And stam3a.Text <> "voltooi" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "15" And uitgang2a.Text = "d" Then
            ' At step "15" only "d" passes. A "/" is rejected here because the stem does not
            ' already end in d.
            lbTel3.Text = "16"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "16" And pv1a.Text = "voltooid" Then
            lbTel3.Text = "20"
            ' "voltooi" + "d" gives "voltooid".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" And pv1a.Text <> "voltooid" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "21" And stam1a.Text = "verpruts" Then
            ' The third verb of this part, "verpruts", runs from "21" to "26".
            lbTel3.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" And stam1a.Text <> "verpruts" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "22" And stam2a.Text = "verpruts" Then
            lbTel3.Text = "23"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" And stam2a.Text <> "verpruts" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "23" And uitgang1a.Text = "te" Then
            ' "verpruts" expects "te". A "de" still in uitgang1a from "voltooi" fails at step
            ' "23".
            lbTel3.Text = "24"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "24" And stam3a.Text = "verpruts" Then
            lbTel3.Text = "25"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" And stam3a.Text <> "verpruts" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "25" And uitgang2a.Text = "t" Then
            ' The second ending for "verpruts" is "t", so pv1a must read "verprutst".
            lbTel3.Text = "26"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "26" And pv1a.Text = "verprutst" Then
            lbTel3.Text = "30"
            ' "verpruts" + "t" gives "verprutst".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" And pv1a.Text <> "verprutst" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "31" And stam1a.Text = "doorweek" Then
            ' The fourth verb, "doorweek", runs from "31" to "36".
            lbTel3.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" And stam1a.Text <> "doorweek" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "32" And stam2a.Text = "doorweek" Then
            lbTel3.Text = "33"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" And stam2a.Text <> "doorweek" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "33" And uitgang1a.Text = "te" Then
            ' "doorweek" expects "te", the same as "verpruts", so a "te" already in uitgang1a
            ' matches straight away.
            lbTel3.Text = "34"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "34" And stam3a.Text = "doorweek" Then
            lbTel3.Text = "35"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" And stam3a.Text <> "doorweek" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "35" And uitgang2a.Text = "t" Then
            ' The second ending for "doorweek" is "t". A match moves lbTel3 from "35" to "36".
            lbTel3.Text = "36"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "36" And pv1a.Text = "doorweekt" Then
            lbTel3.Text = "40"
            ' "doorweek" + "t" gives "doorweekt".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" And pv1a.Text <> "doorweekt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "41" And stam1a.Text = "overhandig" Then
            ' The fifth verb, "overhandig", runs from "41" to "46".
            lbTel3.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" And stam1a.Text <> "overhandig" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "42" And stam2a.Text = "overhandig" Then
            lbTel3.Text = "43"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" And stam2a.Text <> "overhandig" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "43" And uitgang1a.Text = "de" Then
            ' "overhandig" expects "de". A "te" left over from "doorweek" fails here.
            lbTel3.Text = "44"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "44" And stam3a.Text = "overhandig" Then
            lbTel3.Text = "45"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" And stam3a.Text <> "overhandig" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "45" And uitgang2a.Text = "d" Then
            ' The second ending for "overhandig" is "d", so pv1a must read "overhandigd".
            lbTel3.Text = "46"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "46" And pv1a.Text = "overhandigd" Then
            lbTel3.Text = "50"
            ' "overhandig" + "d" gives "overhandigd".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" And pv1a.Text <> "overhandigd" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "51" And stam1a.Text = "voorspel" Then
            ' The sixth verb, "voorspel", runs from "51" to "56".
            lbTel3.Text = "52"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" And stam1a.Text <> "voorspel" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "52" And stam2a.Text = "voorspel" Then
            lbTel3.Text = "53"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" And stam2a.Text <> "voorspel" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "53" And uitgang1a.Text = "de" Then
            ' "voorspel" expects "de". A match moves lbTel3 from "53" to "54".
            lbTel3.Text = "54"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "54" And stam3a.Text = "voorspel" Then
            lbTel3.Text = "55"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" And stam3a.Text <> "voorspel" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "55" And uitgang2a.Text = "d" Then
            ' The second ending for "voorspel" is "d". For example, "t" here keeps lbTel3 at "55".
            lbTel3.Text = "56"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "55" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "56" And pv1a.Text = "voorspeld" Then
            lbTel3.Text = "60"
            ' "voorspel" + "d" gives "voorspeld".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "56" And pv1a.Text <> "voorspeld" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "61" And stam1a.Text = "ontsnap" Then
            ' The seventh verb, "ontsnap", runs from "61" to "66".
            lbTel3.Text = "62"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" And stam1a.Text <> "ontsnap" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "62" And stam2a.Text = "ontsnap" Then
            lbTel3.Text = "63"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" And stam2a.Text <> "ontsnap" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "63" And uitgang1a.Text = "te" Then
            ' "ontsnap" expects "te". A "de" left over from "voorspel" fails at step "63".
            lbTel3.Text = "64"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "64" And stam3a.Text = "ontsnap" Then
            lbTel3.Text = "65"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" And stam3a.Text <> "ontsnap" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "65" And uitgang2a.Text = "t" Then
            ' The second ending for "ontsnap" is "t", so pv1a must read "ontsnapt".
            lbTel3.Text = "66"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "66" And pv1a.Text = "ontsnapt" Then
            lbTel3.Text = "70"
            ' "ontsnap" + "t" gives "ontsnapt".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "66" And pv1a.Text <> "ontsnapt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "71" And stam1a.Text = "overnacht" Then
            ' With "overnacht", the stem and the participle are the same word, as they were for
            ' "verwacht" in the lbTel2 part.
            lbTel3.Text = "72"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" And stam1a.Text <> "overnacht" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "72" And stam2a.Text = "overnacht" Then
            lbTel3.Text = "73"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "72" And stam2a.Text <> "overnacht" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "73" And uitgang1a.Text = "te" Then
            ' "overnacht" expects "te". A match moves lbTel3 from "73" to "74".
            lbTel3.Text = "74"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "73" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "74" And stam3a.Text = "overnacht" Then
            lbTel3.Text = "75"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" And stam3a.Text <> "overnacht" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "75" And uitgang2a.Text = "/" Then
            ' "overnacht" takes "te" and already ends in t, so the second ending is "/".
            lbTel3.Text = "76"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "75" And uitgang2a.Text <> "/" Then
            ' For example, "t" typed after "overnacht" lands here, because only "/" passes at step
            ' "75". The stem already ends in t.
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "76" And pv1a.Text = "overnacht" Then
            lbTel3.Text = "80"
            ' "overnacht" + "/" gives "overnacht".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "76" And pv1a.Text <> "overnacht" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "81" And stam1a.Text = "ontkurk" Then
            ' The ninth verb, "ontkurk", runs from "81" to "86".
            lbTel3.Text = "82"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" And stam1a.Text <> "ontkurk" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "82" And stam2a.Text = "ontkurk" Then
            lbTel3.Text = "83"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "82" And stam2a.Text <> "ontkurk" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "83" And uitgang1a.Text = "te" Then
            ' "ontkurk" expects "te", the same as "overnacht" before it.
            lbTel3.Text = "84"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "84" And stam3a.Text = "ontkurk" Then
            lbTel3.Text = "85"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "84" And stam3a.Text <> "ontkurk" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "85" And uitgang2a.Text = "t" Then
            ' The second ending for "ontkurk" is "t", because its stem does not end in t. The "/"
            ' that was right for "overnacht" fails here.
            lbTel3.Text = "86"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "85" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "86" And pv1a.Text = "ontkurkt" Then
            lbTel3.Text = "90"
            ' "ontkurk" + "t" gives "ontkurkt".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "86" And pv1a.Text <> "ontkurkt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "91" And stam1a.Text = "omhels" Then
            ' The last verb of this part, "omhels", runs from "91" to "96".
            lbTel3.Text = "92"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "91" And stam1a.Text <> "omhels" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "92" And stam2a.Text = "omhels" Then
            lbTel3.Text = "93"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "92" And stam2a.Text <> "omhels" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "93" And uitgang1a.Text = "de" Then
            ' "omhels" expects "de". A "te" left over from "ontkurk" fails at step "93".
            lbTel3.Text = "94"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "93" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "94" And stam3a.Text = "omhels" Then
            lbTel3.Text = "95"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "94" And stam3a.Text <> "omhels" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "95" And uitgang2a.Text = "d" Then
            ' The second ending for "omhels" is "d", so pv1a must read "omhelsd".
            lbTel3.Text = "96"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "95" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "96" And pv1a.Text = "omhelsd" Then
            lbTel3.Text = "100"
            ' "omhels" + "d" gives "omhelsd". The counter ends at "100", after which no lbTel3
            ' branch matches again.
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "96" And pv1a.Text <> "omhelsd" Then
            ' A wrong last participle keeps lbTel3 at "96". The free-entry checks below stay out
            ' of reach until "omhelsd" is accepted.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            'TELLEN VANAF 1 - 10
            '1

        ElseIf lbTel4.Text = "1" And tb1.Text = "beantwoord" Then
            ' The free-entry part is reached only when neither lbTel2 nor lbTel3 holds a value
            ' tested above. The learner types the whole participle into one box per verb. A
            ' correct entry leaves the box colour as it was and only advances lbTel4.
            lbTel4.Text = "2"
            ' For counter values "1" to "10", correct entries show goed1 on odd values and goed2
            ' on even ones.
            goed1.Visible = True
            ' In the free-entry part, goedx appears with every correct entry, alongside goed1 or
            ' goed2. The box itself is not recoloured.
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1.Text <> "beantwoord" And tb1.Text <> "" Then
            ' An empty box matches neither branch of its step, so a click with nothing typed only
            ' starts the timer. A wrong entry keeps the counter, so the same box is checked again
            ' on the next click. The correct form is shown as pv2 followed by pv3, and pv1 is
            ' always cleared. These three fields are shared by all ten boxes, so each wrong answer
            ' overwrites the correction shown for the previous one.
            pv1.Text = ""
            ' "beantwoord" gets no added letter, so the whole word goes into pv2 and pv3 stays
            ' empty. The same holds for "verbrand", "verwacht" and "besteed" below.
            pv2.Text = "beantwoord"
            ' pv3 is emptied as well as pv1. Without this, a letter such as "t" left in pv3 by an
            ' earlier wrong answer would still follow "beantwoord" in the shown correction.
            pv3.Text = ""
            ' Correct branches in this part never reset a box's colour. A box that turns
            ' LightSkyBlue here stays that colour after it is later corrected.
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '2
        ElseIf lbTel4.Text = "2" And tb2.Text = "verbrand" Then
            ' tb2 is judged only once lbTel4 reaches "2". Text typed into tb2 earlier is ignored
            ' while lbTel4 is still at "1".
            lbTel4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text <> "verbrand" And tb2.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "verbrand"
            pv3.Text = ""
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '3
        ElseIf lbTel4.Text = "3" And tb3.Text = "verwacht" Then
            ' The third box expects "verwacht". A match moves lbTel4 from "3" to "4" and shows
            ' goed1, because the value is odd.
            lbTel4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text <> "verwacht" And tb3.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "verwacht"
            pv3.Text = ""
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '4
        ElseIf lbTel4.Text = "4" And tb4.Text = "besteed" Then
            ' The fourth box expects "besteed". A match moves lbTel4 to "5".
            lbTel4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text <> "besteed" And tb4.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "besteed"
            pv3.Text = ""
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '5
        ElseIf lbTel4.Text = "5" And tb5.Text = "beslist" Then
            ' From the fifth box on, the expected participle differs from its stem. The check is
            ' still on the whole word typed into tb5.
            lbTel4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text <> "beslist" And tb5.Text <> "" Then
            pv1.Text = ""
            ' The stem goes into pv2 and the added letter into pv3, read together as "beslist".
            pv2.Text = "beslis"
            pv3.Text = "t"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '6
        ElseIf lbTel4.Text = "6" And tb6.Text = "gelukt" Then
            ' tb6 must hold "gelukt". A match moves lbTel4 from "6" to "7".
            lbTel4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text <> "gelukt" And tb6.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "geluk"
            pv3.Text = "t"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '7
        ElseIf lbTel4.Text = "7" And tb7.Text = "veroorzaakt" Then
            ' tb7 must hold "veroorzaakt". A match moves lbTel4 from "7" to "8".
            lbTel4.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text <> "veroorzaakt" And tb7.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "veroorzaak"
            pv3.Text = "t"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '8
        ElseIf lbTel4.Text = "8" And tb8.Text = "beschadigd" Then
            ' tb8 must hold "beschadigd". A match moves lbTel4 from "8" to "9".
            lbTel4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text <> "beschadigd" And tb8.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "beschadig"
            ' "beschadig" in pv2 and "d" in pv3 read as "beschadigd".
            pv3.Text = "d"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '9
        ElseIf lbTel4.Text = "9" And tb9.Text = "verhuisd" Then
            ' Unlike the lbTel2 and lbTel3 parts, "10" here is an ordinary step that judges tb10,
            ' not a pause between verbs.
            lbTel4.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text <> "verhuisd" And tb9.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "verhuis"
            pv3.Text = "d"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '10
        ElseIf lbTel4.Text = "10" And tb10.Text = "bestraft" Then
            ' After the tenth box, lbTel4 holds "11", which no branch tests. The second-round
            ' checks test "11-", a value this handler never writes.
            lbTel4.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text <> "bestraft" And tb10.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "bestraf"
            pv3.Text = "t"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '1-
        ElseIf lbTel4.Text = "11-" And tb1.Text = "verbeterd" Then
            ' The second round reuses tb1 to tb10, and this handler never clears them. For
            ' example, "beantwoord" still in tb1 is judged against "verbeterd" and counts as wrong
            ' unless replaced.
            lbTel4.Text = "12"
            ' In the second round the goed label no longer follows odd and even values. "11-" and
            ' "12" both show goed2, and from "13" odd values show goed1 again.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text <> "verbeterd" And tb1.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "verbeter"
            pv3.Text = "d"
            ' The correction for "verbeterd" is split into "verbeter" in pv2 and "d" in pv3,
            ' overwriting whatever the first round left there.
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '2
        ElseIf lbTel4.Text = "12" And tb2.Text = "voltooid" Then
            ' tb2 must now hold "voltooid", replacing the "verbrand" accepted for the same box in
            ' the first round.
            lbTel4.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text <> "voltooid" And tb2.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "voltooi"
            pv3.Text = "d"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '3
        ElseIf lbTel4.Text = "13" And tb3.Text = "verprutst" Then
            ' tb3 must hold "verprutst". A match moves lbTel4 from "13" to "14" and shows goed1.
            lbTel4.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text <> "verprutst" And tb3.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "verpruts"
            pv3.Text = "t"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '4
        ElseIf lbTel4.Text = "14" And tb4.Text = "doorweekt" Then
            ' tb4 must hold "doorweekt". A match moves lbTel4 from "14" to "15".
            lbTel4.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text <> "doorweekt" And tb4.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "doorweek"
            pv3.Text = "t"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '5
        ElseIf lbTel4.Text = "15" And tb5.Text = "overhandigd" Then
            ' tb5 must hold "overhandigd". A match moves lbTel4 from "15" to "16".
            lbTel4.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text <> "overhandigd" And tb5.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "overhandig"
            pv3.Text = "d"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '6
        ElseIf lbTel4.Text = "16" And tb6.Text = "voorspeld" Then
            ' tb6 must hold "voorspeld". A match moves lbTel4 from "16" to "17".
            lbTel4.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text <> "voorspeld" And tb6.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "voorspel"
            pv3.Text = "d"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '7
        ElseIf lbTel4.Text = "17" And tb7.Text = "ontsnapt" Then
            ' tb7 must hold "ontsnapt". A match moves lbTel4 from "17" to "18".
            lbTel4.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text <> "ontsnapt" And tb7.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "ontsnap"
            pv3.Text = "t"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '8
        ElseIf lbTel4.Text = "18" And tb8.Text = "overnacht" Then
            ' tb8 must hold "overnacht", the same word as its stem. A match moves lbTel4 from "18"
            ' to "19".
            lbTel4.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text <> "overnacht" And tb8.Text <> "" Then
            pv1.Text = ""
            ' "overnacht" is shown whole in pv2 with pv3 empty, since its second ending is "/".
            pv2.Text = "overnacht"
            pv3.Text = ""
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '9
        ElseIf lbTel4.Text = "19" And tb9.Text = "ontkurkt" Then
            ' tb9 must hold "ontkurkt". A match moves lbTel4 from "19" to "20".
            lbTel4.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text <> "ontkurkt" And tb9.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "ontkurk"
            pv3.Text = "t"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '10
        ElseIf lbTel4.Text = "20" And tb10.Text = "omhelsd" Then
            lbTel4.Text = "21"
            ' This is the only branch that clears infinitief, and it runs on the last free-entry
            ' word.
            infinitief.Text = ""
            ' After this match lbTel4 holds "21", which no branch tests. From then on, further
            ' clicks only enable Timer80.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text <> "omhelsd" And tb10.Text <> "" Then
            pv1.Text = ""
            pv2.Text = "omhels"
            pv3.Text = "d"
            ' A wrong last entry keeps lbTel4 at "20" and shows "omhels" with "d" as the
            ' correction. tb10 is judged again on the next click.
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
