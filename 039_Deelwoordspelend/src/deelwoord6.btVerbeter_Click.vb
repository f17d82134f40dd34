' Grades one answer per click of btVerbeter by comparing what the pupil typed with a fixed
' expected word, and moves a step counter on when they match. The counters are the Text of three
' labels: lbTel2 and lbTel3 step through stem, ending and participle in stam1a, uitgang1a and pv1a
' for two sets of ten verbs, and lbTel4 steps through whole participles typed into tb1 to tb10. No
' variable holds this state, so whatever these labels read decides the next check, and any handler
' that writes them steers this one. btWissen_Click reads the same three labels to pick which box
' to empty. lbTel4 uses the same step texts as lbTel1 in the row handlers, including "11-". Right
' answers show goed markers and wrong ones show fout1 and foutx.
Partial Public Class deelwoord6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the one answer the current step asks for and shows right or wrong feedback. All
    ''' branches form a single ElseIf chain tested in order: lbTel2 first, then lbTel3, then lbTel4.
    ''' Every live lbTel2 step has both a right and a wrong branch, so while lbTel2 holds one,
    ''' nothing after it is looked at. lbTel3 and lbTel4 are only reached when lbTel2 holds a value
    ''' no branch names, such as "10" or "100". Only one of the three labels should hold a live step
    ''' at a time.
    ''' </summary>
    Private Sub btVerbeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerbeter.Click
        ' Timer80 is enabled on every click before any answer is checked. This happens even when
        ' no branch below matches, such as with an empty list box or a step value like "10".
        Timer80.Enabled = True
        ' The step is kept as text in lbTel2. The tens digit is the verb (0 to 9) and the units
        ' digit is the field being checked: 1 for the stem in stam1a, 2 for the ending in
        ' uitgang1a and 3 for the participle in pv1a. For example, "21" means the third verb's
        ' stem is due. Because the tests compare text, any code that writes these labels must use
        ' exactly these strings.
        If lbTel2.Text = "1" And stam1a.Text = "bestraffen" Then
            ' The text must equal the expected word exactly. Nothing is trimmed, so "bestraffen "
            ' with a trailing space takes the wrong branch.
            lbTel2.Text = "2"

            ' Feedback here only ever sets colours and makes goed and fout controls visible. No
            ' branch in this handler hides them again or restores a field's colour.
            stam1a.BackColor = Color.LemonChiffon
            ' goed1, goed2 and goed3 belong to the stem, ending and participle fields, while goedx
            ' is shown for every right answer.
            goed1.Visible = True
            ' Making goedx visible when it is already showing changes nothing on screen, so a run
            ' of right answers differs from click to click only in which field turns LemonChiffon
            ' and which goed marker appears.
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" And stam1a.Text <> "bestraffen" Then
            ' A wrong answer leaves the step value unchanged, so the pupil can correct the same
            ' field and click again. The field turns LightSkyBlue, and fout1 is shown whichever of
            ' the three fields was wrong.
            stam1a.BackColor = Color.LightSkyBlue

            ' An empty stam1a also lands here, because "" differs from "bestraffen". In this
            ' stem-and-ending mode a click with nothing typed counts as wrong, unlike the list
            ' mode further down, which skips empty boxes.
            fout1.Visible = True
            ' The lbN row handlers pair foutx with fout0, while this handler pairs it with fout1,
            ' so foutx is the marker that every kind of mistake shares.
            foutx.Visible = True

        ElseIf lbTel2.Text = "2" And uitgang1a.Text = "d" Then
            ' From step "2" on only uitgang1a is compared, so a change to stam1a after it turned
            ' LemonChiffon is never checked again. Each field is judged once, at its own step.
            lbTel2.Text = "3"

            ' Only the field just checked is recoloured. After a wrong stem and a right retry,
            ' stam1a goes from LightSkyBlue to LemonChiffon and uitgang1a is coloured separately
            ' at its own step.
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" And uitgang1a.Text <> "d" Then
            ' Every ending step in the lbTel2 set expects the one-letter text "d". The only
            ' stem-and-ending step that asks for "de" is lbTel3's step "32".
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "3" And pv1a.Text = "bestraffend" Then
            ' A right participle jumps from "3" to "10", not to "11". No branch in this handler
            ' matches a value ending in 0, so clicks do nothing until the label is moved on to the
            ' next verb's "1" step.
            lbTel2.Text = "10"

            ' Tracing the first verb: "1" with "bestraffen" gives "2", "2" with "d" gives "3", and
            ' "3" with "bestraffend" gives "10", so three right clicks finish one verb.
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" And pv1a.Text <> "bestraffend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "11" And stam1a.Text = "verwachten" Then
            ' The first verb's codes are "1", "2" and "3" with the tens digit 0 left off, so the
            ' second verb's codes start at "11".
            lbTel2.Text = "12"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "11" And stam1a.Text <> "verwachten" Then
            ' The stem literal here is "verwachten", while the participle step tests
            ' "Verwachtend". The participle check compares pv1a only with its own literal and
            ' never with what was typed in stam1a and uitgang1a.
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "12" And uitgang1a.Text = "d" Then
            lbTel2.Text = "13"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "12" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "13" And pv1a.Text = "Verwachtend" Then
            ' After the second verb the label reads "20". btWissen_Click has no lbTel2 or lbTel3
            ' case ending in 0, so while the label holds a multiple of ten, btWissen clears none
            ' of the three fields through it.
            lbTel2.Text = "20"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "13" And pv1a.Text <> "Verwachtend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "21" And stam1a.Text = "beschadigen" Then
            ' In "21" the tens digit 2 picks the third verb and the unit 1 picks stam1a.
            ' btWissen_Click also empties stam1a while lbTel2 reads "21", as long as lbTel4 holds
            ' none of the codes it tests first.
            lbTel2.Text = "22"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "21" And stam1a.Text <> "beschadigen" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "22" And uitgang1a.Text = "d" Then
            lbTel2.Text = "23"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "22" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "23" And pv1a.Text = "beschadigend" Then
            ' Each right participle sets the label to ten times the verb's position. The third
            ' verb ends at "30", and the fourth starts at "31".
            lbTel2.Text = "30"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "23" And pv1a.Text <> "beschadigend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "31" And stam1a.Text = "ontkurken" Then
            ' The text expected in stam1a is the whole word "ontkurken", which is the part before
            ' the ending in the participle "ontkurkend".
            lbTel2.Text = "32"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "31" And stam1a.Text <> "ontkurken" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "32" And uitgang1a.Text = "d" Then
            lbTel2.Text = "33"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "32" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "33" And pv1a.Text = "ontkurkend" Then
            ' The step moves on only after a right participle, so a pupil who keeps typing a wrong
            ' pv1a stays on "33" for as long as that goes on.
            lbTel2.Text = "40"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "33" And pv1a.Text <> "ontkurkend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "41" And stam1a.Text = "troosten" Then
            ' The comparison looks at the whole string, so "41" matches neither "4" nor "410".
            ' Only those exact two characters select this branch.
            lbTel2.Text = "42"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "41" And stam1a.Text <> "troosten" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "42" And uitgang1a.Text = "d" Then
            lbTel2.Text = "43"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "42" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "43" And pv1a.Text = "troostend" Then
            ' The participle literal "troostend" is the stem "troosten" followed by the ending
            ' "d", so the three literals for this verb agree with one another as text.
            lbTel2.Text = "50"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "43" And pv1a.Text <> "troostend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "51" And stam1a.Text = "joelen" Then
            lbTel2.Text = "52"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "51" And stam1a.Text <> "joelen" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "52" And uitgang1a.Text = "d" Then
            lbTel2.Text = "53"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "52" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "53" And pv1a.Text = "Joelend" Then
            ' Every right branch in this chain writes exactly one label, so lbTel3 and lbTel4 keep
            ' whatever they held while lbTel2 advances to "60".
            lbTel2.Text = "60"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "53" And pv1a.Text <> "Joelend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "61" And stam1a.Text = "tekenen" Then
            lbTel2.Text = "62"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "61" And stam1a.Text <> "tekenen" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "62" And uitgang1a.Text = "d" Then
            lbTel2.Text = "63"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "62" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "63" And pv1a.Text = "tekenend" Then
            ' The new Text takes effect at once, but only one branch of the chain runs per click.
            ' A second click in this state sees "70", matches no lbTel2 branch and goes on to the
            ' lbTel3 tests.
            lbTel2.Text = "70"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "63" And pv1a.Text <> "tekenend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "71" And stam1a.Text = "schaatsen" Then
            ' In "71" the tens digit 7 names the eighth verb, counting the first verb as 0. The
            ' codes run 1–3, 11–13 and so on up to 91–93, thirty live steps in all.
            lbTel2.Text = "72"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "71" And stam1a.Text <> "schaatsen" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "72" And uitgang1a.Text = "d" Then
            lbTel2.Text = "73"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "72" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "73" And pv1a.Text = "schaatsend" Then
            lbTel2.Text = "80"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "73" And pv1a.Text <> "schaatsend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "81" And stam1a.Text = "slippen" Then
            ' The stem literal is "slippen", and the participle step below tests "Slippend". As
            ' with the second verb, each branch tests its own field against its own text.
            lbTel2.Text = "82"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "81" And stam1a.Text <> "slippen" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "82" And uitgang1a.Text = "d" Then
            lbTel2.Text = "83"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "82" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "83" And pv1a.Text = "Slippend" Then
            ' Ninety marks the last verb of this set, and its steps "91" to "93" are the highest
            ' codes lbTel2 uses.
            lbTel2.Text = "90"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "83" And pv1a.Text <> "Slippend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "91" And stam1a.Text = "bibberen" Then
            lbTel2.Text = "92"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "91" And stam1a.Text <> "bibberen" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "92" And uitgang1a.Text = "d" Then
            ' All ten ending branches in this set expect "d", so they differ only in the step code
            ' they test and write.
            lbTel2.Text = "93"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "92" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "93" And pv1a.Text = "bibberend" Then
            ' Going from "93" to "100" ends this set of ten verbs. Since "100" matches no lbTel2
            ' branch, later clicks fall through to the lbTel3 checks.
            lbTel2.Text = "100"

            ' This is the last right answer lbTel2 can give. After it, feedback comes only from
            ' lbTel3 or lbTel4 steps.
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "93" And pv1a.Text <> "bibberend" Then
            ' A wrong final participle keeps "93", so this set ends only when pv1a reads exactly
            ' "bibberend".
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text = "openen" Then
            ' lbTel3 runs the second set of ten verbs with the same step codes as lbTel2. Units 1,
            ' 2 and 3 check stem, ending and participle, a right participle jumps to the next
            ' multiple of ten, and "93" ends at "100".
            lbTel3.Text = "2"

            ' This set uses the same three fields, stam1a, uitgang1a and pv1a. Their text and
            ' colours from the lbTel2 set are not reset here, and this branch recolours only
            ' stam1a.
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" And stam1a.Text <> "openen" Then
            ' The verbs of this set are the ones the lbN row handlers show for items 11 to 20, in
            ' the same order: "openen" for lb1, "terugkeren" for lb2, and so on down to "hijgen"
            ' for lb10.
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "2" And uitgang1a.Text = "d" Then
            ' The ending for "openen" is "d", which gives "openend" at the next step, and
            ' uitgang1a must hold exactly that one letter.
            lbTel3.Text = "3"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "3" And pv1a.Text = "openend" Then
            ' Like the lbTel2 set, the first verb here ends at "10". The two labels count
            ' independently, so lbTel3 reading "10" says nothing about lbTel2.
            lbTel3.Text = "10"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" And pv1a.Text <> "openend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "11" And stam1a.Text = "terugkeren" Then
            ' Step "11" in lbTel3 is an ordinary stem step with no dash. The "11-" text appears
            ' only with lbTel4 and lbTel1.
            lbTel3.Text = "12"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "11" And stam1a.Text <> "terugkeren" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "12" And uitgang1a.Text = "d" Then
            lbTel3.Text = "13"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "12" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "13" And pv1a.Text = "terugkerend" Then
            ' Twenty closes the second verb of this set, by the same rule as lbTel2: a right
            ' participle raises the tens digit by one and sets the units to 0.
            lbTel3.Text = "20"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "13" And pv1a.Text <> "terugkerend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "21" And stam1a.Text = "doorstappen" Then
            ' The whole compound "doorstappen" is expected in stam1a as one word.
            lbTel3.Text = "22"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "21" And stam1a.Text <> "doorstappen" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "22" And uitgang1a.Text = "d" Then
            lbTel3.Text = "23"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "22" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "23" And pv1a.Text = "doorstappend" Then
            lbTel3.Text = "30"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "23" And pv1a.Text <> "doorstappend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "31" And stam1a.Text = "zien" Then
            ' Step "31" opens the one verb whose ending is not "d", but its stem check works like
            ' every other.
            lbTel3.Text = "32"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "31" And stam1a.Text <> "zien" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "32" And uitgang1a.Text = "de" Then
            ' This verb expects the ending "de" instead of "d", so the participle check below is
            ' stem plus "de": "zien" + "de" gives "ziende". Every other verb uses "d", e.g.
            ' "openen" + "d" gives "openend".
            lbTel3.Text = "33"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "32" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "33" And pv1a.Text = "ziende" Then
            ' The participle "ziende" is "zien" plus "de", and that is why the ending step just
            ' before it tests "de" and not "d". Changing one of these literals means changing the
            ' other.
            lbTel3.Text = "40"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "33" And pv1a.Text <> "ziende" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "41" And stam1a.Text = "huppelen" Then
            ' The stem literal is "huppelen", while the participle step tests "Huppelend" and the
            ' row handler for item 15 shows "Huppelen".
            lbTel3.Text = "42"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "41" And stam1a.Text <> "huppelen" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "42" And uitgang1a.Text = "d" Then
            lbTel3.Text = "43"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "42" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "43" And pv1a.Text = "Huppelend" Then
            ' Reaching "50" means five of the ten verbs in this set are done.
            lbTel3.Text = "50"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "43" And pv1a.Text <> "Huppelend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "51" And stam1a.Text = "huilen" Then
            lbTel3.Text = "52"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "51" And stam1a.Text <> "huilen" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "52" And uitgang1a.Text = "d" Then
            lbTel3.Text = "53"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "52" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "53" And pv1a.Text = "huilend" Then
            ' The participle is compared with a fixed literal, so "huilend" is accepted whatever
            ' stam1a and uitgang1a hold at that moment.
            lbTel3.Text = "60"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "53" And pv1a.Text <> "huilend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "61" And stam1a.Text = "glimlachen" Then
            lbTel3.Text = "62"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "61" And stam1a.Text <> "glimlachen" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "62" And uitgang1a.Text = "d" Then
            lbTel3.Text = "63"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "62" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "63" And pv1a.Text = "glimlachend" Then
            lbTel3.Text = "70"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "63" And pv1a.Text <> "glimlachend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "71" And stam1a.Text = "slapen" Then
            ' A wrong stem at "71" leaves the code as it is, so btWissen_Click, which also reads
            ' lbTel3, can still empty stam1a for the retry.
            lbTel3.Text = "72"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "71" And stam1a.Text <> "slapen" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "72" And uitgang1a.Text = "d" Then
            lbTel3.Text = "73"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "72" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "73" And pv1a.Text = "slapend" Then
            lbTel3.Text = "80"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "73" And pv1a.Text <> "slapend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "81" And stam1a.Text = "zingen" Then
            ' The tens digit 8 of "81" is the ninth verb of this set. Only the tens digit changes
            ' from verb to verb, and the units always run 1, 2, 3.
            lbTel3.Text = "82"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "81" And stam1a.Text <> "zingen" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "82" And uitgang1a.Text = "d" Then
            lbTel3.Text = "83"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "82" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "83" And pv1a.Text = "zingend" Then
            lbTel3.Text = "90"

            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "83" And pv1a.Text <> "zingend" Then
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "91" And stam1a.Text = "hijgen" Then
            ' These are the tenth verb's codes, "91" to "93", the last ones btWissen_Click maps to
            ' stam1a, uitgang1a and pv1a.
            lbTel3.Text = "92"

            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "91" And stam1a.Text <> "hijgen" Then
            stam1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "92" And uitgang1a.Text = "d" Then
            lbTel3.Text = "93"

            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "92" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "93" And pv1a.Text = "hijgend" Then
            ' After "100", no lbTel3 branch matches either, and the chain falls through to the
            ' lbTel4 checks.
            lbTel3.Text = "100"

            ' lbTel4 list steps are reached only while neither lbTel2 nor lbTel3 holds one of its
            ' thirty live codes, for example when both read "100".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "93" And pv1a.Text <> "hijgend" Then
            ' As with every stem-and-ending step, a wrong or empty pv1a leaves "93" in place and
            ' recolours only pv1a.
            pv1a.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "1" And tb1.Text = "bestraffend" Then
            ' lbTel4 drives the list mode. Steps "1" to "10" check tb1 to tb10 in turn, each
            ' against a whole participle, with no separate stem or ending field. A right answer
            ' advances the step and shows goed1 or goed2. Unlike the stem-and-ending mode, it
            ' leaves the box's colour as it is.
            lbTel4.Text = "2"

            ' List codes count boxes one by one, from "1" to "2" and on up to "10". Nothing here
            ' pauses on a multiple of ten the way stem mode does between verbs.
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" And tb1.Text <> "bestraffend" And tb1.Text <> "" Then
            ' A wrong list answer writes the verb's stem into pv1 and its ending into pv2, the two
            ' parts that make up the expected word: "bestraffen" and "d" for "bestraffend".
            ' Because of the extra test that the box is not empty, an empty box matches no branch.
            ' Clicking with nothing typed therefore gives no feedback and keeps the step.
            pv1.Text = "bestraffen"
            pv2.Text = "d"
            ' Only the box that was wrong turns LightSkyBlue, and boxes for earlier steps keep
            ' whatever colour they had.
            tb1.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" And tb2.Text = "Verwachtend" Then
            ' For example, a wrong "Verwachten" typed into tb2 turns it LightSkyBlue, and a later
            ' right "Verwachtend" moves lbTel4 to "3" while tb2 stays LightSkyBlue.
            lbTel4.Text = "3"


            ' Which of goed1 or goed2 is shown depends on the step; no list-mode branch uses
            ' goed3.
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" And tb2.Text <> "Verwachtend" And tb2.Text <> "" Then
            ' In all twenty list branches, pv1 followed by pv2 spells the participle that branch
            ' expects, here "Verwachten" and "d" for "Verwachtend". Changing an expected word
            ' means making the matching change to these two texts.
            pv1.Text = "Verwachten"
            pv2.Text = "d"
            tb2.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "3" And tb3.Text = "beschadigend" Then
            ' In the first list, right answers alternate by step: the odd steps "1" to "9" show
            ' goed1 and the even steps "2" to "10" show goed2.
            lbTel4.Text = "4"

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "3" And tb3.Text <> "beschadigend" And tb3.Text <> "" Then
            pv1.Text = "beschadigen"
            pv2.Text = "d"
            tb3.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "4" And tb4.Text = "ontkurkend" Then
            lbTel4.Text = "5"


            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "4" And tb4.Text <> "ontkurkend" And tb4.Text <> "" Then
            pv1.Text = "ontkurken"
            pv2.Text = "d"
            tb4.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" And tb5.Text = "troostend" Then
            ' pv1 and pv2 are written only by wrong answers and are never cleared here. After a
            ' wrong try at step "5" and then a right one, they still read "troosten" and "d" while
            ' the pupil works on step "6".
            lbTel4.Text = "6"

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "5" And tb5.Text <> "troostend" And tb5.Text <> "" Then
            pv1.Text = "troosten"
            pv2.Text = "d"
            tb5.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "6" And tb6.Text = "Joelend" Then
            ' The list literal "Joelend" starts with a capital, like the row handler's "Joelen"
            ' and the pv1 text written below for a wrong answer.
            lbTel4.Text = "7"


            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "6" And tb6.Text <> "Joelend" And tb6.Text <> "" Then
            pv1.Text = "Joelen"
            pv2.Text = "d"
            tb6.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "7" And tb7.Text = "tekenend" Then
            lbTel4.Text = "8"

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "7" And tb7.Text <> "tekenend" And tb7.Text <> "" Then
            pv1.Text = "tekenen"
            pv2.Text = "d"
            tb7.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "8" And tb8.Text = "schaatsend" Then
            lbTel4.Text = "9"


            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "8" And tb8.Text <> "schaatsend" And tb8.Text <> "" Then
            pv1.Text = "schaatsen"
            pv2.Text = "d"
            tb8.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "9" And tb9.Text = "Slippend" Then
            ' From "9" the code goes to "10", not to "90", because list codes number boxes while
            ' stem-and-ending codes use the tens digit for verbs.
            lbTel4.Text = "10"

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "9" And tb9.Text <> "Slippend" And tb9.Text <> "" Then
            pv1.Text = "Slippen"
            pv2.Text = "d"
            tb9.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "10" And tb10.Text = "bibberend" Then
            ' A right tenth answer leaves "11", but the second list's branches test for "11-".
            ' With "11", nothing below matches and a click gives no feedback. The second list only
            ' starts once the label reads "11-".
            lbTel4.Text = "11"


            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "10" And tb10.Text <> "bibberend" And tb10.Text <> "" Then
            pv1.Text = "bibberen"
            pv2.Text = "d"
            ' A wrong tenth answer keeps "10", so the first list cannot pass its tenth box until
            ' tb10 holds "bibberend".
            tb10.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text = "openend" Then
            ' The second list reuses tb1 to tb10 for the lbTel3 verbs, stepping from "11-" through
            ' "12" to "20". Nothing in this handler clears the text or colour the boxes kept from
            ' the first list.
            lbTel4.Text = "12"


            ' Step "11-" shows goed2, the same marker as "12", so the second list runs goed2,
            ' goed2, goed1, goed2 and so on. The row handler lb1a shows goed1 for its own "11-".
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "11-" And tb1.Text <> "openend" And tb1.Text <> "" Then
            ' If tb1 still holds the first list's answer "bestraffend", it is neither empty nor
            ' "openend", so a click takes this wrong branch. btWissen_Click empties tb1 while
            ' lbTel4 reads "11-".
            pv1.Text = "openen"
            pv2.Text = "d"
            tb1.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "12" And tb2.Text = "terugkerend" Then
            ' In the second list, steps "12" to "19" check tb2 to tb9 by their units digit and
            ' "20" checks tb10. btWissen_Click uses the same mapping.
            lbTel4.Text = "13"


            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "12" And tb2.Text <> "terugkerend" And tb2.Text <> "" Then
            pv1.Text = "terugkeren"
            pv2.Text = "d"
            tb2.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "13" And tb3.Text = "doorstappend" Then
            lbTel4.Text = "14"

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "13" And tb3.Text <> "doorstappend" And tb3.Text <> "" Then
            pv1.Text = "doorstappen"
            pv2.Text = "d"
            tb3.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True



        ElseIf lbTel4.Text = "14" And tb4.Text = "ziende" Then
            ' The list accepts "ziende" here, the same participle the lbTel3 set expects at step
            ' "33".
            lbTel4.Text = "15"


            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "14" And tb4.Text <> "ziende" And tb4.Text <> "" Then
            pv1.Text = "zien"
            ' The ending written for "zien" is "de", matching the "ziende" expected by the check
            ' above.
            pv2.Text = "de"
            tb4.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "15" And tb5.Text = "Huppelend" Then
            ' Step "15" checks tb5 and, like every odd step of the second list, shows goed1.
            lbTel4.Text = "16"

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "15" And tb5.Text <> "Huppelend" And tb5.Text <> "" Then
            pv1.Text = "Huppelen"
            pv2.Text = "d"
            tb5.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "16" And tb6.Text = "huilend" Then
            lbTel4.Text = "17"


            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "16" And tb6.Text <> "huilend" And tb6.Text <> "" Then
            pv1.Text = "huilen"
            pv2.Text = "d"
            tb6.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "17" And tb7.Text = "glimlachend" Then
            ' The compound "glimlachend" must be typed as a single word to match.
            lbTel4.Text = "18"

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "17" And tb7.Text <> "glimlachend" And tb7.Text <> "" Then
            pv1.Text = "glimlachen"
            pv2.Text = "d"
            tb7.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "18" And tb8.Text = "slapend" Then
            lbTel4.Text = "19"


            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "18" And tb8.Text <> "slapend" And tb8.Text <> "" Then
            pv1.Text = "slapen"
            pv2.Text = "d"
            tb8.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "19" And tb9.Text = "zingend" Then
            ' Moving to "20" selects tb10, the last box. In this list a units digit of 0 stands
            ' for the tenth box, not for a finished verb as in stem mode.
            lbTel4.Text = "20"

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "19" And tb9.Text <> "zingend" And tb9.Text <> "" Then
            pv1.Text = "zingen"
            pv2.Text = "d"
            tb9.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "20" And tb10.Text = "hijgend" Then
            ' Going from "20" to "21" is the last list step. Since "21" matches no branch, later
            ' clicks only set Timer80 enabled.
            lbTel4.Text = "21"


            ' btWissen_Click has no lbTel4 case for "21" either, so once the list is finished it
            ' goes on to its lbTel2 and lbTel3 tests.
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "20" And tb10.Text <> "hijgend" And tb10.Text <> "" Then
            pv1.Text = "hijgen"
            pv2.Text = "d"
            tb10.BackColor = Color.LightSkyBlue

            fout1.Visible = True
            ' The last wrong branch keeps "20" and writes "hijgen" and "d", the same pair the row
            ' handler for item 20 shows in raad4a and raad4b.
            foutx.Visible = True
        End If
    End Sub

End Class
