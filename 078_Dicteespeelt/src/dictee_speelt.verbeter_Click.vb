' Grades a spelling dictation. Each click of btVerbeter runs up to four independent checks, one
' per counter label, and each counter walks its own fixed word list over the ten shared text
' boxes. A counter moves forward only when the box it points at holds its word exactly, so the
' pupil retries that box until it is right, and a wrong answer shows the expected word. The checks
' run in the fixed order lbTel3, lbTel4, lbTel5, lbTel6 and share the same boxes and feedback
' labels. When several counters are live in one click, the last check to touch a shared control
' decides its colour, text or focus. The handler only moves counters forward and only makes
' feedback visible: it never resets a counter and never hides a control.
Partial Public Class dictee_speelt
    Inherits Form

    ''' <summary>
    ''' Checks the pupil's spelling for the current step of each exercise. There are four
    ''' independent If chains, one per counter label (lbTel3, lbTel4, lbTel5 and lbTel6), and every
    ''' chain is evaluated on each click. A counter's Text holds the step as a string. Step k,
    ''' counting from 0, is stored as 10*k+1, checks box woord((k Mod 10)+1) and belongs to round
    ''' k\10. Example: "121" is k = 12, so it checks woord3 in the second round against "eens".
    ''' </summary>
    Private Sub verbeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerbeter.Click
        ' Timer80 is enabled on every click, before any check and whether or not any chain
        ' matches. That includes clicks made after all counters have passed their last step.
        Timer80.Enabled = True

        ' lbTel3 steps run "1", "11", ..., "291": thirty steps, or three rounds over woord1 to
        ' woord10. The counter is compared as text, so a value outside that set (for example "",
        ' "0", " 11" or "300") matches no branch, and the chain does nothing. On a live step the
        ' two conditions of each pair are exact opposites, so one of them always runs. The box
        ' text is compared as typed, without trimming, so an empty box or a trailing space counts
        ' as wrong.
        If lbTel3.Text = "1" And woord1.Text = "klas" Then
            ' The counter moves on only in a correct branch, by 10 per step ("1" becomes "11").
            ' Because this is a single ElseIf chain, the "11" branch is not reached in the same
            ' click. The next box is checked on the next click.
            lbTel3.Text = "11"
            ' In all four chains, correct answers in the odd boxes (woord1, 3, 5, 7, 9) show goed1
            ' and those in the even boxes show goed2.
            goed1.Visible = True
            ' LemonChiffon marks a box checked correct. A box turned LightSkyBlue by a wrong
            ' attempt gets this colour when a later click finds it correct.
            woord1.BackColor = Color.LemonChiffon
            ' goedx is shown for every correct answer, whichever box it was.
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" And woord1.Text <> "klas" Then
            ' On a wrong answer the counter is left as it was. The next click therefore checks
            ' this same box again, and the pupil can retype it. woordx is one label shared by
            ' every box and every chain. It shows the right spelling of the wrong answer, and a
            ' later chain that also finds a wrong answer in the same click overwrites it.
            woordx.Text = "klas"
            ' No branch of this handler hides woordx, so after the first mistake it stays on
            ' screen. It keeps showing the last word it was given, including through later correct
            ' answers, because correct branches never write to woordx.
            woordx.Visible = True
            ' LightSkyBlue marks a box checked wrong.
            woord1.BackColor = Color.LightSkyBlue
            ' raad3, fout1a and foutx are shown on every wrong answer. This handler only ever
            ' makes these controls, goedx, goed1, goed2 and woordx visible; none of its branches
            ' hides them.
            raad3.Visible = True
            ' In the first round of lbTel3 the order is raad3, fout1a, foutx, while later rounds
            ' use raad3, foutx, fout1a. The order changes nothing, because all three are only ever
            ' set to visible within the same branch.
            fout1a.Visible = True
            ' foutx and goedx are set by opposite branches and neither is ever hidden here, so
            ' both can be visible after one click. For example, lbTel3 can find its box right
            ' while lbTel4, checked next, finds its box wrong.
            foutx.Visible = True

        ElseIf lbTel3.Text = "11" And woord2.Text = "slak" Then
            ' Worked step: "11" is k = 1, so the box is woord((1 Mod 10)+1) = woord2, in round
            ' 1\10 = 0. Writing "21" (k = 2) points the next click at woord3. Because the counter
            ' starts at "1" and grows only on a correct answer, k is also the number of boxes this
            ' chain has already accepted.
            lbTel3.Text = "21"
            ' woord2 is an even box, so goed2 is shown rather than goed1. Neither label is hidden
            ' by any branch, so once one odd box and one even box have been answered correctly,
            ' both labels stay visible.
            goed2.Visible = True
            ' This chain's counter has already moved past woord2, so this chain will not recolour
            ' it again in this round. Another live chain that checks woord2 later in the same
            ' click can still turn it LightSkyBlue.
            woord2.BackColor = Color.LemonChiffon
            ' VB's And evaluates both operands, so every condition reads both the counter and the
            ' box text, even when the counter alone already rules the branch out. The outcome is
            ' the same as with AndAlso, because reading Text only returns the current string.
            goedx.Visible = True

        ElseIf lbTel3.Text = "11" And woord2.Text <> "slak" Then
            ' On a wrong woord2 the counter stays at "11", so the pupil can keep retrying woord2.
            ' woord1 keeps the LemonChiffon it got at step "1", because this branch does not touch
            ' it.
            woordx.Text = "slak"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "21" And woord3.Text = "stuk" Then
            ' Worked step: "21" is k = 2, so woord((2 Mod 10)+1) = woord3 is checked. On success
            ' the counter becomes "31" (k = 3) and the next click checks woord4.
            lbTel3.Text = "31"
            goed1.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel3.Text = "21" And woord3.Text <> "stuk" Then
            woordx.Text = "stuk"
            woordx.Visible = True
            ' Only the box named in the matched condition is recoloured. A wrong woord3 leaves
            ' woord1 and woord2 with whatever colour earlier clicks gave them.
            woord3.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "31" And woord4.Text = "kust" Then
            ' Worked step: "31" is k = 3 and points at woord4, an even box, hence goed2 below. The
            ' new value "41" is k = 4, so the next click checks woord5.
            lbTel3.Text = "41"
            goed2.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel3.Text = "31" And woord4.Text <> "kust" Then
            ' "kust" uses the same letters as "stuk" from the step before, but each box is
            ' compared only with its own literal. Typing the earlier word into woord4 therefore
            ' lands here.
            woordx.Text = "kust"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "41" And woord5.Text = "knip" Then
            ' Worked step: "41" is k = 4, so woord5 is checked, an odd box, and goed1 is shown.
            ' "51" (k = 5) moves the next check to woord6.
            lbTel3.Text = "51"
            goed1.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel3.Text = "41" And woord5.Text <> "knip" Then
            ' The check uses the = operator on strings, so how letter case is treated follows the
            ' Option Compare setting for this file. With the default, Binary, "Knip" would not
            ' match "knip" and would land in this branch.
            woordx.Text = "knip"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "51" And woord6.Text = "pink" Then
            ' Worked step: "51" is k = 5 and selects woord6. On success the counter becomes "61"
            ' (k = 6), so woord7 comes next.
            lbTel3.Text = "61"
            goed2.Visible = True
            woord6.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel3.Text = "51" And woord6.Text <> "pink" Then
            woordx.Text = "pink"
            woordx.Visible = True
            ' A box that was LemonChiffon from an earlier round or from another chain turns
            ' LightSkyBlue here. The last chain to colour a box in a click decides what the pupil
            ' sees.
            woord6.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "61" And woord7.Text = "vlok" Then
            ' Worked step: "61" is k = 6, so woord7, an odd box, is checked. The colour is set
            ' before goed1 here, and that order has no effect, because the three lines touch
            ' different controls.
            lbTel3.Text = "71"
            woord7.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" And woord7.Text <> "vlok" Then
            ' A wrong "vlok" keeps lbTel3 at "61". If lbTel5 holds "61" as well, it tests the same
            ' box against the same word later in this click and repeats this branch's effects.
            woordx.Text = "vlok"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "71" And woord8.Text = "volk" Then
            ' Worked step: "71" is k = 7, which selects woord8. "81" (k = 8) makes the next click
            ' check woord9.
            lbTel3.Text = "81"
            woord8.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "71" And woord8.Text <> "volk" Then
            woordx.Text = "volk"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "81" And woord9.Text = "plus" Then
            ' Worked step: "81" is k = 8, so woord9 is checked and goed1 is shown. "91" (k = 9)
            ' points the next click at woord10, the last box of the round.
            lbTel3.Text = "91"
            woord9.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "81" And woord9.Text <> "plus" Then
            woordx.Text = "plus"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "91" And woord10.Text = "spul" Then
            ' This is the last step of the first round. "101" starts the second round, which
            ' checks the same ten boxes again, from woord1, against new words.
            lbTel3.Text = "101"
            ' Worked step: "91" is k = 9 and selects woord10. "101" is k = 10, so (10 Mod 10)+1
            ' wraps back to woord1, and 10\10 = 1 marks the second round.
            woord10.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "91" And woord10.Text <> "spul" Then
            ' A wrong woord10 leaves the counter at "91", so the second round cannot start until
            ' "spul" is typed exactly. Meanwhile woord1 to woord9 keep their first-round text and
            ' colours.
            woordx.Text = "spul"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "101" And woord1.Text = "toets" Then
            ' Here woord1 is checked a second time. It keeps its LemonChiffon from step "1" until
            ' this branch runs, and the box must now hold the new word, so the pupil has to
            ' replace "klas". A correct answer sets the same colour again.
            lbTel3.Text = "111"
            goed1.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel3.Text = "101" And woord1.Text <> "toets" Then
            ' From the second round on, a wrong answer in this chain also moves focus into the
            ' box. The first ten steps above do not.
            woordx.Text = "toets"
            ' The word shown in woordx is always the literal that this branch's two conditions
            ' test. A word change must therefore edit the = condition, the <> condition and this
            ' assignment together, or the pupil is told a word that is not the one checked.
            woordx.Visible = True
            woord1.BackColor = Color.LightSkyBlue
            ' Focus puts keyboard input back in the wrong box, so the pupil can retype without
            ' clicking it. If several chains call Focus in one click, the last call decides where
            ' focus ends up.
            woord1.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "111" And woord2.Text = "stoet" Then
            ' Worked step: "111" is k = 11, so woord((11 Mod 10)+1) = woord2 in round 1. Success
            ' writes "121" (k = 12), which is the woord3 step described in the summary.
            lbTel3.Text = "121"
            goed2.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel3.Text = "111" And woord2.Text <> "stoet" Then
            woordx.Text = "stoet"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            ' Focus only moves keyboard input, so its place between BackColor and the visibility
            ' lines does not change the other results of this branch.
            woord2.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "121" And woord3.Text = "eens" Then
            lbTel3.Text = "131"
            goed1.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel3.Text = "121" And woord3.Text <> "eens" Then
            woordx.Text = "eens"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "131" And woord4.Text = "snee" Then
            ' Worked step: "131" is k = 13, which selects woord4 in the second round. "141" (k =
            ' 14) moves the check to woord5.
            lbTel3.Text = "141"
            goed2.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel3.Text = "131" And woord4.Text <> "snee" Then
            woordx.Text = "snee"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "141" And woord5.Text = "niets" Then
            ' Worked step: "141" is k = 14, so woord5 is checked and goed1 is shown. "151" (k =
            ' 15) points at woord6.
            lbTel3.Text = "151"
            goed1.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel3.Text = "141" And woord5.Text <> "niets" Then
            woordx.Text = "niets"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "151" And woord6.Text = "niest" Then
            lbTel3.Text = "161"
            woord6.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "151" And woord6.Text <> "niest" Then
            ' "niest" has the same letters as "niets" one step earlier. woord5 and woord6 differ
            ' only in letter order, and each is matched against its own literal.
            woordx.Text = "niest"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "161" And woord7.Text = "trek" Then
            ' Worked step: "161" is k = 16, which selects woord7. "171" (k = 17) moves the check
            ' to woord8.
            lbTel3.Text = "171"
            woord7.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "161" And woord7.Text <> "trek" Then
            woordx.Text = "trek"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "171" And woord8.Text = "rekt" Then
            lbTel3.Text = "181"
            woord8.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "171" And woord8.Text <> "rekt" Then
            woordx.Text = "rekt"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "181" And woord9.Text = "stoep" Then
            ' Worked step: "181" is k = 18, so woord9 is checked. "191" (k = 19) leaves only
            ' woord10 in the second round.
            lbTel3.Text = "191"
            woord9.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "181" And woord9.Text <> "stoep" Then
            woordx.Text = "stoep"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "191" And woord10.Text = "poets" Then
            ' Worked step: "191" is k = 19 and selects woord10. "201" is k = 20, so (20 Mod 10)+1
            ' wraps to woord1 again, and 20\10 = 2 marks the third round.
            lbTel3.Text = "201"
            woord10.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "191" And woord10.Text <> "poets" Then
            woordx.Text = "poets"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            woord10.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "201" And woord1.Text = "speelt" Then
            ' Round three begins at "201", again starting with woord1.
            lbTel3.Text = "211"
            ' In round three every box is checked for the third time. A box that was right in
            ' round two must be retyped, because its text is now compared only with this round's
            ' word.
            goed1.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel3.Text = "201" And woord1.Text <> "speelt" Then
            woordx.Text = "speelt"
            woordx.Visible = True
            woord1.BackColor = Color.LightSkyBlue
            woord1.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "211" And woord2.Text = "spleet" Then
            ' Worked step: "211" is k = 21, so woord2 is checked in round 2. "221" (k = 22) points
            ' at woord3.
            lbTel3.Text = "221"
            goed2.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel3.Text = "211" And woord2.Text <> "spleet" Then
            woordx.Text = "spleet"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            woord2.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "221" And woord3.Text = "plaats" Then
            ' Worked step: "221" is k = 22, which selects woord3. "231" (k = 23) moves the next
            ' check to woord4.
            lbTel3.Text = "231"
            goed1.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel3.Text = "221" And woord3.Text <> "plaats" Then
            woordx.Text = "plaats"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "231" And woord4.Text = "slaapt" Then
            lbTel3.Text = "241"
            goed2.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel3.Text = "231" And woord4.Text <> "slaapt" Then
            woordx.Text = "slaapt"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "241" And woord5.Text = "droom" Then
            ' Worked step: "241" is k = 24, so woord5 is checked. "251" (k = 25) is the woord6
            ' step.
            lbTel3.Text = "251"
            goed1.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel3.Text = "241" And woord5.Text <> "droom" Then
            woordx.Text = "droom"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "251" And woord6.Text = "moord" Then
            lbTel3.Text = "261"
            woord6.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "251" And woord6.Text <> "moord" Then
            woordx.Text = "moord"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "261" And woord7.Text = "stronk" Then
            ' Worked step: "261" is k = 26, which selects woord7. "271" (k = 27) points the next
            ' click at woord8.
            lbTel3.Text = "271"
            woord7.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "261" And woord7.Text <> "stronk" Then
            woordx.Text = "stronk"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "271" And woord8.Text = "snorkt" Then
            lbTel3.Text = "281"
            woord8.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "271" And woord8.Text <> "snorkt" Then
            woordx.Text = "snorkt"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "281" And woord9.Text = "palm" Then
            ' Worked step: "281" is k = 28, so woord9 is checked. "291" (k = 29) is the last live
            ' step of lbTel3.
            lbTel3.Text = "291"
            woord9.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "281" And woord9.Text <> "palm" Then
            woordx.Text = "palm"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel3.Text = "291" And woord10.Text = "lamp" Then
            ' The last step writes "300", not "301". No branch tests "300", so once "lamp" is
            ' correct this chain changes nothing on later clicks.
            lbTel3.Text = "300"
            ' Once lbTel3 holds "300", the feedback a pupil sees in later clicks comes only from
            ' the chains that are still live.
            woord10.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "291" And woord10.Text <> "lamp" Then
            woordx.Text = "lamp"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            ' This is the last Focus call in lbTel3. All twenty of them sit in rounds two and
            ' three, one in each wrong branch from "101" to "291".
            woord10.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        End If

        ' The lbTel4 chain runs after the lbTel3 chain, whatever that chain did. It has twenty
        ' steps, "1" to "191" (two rounds of ten), and its own word list. If lbTel3 and lbTel4
        ' both hold live steps, both are checked in one click and their visibility changes add up.
        ' When both answers are wrong, woordx ends up with lbTel4's word.
        If lbTel4.Text = "1" And woord1.Text = "past" Then
            ' A correct answer in this chain updates the same controls as in lbTel3: its counter,
            ' goed1 or goed2 by box parity, the box colour and goedx.
            lbTel4.Text = "11"
            goed1.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And woord1.Text <> "past" Then
            ' If lbTel3 and lbTel4 both hold "1", woord1 cannot equal both "klas" and "past", so
            ' each click marks at least one of them wrong. Trace with woord1 = "klas": lbTel3
            ' moves to "11" and colours woord1 LemonChiffon, then this branch turns woord1
            ' LightSkyBlue, writes "past" into woordx and focuses woord1.
            woordx.Text = "past"
            woordx.Visible = True
            woord1.BackColor = Color.LightSkyBlue
            ' Every wrong answer in this chain moves focus to the box, in both rounds.
            woord1.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "11" And woord2.Text = "stap" Then
            ' Worked step: "11" is k = 1, so woord2 is checked against "stap", which uses the same
            ' letters as "past". "21" (k = 2) moves the check to woord3.
            lbTel4.Text = "21"
            goed2.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" And woord2.Text <> "stap" Then
            ' lbTel4 runs after lbTel3, so this Focus call overrides any Focus that lbTel3 made in
            ' this click. lbTel5 never calls Focus, so only a wrong first word in lbTel6 can move
            ' focus after this.
            woordx.Text = "stap"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            woord2.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "21" And woord3.Text = "spat" Then
            ' Worked step: "21" is k = 2, which selects woord3. "31" (k = 3) points at woord4.
            lbTel4.Text = "31"
            goed1.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" And woord3.Text <> "spat" Then
            woordx.Text = "spat"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "31" And woord4.Text = "leest" Then
            ' Worked step: "31" is k = 3, so woord4 is checked and goed2 is shown. "41" (k = 4) is
            ' the woord5 step.
            lbTel4.Text = "41"
            goed2.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" And woord4.Text <> "leest" Then
            woordx.Text = "leest"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "41" And woord5.Text = "steel" Then
            lbTel4.Text = "51"
            goed1.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" And woord5.Text <> "steel" Then
            woordx.Text = "steel"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "51" And woord6.Text = "sleet" Then
            ' Worked step: "51" is k = 5, which selects woord6. "sleet" uses the same letters as
            ' "leest" and "steel" in the two steps before.
            lbTel4.Text = "61"
            woord6.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" And woord6.Text <> "sleet" Then
            woordx.Text = "sleet"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "61" And woord7.Text = "strook" Then
            lbTel4.Text = "71"
            woord7.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "61" And woord7.Text <> "strook" Then
            woordx.Text = "strook"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "71" And woord8.Text = "koorts" Then
            ' Worked step: "71" is k = 7, so woord8 is checked. "81" (k = 8) moves the check to
            ' woord9.
            lbTel4.Text = "81"
            woord8.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "71" And woord8.Text <> "koorts" Then
            woordx.Text = "koorts"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "81" And woord9.Text = "kroost" Then
            lbTel4.Text = "91"
            woord9.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "81" And woord9.Text <> "kroost" Then
            ' "kroost" has the same letters as "strook" and "koorts" from the two steps before.
            ' Each of woord7, woord8 and woord9 is still checked only against its own literal.
            woordx.Text = "kroost"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "91" And woord10.Text = "angst" Then
            ' Moving to "101" starts the second round, so the next click checks woord1 against
            ' "kerst".
            lbTel4.Text = "101"
            woord10.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "91" And woord10.Text <> "angst" Then
            ' A wrong "angst" keeps lbTel4 at "91", so the second round, which starts with
            ' "kerst", cannot begin until woord10 matches.
            woordx.Text = "angst"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            woord10.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "101" And woord1.Text = "kerst" Then
            ' Worked step: "101" is k = 10, so woord1 is checked again in round 1. It must now
            ' hold "kerst" in place of "past".
            lbTel4.Text = "111"
            goed1.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "101" And woord1.Text <> "kerst" Then
            woordx.Text = "kerst"
            woordx.Visible = True
            woord1.BackColor = Color.LightSkyBlue
            woord1.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "111" And woord2.Text = "sterk" Then
            lbTel4.Text = "121"
            goed2.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "111" And woord2.Text <> "sterk" Then
            woordx.Text = "sterk"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            woord2.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "121" And woord3.Text = "strek" Then
            ' Worked step: "121" is k = 12, which selects woord3. "131" (k = 13) points at woord4.
            lbTel4.Text = "131"
            goed1.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "121" And woord3.Text <> "strek" Then
            woordx.Text = "strek"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "131" And woord4.Text = "slang" Then
            lbTel4.Text = "141"
            goed2.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "131" And woord4.Text <> "slang" Then
            woordx.Text = "slang"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "141" And woord5.Text = "glans" Then
            ' Worked step: "141" is k = 14, so woord5 is checked. "151" (k = 15) is the woord6
            ' step.
            lbTel4.Text = "151"
            goed1.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "141" And woord5.Text <> "glans" Then
            woordx.Text = "glans"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "151" And woord6.Text = "langs" Then
            lbTel4.Text = "161"
            woord6.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "151" And woord6.Text <> "langs" Then
            woordx.Text = "langs"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "161" And woord7.Text = "straat" Then
            ' Worked step: "161" is k = 16, which selects woord7. "171" (k = 17) moves the check
            ' to woord8.
            lbTel4.Text = "171"
            woord7.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "161" And woord7.Text <> "straat" Then
            woordx.Text = "straat"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "171" And woord8.Text = "staart" Then
            lbTel4.Text = "181"
            woord8.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "171" And woord8.Text <> "staart" Then
            woordx.Text = "staart"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "181" And woord9.Text = "storm" Then
            ' Worked step: "181" is k = 18, so woord9 is checked. "191" (k = 19) leaves woord10 as
            ' the last step of this chain.
            lbTel4.Text = "191"
            woord9.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "181" And woord9.Text <> "storm" Then
            woordx.Text = "storm"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel4.Text = "191" And woord10.Text = "morst" Then
            ' The last step writes "200", which no branch tests, so the chain stops after "morst".
            lbTel4.Text = "200"
            ' lbTel4 finishes after twenty correct answers, while lbTel3 and lbTel5 need thirty.
            ' Once a counter is finished, its chain no longer changes any shared control.
            woord10.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "191" And woord10.Text <> "morst" Then
            woordx.Text = "morst"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            woord10.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        End If


        ' lbTel5 uses the same thirty steps and the same words as lbTel3, but none of its wrong
        ' answers moves focus. The two lists are separate literals, so a word changed in one chain
        ' is not changed in the other.
        If lbTel5.Text = "1" And woord1.Text = "klas" Then
            ' If lbTel5 holds the same step as lbTel3, both test the same box against the same
            ' word. One click then advances both or neither, and both wrong branches write the
            ' same word into woordx.
            lbTel5.Text = "11"
            goed1.Visible = True
            ' lbTel6 can undo this colour later in the same click. Trace: lbTel5 and lbTel6 both
            ' at "1" with woord1 = "klas", so this line sets LemonChiffon, then lbTel6 finds
            ' "klas" <> "past" and sets woord1 LightSkyBlue.
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" And woord1.Text <> "klas" Then
            ' No branch of lbTel5 calls Focus. A wrong answer here leaves focus wherever lbTel3 or
            ' lbTel4 put it in this click, or where it already was.
            woordx.Text = "klas"
            woordx.Visible = True
            woord1.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "11" And woord2.Text = "slak" Then
            lbTel5.Text = "21"
            goed2.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "11" And woord2.Text <> "slak" Then
            woordx.Text = "slak"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "21" And woord3.Text = "stuk" Then
            lbTel5.Text = "31"
            goed1.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "21" And woord3.Text <> "stuk" Then
            woordx.Text = "stuk"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "31" And woord4.Text = "kust" Then
            lbTel5.Text = "41"
            goed2.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "31" And woord4.Text <> "kust" Then
            woordx.Text = "kust"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "41" And woord5.Text = "knip" Then
            lbTel5.Text = "51"
            goed1.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "41" And woord5.Text <> "knip" Then
            woordx.Text = "knip"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "51" And woord6.Text = "pink" Then
            lbTel5.Text = "61"
            goed2.Visible = True
            woord6.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "51" And woord6.Text <> "pink" Then
            woordx.Text = "pink"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "61" And woord7.Text = "vlok" Then
            lbTel5.Text = "71"
            woord7.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "61" And woord7.Text <> "vlok" Then
            woordx.Text = "vlok"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "71" And woord8.Text = "volk" Then
            lbTel5.Text = "81"
            woord8.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "71" And woord8.Text <> "volk" Then
            woordx.Text = "volk"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "81" And woord9.Text = "plus" Then
            lbTel5.Text = "91"
            woord9.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "81" And woord9.Text <> "plus" Then
            woordx.Text = "plus"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "91" And woord10.Text = "spul" Then
            ' Worked step: "91" is k = 9, so woord10 is checked. "101" (k = 10) wraps this chain
            ' back to woord1 for its second round.
            lbTel5.Text = "101"
            woord10.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "91" And woord10.Text <> "spul" Then
            woordx.Text = "spul"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            fout1a.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "101" And woord1.Text = "toets" Then
            lbTel5.Text = "111"
            goed1.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "101" And woord1.Text <> "toets" Then
            woordx.Text = "toets"
            woordx.Visible = True
            woord1.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "111" And woord2.Text = "stoet" Then
            lbTel5.Text = "121"
            goed2.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "111" And woord2.Text <> "stoet" Then
            woordx.Text = "stoet"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "121" And woord3.Text = "eens" Then
            lbTel5.Text = "131"
            goed1.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "121" And woord3.Text <> "eens" Then
            woordx.Text = "eens"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "131" And woord4.Text = "snee" Then
            lbTel5.Text = "141"
            goed2.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "131" And woord4.Text <> "snee" Then
            woordx.Text = "snee"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "141" And woord5.Text = "niets" Then
            lbTel5.Text = "151"
            goed1.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "141" And woord5.Text <> "niets" Then
            woordx.Text = "niets"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "151" And woord6.Text = "niest" Then
            lbTel5.Text = "161"
            woord6.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "151" And woord6.Text <> "niest" Then
            woordx.Text = "niest"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "161" And woord7.Text = "trek" Then
            lbTel5.Text = "171"
            woord7.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "161" And woord7.Text <> "trek" Then
            woordx.Text = "trek"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "171" And woord8.Text = "rekt" Then
            lbTel5.Text = "181"
            woord8.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "171" And woord8.Text <> "rekt" Then
            woordx.Text = "rekt"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "181" And woord9.Text = "stoep" Then
            lbTel5.Text = "191"
            woord9.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "181" And woord9.Text <> "stoep" Then
            woordx.Text = "stoep"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "191" And woord10.Text = "poets" Then
            lbTel5.Text = "201"
            woord10.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "191" And woord10.Text <> "poets" Then
            woordx.Text = "poets"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "201" And woord1.Text = "speelt" Then
            ' Worked step: "201" is k = 20, so woord1 is checked in round 2, the third round.
            ' "211" (k = 21) points at woord2.
            lbTel5.Text = "211"
            goed1.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "201" And woord1.Text <> "speelt" Then
            woordx.Text = "speelt"
            woordx.Visible = True
            woord1.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "211" And woord2.Text = "spleet" Then
            lbTel5.Text = "221"
            goed2.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "211" And woord2.Text <> "spleet" Then
            woordx.Text = "spleet"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "221" And woord3.Text = "plaats" Then
            lbTel5.Text = "231"
            goed1.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "221" And woord3.Text <> "plaats" Then
            woordx.Text = "plaats"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "231" And woord4.Text = "slaapt" Then
            lbTel5.Text = "241"
            goed2.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "231" And woord4.Text <> "slaapt" Then
            woordx.Text = "slaapt"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "241" And woord5.Text = "droom" Then
            lbTel5.Text = "251"
            goed1.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True

        ElseIf lbTel5.Text = "241" And woord5.Text <> "droom" Then
            woordx.Text = "droom"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "251" And woord6.Text = "moord" Then
            lbTel5.Text = "261"
            woord6.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "251" And woord6.Text <> "moord" Then
            woordx.Text = "moord"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "261" And woord7.Text = "stronk" Then
            lbTel5.Text = "271"
            woord7.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "261" And woord7.Text <> "stronk" Then
            woordx.Text = "stronk"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "271" And woord8.Text = "snorkt" Then
            lbTel5.Text = "281"
            woord8.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "271" And woord8.Text <> "snorkt" Then
            woordx.Text = "snorkt"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "281" And woord9.Text = "palm" Then
            lbTel5.Text = "291"
            woord9.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "281" And woord9.Text <> "palm" Then
            woordx.Text = "palm"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel5.Text = "291" And woord10.Text = "lamp" Then
            ' As in lbTel3, "300" matches no branch, which ends this chain.
            lbTel5.Text = "300"
            ' woord10 keeps this colour for the click unless lbTel6, which runs next, also checks
            ' woord10 and finds it wrong.
            woord10.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "291" And woord10.Text <> "lamp" Then
            woordx.Text = "lamp"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        End If


        ' lbTel6 repeats the steps and words of lbTel4. The words are separate literals, so a
        ' change in one chain must be made in the other to keep them alike.
        If lbTel6.Text = "1" And woord1.Text = "past" Then
            ' lbTel6 and lbTel4 use the same words step for step. When both counters match, they
            ' advance together, and this line writes the same value that lbTel4 wrote earlier in
            ' the click.
            lbTel6.Text = "11"
            goed1.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" And woord1.Text <> "past" Then
            ' lbTel6 is the last chain, so when it finds a wrong box its word is the one left in
            ' woordx. When this Focus call runs, it is also the final one of the click.
            woordx.Text = "past"
            woordx.Visible = True
            woord1.BackColor = Color.LightSkyBlue
            ' This is the only Focus call in the lbTel6 chain: only a wrong first word ("past")
            ' moves focus to its box.
            woord1.Focus()
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "11" And woord2.Text = "stap" Then
            ' Worked step: "11" is k = 1, so woord2 is checked. "21" (k = 2) moves the check to
            ' woord3.
            lbTel6.Text = "21"
            goed2.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" And woord2.Text <> "stap" Then
            ' From step "11" on, a wrong answer in this chain leaves focus where it was.
            woordx.Text = "stap"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "21" And woord3.Text = "spat" Then
            lbTel6.Text = "31"
            goed1.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" And woord3.Text <> "spat" Then
            woordx.Text = "spat"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "31" And woord4.Text = "leest" Then
            lbTel6.Text = "41"
            goed2.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "31" And woord4.Text <> "leest" Then
            woordx.Text = "leest"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "41" And woord5.Text = "steel" Then
            lbTel6.Text = "51"
            goed1.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "41" And woord5.Text <> "steel" Then
            woordx.Text = "steel"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "51" And woord6.Text = "sleet" Then
            lbTel6.Text = "61"
            woord6.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "51" And woord6.Text <> "sleet" Then
            woordx.Text = "sleet"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "61" And woord7.Text = "strook" Then
            lbTel6.Text = "71"
            woord7.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "61" And woord7.Text <> "strook" Then
            woordx.Text = "strook"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "71" And woord8.Text = "koorts" Then
            lbTel6.Text = "81"
            woord8.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "71" And woord8.Text <> "koorts" Then
            woordx.Text = "koorts"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "81" And woord9.Text = "kroost" Then
            lbTel6.Text = "91"
            woord9.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "81" And woord9.Text <> "kroost" Then
            woordx.Text = "kroost"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "91" And woord10.Text = "angst" Then
            ' Worked step: "91" is k = 9 and selects woord10. "101" (k = 10) starts the second
            ' round at woord1 with "kerst".
            lbTel6.Text = "101"
            woord10.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "91" And woord10.Text <> "angst" Then
            woordx.Text = "angst"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "101" And woord1.Text = "kerst" Then
            lbTel6.Text = "111"
            goed1.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "101" And woord1.Text <> "kerst" Then
            ' If lbTel4 is also at "101", its wrong branch has already focused woord1 in this
            ' click. This branch repeats the colour and the word but does not move focus.
            woordx.Text = "kerst"
            woordx.Visible = True
            woord1.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "111" And woord2.Text = "sterk" Then
            lbTel6.Text = "121"
            goed2.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "111" And woord2.Text <> "sterk" Then
            woordx.Text = "sterk"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "121" And woord3.Text = "strek" Then
            lbTel6.Text = "131"
            goed1.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "121" And woord3.Text <> "strek" Then
            woordx.Text = "strek"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "131" And woord4.Text = "slang" Then
            lbTel6.Text = "141"
            goed2.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "131" And woord4.Text <> "slang" Then
            woordx.Text = "slang"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "141" And woord5.Text = "glans" Then
            lbTel6.Text = "151"
            goed1.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "141" And woord5.Text <> "glans" Then
            woordx.Text = "glans"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "151" And woord6.Text = "langs" Then
            lbTel6.Text = "161"
            woord6.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "151" And woord6.Text <> "langs" Then
            woordx.Text = "langs"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "161" And woord7.Text = "straat" Then
            lbTel6.Text = "171"
            woord7.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "161" And woord7.Text <> "straat" Then
            woordx.Text = "straat"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "171" And woord8.Text = "staart" Then
            lbTel6.Text = "181"
            woord8.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "171" And woord8.Text <> "staart" Then
            woordx.Text = "staart"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "181" And woord9.Text = "storm" Then
            lbTel6.Text = "191"
            woord9.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "181" And woord9.Text <> "storm" Then
            woordx.Text = "storm"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True

        ElseIf lbTel6.Text = "191" And woord10.Text = "morst" Then
            ' "200" matches no branch, so after "morst" this chain changes nothing.
            lbTel6.Text = "200"
            ' lbTel6 is the last chain, so this LemonChiffon on woord10 is the colour that remains
            ' after the click.
            woord10.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "191" And woord10.Text <> "morst" Then
            ' A wrong "morst" here is the last write of the handler. woordx shows "morst" and
            ' woord10 is LightSkyBlue, whatever the earlier chains did to them in this click.
            woordx.Text = "morst"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            raad3.Visible = True
            foutx.Visible = True
            fout1a.Visible = True
        End If

    End Sub

End Class
