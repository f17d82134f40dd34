' Grades a pupil's typed Dutch past-tense verbs one field per click of btVerbeter, using three
' step labels as text counters that the handler both reads and advances. lbTel2 and then lbTel3
' each walk through ten verbs in five steps: the stem in stam1a, the ending in uitgang1a, the stem
' again in stam2a, the ending again in uitgang2a, and the whole verb in pv1a. lbTel4 then checks
' twenty whole verbs typed into tb1 to tb10 in two rounds, and after a wrong try it writes the
' stem and ending into pv1 and pv3 as a hint. In the lbTel2 and lbTel3 chains a right answer
' colours the field LemonChiffon, shows a goed image and moves the label one step, while a wrong
' answer colours it LightSkyBlue, shows fout1 and foutx and leaves the label where it is. Every
' click also enables Timer80, as the field click handlers in the other part of this class do.
Partial Public Class pv_vt_rusten
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Checks one answer per click. Every branch tests a step label and one input field, and the
    ''' first branch that matches wins, so a click only ever judges a single field. The lbTel2 chain
    ''' comes first, then lbTel3, then lbTel4. A later chain is only reached while every earlier
    ''' label holds a value none of its branches test for.
    ''' </summary>
    Private Sub btVerbeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerbeter.Click
        '---------------------------------------------------------------------------------------------------------------------controles-----------------------------------------------------------
        Timer80.Enabled = True
        'VT-1 en VT-3
        If lbTel2.Text = "1" And stam1a.Text = "haast" Then
            ' Only a right answer moves the label on, by exactly one step. Changing the order of
            ' these assignments would let a later field be judged before the one the pupil is
            ' working on.
            lbTel2.Text = "2"
            ' LemonChiffon marks a field as right and LightSkyBlue marks it as wrong. Each field
            ' keeps its colour until a later check changes it.
            stam1a.BackColor = Color.LemonChiffon
            ' goed1 is shown for a right stem, goed2 for a right ending and goed3 for a right
            ' whole verb. goedx is shown with every right answer.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" And stam1a.Text <> "haast" Then
            ' The branch tests for "not equal", so an empty field counts as wrong here too; only
            ' the lbTel4 part skips empty boxes.
            stam1a.BackColor = Color.LightSkyBlue
            ' fout1 is the error image for every wrong field in all three chains. Once shown it
            ' stays up through later right answers, because the only line in this handler that
            ' hides it is the one at step 9.
            fout1.Visible = True
            ' foutx goes with every wrong answer just as goedx goes with every right one. This
            ' handler hides neither of them, so after one right and one wrong answer both stay
            ' visible at the same time.
            foutx.Visible = True
        ElseIf lbTel2.Text = "2" And uitgang1a.Text = "ten" Then
            ' Worked step: with lbTel2 at "1", typing "haast" in stam1a and clicking sets the
            ' label to "2". From then on only uitgang1a is judged for this verb, so editing stam1a
            ' afterwards has no effect on grading and its LemonChiffon stays.
            lbTel2.Text = "3"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" And uitgang1a.Text <> "ten" Then
            ' A wrong ending such as "te" for this verb leaves lbTel2 at "2". Correcting the text
            ' to "ten" and clicking again lands in the right-answer branch above, which moves the
            ' label on and overwrites the LightSkyBlue with LemonChiffon.
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "3" And stam2a.Text = "haast" Then
            ' Steps 3 and 4 ask for the same stem and ending again in the second pair of boxes,
            ' stam2a and uitgang2a, with the same expected strings as steps 1 and 2. Each box is
            ' judged only at its own step, so a right stem in stam2a typed early is ignored until
            ' the label reaches "3".
            lbTel2.Text = "4"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" And stam2a.Text <> "haast" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "4" And uitgang2a.Text = "ten" Then
            ' A right ending at step 4 writes "5", so the next click judges pv1a, the whole verb,
            ' and no longer looks at any of the four part boxes.
            lbTel2.Text = "5"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" And uitgang2a.Text <> "ten" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "5" And pv1a.Text = "haastten" Then
            ' After the fifth step the label reads "6", but no branch below tests lbTel2 for "6".
            ' The next verb only starts once the label reads "6-", a value this handler never
            ' writes. While it reads "6", clicks fall through to the lbTel3 and lbTel4 tests.
            lbTel2.Text = "6"
            ' The whole verb is compared with a string written out in full, the stem followed by
            ' the ending: "haast" + "ten" gives "haastten". Nothing here joins the earlier fields,
            ' so changing a stem or ending means also changing the matching whole-verb string in
            ' both branches of the pair, and in the lbTel4 part.
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" And pv1a.Text <> "haastten" Then
            ' Only an exact match passes. Any other text, including an empty box, ends up here,
            ' and the label stays at "5" so pv1a is checked again on the next click.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            'VT-2 en VT-4
        ElseIf lbTel2.Text = "6-" And stam1a.Text = "zucht" Then
            ' Second verb. Its group uses the values "6-", "7", "8", "9" and "10" and the same
            ' five fields as the first verb. This handler never clears those fields, so they still
            ' hold the first verb's text and colours until the pupil retypes them; leaving "haast"
            ' in stam1a makes this first check wrong.
            lbTel2.Text = "7"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6-" And stam1a.Text <> "zucht" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "7" And uitgang1a.Text = "te" Then
            ' The ending for this verb is "te", while the first verb took "ten". A typed "ten"
            ' here is judged wrong, because each step tests only its own literal string and
            ' nothing trims or compares loosely.
            lbTel2.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "8" And stam2a.Text = "zucht" Then
            lbTel2.Text = "9"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" And stam2a.Text <> "zucht" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "9" And uitgang2a.Text = "te" Then
            ' Step 9 is the only right-answer branch that also hides fout1. Keep that line if this
            ' block is rebuilt so the screen stays the same.
            lbTel2.Text = "10"
            uitgang2a.BackColor = Color.LemonChiffon
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" And uitgang2a.Text <> "te" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "10" And pv1a.Text = "zuchtte" Then
            ' Writes "11", which no lbTel2 branch tests, because the third verb starts at "11-".
            ' As with "6", clicks made while the label reads "11" pass straight through to the
            ' lbTel3 and lbTel4 tests.
            lbTel2.Text = "11"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" And pv1a.Text <> "zuchtte" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            'VT-5 en VT-6
        ElseIf lbTel2.Text = "11-" And stam1a.Text = "wacht" Then
            ' Every verb group after the first begins at a value ending in "-": "6-", "11-", "16-"
            ' and so on up to "46-". This handler writes only the plain numbers, so the first
            ' branch of each of these groups is reached only once the label holds the dashed form.
            lbTel2.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11-" And stam1a.Text <> "wacht" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "12" And uitgang1a.Text = "te" Then
            ' Third verb: stem "wacht" with ending "te", so step 15 expects "wacht" + "te" =
            ' "wachtte".
            lbTel2.Text = "13"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "13" And stam2a.Text = "wacht" Then
            lbTel2.Text = "14"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" And stam2a.Text <> "wacht" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "14" And uitgang2a.Text = "te" Then
            lbTel2.Text = "15"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" And uitgang2a.Text <> "te" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "15" And pv1a.Text = "wachtte" Then
            ' "16" is again a plain value after a full verb. The fourth verb waits for "16-", so
            ' until then this chain matches nothing.
            lbTel2.Text = "16"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" And pv1a.Text <> "wachtte" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            'VT-7 en VT-8 
        ElseIf lbTel2.Text = "16-" And stam1a.Text = "rust" Then
            ' Fourth verb: stem "rust" with ending "ten", so step 20 expects "rust" + "ten" =
            ' "rustten".
            lbTel2.Text = "17"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16-" And stam1a.Text <> "rust" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "17" And uitgang1a.Text = "ten" Then
            lbTel2.Text = "18"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" And uitgang1a.Text <> "ten" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "18" And stam2a.Text = "rust" Then
            lbTel2.Text = "19"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "18" And stam2a.Text <> "rust" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "19" And uitgang2a.Text = "ten" Then
            lbTel2.Text = "20"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" And uitgang2a.Text <> "ten" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "20" And pv1a.Text = "rustten" Then
            ' "21" follows the same pattern: untested in this chain, with the fifth verb starting
            ' at "21-".
            lbTel2.Text = "21"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" And pv1a.Text <> "rustten" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            'VT-9 en VT-10
        ElseIf lbTel2.Text = "21-" And stam1a.Text = "kost" Then
            ' Fifth verb: "kost" + "te" gives the "kostte" tested at step 25.
            lbTel2.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21-" And stam1a.Text <> "kost" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "22" And uitgang1a.Text = "te" Then
            lbTel2.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "23" And stam2a.Text = "kost" Then
            lbTel2.Text = "24"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" And stam2a.Text <> "kost" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "24" And uitgang2a.Text = "te" Then
            lbTel2.Text = "25"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" And uitgang2a.Text <> "te" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "25" And pv1a.Text = "kostte" Then
            ' "26" ends the fifth verb; the sixth waits for "26-".
            lbTel2.Text = "26"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" And pv1a.Text <> "kostte" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            'VT-11 en VT-12
        ElseIf lbTel2.Text = "26-" And stam1a.Text = "land" Then
            ' Sixth verb. Across all twenty groups of the lbTel2 and lbTel3 chains, stems ending
            ' in t take "te" or "ten" and stems ending in d take "de" or "den", so this one builds
            ' "land" + "de" = "landde". The n-forms go with the plural subjects that the row
            ' handlers show in raad4b, such as "de broertjes" or "jullie".
            lbTel2.Text = "27"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26-" And stam1a.Text <> "land" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "27" And uitgang1a.Text = "de" Then
            lbTel2.Text = "28"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "28" And stam2a.Text = "land" Then
            lbTel2.Text = "29"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" And stam2a.Text <> "land" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "29" And uitgang2a.Text = "de" Then
            lbTel2.Text = "30"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" And uitgang2a.Text <> "de" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "30" And pv1a.Text = "landde" Then
            ' "31" ends the sixth verb; the seventh waits for "31-".
            lbTel2.Text = "31"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "30" And pv1a.Text <> "landde" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            'VT-13 en VT-14
        ElseIf lbTel2.Text = "31-" And stam1a.Text = "kleed" Then
            ' Seventh verb: "kleed" + "den" = "kleedden", an n-form like the first verb's "ten".
            lbTel2.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31-" And stam1a.Text <> "kleed" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "32" And uitgang1a.Text = "den" Then
            lbTel2.Text = "33"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" And uitgang1a.Text <> "den" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "33" And stam2a.Text = "kleed" Then
            lbTel2.Text = "34"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" And stam2a.Text <> "kleed" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "34" And uitgang2a.Text = "den" Then
            lbTel2.Text = "35"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" And uitgang2a.Text <> "den" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "35" And pv1a.Text = "kleedden" Then
            ' "36" ends the seventh verb; the eighth waits for "36-".
            lbTel2.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" And pv1a.Text <> "kleedden" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            'VT-15 en VT-16
        ElseIf lbTel2.Text = "36-" And stam1a.Text = "speld" Then
            ' Eighth verb: "speld" + "de" = "speldde".
            lbTel2.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "36-" And stam1a.Text <> "speld" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "37" And uitgang1a.Text = "de" Then
            lbTel2.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "38" And stam2a.Text = "speld" Then
            lbTel2.Text = "39"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "38" And stam2a.Text <> "speld" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "39" And uitgang2a.Text = "de" Then
            lbTel2.Text = "40"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "39" And uitgang2a.Text <> "de" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "40" And pv1a.Text = "speldde" Then
            ' "41" ends the eighth verb; the ninth waits for "41-".
            lbTel2.Text = "41"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "40" And pv1a.Text <> "speldde" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            'VT-17 en VT-18
        ElseIf lbTel2.Text = "41-" And stam1a.Text = "raad" Then
            ' Ninth verb: "raad" + "de" = "raadde".
            lbTel2.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41-" And stam1a.Text <> "raad" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "42" And uitgang1a.Text = "de" Then
            lbTel2.Text = "43"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "43" And stam2a.Text = "raad" Then
            lbTel2.Text = "44"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" And stam2a.Text <> "raad" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "44" And uitgang2a.Text = "de" Then
            lbTel2.Text = "45"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" And uitgang2a.Text <> "de" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "45" And pv1a.Text = "raadde" Then
            ' "46" ends the ninth verb; the tenth and last lbTel2 verb waits for "46-".
            lbTel2.Text = "46"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" And pv1a.Text <> "raadde" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            'VT-19 en VT-20
        ElseIf lbTel2.Text = "46-" And stam1a.Text = "brand" Then
            ' Tenth verb: "brand" + "den" = "brandden", tested at step 50.
            lbTel2.Text = "47"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46-" And stam1a.Text <> "brand" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "47" And uitgang1a.Text = "den" Then
            lbTel2.Text = "48"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" And uitgang1a.Text <> "den" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "48" And stam2a.Text = "brand" Then
            lbTel2.Text = "49"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "48" And stam2a.Text <> "brand" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "49" And uitgang2a.Text = "den" Then
            lbTel2.Text = "50"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "49" And uitgang2a.Text <> "den" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "50" And pv1a.Text = "brandden" Then
            ' "51" is the last value written to lbTel2. No branch tests for it, so while the label
            ' holds it every click passes on to the lbTel3 chain.
            lbTel2.Text = "51"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "50" And pv1a.Text <> "brandden" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            'VT-3-------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
        ElseIf lbTel3.Text = "1" And stam1a.Text = "verplicht" Then
            ' Reached only when lbTel2 holds a value none of its branches test, such as "51" after
            ' the tenth verb or a plain value like "6" between groups. Each tested lbTel2 value
            ' has a right and a wrong branch that together cover any text, so lbTel3 never judges
            ' a click while lbTel2 sits on a tested value.
            lbTel3.Text = "2"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text <> "verplicht" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "2" And uitgang1a.Text = "te" Then
            ' The lbTel3 chain repeats the lbTel2 layout over the same five fields with a second
            ' set of ten verbs, starting with "verplicht" + "te" = "verplichtte". The fields still
            ' hold the text of the last lbTel2 verb until retyped.
            lbTel3.Text = "3"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "3" And stam2a.Text = "verplicht" Then
            lbTel3.Text = "4"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" And stam2a.Text <> "verplicht" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "4" And uitgang2a.Text = "te" Then
            lbTel3.Text = "5"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" And uitgang2a.Text <> "te" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "5" And pv1a.Text = "verplichtte" Then
            ' "6" ends the first lbTel3 verb the same way "6" does in lbTel2; the next verb waits
            ' for "6-".
            lbTel3.Text = "6"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" And pv1a.Text <> "verplichtte" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "6-" And stam1a.Text = "vergroot" Then
            ' Second lbTel3 verb: "vergroot" + "ten" = "vergrootten".
            lbTel3.Text = "7"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6-" And stam1a.Text <> "vergroot" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang1a.Text = "ten" Then
            lbTel3.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang1a.Text <> "ten" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "8" And stam2a.Text = "vergroot" Then
            lbTel3.Text = "9"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" And stam2a.Text <> "vergroot" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "9" And uitgang2a.Text = "ten" Then
            lbTel3.Text = "10"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" And uitgang2a.Text <> "ten" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "10" And pv1a.Text = "vergrootten" Then
            ' "11" is untested in this chain; the third lbTel3 verb waits for "11-".
            lbTel3.Text = "11"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" And pv1a.Text <> "vergrootten" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "11-" And stam1a.Text = "beticht" Then
            ' Third lbTel3 verb: "beticht" + "te" = "betichtte".
            lbTel3.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11-" And stam1a.Text <> "beticht" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "12" And uitgang1a.Text = "te" Then
            lbTel3.Text = "13"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "13" And stam2a.Text = "beticht" Then
            lbTel3.Text = "14"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" And stam2a.Text <> "beticht" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "14" And uitgang2a.Text = "te" Then
            lbTel3.Text = "15"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" And uitgang2a.Text <> "te" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "15" And pv1a.Text = "betichtte" Then
            ' "16" is untested here; the fourth lbTel3 verb waits for "16-".
            lbTel3.Text = "16"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" And pv1a.Text <> "betichtte" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "16-" And stam1a.Text = "ontmoet" Then
            ' Fourth lbTel3 verb: "ontmoet" + "ten" = "ontmoetten".
            lbTel3.Text = "17"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16-" And stam1a.Text <> "ontmoet" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "17" And uitgang1a.Text = "ten" Then
            lbTel3.Text = "18"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" And uitgang1a.Text <> "ten" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "18" And stam2a.Text = "ontmoet" Then
            lbTel3.Text = "19"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" And stam2a.Text <> "ontmoet" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "19" And uitgang2a.Text = "ten" Then
            lbTel3.Text = "20"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" And uitgang2a.Text <> "ten" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "20" And pv1a.Text = "ontmoetten" Then
            lbTel3.Text = "21"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" And pv1a.Text <> "ontmoetten" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "21-" And stam1a.Text = "verwacht" Then
            ' Fifth lbTel3 verb: "verwacht" + "te" = "verwachtte".
            lbTel3.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21-" And stam1a.Text <> "verwacht" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text = "te" Then
            lbTel3.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "23" And stam2a.Text = "verwacht" Then
            lbTel3.Text = "24"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" And stam2a.Text <> "verwacht" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "24" And uitgang2a.Text = "te" Then
            lbTel3.Text = "25"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" And uitgang2a.Text <> "te" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "25" And pv1a.Text = "verwachtte" Then
            lbTel3.Text = "26"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" And pv1a.Text <> "verwachtte" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "26-" And stam1a.Text = "antwoord" Then
            ' Sixth lbTel3 verb: "antwoord" + "de" = "antwoordde".
            lbTel3.Text = "27"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26-" And stam1a.Text <> "antwoord" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "27" And uitgang1a.Text = "de" Then
            lbTel3.Text = "28"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "28" And stam2a.Text = "antwoord" Then
            lbTel3.Text = "29"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" And stam2a.Text <> "antwoord" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "29" And uitgang2a.Text = "de" Then
            lbTel3.Text = "30"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" And uitgang2a.Text <> "de" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "30" And pv1a.Text = "antwoordde" Then
            lbTel3.Text = "31"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "30" And pv1a.Text <> "antwoordde" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "31-" And stam1a.Text = "aanvaard" Then
            ' Seventh lbTel3 verb: "aanvaard" + "de", with the stem checks in lowercase.
            lbTel3.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31-" And stam1a.Text <> "aanvaard" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "32" And uitgang1a.Text = "de" Then
            lbTel3.Text = "33"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "33" And stam2a.Text = "aanvaard" Then
            lbTel3.Text = "34"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" And stam2a.Text <> "aanvaard" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "34" And uitgang2a.Text = "de" Then
            lbTel3.Text = "35"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" And uitgang2a.Text <> "de" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "35" And pv1a.Text = "Aanvaardde" Then
            lbTel3.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" And pv1a.Text <> "Aanvaardde" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "36-" And stam1a.Text = "ontvreemd" Then
            ' Eighth lbTel3 verb: "ontvreemd" + "de" = "ontvreemdde".
            lbTel3.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36-" And stam1a.Text <> "ontvreemd" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "37" And uitgang1a.Text = "de" Then
            lbTel3.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "38" And stam2a.Text = "ontvreemd" Then
            lbTel3.Text = "39"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "38" And stam2a.Text <> "ontvreemd" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "39" And uitgang2a.Text = "de" Then
            lbTel3.Text = "40"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "39" And uitgang2a.Text <> "de" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "40" And pv1a.Text = "ontvreemdde" Then
            lbTel3.Text = "41"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "40" And pv1a.Text <> "ontvreemdde" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "41-" And stam1a.Text = "vermoed" Then
            ' Ninth lbTel3 verb: "vermoed" with ending "den".
            lbTel3.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41-" And stam1a.Text <> "vermoed" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "42" And uitgang1a.Text = "den" Then
            lbTel3.Text = "43"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" And uitgang1a.Text <> "den" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "43" And stam2a.Text = "vermoed" Then
            lbTel3.Text = "44"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" And stam2a.Text <> "vermoed" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "44" And uitgang2a.Text = "den" Then
            lbTel3.Text = "45"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" And uitgang2a.Text <> "den" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "45" And pv1a.Text = "Vermoedden" Then
            lbTel3.Text = "46"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" And pv1a.Text <> "Vermoedden" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "46-" And stam1a.Text = "verspreid" Then
            ' Tenth and last lbTel3 verb: "verspreid" + "den" = "verspreidden", tested at step 50.
            lbTel3.Text = "47"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46-" And stam1a.Text <> "verspreid" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "47" And uitgang1a.Text = "den" Then
            lbTel3.Text = "48"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" And uitgang1a.Text <> "den" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "48" And stam2a.Text = "verspreid" Then
            lbTel3.Text = "49"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48" And stam2a.Text <> "verspreid" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "49" And uitgang2a.Text = "den" Then
            lbTel3.Text = "50"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "49" And uitgang2a.Text <> "den" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "50" And pv1a.Text = "verspreidden" Then
            ' "51" ends the lbTel3 chain in the same way "51" ends lbTel2. No branch tests for it,
            ' so later clicks reach the lbTel4 part.
            lbTel3.Text = "51"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "50" And pv1a.Text <> "verspreidden" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '--------------------------------------------------------------------------------------------------------------
            'VT-------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
        ElseIf lbTel4.Text = "1" And tb1.Text = "haastten" Then
            ' The lbTel4 chain is reached only when lbTel2 and lbTel3 both hold values their
            ' chains do not test, for example both at "51". Here each box tb1 to tb10 takes a
            ' whole verb, and a right answer moves the label and shows the images but sets no
            ' colour on the box.
            lbTel4.Text = "2"
            ' In the first round odd steps show goed1 and even steps show goed2, the same
            ' alternation the row handlers use; goedx is shown with every right answer as in the
            ' other chains.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1.Text <> "haastten" And tb1.Text <> "" Then
            ' After a wrong answer the stem and ending are written into pv1 and pv3 as help. The
            ' label does not move, so the same box is checked again on the next click.
            pv1.Text = "haast"
            ' With this hint, pv1 and pv3 read "haast" and "ten", the two halves of the expected
            ' "haastten".
            pv3.Text = "ten"
            ' The box turns LightSkyBlue and keeps it, since no lbTel4 branch sets a box's colour
            ' back; a later right answer moves the label but leaves the blue.
            tb1.BackColor = Color.LightSkyBlue
            ' An empty box matches neither branch of its pair, because the wrong branch also needs
            ' the text to be non-empty. Clicking with tb1 empty at step 1 therefore changes
            ' nothing beyond enabling Timer80, and the label stays "1".
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text = "zuchtte" Then
            lbTel4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text <> "zuchtte" And tb2.Text <> "" Then
            ' A wrong try such as "zuchtten" in tb2 writes "zucht" and "te" as the hint; typing
            ' "zuchtte" then matches the right-answer branch above and writes "3".
            pv1.Text = "zucht"
            pv3.Text = "te"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text = "wachtte" Then
            lbTel4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text <> "wachtte" And tb3.Text <> "" Then
            pv1.Text = "wacht"
            pv3.Text = "te"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text = "rustten" Then
            lbTel4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text <> "rustten" And tb4.Text <> "" Then
            ' pv1 and pv3 are shared by all twenty steps, so each wrong try overwrites the hint
            ' left by an earlier step, and after a right answer the old hint stays on screen until
            ' the next wrong one.
            pv1.Text = "rust"
            pv3.Text = "ten"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text = "kostte" Then
            lbTel4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text <> "kostte" And tb5.Text <> "" Then
            pv1.Text = "kost"
            pv3.Text = "te"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text = "landde" Then
            lbTel4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text <> "landde" And tb6.Text <> "" Then
            ' Step 6 hints "land" and "de"; the d-stems in this chain take "de" or "den" just as
            ' in the part-by-part chains above.
            pv1.Text = "land"
            pv3.Text = "de"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text = "kleedden" Then
            lbTel4.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text <> "kleedden" And tb7.Text <> "" Then
            pv1.Text = "kleed"
            pv3.Text = "den"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text = "speldde" Then
            lbTel4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text <> "speldde" And tb8.Text <> "" Then
            pv1.Text = "speld"
            pv3.Text = "de"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text = "raadde" Then
            lbTel4.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text <> "raadde" And tb9.Text <> "" Then
            pv1.Text = "raad"
            pv3.Text = "de"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text = "brandden" Then
            ' Writes "11", which no lbTel4 branch tests, because the second round starts at "11-".
            ' While the label reads "11", a click that reaches this chain matches nothing.
            lbTel4.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text <> "brandden" And tb10.Text <> "" Then
            pv1.Text = "brand"
            pv3.Text = "den"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text = "verplichtte" Then
            ' The second round reuses tb1 to tb10 for the lbTel3 verbs. tb1, which accepted
            ' "haastten" in the first round, must now read "verplichtte", so the old text there is
            ' judged wrong until it is replaced.
            lbTel4.Text = "12"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text <> "verplichtte" And tb1.Text <> "" Then
            ' The hint for this step splits "verplichtte" into "verplicht" and "te".
            pv1.Text = "verplicht"
            pv3.Text = "te"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text = "vergrootten" Then
            lbTel4.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text <> "vergrootten" And tb2.Text <> "" Then
            pv1.Text = "vergroot"
            pv3.Text = "ten"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text = "betichtte" Then
            lbTel4.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text <> "betichtte" And tb3.Text <> "" Then
            pv1.Text = "beticht"
            pv3.Text = "te"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text = "ontmoetten" Then
            lbTel4.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text <> "ontmoetten" And tb4.Text <> "" Then
            pv1.Text = "ontmoet"
            pv3.Text = "ten"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text = "verwachtte" Then
            ' Step 15 expects "verwachtte"; the hint on a wrong try is "verwacht" and "te".
            lbTel4.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text <> "verwachtte" And tb5.Text <> "" Then
            pv1.Text = "verwacht"
            pv3.Text = "te"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text = "antwoordde" Then
            lbTel4.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text <> "antwoordde" And tb6.Text <> "" Then
            pv1.Text = "antwoord"
            pv3.Text = "de"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text = "Aanvaardde" Then
            lbTel4.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text <> "Aanvaardde" And tb7.Text <> "" Then
            pv1.Text = "Aanvaard"
            pv3.Text = "de"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text = "ontvreemdde" Then
            ' Step 18 expects "ontvreemdde", built from the hint pair "ontvreemd" and "de".
            lbTel4.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text <> "ontvreemdde" And tb8.Text <> "" Then
            pv1.Text = "ontvreemd"
            pv3.Text = "de"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text = "Vermoedden" Then
            lbTel4.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text <> "Vermoedden" And tb9.Text <> "" Then
            pv1.Text = "Vermoed"
            pv3.Text = "den"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text = "verspreidden" Then
            lbTel4.Text = "21"
            ' The last right answer writes "21", which no branch of this chain tests, and empties
            ' infinitief. From then on any click that reaches lbTel4 matches no branch and only
            ' enables Timer80.
            infinitief.Text = ""
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text <> "verspreidden" And tb10.Text <> "" Then
            ' Last hint pair. Like every wrong branch in this chain, it leaves lbTel4 at "20", so
            ' tb10 is judged again on the next click.
            pv1.Text = "verspreid"
            pv3.Text = "den"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '--------------------------------------------------------------------------------------------------------------
        End If
    End Sub

End Class
