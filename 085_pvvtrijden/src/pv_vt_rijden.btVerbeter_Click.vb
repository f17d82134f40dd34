' Checks a pupil's Dutch past-tense answers one step per click on btVerbeter, with the texts of
' lbTel2, lbTel3 and lbTel4 serving as step counters for three groups. The lbTel2 and lbTel3
' groups each take ten verbs through five fields in turn (stam1a, uitgang1a, stam2a, uitgang2a,
' pv1a), comparing each field with a fixed string. The lbTel4 group then asks for the finite forms
' alone, in tb1 to tb10, over two rounds. A right answer writes the next counter value and a wrong
' one leaves it, so the counter text is what the handler reads to know the step. Colours, the goed
' and fout marks, vb and the pv0, pv1 and pv3 hint labels are its output, and no branch writes a
' value ending in "-".
Partial Public Class pv_vt_rijden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the first matching branch of this If/ElseIf chain runs, and the counters are compared
    ''' as label text. So lbTel2 goes first. lbTel3 is looked at only when lbTel2 holds none of its
    ''' tested values, and lbTel4 only when neither of the other two does.
    ''' </summary>
    Private Sub btVerbeter_Click(sender As System.Object, e As System.EventArgs) Handles btVerbeter.Click
        'Gaan we naar het volgende zelfde werkwoord
        Timer80.Enabled = True

        ' aka stam1 en hier koppel ik de verleden tijd van stam 1 
        If lbTel2.Text = "1" And stam1a.Text = "vind" Then
            ' Only a right answer moves the counter on; setting "2" is what passes the pupil from
            ' stam1a to uitgang1a.
            lbTel2.Text = "2"
            ' LemonChiffon marks a right field and LightSkyBlue a wrong one. goed1 goes with the
            ' stem fields, goed2 with uitgang1a and uitgang2a, and goed3 with pv1a; goedx is shown
            ' with each of them.
            stam1a.BackColor = Color.LemonChiffon
            ' goed1 and goedx are only ever made visible in this handler, never hidden, whichever
            ' step or block sets them.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" And stam1a.Text <> "vind" Then
            ' The text is not trimmed, so a stray space makes the answer wrong. An empty field
            ' also lands here and counts as wrong, unlike the tb boxes in the last block, where an
            ' empty box matches no branch.
            stam1a.BackColor = Color.LightSkyBlue
            ' Every wrong branch shows fout1 and foutx, whichever field was wrong, so the pupil
            ' sees which field failed only by its colour.
            fout1.Visible = True
            ' A wrong answer leaves lbTel2 at its value, so the next click tests the same field
            ' again, with no limit on tries. Each step has a right and a wrong branch that
            ' together match every text. So while lbTel2 holds a tested value, a click never falls
            ' through to the lbTel3 or lbTel4 checks.
            foutx.Visible = True

        ElseIf lbTel2.Text = "2" And uitgang1a.Text = "vond" Then
            ' Step "2" checks the past stem typed in uitgang1a: for the first verb, the present
            ' stem vind must become vond. The conditions use And, which evaluates both sides, but
            ' both sides only read Text, so this changes no result.
            lbTel2.Text = "3"
            ' Emptying vb removes the hint left by a wrong try, so it is gone before stam2a asks
            ' for the same word.
            vb.Text = ""
            ' LemonChiffon here paints over any LightSkyBlue left by an earlier wrong try, so the
            ' field ends up marked right whatever happened before.
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" And uitgang1a.Text <> "vond" Then
            ' On a wrong past stem, vb shows the whole expected answer as a hint. It stays until
            ' this step is answered right, where vb is emptied again. No other step of the first
            ' two blocks writes to vb.
            vb.Text = "vond"
            ' uitgang1a stays LightSkyBlue until this same step is passed, because each branch
            ' colours only the field it checks.
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            'stam2

        ElseIf lbTel2.Text = "3" And stam2a.Text = "vond" Then
            ' stam2a must repeat the past stem that uitgang1a was checked against one step
            ' earlier, "vond" both times. Keep the two strings equal when changing a verb.
            lbTel2.Text = "4"
            ' From step "3" on, only stam2a is read. stam1a and uitgang1a are no longer compared,
            ' so editing them after they passed does not change the result.
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" And stam2a.Text <> "vond" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "4" And uitgang2a.Text = "/" Then
            ' "/" is typed as written and means no ending. It is used where the finite form is the
            ' bare past stem: "vond" with "/" gives "Vond", while plural forms take "en".
            lbTel2.Text = "5"
            ' uitgang2a asks for the ending that turns the past stem into the finite form. Its
            ' right value must agree with the pv1a string tested at the next step: "/" when pv1a
            ' is the bare stem, "en" when it ends in "en".
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" And uitgang2a.Text <> "/" Then
            ' Any text other than the exact "/" is wrong, including an empty field or "en", since
            ' this block has no empty-field guard.
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "5" And pv1a.Text = "Vond" Then
            ' This sets "6", not "6-". No lbTel2 branch tests "6", so until the label reads "6-" a
            ' click falls past this whole block to the lbTel3 and lbTel4 checks.
            lbTel2.Text = "6"
            ' The expected finite form is "Vond" with a capital, while the same word is "vond" in
            ' uitgang1a and stam2a. This check has its own string, so changing the stem spelling
            ' does not change it.
            pv1a.BackColor = Color.LemonChiffon
            ' goed3 belongs to the finite-form step alone: it is set only in pv1a branches, never
            ' for the tb boxes of the last block.
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" And pv1a.Text <> "Vond" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "6-" And stam1a.Text = "lijd" Then
            ' Verb 2 runs on the counter values "6-", "7", "8", "9" and "10". Its last right
            ' answer hands over "11", which again waits for the "-" form. Every verb after the
            ' first follows this pattern in steps of five.
            lbTel2.Text = "7"
            ' Verb 2 checks, in the order stam1a, uitgang1a, stam2a, uitgang2a, pv1a, the strings
            ' lijd, leed, leed, en, leden.
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6-" And stam1a.Text <> "lijd" Then
            ' While lbTel2 reads "6-", a wrong stem only colours stam1a and shows the fout marks.
            ' The "-" stays on the label because no wrong branch writes lbTel2.
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "7" And uitgang1a.Text = "leed" Then
            ' Passing uitgang1a writes the next value and clears vb, as at step "2" of the first
            ' verb. Every verb repeats this at the steps ending in 2 or 7.
            lbTel2.Text = "8"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" And uitgang1a.Text <> "leed" Then
            ' The hint must equal the string the right branch above tests. If one "leed" is
            ' changed, the other has to change with it, or the hint would show a word that fails.
            vb.Text = "leed"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "8" And stam2a.Text = "leed" Then
            ' Again the same word as the uitgang1a step before, "leed"; only the field and the
            ' goed mark differ.
            lbTel2.Text = "9"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" And stam2a.Text <> "leed" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "9" And uitgang2a.Text = "en" Then
            ' pv1a is stam2a plus this ending, written the Dutch way. "leed" with "en" is expected
            ' as "leden" at the next step, not "leeden".
            lbTel2.Text = "10"
            ' At step "9", "en" is right because pv1a expects the plural "leden". The singular "/"
            ' that verb 1 needed fails here.
            uitgang2a.BackColor = Color.LemonChiffon
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "10" And pv1a.Text = "leden" Then
            lbTel2.Text = "11"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" And pv1a.Text <> "leden" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "11-" And stam1a.Text = "schiet" Then
            ' Verb 3 runs on "11-" to "15" with schiet, schoot, schoot, en, schoten, and hands
            ' over "16".
            lbTel2.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11-" And stam1a.Text <> "schiet" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "12" And uitgang1a.Text = "schoot" Then
            lbTel2.Text = "13"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" And uitgang1a.Text <> "schoot" Then
            ' A wrong past stem puts "schoot" into vb, the same string stam2a must repeat at step
            ' "13".
            vb.Text = "schoot"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "13" And stam2a.Text = "schoot" Then
            lbTel2.Text = "14"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" And stam2a.Text <> "schoot" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "14" And uitgang2a.Text = "en" Then
            ' "schoot" with "en" is expected as "schoten" in pv1a; the double vowel becomes single
            ' before the ending.
            lbTel2.Text = "15"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "15" And pv1a.Text = "schoten" Then
            lbTel2.Text = "16"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" And pv1a.Text <> "schoten" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "16-" And stam1a.Text = "sluit" Then
            ' Verb 4, sluit, runs on "16-" to "20" with sluit, sloot, sloot, /, sloot. Its pv1a
            ' answer is lower case, unlike "Vond" and "Bood".
            lbTel2.Text = "17"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16-" And stam1a.Text <> "sluit" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "17" And uitgang1a.Text = "sloot" Then
            lbTel2.Text = "18"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" And uitgang1a.Text <> "sloot" Then
            ' vb gets "sloot", which for this verb is also the final pv1a answer, since its ending
            ' is "/".
            vb.Text = "sloot"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "18" And stam2a.Text = "sloot" Then
            lbTel2.Text = "19"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "18" And stam2a.Text <> "sloot" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "19" And uitgang2a.Text = "/" Then
            ' "/" here because the finite form is the bare past stem, so pv1a expects "sloot"
            ' unchanged.
            lbTel2.Text = "20"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "20" And pv1a.Text = "sloot" Then
            ' pv1a equals stam2a here because the ending was "/"; keep the two strings the same if
            ' the verb changes.
            lbTel2.Text = "21"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" And pv1a.Text <> "sloot" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "21-" And stam1a.Text = "eet" Then
            ' Verb 5, eet, runs on "21-" to "25" with eet, at, at, /, at, and hands over "26".
            lbTel2.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21-" And stam1a.Text <> "eet" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "22" And uitgang1a.Text = "at" Then
            lbTel2.Text = "23"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" And uitgang1a.Text <> "at" Then
            ' The compare is exact, so "aat" fails as well as "at " with a space; the hint shows
            ' the two-letter form.
            vb.Text = "at"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "23" And stam2a.Text = "at" Then
            lbTel2.Text = "24"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" And stam2a.Text <> "at" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "24" And uitgang2a.Text = "/" Then
            ' "at" with "/" stays "at" in pv1a, so the past stem, the ending and the finite form
            ' all check the same two letters.
            lbTel2.Text = "25"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "25" And pv1a.Text = "at" Then
            lbTel2.Text = "26"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" And pv1a.Text <> "at" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "26-" And stam1a.Text = "bied" Then
            ' Verb 6, bied, runs on "26-" to "30" with bied, bood, bood, /, and the capitalised
            ' "Bood" as finite form, then hands over "31".
            lbTel2.Text = "27"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26-" And stam1a.Text <> "bied" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "27" And uitgang1a.Text = "bood" Then
            lbTel2.Text = "28"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" And uitgang1a.Text <> "bood" Then
            ' vb shows lower-case "bood", while step "30" tests the literal "Bood".
            vb.Text = "bood"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "28" And stam2a.Text = "bood" Then
            lbTel2.Text = "29"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" And stam2a.Text <> "bood" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "29" And uitgang2a.Text = "/" Then
            ' For bied the ending is "/", which matches the singular "Bood" tested at the next
            ' step.
            lbTel2.Text = "30"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "30" And pv1a.Text = "Bood" Then
            ' As at step 5, the finite form is "Bood" with a capital while the stems use "bood".
            ' Box tb6 in the last block also expects "Bood".
            lbTel2.Text = "31"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "30" And pv1a.Text <> "Bood" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "31-" And stam1a.Text = "vecht" Then
            ' Verb 7, vecht, runs on "31-" to "35" with vecht, vocht, vocht, en, vochten.
            lbTel2.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31-" And stam1a.Text <> "vecht" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "32" And uitgang1a.Text = "vocht" Then
            lbTel2.Text = "33"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" And uitgang1a.Text <> "vocht" Then
            vb.Text = "vocht"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "33" And stam2a.Text = "vocht" Then
            lbTel2.Text = "34"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" And stam2a.Text <> "vocht" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "34" And uitgang2a.Text = "en" Then
            ' For vocht, "en" joins with no spelling change, so pv1a "vochten" is exactly stam2a
            ' followed by uitgang2a. This differs from leed and "leden".
            lbTel2.Text = "35"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "35" And pv1a.Text = "vochten" Then
            lbTel2.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" And pv1a.Text <> "vochten" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "36-" And stam1a.Text = "snijd" Then
            ' Verb 8, snijd, runs on "36-" to "40" with snijd, sneed, sneed, /, sneed.
            lbTel2.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "36-" And stam1a.Text <> "snijd" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "37" And uitgang1a.Text = "sneed" Then
            lbTel2.Text = "38"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" And uitgang1a.Text <> "sneed" Then
            vb.Text = "sneed"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "38" And stam2a.Text = "sneed" Then
            lbTel2.Text = "39"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "38" And stam2a.Text <> "sneed" Then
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
        ElseIf lbTel2.Text = "40" And pv1a.Text = "sneed" Then
            lbTel2.Text = "41"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "40" And pv1a.Text <> "sneed" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "41-" And stam1a.Text = "zit" Then
            ' Verb 9, zit, runs on "41-" to "45" with zit, zat, zat, en, zaten.
            lbTel2.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41-" And stam1a.Text <> "zit" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "42" And uitgang1a.Text = "zat" Then
            lbTel2.Text = "43"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" And uitgang1a.Text <> "zat" Then
            vb.Text = "zat"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "43" And stam2a.Text = "zat" Then
            lbTel2.Text = "44"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" And stam2a.Text <> "zat" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "44" And uitgang2a.Text = "en" Then
            ' "zat" with "en" is expected as "zaten" in pv1a; the t is not doubled.
            lbTel2.Text = "45"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "45" And pv1a.Text = "zaten" Then
            lbTel2.Text = "46"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" And pv1a.Text <> "zaten" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "46-" And stam1a.Text = "fluit" Then
            ' Verb 10, fluit, is the last verb of this block, on "46-" to "50" with fluit, floot,
            ' floot, en, floten.
            lbTel2.Text = "47"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46-" And stam1a.Text <> "fluit" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "47" And uitgang1a.Text = "floot" Then
            lbTel2.Text = "48"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" And uitgang1a.Text <> "floot" Then
            vb.Text = "floot"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "48" And stam2a.Text = "floot" Then
            lbTel2.Text = "49"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "48" And stam2a.Text <> "floot" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "49" And uitgang2a.Text = "en" Then
            ' "en" here leads to "floten": the "oo" of "floot" becomes a single "o" before the
            ' ending, as with schoten.
            lbTel2.Text = "50"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "49" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "50" And pv1a.Text = "floten" Then
            ' Ten verbs of five steps each end this block at "51". No branch tests "51", so from
            ' then on clicks go on to the lbTel3 block.
            lbTel2.Text = "51"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "50" And pv1a.Text <> "floten" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "1" And stam1a.Text = "overtreed" Then
            ' Reached only when lbTel2 holds none of the values tested above, for example "51"
            ' after its last verb or a bare step value like "6". The layout is the same as the
            ' lbTel2 block, used here for prefixed and compound verbs.
            lbTel3.Text = "2"
            ' The first lbTel3 verb runs on "1" to "5" with overtreed, overtrad, overtrad, /,
            ' overtrad, and hands over "6".
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text <> "overtreed" Then
            ' With lbTel3 at "1", any stam1a text but "overtreed" is wrong, empty included. So the
            ' stem that passed lbTel2's first step, "vind", fails here.
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "2" And uitgang1a.Text = "overtrad" Then
            lbTel3.Text = "3"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" And uitgang1a.Text <> "overtrad" Then
            ' Same hint as in the lbTel2 block: vb shows the whole expected past stem, prefix
            ' included.
            vb.Text = "overtrad"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            'stam2
        ElseIf lbTel3.Text = "3" And stam2a.Text = "overtrad" Then
            lbTel3.Text = "4"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" And stam2a.Text <> "overtrad" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "4" And uitgang2a.Text = "/" Then
            ' overtrad is singular, so "/" is expected and pv1a repeats the past stem unchanged.
            lbTel3.Text = "5"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "5" And pv1a.Text = "overtrad" Then
            ' pv1a "overtrad" starts with a lower-case letter, while the first lbTel2 verb's
            ' finite form was "Vond".
            lbTel3.Text = "6"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" And pv1a.Text <> "overtrad" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "6-" And stam1a.Text = "besluit" Then
            ' Verb 2 of this block runs on "6-" to "10" with besluit, besloot, besloot, en,
            ' besloten.
            lbTel3.Text = "7"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6-" And stam1a.Text <> "besluit" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang1a.Text = "besloot" Then
            lbTel3.Text = "8"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang1a.Text <> "besloot" Then
            vb.Text = "besloot"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "8" And stam2a.Text = "besloot" Then
            lbTel3.Text = "9"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" And stam2a.Text <> "besloot" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "9" And uitgang2a.Text = "en" Then
            ' "besloot" with "en" is expected as "besloten" at the next step, the same spelling
            ' rule as "schoten".
            lbTel3.Text = "10"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "10" And pv1a.Text = "besloten" Then
            lbTel3.Text = "11"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" And pv1a.Text <> "besloten" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "11-" And stam1a.Text = "geniet" Then
            ' Verb 3 runs on "11-" to "15" with geniet, genoot, genoot, en, genoten.
            lbTel3.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11-" And stam1a.Text <> "geniet" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "12" And uitgang1a.Text = "genoot" Then
            lbTel3.Text = "13"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" And uitgang1a.Text <> "genoot" Then
            vb.Text = "genoot"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "13" And stam2a.Text = "genoot" Then
            lbTel3.Text = "14"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" And stam2a.Text <> "genoot" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "14" And uitgang2a.Text = "en" Then
            ' genoot with "en" gives "genoten"; the double o becomes single, as in besloten.
            lbTel3.Text = "15"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "15" And pv1a.Text = "genoten" Then
            lbTel3.Text = "16"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" And pv1a.Text <> "genoten" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "16-" And stam1a.Text = "verbind" Then
            ' Verb 4 runs on "16-" to "20" with verbind, verbond, verbond, /, verbond.
            lbTel3.Text = "17"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16-" And stam1a.Text <> "verbind" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "17" And uitgang1a.Text = "verbond" Then
            lbTel3.Text = "18"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" And uitgang1a.Text <> "verbond" Then
            vb.Text = "verbond"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "18" And stam2a.Text = "verbond" Then
            lbTel3.Text = "19"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" And stam2a.Text <> "verbond" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "19" And uitgang2a.Text = "/" Then
            ' "/" because "verbond" is singular; pv1a expects the past stem with nothing added.
            lbTel3.Text = "20"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "20" And pv1a.Text = "verbond" Then
            lbTel3.Text = "21"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" And pv1a.Text <> "verbond" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "21-" And stam1a.Text = "verzend" Then
            ' Verb 5 runs on "21-" to "25" with verzend, verzond, verzond, en, verzonden.
            lbTel3.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21-" And stam1a.Text <> "verzend" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text = "verzond" Then
            lbTel3.Text = "23"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text <> "verzond" Then
            vb.Text = "verzond"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "23" And stam2a.Text = "verzond" Then
            lbTel3.Text = "24"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" And stam2a.Text <> "verzond" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "24" And uitgang2a.Text = "en" Then
            ' verzond with "en" gives "verzonden" by plain joining, as with vochten.
            lbTel3.Text = "25"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "25" And pv1a.Text = "verzonden" Then
            lbTel3.Text = "26"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" And pv1a.Text <> "verzonden" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "26-" And stam1a.Text = "overlijd" Then
            ' Verb 6 runs on "26-" to "30" with overlijd, overleed, overleed, /, overleed.
            lbTel3.Text = "27"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26-" And stam1a.Text <> "overlijd" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "27" And uitgang1a.Text = "overleed" Then
            lbTel3.Text = "28"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" And uitgang1a.Text <> "overleed" Then
            vb.Text = "overleed"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "28" And stam2a.Text = "overleed" Then
            lbTel3.Text = "29"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" And stam2a.Text <> "overleed" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "29" And uitgang2a.Text = "/" Then
            lbTel3.Text = "30"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "30" And pv1a.Text = "overleed" Then
            lbTel3.Text = "31"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "30" And pv1a.Text <> "overleed" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "31-" And stam1a.Text = "vergeet" Then
            ' Verb 7 runs on "31-" to "35" with vergeet, vergat, vergat, en, vergaten.
            lbTel3.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31-" And stam1a.Text <> "vergeet" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "32" And uitgang1a.Text = "vergat" Then
            lbTel3.Text = "33"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" And uitgang1a.Text <> "vergat" Then
            vb.Text = "vergat"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "33" And stam2a.Text = "vergat" Then
            lbTel3.Text = "34"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" And stam2a.Text <> "vergat" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "34" And uitgang2a.Text = "en" Then
            ' vergat with "en" gives "vergaten", keeping the single t, as with zaten.
            lbTel3.Text = "35"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "35" And pv1a.Text = "vergaten" Then
            lbTel3.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" And pv1a.Text <> "vergaten" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "36-" And stam1a.Text = "begiet" Then
            ' Verb 8 runs on "36-" to "40" with begiet, begoot, begoot, /, begoot.
            lbTel3.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36-" And stam1a.Text <> "begiet" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "37" And uitgang1a.Text = "begoot" Then
            lbTel3.Text = "38"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" And uitgang1a.Text <> "begoot" Then
            vb.Text = "begoot"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "38" And stam2a.Text = "begoot" Then
            lbTel3.Text = "39"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "38" And stam2a.Text <> "begoot" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "39" And uitgang2a.Text = "/" Then
            lbTel3.Text = "40"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "39" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "40" And pv1a.Text = "begoot" Then
            lbTel3.Text = "41"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "40" And pv1a.Text <> "begoot" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "41-" And stam1a.Text = "ontsluit" Then
            ' Verb 9 runs on "41-" to "45" with ontsluit, ontsloot, ontsloot, /, ontsloot.
            lbTel3.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41-" And stam1a.Text <> "ontsluit" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "42" And uitgang1a.Text = "ontsloot" Then
            lbTel3.Text = "43"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" And uitgang1a.Text <> "ontsloot" Then
            vb.Text = "ontsloot"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "43" And stam2a.Text = "ontsloot" Then
            lbTel3.Text = "44"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" And stam2a.Text <> "ontsloot" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "44" And uitgang2a.Text = "/" Then
            lbTel3.Text = "45"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "45" And pv1a.Text = "ontsloot" Then
            lbTel3.Text = "46"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" And pv1a.Text <> "ontsloot" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "46-" And stam1a.Text = "berijd" Then
            ' Verb 10 runs on "46-" to "50" with berijd, bereed, bereed, en, bereden.
            lbTel3.Text = "47"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46-" And stam1a.Text <> "berijd" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "47" And uitgang1a.Text = "bereed" Then
            lbTel3.Text = "48"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" And uitgang1a.Text <> "bereed" Then
            vb.Text = "bereed"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "48" And stam2a.Text = "bereed" Then
            lbTel3.Text = "49"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48" And stam2a.Text <> "bereed" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "49" And uitgang2a.Text = "en" Then
            ' bereed with "en" gives "bereden" at the next step, the same ee-to-e change as leed
            ' to leden.
            lbTel3.Text = "50"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "49" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "50" And pv1a.Text = "bereden" Then
            ' The lbTel3 block also ends at "51", which no branch tests. Further clicks then reach
            ' the lbTel4 block, as long as lbTel2 matches nothing either.
            lbTel3.Text = "51"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "50" And pv1a.Text <> "bereden" Then
            ' As in the lbTel2 block, the right and wrong branches of each lbTel3 step together
            ' match every text. So while lbTel3 holds a tested value, no tb box is checked.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '----------------------------------------------------------------GROEP3 begint'
        ElseIf lbTel4.Text = "1" And tb1.Text = "Vond" Then
            ' Group 3 asks only for finite forms, one per box from tb1 to tb10. These branches run
            ' only when lbTel2 and lbTel3 both hold values the blocks above do not test. A right
            ' answer here moves the counter on but leaves the box colour as it was.
            lbTel4.Text = "2"
            ' In the first round, goed1 and goed2 alternate: odd counter values show goed1 and
            ' even ones goed2. Counter "1" here is a separate state from "1" in lbTel2 or lbTel3,
            ' since each label is compared only with its own strings.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1.Text <> "Vond" And tb1.Text <> "" Then
            ' Hints for a wrong form: pv1 shows the present stem with the changing vowel in
            ' brackets, pv0 the past vowel, and pv3 the ending ("" for singular, "en" for plural).
            ' For example "l(ij)d", "e" and "en" lead to "leden".
            pv0.Text = "o"
            ' The hint for tb1 keeps the capital V, matching the capitalised "Vond" that tb1
            ' expects. pv0 "o" replaces the bracketed "i".
            pv1.Text = "V(i)nd"
            pv3.Text = ""
            ' The wrong branch also needs a non-empty box. So a click with tb1 empty matches
            ' neither branch: nothing is coloured, no hint is shown and the counter stays. Every
            ' tb box in this block behaves the same way.
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text = "leden" Then
            ' In this round, the expected strings of tb1 to tb10 are the pv1a answers of the ten
            ' lbTel2 verbs in the same order. Changing a verb there means changing its tb string
            ' and its hint here too.
            lbTel4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text <> "leden" And tb2.Text <> "" Then
            ' pv0 holds the vowel exactly as it is spelled in the expected form, checked for every
            ' hint in this block. Here that is a single "e" for "leden", against "ee" for the
            ' singular "sneed" at tb8.
            pv0.Text = "e"
            pv1.Text = "l(ij)d"
            pv3.Text = "en"
            ' Each wrong branch rewrites all three hint labels at once, so the tb1 hint is
            ' replaced when tb2 is answered wrong. Right branches do not touch pv0, pv1 or pv3, so
            ' an old hint stays on screen after a right answer.
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text = "schoten" Then
            lbTel4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text <> "schoten" And tb3.Text <> "" Then
            ' A single "o" before "en" here, while tb4's singular hint uses "oo": "sch(ie)t" with
            ' "o" and "en" gives "schoten".
            pv0.Text = "o"
            pv1.Text = "sch(ie)t"
            pv3.Text = "en"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text = "sloot" Then
            lbTel4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text <> "sloot" And tb4.Text <> "" Then
            ' For a singular form pv3 is set to "", so an "en" left from an earlier hint does not
            ' stay on screen. "sl(ui)t" with "oo" gives "sloot".
            pv0.Text = "oo"
            pv1.Text = "sl(ui)t"
            pv3.Text = ""
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text = "at" Then
            lbTel4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text <> "at" And tb5.Text <> "" Then
            ' The changing vowel can open the stem: "(ee)t" with "a" gives "at".
            pv0.Text = "a"
            pv1.Text = "(ee)t"
            pv3.Text = ""
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text = "Bood" Then
            lbTel4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text <> "Bood" And tb6.Text <> "" Then
            ' The hint keeps the capital of "Bood", the form tb6 expects.
            pv0.Text = "oo"
            pv1.Text = "B(ie)d"
            pv3.Text = ""
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text = "vochten" Then
            lbTel4.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text <> "vochten" And tb7.Text <> "" Then
            ' Only the bracketed vowel changes and the consonants stay: "v(e)cht" with "o" and
            ' "en" gives "vochten".
            pv0.Text = "o"
            pv1.Text = "v(e)cht"
            pv3.Text = "en"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text = "sneed" Then
            lbTel4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text <> "sneed" And tb8.Text <> "" Then
            ' "sn(ij)d" with "ee" and no ending gives "sneed".
            pv0.Text = "ee"
            pv1.Text = "sn(ij)d"
            pv3.Text = ""
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text = "zaten" Then
            lbTel4.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text <> "zaten" And tb9.Text <> "" Then
            ' "z(i)t" with "a" and "en" gives "zaten".
            pv0.Text = "a"
            pv1.Text = "z(i)t"
            pv3.Text = "en"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text = "floten" Then
            ' This sets "11", which no lbTel4 branch tests. The second round over tb1 to tb10
            ' starts only once the label reads "11-".
            lbTel4.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text <> "floten" And tb10.Text <> "" Then
            ' "fl(ui)t" with "o" and "en" gives "floten", the form tb10 expects.
            pv0.Text = "o"
            pv1.Text = "fl(ui)t"
            pv3.Text = "en"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text = "overtrad" Then
            ' The second round reuses tb1 to tb10 in the same order for the compound verbs, so tb1
            ' now expects "overtrad" instead of "Vond".
            lbTel4.Text = "12"
            ' In the second round, counter value n from "12" to "20" checks box tb(n−10) against
            ' the lbTel3 pv1a answers in order. For example "15" checks tb5 against "verzonden".
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text <> "overtrad" And tb1.Text <> "" Then
            ' For prefixed verbs the brackets come after the prefix: "overtr(ee)d" with "a" gives
            ' "overtrad".
            pv0.Text = "a"
            pv1.Text = "overtr(ee)d"
            pv3.Text = ""
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text = "besloten" Then
            lbTel4.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text <> "besloten" And tb2.Text <> "" Then
            ' "besl(ui)t" with "o" and "en" gives "besloten".
            pv0.Text = "o"
            pv1.Text = "besl(ui)t"
            pv3.Text = "en"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text = "genoten" Then
            lbTel4.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text <> "genoten" And tb3.Text <> "" Then
            ' "gen(ie)t" with "o" and "en" gives "genoten".
            pv0.Text = "o"
            pv1.Text = "gen(ie)t"
            pv3.Text = "en"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text = "verbond" Then
            lbTel4.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text <> "verbond" And tb4.Text <> "" Then
            ' "verb(i)nd" with "o" and no ending gives "verbond", the singular form tb4 expects in
            ' this round.
            pv0.Text = "o"
            pv1.Text = "verb(i)nd"
            pv3.Text = ""
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text = "verzonden" Then
            lbTel4.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text <> "verzonden" And tb5.Text <> "" Then
            ' "verz(e)nd" with "o" and "en" gives "verzonden".
            pv0.Text = "o"
            pv1.Text = "verz(e)nd"
            pv3.Text = "en"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text = "overleed" Then
            lbTel4.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text <> "overleed" And tb6.Text <> "" Then
            ' "overl(ij)d" with "ee" and no ending gives "overleed".
            pv0.Text = "ee"
            pv1.Text = "overl(ij)d"
            pv3.Text = ""
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text = "vergaten" Then
            lbTel4.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text <> "vergaten" And tb7.Text <> "" Then
            ' "verg(ee)t" with "a" and "en" gives "vergaten".
            pv0.Text = "a"
            pv1.Text = "verg(ee)t"
            pv3.Text = "en"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text = "begoot" Then
            lbTel4.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text <> "begoot" And tb8.Text <> "" Then
            ' "beg(ie)t" with "oo" and no ending gives "begoot".
            pv0.Text = "oo"
            pv1.Text = "beg(ie)t"
            pv3.Text = ""
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text = "ontsloot" Then
            lbTel4.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text <> "ontsloot" And tb9.Text <> "" Then
            ' "ontsl(ui)t" with "oo" and no ending gives "ontsloot".
            pv0.Text = "oo"
            pv1.Text = "ontsl(ui)t"
            pv3.Text = ""
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text = "bereden" Then
            lbTel4.Text = "21"
            ' infinitief is emptied only when the last box is right. No branch tests "21", so with
            ' the other counters also unmatched, later clicks only set Timer80.Enabled and change
            ' nothing else.
            infinitief.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text <> "bereden" And tb10.Text <> "" Then
            ' Last hint of the round: "ber(ij)d" with "e" and "en" gives "bereden", the form tb10
            ' expects.
            pv0.Text = "e"
            pv1.Text = "ber(ij)d"
            pv3.Text = "en"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
