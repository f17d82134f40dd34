' Checks a past-participle exercise one step per click and marks each answer right or wrong on the
' form. Three counter labels, lbTel2, lbTel3 and lbTel4, hold the current step as text. The click
' handler finds the first counter that holds a tested value, compares one input field with a fixed
' expected word and, on a match, writes the next counter value. The first two step sets build each
' verb from stam1a, ge2, stam2a and pv1a, while the third checks whole forms typed into tb1 to
' tb10. Feedback goes through marker visibility, field colours and the hulp, pv1 and pv2 texts.
' This handler never writes the starting value of any set, nor the first value of any verb after
' the first, so other code must supply those before later steps can be judged.
Partial Public Class deelwoord4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks one step of whichever exercise is active and shows feedback. All progress lives in
    ''' the label texts lbTel2, lbTel3 and lbTel4, compared as strings. The checks form one
    ''' If/ElseIf chain, so the first matching branch wins and at most one step is judged per click.
    ''' lbTel2 is tested first, then lbTel3, then lbTel4. A later counter is only looked at while
    ''' every earlier one holds a value that no branch here tests.
    ''' </summary>
    Private Sub btVerbeter_Click(sender As System.Object, e As System.EventArgs) Handles btVerbeter.Click
        ' Timer80 is switched on before any check. It therefore starts on every click: after a
        ' right step, after a wrong one, and when no branch matches at all.
        Timer80.Enabled = True

        'deel 1
        If lbTel2.Text = "1" And stam1a.Text = "zien" Then
            ' A right answer moves the counter one step, so the next click checks the next field.
            ' For the first verb that is "1" stam1a, "2" ge2, "3" stam2a and "4" pv1a. A checked
            ' field turns LemonChiffon when right and LightSkyBlue when wrong.
            lbTel2.Text = "2"
            ' The colour is the only mark left on the field itself, because this handler never
            ' writes stam1a.Text and the typed word stays in place. A field turned LightSkyBlue by
            ' an earlier wrong try becomes LemonChiffon once the same step is answered right, so
            ' each field shows its latest result.
            stam1a.BackColor = Color.LemonChiffon
            ' fout1 is hidden only here and on the right stam2a answer of the kozen block. Every
            ' other right answer leaves fout1 as it was, so after a wrong try it can stay visible
            ' next to goedx.
            fout1.Visible = False
            ' In the four-step verbs, goed1 marks both stem steps, goed2 the "ge" step and goed3
            ' the whole form. goedx appears with every right step, and fout1 with foutx with every
            ' wrong one.
            goed1.Visible = True
            ' This handler only ever sets goedx, foutx and the goed markers to True and never
            ' hides any of them, so repeated assignments after the first have no visible effect.
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" And stam1a.Text <> "zien" Then
            ' This section has no empty-text test, so an empty stam1a also lands here and counts
            ' as wrong. The counter stays at "1", so the next click checks stam1a again. hulp
            ' receives the expected word for this step.
            hulp.Text = "zien"
            ' Only the colour of stam1a changes and its wrong text is left for the user to edit.
            ' Because the counter and the field are both unchanged, clicking again without editing
            ' lands in this same branch.
            stam1a.BackColor = Color.LightSkyBlue
            ' Every wrong step in all three sets shows fout1 and foutx together. The sets differ
            ' only in where the right answer is written: hulp in the first two, and pv1 with pv2
            ' in the full-form set.
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "2" And ge2.Text = "ge" Then
            ' The "ge" step has the same answer for every verb in the first set. It still takes
            ' its own counter value, here "2" to "3", so skipping it shifts every later step.
            lbTel2.Text = "3"
            ' The counter goes from "2" to "3", so the next click compares stam2a. ge2 itself is
            ' only coloured, because this handler never writes its text.
            ge2.BackColor = Color.LemonChiffon
            ' goed2 is shown for the "ge" step of every four-step verb in both step sets. Once
            ' shown it stays, so after the first right "ge" step this line changes nothing on
            ' screen.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" And ge2.Text <> "ge" Then
            ' For each tested lbTel2 value the right and wrong branches are exact complements, one
            ' using = and one using <>. While lbTel2 holds 1 to 4, 11 to 14 and so on up to 94,
            ' every click is therefore decided in this section and the lbTel3 and lbTel4 checks
            ' are never reached.
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "3" And stam2a.Text = "zien" Then
            ' stam2a is compared with the same word as stam1a, "zien" here, so the stem is typed
            ' twice, before and after the "ge" step, and both entries must match exactly.
            lbTel2.Text = "4"
            stam2a.BackColor = Color.LemonChiffon
            ' Both stem steps share goed1, so the marker alone does not show which stem field was
            ' judged. The field colours do: stam1a and stam2a each turn LemonChiffon only for
            ' their own step.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" And stam2a.Text <> "zien" Then
            ' hulp holds only the latest expected word. A wrong stam2a overwrites what a wrong ge2
            ' left, e.g. "ge" becomes "zien".
            hulp.Text = "zien"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "4" And pv1a.Text = "gezien" Then
            ' Finishing a verb jumps the counter to the next multiple of ten, e.g. "4" becomes
            ' "10" for the first verb. No branch tests "10", "20" and so on up to "100". A further
            ' click therefore falls through to the lbTel3 and lbTel4 checks. The next verb only
            ' starts once the counter holds "11", "21" and so on, and nothing in this method sets
            ' those values.
            lbTel2.Text = "10"
            ' The counter moves by six here, from "4" to "10", rather than by one. No branch in
            ' either step set uses a units digit from 5 to 9.
            pv1a.BackColor = Color.LemonChiffon
            ' goed3 appears only when a verb's final field, pv1a, is right, in both step sets. The
            ' full-form checks further down show only goed1 or goed2.
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" And pv1a.Text <> "gezien" Then
            ' pv1a must hold the whole participle: "ge" followed by the stem from the first step,
            ' e.g. "ge" + "zien" = "gezien". A leading or trailing space makes the text differ, so
            ' it counts as wrong.
            hulp.Text = "gezien"
            ' A wrong whole form leaves the counter at "4", so stam1a, ge2 and stam2a are not
            ' checked again for this verb. Only pv1a is judged on each click until it matches.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '2
        ElseIf lbTel2.Text = "11" And stam1a.Text = "vallen" Then
            ' Each verb has its own block of ten counter values. Verb n uses 10(n-1)+1 to
            ' 10(n-1)+4 and ends at 10n. For example, verb 2 uses 11 to 14 and ends at "20".
            lbTel2.Text = "12"
            ' Each later verb repeats the eight branches of verb 1 with other words and the next
            ' tens digit. An eleventh verb in this set would take "101" to "104" and end at "110",
            ' as the second set already does with lbTel3.
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" And stam1a.Text <> "vallen" Then
            ' For every verb in this set the whole form is "ge" followed by the stem word, e.g.
            ' "ge" + "vallen" = "gevallen". hulp gets the stem here and the whole form only when
            ' pv1a is wrong.
            hulp.Text = "vallen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "12" And ge2.Text = "ge" Then
            ' The tens digit stays 1 throughout verb 2. The tens digit therefore shows which verb
            ' is active, and the units digit shows the field: 1 stam1a, 2 ge2, 3 stam2a, 4 pv1a,
            ' and 0 when the verb is done.
            lbTel2.Text = "13"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" And ge2.Text <> "ge" Then
            ' The hint for the "ge" step is the same for every verb, so a wrong ge2 always leaves
            ' "ge" in hulp.
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "13" And stam2a.Text = "vallen" Then
            lbTel2.Text = "14"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" And stam2a.Text <> "vallen" Then
            hulp.Text = "vallen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "14" And pv1a.Text = "gevallen" Then
            ' Finishing verb 2 writes "20". While lbTel2 rests there, a click is judged by the
            ' lbTel3 or lbTel4 checks if one of them holds a tested value, and otherwise matches
            ' no branch.
            lbTel2.Text = "20"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" And pv1a.Text <> "gevallen" Then
            ' A wrong whole form for verb 2 puts the complete answer "gevallen" in hulp, not the
            ' stem "vallen" given for the two stem steps.
            hulp.Text = "gevallen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '3
        ElseIf lbTel2.Text = "21" And stam1a.Text = "roepen" Then
            ' Verb 3 runs "21" stam1a "roepen", "22" ge2 "ge", "23" stam2a "roepen", "24" pv1a
            ' "geroepen", and then rests at "30".
            lbTel2.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" And stam1a.Text <> "roepen" Then
            hulp.Text = "roepen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "22" And ge2.Text = "ge" Then
            lbTel2.Text = "23"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "23" And stam2a.Text = "roepen" Then
            lbTel2.Text = "24"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" And stam2a.Text <> "roepen" Then
            hulp.Text = "roepen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "24" And pv1a.Text = "geroepen" Then
            ' Each finish value is ten above the block's first value minus one. For verb 3 that
            ' gives 21 − 1 + 10 = 30.
            lbTel2.Text = "30"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" And pv1a.Text <> "geroepen" Then
            hulp.Text = "geroepen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '4
        ElseIf lbTel2.Text = "31" And stam1a.Text = "lopen" Then
            ' Verb 4 expects "lopen" in both stem fields and "gelopen" in pv1a, with counter
            ' values 31 to 34.
            lbTel2.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" And stam1a.Text <> "lopen" Then
            hulp.Text = "lopen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "32" And ge2.Text = "ge" Then
            lbTel2.Text = "33"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "33" And stam2a.Text = "lopen" Then
            lbTel2.Text = "34"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" And stam2a.Text <> "lopen" Then
            hulp.Text = "lopen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "34" And pv1a.Text = "gelopen" Then
            ' Four right clicks move verb 4's counter through 31, 32, 33 and 34 and then to "40".
            ' A wrong answer at any point holds the counter where it is.
            lbTel2.Text = "40"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" And pv1a.Text <> "gelopen" Then
            hulp.Text = "gelopen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '5
        ElseIf lbTel2.Text = "41" And stam1a.Text = "lezen" Then
            ' Verb 5 wants "lezen" in stam1a. Any other text, including text that differs only by
            ' an extra space, keeps the counter at "41".
            lbTel2.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" And stam1a.Text <> "lezen" Then
            hulp.Text = "lezen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "42" And ge2.Text = "ge" Then
            lbTel2.Text = "43"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "43" And stam2a.Text = "lezen" Then
            lbTel2.Text = "44"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" And stam2a.Text <> "lezen" Then
            hulp.Text = "lezen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "44" And pv1a.Text = "gelezen" Then
            lbTel2.Text = "50"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" And pv1a.Text <> "gelezen" Then
            hulp.Text = "gelezen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '6
        ElseIf lbTel2.Text = "51" And stam1a.Text = "braden" Then
            ' Verb 6 uses 51 to 54. A value such as "50" or "55" matches none of its branches.
            lbTel2.Text = "52"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" And stam1a.Text <> "braden" Then
            hulp.Text = "braden"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "52" And ge2.Text = "ge" Then
            lbTel2.Text = "53"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "53" And stam2a.Text = "braden" Then
            lbTel2.Text = "54"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" And stam2a.Text <> "braden" Then
            hulp.Text = "braden"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "54" And pv1a.Text = "gebraden" Then
            ' Finishing "gebraden" writes "60", the resting value between verb 6 and verb 7.
            lbTel2.Text = "60"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" And pv1a.Text <> "gebraden" Then
            hulp.Text = "gebraden"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '7
        ElseIf lbTel2.Text = "61" And stam1a.Text = "bakken" Then
            ' Verb 7 uses the same four steps with "bakken" as the stem and "gebakken" as the
            ' whole form.
            lbTel2.Text = "62"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" And stam1a.Text <> "bakken" Then
            hulp.Text = "bakken"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "62" And ge2.Text = "ge" Then
            lbTel2.Text = "63"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "63" And stam2a.Text = "bakken" Then
            lbTel2.Text = "64"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" And stam2a.Text <> "bakken" Then
            hulp.Text = "bakken"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "64" And pv1a.Text = "gebakken" Then
            lbTel2.Text = "70"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" And pv1a.Text <> "gebakken" Then
            hulp.Text = "gebakken"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '8
        ElseIf lbTel2.Text = "71" And stam1a.Text = "lachen" Then
            ' Verb 8 runs 71 to 74 with "lachen" and "gelachen".
            lbTel2.Text = "72"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" And stam1a.Text <> "lachen" Then
            hulp.Text = "lachen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "72" And ge2.Text = "ge" Then
            lbTel2.Text = "73"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "73" And stam2a.Text = "lachen" Then
            lbTel2.Text = "74"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" And stam2a.Text <> "lachen" Then
            hulp.Text = "lachen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "74" And pv1a.Text = "gelachen" Then
            lbTel2.Text = "80"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" And pv1a.Text <> "gelachen" Then
            hulp.Text = "gelachen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '9
        ElseIf lbTel2.Text = "81" And stam1a.Text = "dragen" Then
            ' Verb 9 runs 81 to 84 with "dragen" and "gedragen", and rests at "90".
            lbTel2.Text = "82"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "81" And stam1a.Text <> "dragen" Then
            hulp.Text = "dragen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "82" And ge2.Text = "ge" Then
            lbTel2.Text = "83"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "83" And stam2a.Text = "dragen" Then
            lbTel2.Text = "84"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" And stam2a.Text <> "dragen" Then
            hulp.Text = "dragen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "84" And pv1a.Text = "gedragen" Then
            lbTel2.Text = "90"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" And pv1a.Text <> "gedragen" Then
            hulp.Text = "gedragen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '10
        ElseIf lbTel2.Text = "91" And stam1a.Text = "varen" Then
            ' The tenth and last verb of this set uses 91 to 94. No lbTel2 branch tests "101" or
            ' any value above it.
            lbTel2.Text = "92"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" And stam1a.Text <> "varen" Then
            hulp.Text = "varen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "92" And ge2.Text = "ge" Then
            lbTel2.Text = "93"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "93" And stam2a.Text = "varen" Then
            lbTel2.Text = "94"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "93" And stam2a.Text <> "varen" Then
            hulp.Text = "varen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "94" And pv1a.Text = "gevaren" Then
            ' The last verb of the first set ends at "100". No lbTel2 branch tests that value, so
            ' from here on clicks go to the lbTel3 and lbTel4 checks.
            lbTel2.Text = "100"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "94" And pv1a.Text <> "gevaren" Then
            ' A wrong "gevaren" keeps lbTel2 at "94". The first set therefore cannot hand over to
            ' the lbTel3 checks until this last field is right.
            hulp.Text = "gevaren"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '12
        ElseIf lbTel3.Text = "1" And stam1a.Text = "zongen" Then
            ' The second step set counts with lbTel3 but reads the same fields as the first:
            ' stam1a, ge2, stam2a and pv1a. It is only reached while lbTel2 holds a value no
            ' branch above tests, such as "100" after the first set or a value like "20" between
            ' verbs. Here the stem step expects the part that follows "ge" in the participle, e.g.
            ' "zongen" for "gezongen".
            lbTel3.Text = "2"
            ' The units digits here mirror the first set: 1 stam1a, 2 ge2, 3 stam2a, 4 pv1a, and 0
            ' after a finished verb. Only the first seven blocks of this set, zongen to kozen,
            ' follow that four-step pattern.
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text <> "zongen" Then
            ' hulp gets "zongen", the part after "ge", because that is what both stem fields of
            ' this set must hold. The whole form "gezongen" is given only when pv1a is wrong.
            hulp.Text = "zongen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "2" And ge2.Text = "ge" Then
            ' The "ge" step of the second set works as in the first. Only the counter label
            ' differs, so ge2 is judged here only while lbTel2 is past its own branches.
            lbTel3.Text = "3"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "3" And stam2a.Text = "zongen" Then
            ' stam2a is again matched against the same word as stam1a, here "zongen".
            lbTel3.Text = "4"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" And stam2a.Text <> "zongen" Then
            hulp.Text = "zongen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "4" And pv1a.Text = "gezongen" Then
            ' The first verb of the second set ends at "10". lbTel3 "10" is tested by no branch,
            ' so the click after this falls through to the lbTel4 checks.
            lbTel3.Text = "10"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" And pv1a.Text <> "gezongen" Then
            ' A wrong pv1a keeps lbTel3 at "4". The next click is still judged here as long as
            ' lbTel2 stays on an untested value.
            hulp.Text = "gezongen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '13
        ElseIf lbTel3.Text = "11" And stam1a.Text = "grepen" Then
            ' When lbTel2 and lbTel3 hold the same tested value, for example both "11", the lbTel2
            ' branch decides the click because it comes first in the chain. This block only runs
            ' when lbTel2 holds something else.
            lbTel3.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" And stam1a.Text <> "grepen" Then
            hulp.Text = "grepen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "12" And ge2.Text = "ge" Then
            lbTel3.Text = "13"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "13" And stam2a.Text = "grepen" Then
            lbTel3.Text = "14"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" And stam2a.Text <> "grepen" Then
            hulp.Text = "grepen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "14" And pv1a.Text = "gegrepen" Then
            ' The grepen block ends at "20", which, like every multiple of ten here, matches no
            ' lbTel3 branch.
            lbTel3.Text = "20"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" And pv1a.Text <> "gegrepen" Then
            hulp.Text = "gegrepen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '14
        ElseIf lbTel3.Text = "21" And stam1a.Text = "floten" Then
            ' The floten block uses 21 to 24. It expects "floten" in both stem fields and
            ' "gefloten" in pv1a.
            lbTel3.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" And stam1a.Text <> "floten" Then
            hulp.Text = "floten"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "22" And ge2.Text = "ge" Then
            lbTel3.Text = "23"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "23" And stam2a.Text = "floten" Then
            lbTel3.Text = "24"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" And stam2a.Text <> "floten" Then
            hulp.Text = "floten"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "24" And pv1a.Text = "gefloten" Then
            lbTel3.Text = "30"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" And pv1a.Text <> "gefloten" Then
            hulp.Text = "gefloten"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '15
        ElseIf lbTel3.Text = "31" And stam1a.Text = "vochten" Then
            ' The vochten block uses 31 to 34 and rests at "40" once "gevochten" is right.
            lbTel3.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" And stam1a.Text <> "vochten" Then
            hulp.Text = "vochten"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "32" And ge2.Text = "ge" Then
            lbTel3.Text = "33"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "33" And stam2a.Text = "vochten" Then
            lbTel3.Text = "34"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" And stam2a.Text <> "vochten" Then
            hulp.Text = "vochten"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "34" And pv1a.Text = "gevochten" Then
            lbTel3.Text = "40"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" And pv1a.Text <> "gevochten" Then
            hulp.Text = "gevochten"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '16
        ElseIf lbTel3.Text = "41" And stam1a.Text = "zwommen" Then
            ' The zwommen block uses 41 to 44. Its hint for a wrong stem is "zwommen", and for a
            ' wrong whole form "gezwommen".
            lbTel3.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" And stam1a.Text <> "zwommen" Then
            hulp.Text = "zwommen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "42" And ge2.Text = "ge" Then
            lbTel3.Text = "43"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "43" And stam2a.Text = "zwommen" Then
            lbTel3.Text = "44"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" And stam2a.Text <> "zwommen" Then
            hulp.Text = "zwommen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "44" And pv1a.Text = "gezwommen" Then
            lbTel3.Text = "50"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" And pv1a.Text <> "gezwommen" Then
            hulp.Text = "gezwommen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '17
        ElseIf lbTel3.Text = "51" And stam1a.Text = "troffen" Then
            ' The troffen block uses 51 to 54 and rests at "60".
            lbTel3.Text = "52"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" And stam1a.Text <> "troffen" Then
            hulp.Text = "troffen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "52" And ge2.Text = "ge" Then
            lbTel3.Text = "53"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "53" And stam2a.Text = "troffen" Then
            lbTel3.Text = "54"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" And stam2a.Text <> "troffen" Then
            hulp.Text = "troffen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "54" And pv1a.Text = "getroffen" Then
            lbTel3.Text = "60"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" And pv1a.Text <> "getroffen" Then
            hulp.Text = "getroffen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '18
        ElseIf lbTel3.Text = "61" And stam1a.Text = "kozen" Then
            ' The kozen block is the last four-step block of this set. It uses 61 to 64 and rests
            ' at "70".
            lbTel3.Text = "62"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" And stam1a.Text <> "kozen" Then
            hulp.Text = "kozen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "62" And ge2.Text = "ge" Then
            lbTel3.Text = "63"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "63" And stam2a.Text = "kozen" Then
            lbTel3.Text = "64"
            stam2a.BackColor = Color.LemonChiffon
            ' A right stam2a answer in this block hides fout1, as the very first stem step of the
            ' first set does. The other right branches of this set leave fout1 unchanged.
            fout1.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" And stam2a.Text <> "kozen" Then
            hulp.Text = "kozen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "64" And pv1a.Text = "gekozen" Then
            lbTel3.Text = "70"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" And pv1a.Text <> "gekozen" Then
            hulp.Text = "gekozen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '19
        ElseIf lbTel3.Text = "71" And stam1a.Text = "begrepen" Then
            ' Verbs 19 to 22 of the second set have no "ge" step, so the counter runs through
            ' three values before the jump, e.g. 71, 72, 73 and then 80. Both stem fields and the
            ' whole form are compared against the same word, so ge2 is never checked for these
            ' verbs.
            lbTel3.Text = "72"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" And stam1a.Text <> "begrepen" Then
            hulp.Text = "begrepen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "72" And stam2a.Text = "begrepen" Then
            ' After "72" the check goes straight to stam2a because these blocks skip ge2. ge2
            ' keeps whatever colour it had from the last four-step verb.
            lbTel3.Text = "73"
            stam2a.BackColor = Color.LemonChiffon
            ' For the three-step verbs goed2 marks the stam2a step. The "ge" step that goed2 marks
            ' elsewhere is absent here.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "72" And stam2a.Text <> "begrepen" Then
            ' For the three-step blocks the hint is the same word for every field, so a wrong stem
            ' and a wrong whole form both put the full word, e.g. "begrepen", in hulp.
            hulp.Text = "begrepen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "73" And pv1a.Text = "begrepen" Then
            ' The whole form equals the stem here, "begrepen" in all three fields, since this verb
            ' takes no "ge".
            lbTel3.Text = "80"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "73" And pv1a.Text <> "begrepen" Then
            hulp.Text = "begrepen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '20
        ElseIf lbTel3.Text = "81" And stam1a.Text = "vertrokken" Then
            ' The vertrokken block runs 81 stam1a, 82 stam2a and 83 pv1a, and then rests at "90".
            ' All three fields must read "vertrokken".
            lbTel3.Text = "82"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" And stam1a.Text <> "vertrokken" Then
            hulp.Text = "vertrokken"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "82" And stam2a.Text = "vertrokken" Then
            lbTel3.Text = "83"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "82" And stam2a.Text <> "vertrokken" Then
            hulp.Text = "vertrokken"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "83" And pv1a.Text = "vertrokken" Then
            lbTel3.Text = "90"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" And pv1a.Text <> "vertrokken" Then
            hulp.Text = "vertrokken"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '21
        ElseIf lbTel3.Text = "91" And stam1a.Text = "overleden" Then
            ' The overleden block runs 91 to 93 with the same word in all three fields.
            lbTel3.Text = "92"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "91" And stam1a.Text <> "overleden" Then
            hulp.Text = "overleden"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "92" And stam2a.Text = "overleden" Then
            lbTel3.Text = "93"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "92" And stam2a.Text <> "overleden" Then
            hulp.Text = "overleden"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "93" And pv1a.Text = "overleden" Then
            ' Verb 21 ends at "100", and verb 22 continues with three-digit values "101" to "103".
            ' Like all counters, they are compared as text.
            lbTel3.Text = "100"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "93" And pv1a.Text <> "overleden" Then
            hulp.Text = "overleden"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '22
        ElseIf lbTel3.Text = "101" And stam1a.Text = "ontgonnen" Then
            ' Counter texts are compared as whole strings, so "101" never matches a branch for
            ' "10" or "1". The three-digit values are separate cases.
            lbTel3.Text = "102"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "101" And stam1a.Text <> "ontgonnen" Then
            hulp.Text = "ontgonnen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "102" And stam2a.Text = "ontgonnen" Then
            lbTel3.Text = "103"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "102" And stam2a.Text <> "ontgonnen" Then
            hulp.Text = "ontgonnen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "103" And pv1a.Text = "ontgonnen" Then
            ' The second step set ends at "110", which no branch tests. Later clicks reach only
            ' the lbTel4 checks.
            lbTel3.Text = "110"
            ' Finishing "ontgonnen" writes "110" and is the last change this handler makes to
            ' lbTel3.
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "103" And pv1a.Text <> "ontgonnen" Then
            hulp.Text = "ontgonnen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "1" And tb1.Text = "gezien" Then
            ' The full-form exercise uses one counter value per verb, and value n checks box tbn,
            ' e.g. "3" checks tb3. A right answer moves straight to the next box.
            lbTel4.Text = "2"
            ' In the full-form set a right answer changes neither the box colour nor its text. A
            ' box turned LightSkyBlue by a wrong try stays blue after it is corrected. Here goed1
            ' falls on odd counter values and goed2 on even ones.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1.Text <> "gezien" And tb1.Text <> "" Then
            ' The correct form is shown in two parts: pv1 holds "ge" and pv2 the rest, e.g. "ge"
            ' and "zien" for "gezien". The counter stays at "1", so tb1 is checked again on the
            ' next click.
            pv1.Text = "ge"
            pv2.Text = "zien"
            ' The wrong branch also needs non-empty text. An empty tb1 with the counter at "1"
            ' therefore matches neither branch, and because every later test needs another lbTel4
            ' value, the click judges nothing.
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" And tb2.Text = "gevallen" Then
            ' Counter "2" checks tb2 against "gevallen". A right answer moves straight to "3" and
            ' tb3, with no resting value between items.
            lbTel4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text <> "gevallen" And tb2.Text <> "" Then
            pv1.Text = "ge"
            pv2.Text = "vallen"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "3" And tb3.Text = "geroepen" Then
            ' Items follow one another by single steps, "3" to "4", unlike the step sets, which
            ' jump to the next multiple of ten.
            lbTel4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text <> "geroepen" And tb3.Text <> "" Then
            pv1.Text = "ge"
            pv2.Text = "roepen"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "4" And tb4.Text = "gelopen" Then
            lbTel4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text <> "gelopen" And tb4.Text <> "" Then
            ' pv1 always gets "ge" and pv2 the remainder for the first ten items, e.g. "ge" and
            ' "lopen" for "gelopen".
            pv1.Text = "ge"
            pv2.Text = "lopen"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" And tb5.Text = "gelezen" Then
            lbTel4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text <> "gelezen" And tb5.Text <> "" Then
            pv1.Text = "ge"
            pv2.Text = "lezen"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "6" And tb6.Text = "gebraden" Then
            ' Counter "6" checks tb6 against "gebraden" and moves to "7".
            lbTel4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text <> "gebraden" And tb6.Text <> "" Then
            pv1.Text = "ge"
            pv2.Text = "braden"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "7" And tb7.Text = "gebakken" Then
            lbTel4.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text <> "gebakken" And tb7.Text <> "" Then
            pv1.Text = "ge"
            pv2.Text = "bakken"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "8" And tb8.Text = "gelachen" Then
            ' Counter "8" checks tb8 against "gelachen" and moves to "9".
            lbTel4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text <> "gelachen" And tb8.Text <> "" Then
            pv1.Text = "ge"
            pv2.Text = "lachen"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "9" And tb9.Text = "gedragen" Then
            ' Counter "9" checks tb9 against "gedragen". It moves to "10", the last item of the
            ' first full-form set.
            lbTel4.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text <> "gedragen" And tb9.Text <> "" Then
            pv1.Text = "ge"
            pv2.Text = "dragen"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "10" And tb10.Text = "gevaren" Then
            ' Item 10 moves the counter to "11", but the second set of full forms is tested under
            ' "11-". "11" matches no branch, so these checks stay idle until the counter is given
            ' "11-".
            lbTel4.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text <> "gevaren" And tb10.Text <> "" Then
            ' A wrong tb10 keeps the counter at "10". The handover to the second set of full forms
            ' therefore waits on this box being right.
            pv1.Text = "ge"
            pv2.Text = "varen"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "11-" And tb1.Text = "gezongen" Then
            ' The second set reuses tb1 to tb10 for other verbs. tb1 must now hold "gezongen", not
            ' "gezien", and each later box likewise holds a new verb.
            lbTel4.Text = "12"
            ' A right "gezongen" moves the counter from "11-" to "12", a plain value, so the rest
            ' of the second set runs "12" to "20" like the first.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text <> "gezongen" And tb1.Text <> "" Then
            ' A wrong tb1 here shows "ge" and "zongen", replacing any split left from the first
            ' set.
            pv1.Text = "ge"
            pv2.Text = "zongen"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "12" And tb2.Text = "gegrepen" Then
            ' goed2 is shown for both "11-" and "12", so the odd and even pattern breaks here.
            ' From "13" on, goed1 falls on odd values again.
            lbTel4.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text <> "gegrepen" And tb2.Text <> "" Then
            pv1.Text = "ge"
            pv2.Text = "grepen"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "13" And tb3.Text = "gefloten" Then
            lbTel4.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text <> "gefloten" And tb3.Text <> "" Then
            pv1.Text = "ge"
            pv2.Text = "floten"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "14" And tb4.Text = "gevochten" Then
            lbTel4.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text <> "gevochten" And tb4.Text <> "" Then
            pv1.Text = "ge"
            pv2.Text = "vochten"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "15" And tb5.Text = "gezwommen" Then
            ' Counter "15" checks tb5 against "gezwommen" and moves to "16".
            lbTel4.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text <> "gezwommen" And tb5.Text <> "" Then
            pv1.Text = "ge"
            pv2.Text = "zwommen"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "16" And tb6.Text = "getroffen" Then
            lbTel4.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text <> "getroffen" And tb6.Text <> "" Then
            pv1.Text = "ge"
            pv2.Text = "troffen"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "17" And tb7.Text = "gekozen" Then
            ' Counter "17" checks tb7 against "gekozen", the last whole form in this set that
            ' starts with "ge".
            lbTel4.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text <> "gekozen" And tb7.Text <> "" Then
            pv1.Text = "ge"
            pv2.Text = "kozen"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "18" And tb8.Text = "begrepen" Then
            ' tb8 expects "begrepen" with no "ge" in front, as tb9 and tb10 do after it.
            lbTel4.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text <> "begrepen" And tb8.Text <> "" Then
            ' pv1 is set empty for forms without "ge". Otherwise a "ge" from an earlier wrong
            ' answer would still stand in front of pv2.
            pv1.Text = ""
            pv2.Text = "begrepen"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "19" And tb9.Text = "vertrokken" Then
            lbTel4.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text <> "vertrokken" And tb9.Text <> "" Then
            ' Here too pv1 is emptied so that pv1 and pv2 together read "vertrokken" and not
            ' "gevertrokken".
            pv1.Text = ""
            pv2.Text = "vertrokken"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "20" And tb10.Text = "overleden" Then
            ' The last full form moves the counter to "21", which no branch tests. Further clicks
            ' then match nothing in this chain.
            lbTel4.Text = "21"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text <> "overleden" And tb10.Text <> "" Then
            ' The full form "overleden" goes whole into pv2 and pv1 is left empty. The counter
            ' stays at "20" until tb10 is right.
            pv1.Text = ""
            pv2.Text = "overleden"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub
End Class
