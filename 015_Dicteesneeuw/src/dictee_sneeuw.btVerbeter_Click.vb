' Checks typed spelling words against six fixed twenty-word series and shows right or wrong
' feedback on the form, with one check per series on each click. The only code here is the
' check-button handler. Between clicks, all it remembers is the text of six counter labels, lbTel4
' to lbTel9, which it reads and advances. All six series share the ten input boxes woord1 to
' woord10 and the feedback controls goedx, woordx, foutx, goed1a, goed2a and fout1a, so when
' several labels hold step values in one click, chains that run later overwrite the box colours,
' the focus and the woordx text left by earlier ones. The handler never writes "1" into a label,
' so a series responds only once its label already holds a step value when the click arrives.
Partial Public Class dictee_sneeuw
    Inherits System.Windows.Forms.Form

#Region "woorden verbeteren"


    ''' <summary>
    ''' Handler for the check button. Six separate If chains follow, one for each series label from
    ''' lbTel4 to lbTel9. All six run on every click, and a chain acts only while its label holds
    ''' one of its exact step values. The label text is the whole state of a series: "1", "11", "21"
    ''' and so on up to "191", then "200" once the last word is right. Step k (1 to 20) is the text
    ''' of 1 + 10 × (k − 1), and it is checked in box woord((k − 1) mod 10 + 1). For example, "131"
    ''' is step 14: it reads woord4 and on success becomes "141".
    ''' </summary>
    Private Sub btVerbeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerbeter.Click
        ' This is switched on at every click, before any word is checked. That includes clicks
        ' where no chain matches and clicks where the answer is wrong.
        Timer80.Enabled = True
        ' Series of lbTel4. Its twenty words and boxes are the same, step for step, as those of
        ' the lbTel7 chain, so an edit to one list is not carried to the other. Under the default
        ' Option Compare Binary the = test is exact: a capital letter, a space or an extra
        ' character makes the word wrong. Every step value has a matching branch and a
        ' non-matching branch, so for a listed value exactly one of the two runs. Within one chain
        ' only one word is checked per click. Any label text outside the list (for example "0" or
        ' "200") makes the whole chain do nothing.
        If lbTel4.Text = "1" And woord1.Text = "leeuw" Then
            ' Adding 10 to the state is what moves the check to the next box on the next click.
            ' The state is compared as text, so a value such as "011" or " 11" would not be found,
            ' and the series would stop responding.
            lbTel4.Text = "11"
            ' Odd steps (1, 21, 41 …) show goed1a and even steps show goed2a. The same alternation
            ' holds in all six chains.
            goed1a.Visible = True
            ' The box colour is the per-word result in this method: LemonChiffon for right,
            ' LightSkyBlue for wrong.
            woord1.BackColor = Color.LemonChiffon
            ' goedx is one shared control, shown by a correct word in any chain.
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And woord1.Text <> "leeuw" Then
            ' On a wrong word the state is left unchanged, so the next click checks woord1 again
            ' against the same word. woordx is one shared label. If a later chain fails in the
            ' same click, it overwrites this text, and woordx ends up showing that chain's word.
            woordx.Text = "leeuw"
            ' Visible is only ever set to True in this handler. Once any chain fails, woordx stays
            ' shown on later clicks, correct ones included, and still holds the last expected word
            ' written into it.
            woordx.Visible = True
            ' Because the state stays at "1", a later correct retry lands in the matching branch
            ' above, which sets the box back to LemonChiffon.
            woord1.BackColor = Color.LightSkyBlue
            ' Focus goes back to the wrong box so the pupil can retype there. If several chains
            ' fail in one click, focus ends on the box of the last failing chain.
            woord1.Focus()
            ' No branch in this handler sets foutx or fout1a back to False, so after a wrong word
            ' followed by a right one, the failure labels and goedx can be visible at the same
            ' time.
            foutx.Visible = True
            ' fout1a is shown for every wrong word. It does not alternate the way goed1a and
            ' goed2a do.
            fout1a.Visible = True
        ElseIf lbTel4.Text = "11" And woord2.Text = "nieuws" Then
            ' Step 2 is done, and the next click reads woord3.
            lbTel4.Text = "21"
            ' Step 2 is even, so goed2a is shown. The goed1a shown at step 1 is not hidden here,
            ' which leaves both visible after two correct clicks.
            goed2a.Visible = True
            ' Only woord2 is recoloured. woord1 keeps the colour its own last check gave it, so
            ' the row of boxes shows a per-box history rather than the current step alone.
            woord2.BackColor = Color.LemonChiffon
            ' goedx is set by every success in every chain, so it tells only that some word was
            ' right in this click or an earlier one, not which series or step it was.
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" And woord2.Text <> "nieuws" Then
            ' VB's And always evaluates both operands, unlike AndAlso, but here both are plain
            ' Text reads. Reaching this branch means only that lbTel4 is "11" and woord2 differs
            ' from "nieuws".
            woordx.Text = "nieuws"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            ' Focus returns a Boolean that is ignored here, so if woord2 cannot take the focus,
            ' the click still completes with the rest of the feedback in place.
            woord2.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "21" And woord3.Text = "kieuw" Then
            ' "21" is step 3. A correct "kieuw" moves it to "31", so step 4 checks woord4 against
            ' "schreeuw".
            lbTel4.Text = "31"
            ' Step 3 is odd, so goed1a is set again. If it is still visible from step 1, this
            ' assignment changes nothing.
            goed1a.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" And woord3.Text <> "kieuw" Then
            woordx.Text = "kieuw"
            woordx.Visible = True
            ' A wrong woord3 turns only that box blue. woord1 and woord2 keep the LemonChiffon
            ' they got when their steps passed.
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "31" And woord4.Text = "schreeuw" Then
            ' "31" is step 4. Success writes "41", and step 5 then reads woord5 against "meeuw".
            lbTel4.Text = "41"
            goed2a.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" And woord4.Text <> "schreeuw" Then
            woordx.Text = "schreeuw"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "41" And woord5.Text = "meeuw" Then
            ' Step 5 ("41") on "meeuw" writes "51", which hands the next click to woord6.
            lbTel4.Text = "51"
            goed1a.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" And woord5.Text <> "meeuw" Then
            woordx.Text = "meeuw"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "51" And woord6.Text = "nieuw" Then
            ' From step 6 onward the colour is set before the goed label. These assignments are
            ' independent, so their order does not change the result.
            lbTel4.Text = "61"
            woord6.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" And woord6.Text <> "nieuw" Then
            ' "nieuw" differs from step 2's "nieuws" only by the last letter. Because the test is
            ' exact, "nieuws" typed into woord6 lands here.
            woordx.Text = "nieuw"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "61" And woord7.Text = "geeuw" Then
            ' Step 7 ("61") on "geeuw" writes "71". The next click checks woord8 against
            ' "spreeuw".
            lbTel4.Text = "71"
            woord7.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "61" And woord7.Text <> "geeuw" Then
            woordx.Text = "geeuw"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            ' Focus goes to woord7 because the kept state "61" means woord7 is read again on the
            ' next click.
            woord7.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "71" And woord8.Text = "spreeuw" Then
            ' Step 8 ("71") advances to "81". Two steps then remain before the first pass over the
            ' ten boxes ends.
            lbTel4.Text = "81"
            woord8.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "71" And woord8.Text <> "spreeuw" Then
            woordx.Text = "spreeuw"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "81" And woord9.Text = "duw" Then
            ' Step 9 ("81") advances to "91". Step 10 uses woord10, the last box of the first
            ' pass.
            lbTel4.Text = "91"
            woord9.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "81" And woord9.Text <> "duw" Then
            ' "duw" is also the start of the step 11 word "duwtje", but the whole box text is
            ' compared, so "duwtje" typed here too early fails step 9.
            woordx.Text = "duw"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "91" And woord10.Text = "spuw" Then
            ' "101" ends the first pass, and step 11 starts over at woord1. Nothing in this
            ' handler clears box text, so woord1 still holds "leeuw" from step 1 and fails until
            ' it is retyped as "duwtje".
            lbTel4.Text = "101"
            woord10.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "91" And woord10.Text <> "spuw" Then
            woordx.Text = "spuw"
            woordx.Visible = True
            ' woord10 turns blue here. If it goes on to pass, the matching branch above restores
            ' LemonChiffon, because the state stays "91" until then.
            woord10.BackColor = Color.LightSkyBlue
            woord10.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "101" And woord1.Text = "duwtje" Then
            ' Success at "101" writes "111": (111 − 1) / 10 + 1 = 12 gives step 12, and (12 − 1)
            ' mod 10 + 1 = 2 gives woord2.
            lbTel4.Text = "111"
            goed1a.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "101" And woord1.Text <> "duwtje" Then
            woordx.Text = "duwtje"
            woordx.Visible = True
            ' A box reused in the second pass can go from LemonChiffon to LightSkyBlue here,
            ' because the colour records only that box's latest check, not the result of step 1.
            woord1.BackColor = Color.LightSkyBlue
            woord1.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "111" And woord2.Text = "opnieuw" Then
            ' Step 12 ("111") on "opnieuw" writes "121". Step 13 then reads woord3 against
            ' "zeemeeuw".
            lbTel4.Text = "121"
            goed2a.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "111" And woord2.Text <> "opnieuw" Then
            ' "opnieuw" contains step 6's "nieuw", yet woord2 must hold exactly "opnieuw". The
            ' "nieuws" left in woord2 from step 2 fails here.
            woordx.Text = "opnieuw"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            woord2.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "121" And woord3.Text = "zeemeeuw" Then
            ' Step 13 ("121") writes "131". By the step rule that is step 14, which checks woord4.
            lbTel4.Text = "131"
            goed1a.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "121" And woord3.Text <> "zeemeeuw" Then
            woordx.Text = "zeemeeuw"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "131" And woord4.Text = "ruwbouw" Then
            ' Step 14 ("131") writes "141". woord4 must now hold "ruwbouw" instead of the
            ' "schreeuw" it held since step 4.
            lbTel4.Text = "141"
            goed2a.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "131" And woord4.Text <> "ruwbouw" Then
            woordx.Text = "ruwbouw"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "141" And woord5.Text = "nieuwjaar" Then
            ' Step 15 ("141") writes "151", so step 16 reads woord6 against "sneeuwman".
            lbTel4.Text = "151"
            goed1a.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel4.Text = "141" And woord5.Text <> "nieuwjaar" Then
            woordx.Text = "nieuwjaar"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "151" And woord6.Text = "sneeuwman" Then
            ' Step 16 ("151") writes "161". Before passing, woord6 had to be retyped from the
            ' "nieuw" it held since step 6.
            lbTel4.Text = "161"
            woord6.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "151" And woord6.Text <> "sneeuwman" Then
            woordx.Text = "sneeuwman"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "161" And woord7.Text = "geeuwde" Then
            ' Step 17 ("161") writes "171". "geeuwde" extends step 7's "geeuw", and only the full
            ' word matches.
            lbTel4.Text = "171"
            woord7.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "161" And woord7.Text <> "geeuwde" Then
            woordx.Text = "geeuwde"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "171" And woord8.Text = "sneeuwpret" Then
            ' Step 18 ("171") writes "181", leaving two steps in this series.
            lbTel4.Text = "181"
            woord8.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "171" And woord8.Text <> "sneeuwpret" Then
            woordx.Text = "sneeuwpret"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "181" And woord9.Text = "nieuwtje" Then
            ' Step 19 ("181") writes "191". The lbTel6 and lbTel9 series expect the same word
            ' "nieuwtje" at their step 14, but in woord4 rather than woord9.
            lbTel4.Text = "191"
            woord9.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "181" And woord9.Text <> "nieuwtje" Then
            woordx.Text = "nieuwtje"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel4.Text = "191" And woord10.Text = "kieuwen" Then
            ' The last step writes "200", not "201". No branch tests "200", so once the series is
            ' complete, further clicks leave this chain untouched.
            lbTel4.Text = "200"
            ' The last step still colours woord10, and because step 20 is even it shows goed2a.
            ' After this, no branch of the chain touches the boxes again.
            woord10.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "191" And woord10.Text <> "kieuwen" Then
            ' A wrong last word keeps lbTel4 at "191", so the series does not reach "200" until
            ' woord10 matches.
            woordx.Text = "kieuwen"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            ' Every failed attempt at the last word sends the focus back to woord10, so repeated
            ' wrong answers keep returning the cursor there.
            woord10.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        End If

        ' Series of lbTel5, with the same word list as the lbTel8 chain. It runs after the lbTel4
        ' chain in the same click. If both labels hold step values, both check their box, and both
        ' may colour it and set woordx.
        If lbTel5.Text = "1" And woord1.Text = "druif" Then
            ' On a correct word the state moves from "1" to "11", so woord2 is checked on the next
            ' click.
            lbTel5.Text = "11"
            ' If lbTel4 also held "1" in this click, woord1 was just checked against "leeuw". It
            ' cannot equal both that word and "druif", so at most one of the two chains advances.
            goed1a.Visible = True
            ' This chain runs after the lbTel4 chain. If that chain has just coloured woord1
            ' LightSkyBlue, this LemonChiffon replaces it, because the last chain to check a box
            ' decides its colour.
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" And woord1.Text <> "druif" Then
            ' The state stays at "1", so woord1 is checked again on the next click.
            woordx.Text = "druif"
            woordx.Visible = True
            woord1.BackColor = Color.LightSkyBlue
            ' If lbTel4 also failed at "1" in this click, woord1 already had the focus, and this
            ' call keeps it there.
            woord1.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "11" And woord2.Text = "mooi" Then
            ' Step 2 ("11") on "mooi" writes "21", and step 3 reads woord3 against "naait".
            lbTel5.Text = "21"
            goed2a.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" And woord2.Text <> "mooi" Then
            ' "mooi" is also the start of step 18's "mooiste", but woord2 must hold just "mooi",
            ' and any extra letter fails.
            woordx.Text = "mooi"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            woord2.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "21" And woord3.Text = "naait" Then
            ' Step 3 ("21") writes "31", so step 4 compares woord4 with "roeit".
            lbTel5.Text = "31"
            goed1a.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" And woord3.Text <> "naait" Then
            woordx.Text = "naait"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "31" And woord4.Text = "roeit" Then
            ' Step 4 ("31") writes "41", and step 5 then needs "schuin" in woord5.
            lbTel5.Text = "41"
            goed2a.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel5.Text = "31" And woord4.Text <> "roeit" Then
            woordx.Text = "roeit"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "41" And woord5.Text = "schuin" Then
            ' Step 5 ("41") on "schuin" writes "51". Step 6 reads woord6 against "pruim".
            lbTel5.Text = "51"
            goed1a.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel5.Text = "41" And woord5.Text <> "schuin" Then
            woordx.Text = "schuin"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "51" And woord6.Text = "pruim" Then
            ' Step 6 ("51") writes "61". From here the colour is set before the goed label, which
            ' has no effect on the result.
            lbTel5.Text = "61"
            woord6.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "51" And woord6.Text <> "pruim" Then
            woordx.Text = "pruim"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "61" And woord7.Text = "gooit" Then
            ' Step 7 ("61") writes "71". "gooit" and step 19's "gooien" share a stem, yet each is
            ' matched against the whole box text.
            lbTel5.Text = "71"
            woord7.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "61" And woord7.Text <> "gooit" Then
            woordx.Text = "gooit"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "71" And woord8.Text = "sproeit" Then
            ' Step 8 ("71") on "sproeit" writes "81", so step 9 checks woord9 for "kraai".
            lbTel5.Text = "81"
            woord8.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "71" And woord8.Text <> "sproeit" Then
            woordx.Text = "sproeit"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "81" And woord9.Text = "kraai" Then
            ' Step 9 ("81") on "kraai" writes "91", and step 10 checks woord10 for "zwaait".
            lbTel5.Text = "91"
            woord9.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "81" And woord9.Text <> "kraai" Then
            woordx.Text = "kraai"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "91" And woord10.Text = "zwaait" Then
            ' Step 10 ("91") writes "101", which ends the first pass. woord1 still holds "druif"
            ' from step 1, and that fails step 11's "moeial" until it is retyped.
            lbTel5.Text = "101"
            woord10.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "91" And woord10.Text <> "zwaait" Then
            woordx.Text = "zwaait"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            woord10.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "101" And woord1.Text = "moeial" Then
            ' "101" becomes "111", so step 12 reads woord2.
            lbTel5.Text = "111"
            ' Step 11 is odd, so goed1a is shown, as it was at steps 1, 3, 5, 7 and 9.
            goed1a.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel5.Text = "101" And woord1.Text <> "moeial" Then
            woordx.Text = "moeial"
            woordx.Visible = True
            ' woord1 turns blue here even though step 1 made it LemonChiffon, because the colour
            ' reflects only this latest check.
            woord1.BackColor = Color.LightSkyBlue
            woord1.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "111" And woord2.Text = "zaaitijd" Then
            ' Step 12 ("111") on "zaaitijd" writes "121". Step 13 reads woord3 against "rijtuig".
            lbTel5.Text = "121"
            goed2a.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel5.Text = "111" And woord2.Text <> "zaaitijd" Then
            woordx.Text = "zaaitijd"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            woord2.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "121" And woord3.Text = "rijtuig" Then
            ' Step 13 ("121") writes "131", so step 14 reads woord4 against "dooiweer".
            lbTel5.Text = "131"
            goed1a.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel5.Text = "121" And woord3.Text <> "rijtuig" Then
            woordx.Text = "rijtuig"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "131" And woord4.Text = "dooiweer" Then
            ' Step 14 ("131") writes "141". woord4 held "roeit" from step 4 and had to be retyped
            ' to reach this branch.
            lbTel5.Text = "141"
            goed2a.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel5.Text = "131" And woord4.Text <> "dooiweer" Then
            woordx.Text = "dooiweer"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "141" And woord5.Text = "huisvuil" Then
            ' Step 15 ("141") on "huisvuil" writes "151", and step 16 checks woord6.
            lbTel5.Text = "151"
            goed1a.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel5.Text = "141" And woord5.Text <> "huisvuil" Then
            woordx.Text = "huisvuil"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "151" And woord6.Text = "roeiboot" Then
            ' Step 16 ("151") writes "161". "roeiboot" shares the stem of step 4's "roeit", but it
            ' is a separate exact match.
            lbTel5.Text = "161"
            woord6.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "151" And woord6.Text <> "roeiboot" Then
            woordx.Text = "roeiboot"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "161" And woord7.Text = "tuinman" Then
            ' Step 17 ("161") on "tuinman" writes "171", so step 18 reads woord8.
            lbTel5.Text = "171"
            woord7.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "161" And woord7.Text <> "tuinman" Then
            woordx.Text = "tuinman"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "171" And woord8.Text = "mooiste" Then
            ' Step 18 ("171") writes "181". Here "mooiste" is required in woord8, not in woord2,
            ' where "mooi" was checked.
            lbTel5.Text = "181"
            woord8.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "171" And woord8.Text <> "mooiste" Then
            woordx.Text = "mooiste"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "181" And woord9.Text = "gooien" Then
            ' Step 19 ("181") on "gooien" writes "191", so only woord10 remains in this series.
            lbTel5.Text = "191"
            woord9.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "181" And woord9.Text <> "gooien" Then
            woordx.Text = "gooien"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel5.Text = "191" And woord10.Text = "lawaai" Then
            ' The end value is "200", as in the other chains. No branch tests it, so this chain
            ' goes quiet after the twentieth correct word.
            lbTel5.Text = "200"
            woord10.BackColor = Color.LemonChiffon
            ' Step 20 is even, so goed2a is shown once more together with the final LemonChiffon
            ' on woord10.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "191" And woord10.Text <> "lawaai" Then
            ' A wrong twentieth word leaves "191" in place, and woord10 stays the box under test.
            woordx.Text = "lawaai"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            ' A failed last word puts the focus on woord10, and the kept "191" means woord10 is
            ' also the box read on the next click.
            woord10.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        End If

        ' Series of lbTel6, with the same word list as the lbTel9 chain. Step 2 ("nieuws") and
        ' step 4 ("schreeuw") are the same words as steps 2 and 4 of the lbTel4 and lbTel7 series.
        If lbTel6.Text = "1" And woord1.Text = "scheur" Then
            ' The state goes from "1" to "11". The next click on this chain reads woord2.
            lbTel6.Text = "11"
            ' Step 1 is odd, so goed1a is shown. If lbTel4 or lbTel5 was also at "1", woord1 was
            ' tested against "leeuw" or "druif" as well, and at most one of those words can match.
            goed1a.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" And woord1.Text <> "scheur" Then
            ' woordx is shared with every other chain. In one click, the last chain that fails
            ' decides which word it shows.
            woordx.Text = "scheur"
            woordx.Visible = True
            ' This chain runs after the lbTel4 and lbTel5 chains, so this LightSkyBlue replaces
            ' any LemonChiffon they set on woord1 in the same click.
            woord1.BackColor = Color.LightSkyBlue
            woord1.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "11" And woord2.Text = "nieuws" Then
            ' "nieuws" is step 2 of the lbTel4 series too. If both labels sit at "11", woord2
            ' passes or fails for both.
            lbTel6.Text = "21"
            goed2a.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" And woord2.Text <> "nieuws" Then
            woordx.Text = "nieuws"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            woord2.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "21" And woord3.Text = "dreun" Then
            ' Step 3 ("21") on "dreun" writes "31", and step 4 then checks woord4 for "schreeuw".
            lbTel6.Text = "31"
            goed1a.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" And woord3.Text <> "dreun" Then
            ' woordx gets "dreun" here. A failing lbTel7, lbTel8 or lbTel9 chain later in this
            ' click replaces it.
            woordx.Text = "dreun"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "31" And woord4.Text = "schreeuw" Then
            ' "schreeuw" in woord4 is also step 4 of the lbTel4 and lbTel7 series, so those chains
            ' agree on this box when they sit at "31" together.
            lbTel6.Text = "41"
            goed2a.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "31" And woord4.Text <> "schreeuw" Then
            woordx.Text = "schreeuw"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "41" And woord5.Text = "schuw" Then
            ' Step 5 ("41") on "schuw" writes "51", so step 6 reads woord6 against "fruit".
            lbTel6.Text = "51"
            goed1a.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "41" And woord5.Text <> "schuw" Then
            woordx.Text = "schuw"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "51" And woord6.Text = "fruit" Then
            ' Step 6 ("51") writes "61", and step 7 reads woord7 against "thuis".
            lbTel6.Text = "61"
            woord6.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "51" And woord6.Text <> "fruit" Then
            woordx.Text = "fruit"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "61" And woord7.Text = "thuis" Then
            ' Step 7 ("61") writes "71", so step 8 needs "leuk" in woord8.
            lbTel6.Text = "71"
            woord7.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "61" And woord7.Text <> "thuis" Then
            woordx.Text = "thuis"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "71" And woord8.Text = "leuk" Then
            ' Step 8 ("71") on "leuk" writes "81". Step 9 checks woord9 for "buik".
            lbTel6.Text = "81"
            woord8.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "71" And woord8.Text <> "leuk" Then
            woordx.Text = "leuk"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "81" And woord9.Text = "buik" Then
            ' Step 9 ("81") on "buik" writes "91", and step 10 uses woord10.
            lbTel6.Text = "91"
            woord9.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "81" And woord9.Text <> "buik" Then
            woordx.Text = "buik"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "91" And woord10.Text = "geur" Then
            ' Step 10 ("91") writes "101". woord1 still holds "scheur" from step 1, so step 11
            ' fails until it is retyped as "sluwheid".
            lbTel6.Text = "101"
            woord10.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "91" And woord10.Text <> "geur" Then
            woordx.Text = "geur"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            woord10.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "101" And woord1.Text = "sluwheid" Then
            ' Step 11 of this series reads woord1 again, now against "sluwheid".
            lbTel6.Text = "111"
            ' Step 11 is odd, so goed1a is shown again, as at every odd step of the first pass.
            goed1a.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "101" And woord1.Text <> "sluwheid" Then
            woordx.Text = "sluwheid"
            woordx.Visible = True
            woord1.BackColor = Color.LightSkyBlue
            woord1.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "111" And woord2.Text = "wijsneus" Then
            ' Step 12 ("111") writes "121". "wijsneus" has to replace the "nieuws" that woord2
            ' held since step 2.
            lbTel6.Text = "121"
            goed2a.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "111" And woord2.Text <> "wijsneus" Then
            woordx.Text = "wijsneus"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            woord2.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "121" And woord3.Text = "sneeuwde" Then
            ' Step 13 ("121") on "sneeuwde" writes "131", so step 14 reads woord4.
            lbTel6.Text = "131"
            goed1a.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "121" And woord3.Text <> "sneeuwde" Then
            woordx.Text = "sneeuwde"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "131" And woord4.Text = "nieuwtje" Then
            ' Step 14 ("131") writes "141". The lbTel4 and lbTel7 series ask for the same
            ' "nieuwtje" at their step 19, but in woord9 instead.
            lbTel6.Text = "141"
            goed2a.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "131" And woord4.Text <> "nieuwtje" Then
            woordx.Text = "nieuwtje"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "141" And woord5.Text = "geeuwen" Then
            ' Step 15 ("141") on "geeuwen" writes "151", and step 16 checks woord6 for "huismus".
            lbTel6.Text = "151"
            goed1a.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel6.Text = "141" And woord5.Text <> "geeuwen" Then
            woordx.Text = "geeuwen"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "151" And woord6.Text = "huismus" Then
            ' Step 16 ("151") writes "161", and step 17 reads woord7 against "neusbreuk".
            lbTel6.Text = "161"
            woord6.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "151" And woord6.Text <> "huismus" Then
            woordx.Text = "huismus"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "161" And woord7.Text = "neusbreuk" Then
            ' Step 17 ("161") on "neusbreuk" writes "171", so step 18 checks woord8.
            lbTel6.Text = "171"
            woord7.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "161" And woord7.Text <> "neusbreuk" Then
            woordx.Text = "neusbreuk"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "171" And woord8.Text = "duwde" Then
            ' Step 18 ("171") writes "181". "duwde" in woord8 is separate from "duw" and "duwtje"
            ' of the lbTel4 series, which are checked in woord9 and woord1.
            lbTel6.Text = "181"
            woord8.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "171" And woord8.Text <> "duwde" Then
            woordx.Text = "duwde"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "181" And woord9.Text = "fluitje" Then
            ' Step 19 ("181") on "fluitje" writes "191", leaving only woord10 and "ruiker".
            lbTel6.Text = "191"
            woord9.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "181" And woord9.Text <> "fluitje" Then
            woordx.Text = "fluitje"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel6.Text = "191" And woord10.Text = "ruiker" Then
            ' The last step sets "200". Nothing matches that value afterwards, so the series ends
            ' here.
            lbTel6.Text = "200"
            woord10.BackColor = Color.LemonChiffon
            ' Step 20 is even, hence goed2a with the final LemonChiffon.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "191" And woord10.Text <> "ruiker" Then
            ' On a wrong last word the state stays at "191", so woord10 is checked again next
            ' time.
            woordx.Text = "ruiker"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            ' The focus goes to woord10, which the kept "191" makes the box read again on the next
            ' click.
            woord10.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        End If

        ' Series of lbTel7. All twenty words and boxes are identical to the lbTel4 chain, so for
        ' the same label text both chains reach the same verdict on the same box.
        If lbTel7.Text = "1" And woord1.Text = "leeuw" Then
            ' This step is the same as in the lbTel4 chain: "1" becomes "11", and woord2 is next.
            lbTel7.Text = "11"
            ' Both lbTel4 and lbTel7 test the same box against the same word at every step, so two
            ' labels holding the same text move together: both advance or both stay, and they
            ' remain in step afterwards.
            goed1a.Visible = True
            ' At a different step from lbTel4 this chain can judge the same box for another word.
            ' For example, lbTel7 at "1" wants "leeuw" in woord1 while lbTel4 at "101" wants
            ' "duwtje" there, and this later colour wins.
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel7.Text = "1" And woord1.Text <> "leeuw" Then
            ' The state stays at "1"; woord1 is checked again on the next click.
            woordx.Text = "leeuw"
            woordx.Visible = True
            woord1.BackColor = Color.LightSkyBlue
            woord1.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "11" And woord2.Text = "nieuws" Then
            ' Step 2 ("11") writes "21", so step 3 needs "kieuw" in woord3.
            lbTel7.Text = "21"
            goed2a.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel7.Text = "11" And woord2.Text <> "nieuws" Then
            woordx.Text = "nieuws"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            woord2.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "21" And woord3.Text = "kieuw" Then
            ' Step 3 ("21") on "kieuw" writes "31", and step 4 checks woord4.
            lbTel7.Text = "31"
            goed1a.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel7.Text = "21" And woord3.Text <> "kieuw" Then
            woordx.Text = "kieuw"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "31" And woord4.Text = "schreeuw" Then
            ' Step 4 ("31") on "schreeuw" writes "41". The lbTel6 and lbTel9 series expect the
            ' same word in woord4 at their step 4.
            lbTel7.Text = "41"
            goed2a.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel7.Text = "31" And woord4.Text <> "schreeuw" Then
            woordx.Text = "schreeuw"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "41" And woord5.Text = "meeuw" Then
            ' Step 5 ("41") on "meeuw" writes "51", so step 6 reads woord6 against "nieuw".
            lbTel7.Text = "51"
            goed1a.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel7.Text = "41" And woord5.Text <> "meeuw" Then
            woordx.Text = "meeuw"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "51" And woord6.Text = "nieuw" Then
            ' Step 6 ("51") writes "61". An extra "s", as in step 2's "nieuws", would have failed
            ' it.
            lbTel7.Text = "61"
            woord6.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "51" And woord6.Text <> "nieuw" Then
            woordx.Text = "nieuw"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "61" And woord7.Text = "geeuw" Then
            ' Step 7 ("61") on "geeuw" writes "71", so step 8 reads woord8 against "spreeuw".
            lbTel7.Text = "71"
            woord7.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "61" And woord7.Text <> "geeuw" Then
            woordx.Text = "geeuw"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "71" And woord8.Text = "spreeuw" Then
            ' Step 8 ("71") on "spreeuw" writes "81", and step 9 needs "duw" in woord9.
            lbTel7.Text = "81"
            woord8.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "71" And woord8.Text <> "spreeuw" Then
            woordx.Text = "spreeuw"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "81" And woord9.Text = "duw" Then
            ' Step 9 ("81") writes "91", and step 10 checks woord10 for "spuw".
            lbTel7.Text = "91"
            woord9.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "81" And woord9.Text <> "duw" Then
            woordx.Text = "duw"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "91" And woord10.Text = "spuw" Then
            ' Step 10 ("91") writes "101". woord1 must then be retyped from "leeuw" to "duwtje"
            ' before step 11 can pass.
            lbTel7.Text = "101"
            woord10.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "91" And woord10.Text <> "spuw" Then
            woordx.Text = "spuw"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            woord10.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "101" And woord1.Text = "duwtje" Then
            ' Step 11 returns to woord1, as in the lbTel4 chain.
            lbTel7.Text = "111"
            goed1a.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel7.Text = "101" And woord1.Text <> "duwtje" Then
            woordx.Text = "duwtje"
            woordx.Visible = True
            ' woord1 turns blue here even if step 1 left it LemonChiffon, because the latest check
            ' decides.
            woord1.BackColor = Color.LightSkyBlue
            woord1.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "111" And woord2.Text = "opnieuw" Then
            ' Step 12 ("111") on "opnieuw" writes "121", so step 13 reads woord3.
            lbTel7.Text = "121"
            goed2a.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel7.Text = "111" And woord2.Text <> "opnieuw" Then
            woordx.Text = "opnieuw"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            woord2.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "121" And woord3.Text = "zeemeeuw" Then
            ' Step 13 ("121") on "zeemeeuw" writes "131", and step 14 checks woord4 for "ruwbouw".
            lbTel7.Text = "131"
            goed1a.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel7.Text = "121" And woord3.Text <> "zeemeeuw" Then
            woordx.Text = "zeemeeuw"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "131" And woord4.Text = "ruwbouw" Then
            ' Step 14 ("131") writes "141", so step 15 needs "nieuwjaar" in woord5.
            lbTel7.Text = "141"
            goed2a.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel7.Text = "131" And woord4.Text <> "ruwbouw" Then
            woordx.Text = "ruwbouw"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "141" And woord5.Text = "nieuwjaar" Then
            ' Step 15 ("141") writes "151", and step 16 reads woord6 against "sneeuwman".
            lbTel7.Text = "151"
            goed1a.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel7.Text = "141" And woord5.Text <> "nieuwjaar" Then
            woordx.Text = "nieuwjaar"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "151" And woord6.Text = "sneeuwman" Then
            ' Step 16 ("151") on "sneeuwman" writes "161", so step 17 checks woord7.
            lbTel7.Text = "161"
            woord6.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "151" And woord6.Text <> "sneeuwman" Then
            woordx.Text = "sneeuwman"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "161" And woord7.Text = "geeuwde" Then
            ' Step 17 ("161") on "geeuwde" writes "171", and step 18 needs "sneeuwpret" in woord8.
            lbTel7.Text = "171"
            woord7.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "161" And woord7.Text <> "geeuwde" Then
            woordx.Text = "geeuwde"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "171" And woord8.Text = "sneeuwpret" Then
            ' Step 18 ("171") on "sneeuwpret" writes "181", so step 19 reads woord9.
            lbTel7.Text = "181"
            woord8.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "171" And woord8.Text <> "sneeuwpret" Then
            woordx.Text = "sneeuwpret"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "181" And woord9.Text = "nieuwtje" Then
            ' Step 19 ("181") writes "191". The lbTel6 and lbTel9 series expect the same word at
            ' their step 14, in woord4.
            lbTel7.Text = "191"
            woord9.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "181" And woord9.Text <> "nieuwtje" Then
            woordx.Text = "nieuwtje"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel7.Text = "191" And woord10.Text = "kieuwen" Then
            ' The series finishes at "200", a value no branch tests.
            lbTel7.Text = "200"
            woord10.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "191" And woord10.Text <> "kieuwen" Then
            woordx.Text = "kieuwen"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            ' woord10 gets the focus, and because the state stays "191", the next click tests the
            ' same box for "kieuwen".
            woord10.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        End If

        ' Series of lbTel8. Its word list and boxes match the lbTel5 chain step for step.
        If lbTel8.Text = "1" And woord1.Text = "druif" Then
            ' "1" becomes "11"; woord2 is checked on the next click.
            lbTel8.Text = "11"
            ' At "1", lbTel8 and lbTel5 test woord1 against the same "druif", so when both hold
            ' the same step they advance together and stay paired.
            goed1a.Visible = True
            ' If lbTel7 was at "1" earlier in the click, woord1 was judged against "leeuw", and
            ' whichever chain checks the box last sets its final colour.
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel8.Text = "1" And woord1.Text <> "druif" Then
            ' The state stays at "1", so the same word is expected again in woord1.
            woordx.Text = "druif"
            woordx.Visible = True
            woord1.BackColor = Color.LightSkyBlue
            ' A failure here leaves woord1 focused for the retry, because the kept "1" means
            ' woord1 is read again.
            woord1.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "11" And woord2.Text = "mooi" Then
            ' Step 2 ("11") on "mooi" writes "21", so next woord3 must read "naait".
            lbTel8.Text = "21"
            goed2a.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel8.Text = "11" And woord2.Text <> "mooi" Then
            woordx.Text = "mooi"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            woord2.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "21" And woord3.Text = "naait" Then
            lbTel8.Text = "31"
            goed1a.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel8.Text = "21" And woord3.Text <> "naait" Then
            woordx.Text = "naait"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "31" And woord4.Text = "roeit" Then
            ' Step 4 ("31") writes "41", and step 5 then needs "schuin" in woord5.
            lbTel8.Text = "41"
            goed2a.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel8.Text = "31" And woord4.Text <> "roeit" Then
            woordx.Text = "roeit"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "41" And woord5.Text = "schuin" Then
            lbTel8.Text = "51"
            goed1a.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel8.Text = "41" And woord5.Text <> "schuin" Then
            woordx.Text = "schuin"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "51" And woord6.Text = "pruim" Then
            ' Step 6 ("51") on "pruim" writes "61", so step 7 reads woord7 against "gooit".
            lbTel8.Text = "61"
            woord6.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "51" And woord6.Text <> "pruim" Then
            woordx.Text = "pruim"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "61" And woord7.Text = "gooit" Then
            lbTel8.Text = "71"
            woord7.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "61" And woord7.Text <> "gooit" Then
            woordx.Text = "gooit"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "71" And woord8.Text = "sproeit" Then
            ' Step 8 ("71") on "sproeit" writes "81", and step 9 checks woord9 for "kraai".
            lbTel8.Text = "81"
            woord8.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "71" And woord8.Text <> "sproeit" Then
            woordx.Text = "sproeit"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "81" And woord9.Text = "kraai" Then
            lbTel8.Text = "91"
            woord9.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "81" And woord9.Text <> "kraai" Then
            woordx.Text = "kraai"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "91" And woord10.Text = "zwaait" Then
            ' Step 10 ("91") writes "101". Step 11 asks for "moeial" in woord1, which still holds
            ' "druif" unless it has been retyped.
            lbTel8.Text = "101"
            woord10.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "91" And woord10.Text <> "zwaait" Then
            woordx.Text = "zwaait"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            woord10.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "101" And woord1.Text = "moeial" Then
            ' Step 11 reads woord1 again, now for "moeial".
            lbTel8.Text = "111"
            goed1a.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel8.Text = "101" And woord1.Text <> "moeial" Then
            woordx.Text = "moeial"
            woordx.Visible = True
            ' The box turns blue here even after step 1 coloured it LemonChiffon, because the
            ' colour follows the latest check of woord1.
            woord1.BackColor = Color.LightSkyBlue
            woord1.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "111" And woord2.Text = "zaaitijd" Then
            ' Step 12 ("111") on "zaaitijd" writes "121", so step 13 reads woord3 against
            ' "rijtuig".
            lbTel8.Text = "121"
            goed2a.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel8.Text = "111" And woord2.Text <> "zaaitijd" Then
            woordx.Text = "zaaitijd"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            woord2.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "121" And woord3.Text = "rijtuig" Then
            lbTel8.Text = "131"
            goed1a.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel8.Text = "121" And woord3.Text <> "rijtuig" Then
            woordx.Text = "rijtuig"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "131" And woord4.Text = "dooiweer" Then
            ' Step 14 ("131") on "dooiweer" writes "141", and step 15 checks woord5 for
            ' "huisvuil".
            lbTel8.Text = "141"
            goed2a.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel8.Text = "131" And woord4.Text <> "dooiweer" Then
            woordx.Text = "dooiweer"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "141" And woord5.Text = "huisvuil" Then
            lbTel8.Text = "151"
            goed1a.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel8.Text = "141" And woord5.Text <> "huisvuil" Then
            woordx.Text = "huisvuil"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "151" And woord6.Text = "roeiboot" Then
            ' Step 16 ("151") writes "161", so step 17 reads woord7 against "tuinman".
            lbTel8.Text = "161"
            woord6.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "151" And woord6.Text <> "roeiboot" Then
            woordx.Text = "roeiboot"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "161" And woord7.Text = "tuinman" Then
            lbTel8.Text = "171"
            woord7.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "161" And woord7.Text <> "tuinman" Then
            woordx.Text = "tuinman"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "171" And woord8.Text = "mooiste" Then
            ' Step 18 ("171") writes "181", and step 19 checks woord9 for "gooien".
            lbTel8.Text = "181"
            woord8.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "171" And woord8.Text <> "mooiste" Then
            woordx.Text = "mooiste"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "181" And woord9.Text = "gooien" Then
            lbTel8.Text = "191"
            woord9.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "181" And woord9.Text <> "gooien" Then
            woordx.Text = "gooien"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel8.Text = "191" And woord10.Text = "lawaai" Then
            ' The last step writes "200", after which this chain no longer matches.
            lbTel8.Text = "200"
            woord10.BackColor = Color.LemonChiffon
            ' Step 20 is even, so goed2a accompanies the last LemonChiffon of this series.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "191" And woord10.Text <> "lawaai" Then
            woordx.Text = "lawaai"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            ' woord10 keeps the focus for a retry, and "191" stays in place until woord10 holds
            ' "lawaai".
            woord10.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        End If

        ' Series of lbTel9. Its word list and boxes match the lbTel6 chain step for step. It is
        ' the last chain to run in a click, so when it fails, its word is the one left in woordx
        ' and its box gets the focus.
        If lbTel9.Text = "1" And woord1.Text = "scheur" Then
            ' "1" becomes "11"; woord2 is checked on the next click.
            lbTel9.Text = "11"
            ' lbTel9 and lbTel6 both expect "scheur" in woord1 at "1". As with the other paired
            ' series, equal label texts keep the two in lockstep.
            goed1a.Visible = True
            ' Because this is the last chain, this LemonChiffon is the final colour woord1 gets in
            ' this click, whatever earlier chains set.
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel9.Text = "1" And woord1.Text <> "scheur" Then
            ' The state stays at "1". Since this chain runs last, this word overwrites any woordx
            ' text set by an earlier chain in the same click.
            woordx.Text = "scheur"
            woordx.Visible = True
            ' In the same way, a failure here leaves woord1 LightSkyBlue after the click,
            ' regardless of what earlier chains decided about that box.
            woord1.BackColor = Color.LightSkyBlue
            woord1.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "11" And woord2.Text = "nieuws" Then
            ' Step 2 ("11") writes "21". "nieuws" in woord2 is shared with step 2 of the lbTel4
            ' and lbTel7 series.
            lbTel9.Text = "21"
            goed2a.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel9.Text = "11" And woord2.Text <> "nieuws" Then
            woordx.Text = "nieuws"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            woord2.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "21" And woord3.Text = "dreun" Then
            lbTel9.Text = "31"
            goed1a.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel9.Text = "21" And woord3.Text <> "dreun" Then
            woordx.Text = "dreun"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "31" And woord4.Text = "schreeuw" Then
            ' Step 4 ("31") on "schreeuw" writes "41", so step 5 needs "schuw" in woord5.
            lbTel9.Text = "41"
            goed2a.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel9.Text = "31" And woord4.Text <> "schreeuw" Then
            woordx.Text = "schreeuw"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "41" And woord5.Text = "schuw" Then
            lbTel9.Text = "51"
            goed1a.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel9.Text = "41" And woord5.Text <> "schuw" Then
            woordx.Text = "schuw"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "51" And woord6.Text = "fruit" Then
            ' Step 6 ("51") on "fruit" writes "61", and step 7 reads woord7 against "thuis".
            lbTel9.Text = "61"
            woord6.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "51" And woord6.Text <> "fruit" Then
            woordx.Text = "fruit"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "61" And woord7.Text = "thuis" Then
            lbTel9.Text = "71"
            woord7.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "61" And woord7.Text <> "thuis" Then
            woordx.Text = "thuis"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "71" And woord8.Text = "leuk" Then
            ' Step 8 ("71") writes "81", so step 9 checks woord9 for "buik".
            lbTel9.Text = "81"
            woord8.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "71" And woord8.Text <> "leuk" Then
            woordx.Text = "leuk"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "81" And woord9.Text = "buik" Then
            lbTel9.Text = "91"
            woord9.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "81" And woord9.Text <> "buik" Then
            woordx.Text = "buik"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "91" And woord10.Text = "geur" Then
            ' Step 10 ("91") writes "101". woord1 must change from "scheur" to "sluwheid" for step
            ' 11 to pass.
            lbTel9.Text = "101"
            woord10.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "91" And woord10.Text <> "geur" Then
            woordx.Text = "geur"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            woord10.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "101" And woord1.Text = "sluwheid" Then
            ' Step 11 reads woord1 again, now against "sluwheid".
            lbTel9.Text = "111"
            goed1a.Visible = True
            woord1.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel9.Text = "101" And woord1.Text <> "sluwheid" Then
            woordx.Text = "sluwheid"
            woordx.Visible = True
            woord1.BackColor = Color.LightSkyBlue
            woord1.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "111" And woord2.Text = "wijsneus" Then
            ' Step 12 ("111") on "wijsneus" writes "121", so step 13 reads woord3 against
            ' "sneeuwde".
            lbTel9.Text = "121"
            goed2a.Visible = True
            woord2.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel9.Text = "111" And woord2.Text <> "wijsneus" Then
            woordx.Text = "wijsneus"
            woordx.Visible = True
            woord2.BackColor = Color.LightSkyBlue
            woord2.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "121" And woord3.Text = "sneeuwde" Then
            lbTel9.Text = "131"
            goed1a.Visible = True
            woord3.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel9.Text = "121" And woord3.Text <> "sneeuwde" Then
            woordx.Text = "sneeuwde"
            woordx.Visible = True
            woord3.BackColor = Color.LightSkyBlue
            woord3.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "131" And woord4.Text = "nieuwtje" Then
            ' Step 14 ("131") on "nieuwtje" writes "141", and step 15 checks woord5 for "geeuwen".
            lbTel9.Text = "141"
            goed2a.Visible = True
            woord4.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel9.Text = "131" And woord4.Text <> "nieuwtje" Then
            woordx.Text = "nieuwtje"
            woordx.Visible = True
            woord4.BackColor = Color.LightSkyBlue
            woord4.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "141" And woord5.Text = "geeuwen" Then
            lbTel9.Text = "151"
            goed1a.Visible = True
            woord5.BackColor = Color.LemonChiffon
            goedx.Visible = True
        ElseIf lbTel9.Text = "141" And woord5.Text <> "geeuwen" Then
            woordx.Text = "geeuwen"
            woordx.Visible = True
            woord5.BackColor = Color.LightSkyBlue
            woord5.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "151" And woord6.Text = "huismus" Then
            ' Step 16 ("151") writes "161", so step 17 needs "neusbreuk" in woord7.
            lbTel9.Text = "161"
            woord6.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "151" And woord6.Text <> "huismus" Then
            woordx.Text = "huismus"
            woordx.Visible = True
            woord6.BackColor = Color.LightSkyBlue
            woord6.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "161" And woord7.Text = "neusbreuk" Then
            lbTel9.Text = "171"
            woord7.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "161" And woord7.Text <> "neusbreuk" Then
            woordx.Text = "neusbreuk"
            woordx.Visible = True
            woord7.BackColor = Color.LightSkyBlue
            woord7.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "171" And woord8.Text = "duwde" Then
            ' Step 18 ("171") on "duwde" writes "181", and step 19 checks woord9 for "fluitje".
            lbTel9.Text = "181"
            woord8.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "171" And woord8.Text <> "duwde" Then
            woordx.Text = "duwde"
            woordx.Visible = True
            woord8.BackColor = Color.LightSkyBlue
            woord8.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "181" And woord9.Text = "fluitje" Then
            lbTel9.Text = "191"
            woord9.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "181" And woord9.Text <> "fluitje" Then
            woordx.Text = "fluitje"
            woordx.Visible = True
            woord9.BackColor = Color.LightSkyBlue
            woord9.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        ElseIf lbTel9.Text = "191" And woord10.Text = "ruiker" Then
            ' The end state is "200". No branch tests it, so the chain stops reacting.
            lbTel9.Text = "200"
            woord10.BackColor = Color.LemonChiffon
            ' Step 20 is even, hence goed2a. With the label at "200", this final If has nothing
            ' left to do for lbTel9 on later clicks.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "191" And woord10.Text <> "ruiker" Then
            woordx.Text = "ruiker"
            woordx.Visible = True
            woord10.BackColor = Color.LightSkyBlue
            ' woord10 is focused for the retry, because the kept "191" means the next click reads
            ' woord10 again for "ruiker".
            woord10.Focus()
            foutx.Visible = True
            fout1a.Visible = True
        End If
    End Sub
#End Region

End Class
