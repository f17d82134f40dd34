' Checks a Dutch word-building drill one answer per click: the user fills stem, ending, ge, prefix
' and noun fields, then the finished form such as verwachte, and later types whole forms into tb1
' to tb10. Progress is kept as text in three counter labels, lbTel2, lbTel3 and lbTel4. The single
' If/ElseIf chain of btVerbeter_Click reads them in that order, so a later counter is consulted
' only while every earlier one holds a value no branch tests. A correct answer moves its counter
' to the next step and shows goed markers. A wrong one leaves the counter where it is, shows fout1
' and foutx, tints the field LightSkyBlue and shows the expected text: in hulp1b or hulp for the
' first two parts, split over pv0 to pv3 for the third. When the lbTel2 or lbTel3 part finishes a
' sentence, its counter lands on a value no branch tests, such as 10 or 20, and this handler never
' moves it off that value.
Partial Public Class deelwoord5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Evaluates at most one answer per click. Control walks the ElseIf chain from the top and
    ''' stops at the first branch whose counter text and field text both match, so the order of the
    ''' chain is also its priority order: all lbTel2 pairs, then lbTel3, then lbTel4. In the lbTel2
    ''' and lbTel3 parts, branches come in pairs for one counter value, one testing equality with
    ''' the expected text and one testing inequality. A tested counter value there therefore always
    ''' produces a verdict, even for an empty field.
    ''' </summary>
    Private Sub btVerbeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerbeter.Click
        ' The timer is enabled before any test, so every click switches it on, including a click
        ' that matches no branch, such as an empty box in the lbTel4 part or a counter parked on
        ' an untested value. If the timer is already enabled, setting Enabled to True again leaves
        ' it running.
        Timer80.Enabled = True
        ' The lbTel2 part checks the b-row fields from left to right. For the first sentence the
        ' counter runs 1 stam1b, 2 uitgang1b, 3 stam2b, 4 uitgang2b, 5 stam3b, 6 uitgang3b, 7
        ' naamw3b, 8 pv1b, then jumps to 10. Example: with the counter on 1 and verwacht typed in
        ' stam1b, this branch sets the counter to 2, and the next click tests uitgang1b against te
        ' instead.
        If lbTel2.Text = "1" And stam1b.Text = "verwacht" Then
            ' Writing the next step number is the only thing that moves the drill forward. The
            ' accepted field keeps its text, so on the following click it is the counter, not the
            ' fields, that decides which field is checked.
            lbTel2.Text = "2"
            ' LemonChiffon marks an accepted field and LightSkyBlue a rejected one. A field
            ' rejected earlier and then corrected is re-checked under the same counter value, so
            ' this line overwrites its blue with LemonChiffon.
            stam1b.BackColor = Color.LemonChiffon
            ' goed1 and goed2 alternate with the step number, odd steps showing goed1 and even
            ' steps goed2 in this sentence, and goedx comes with every correct answer in the whole
            ' chain. This method only ever makes these markers visible and never hides them.
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "1" And stam1b.Text <> "verwacht" Then
            ' A wrong stem leaves lbTel2 on 1, so the next click tests stam1b again. The expected
            ' word goes into hulp1b, the hint label for every field of the lbTel2 part. The
            ' comparison is a whole-string match with no trimming, so verwacht followed by a space
            ' still lands in this branch.
            hulp1b.Text = "verwacht"
            stam1b.BackColor = Color.LightSkyBlue
            ' fout1 and foutx are shown on every rejection. A goed marker made visible by an
            ' earlier correct step is not hidden here, so both kinds of marker can be on screen at
            ' the same time.
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "2" And uitgang1b.Text = "te" Then
            ' Step 2 checks the ending typed after the first stem; for this sentence the expected
            ' text is te. A correct answer sets the counter to 3, which selects stam2b on the next
            ' click.
            lbTel2.Text = "3"
            uitgang1b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "2" And uitgang1b.Text <> "te" Then
            ' Only the missing ending goes into the hint, not the whole word, because uitgang1b
            ' holds just the ending.
            hulp1b.Text = "te"
            uitgang1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "3" And stam2b.Text = "verwacht" Then
            ' Steps 3 and 5 repeat the stem in stam2b and stam3b with the same expected text as
            ' step 1. Each of the three stem fields must be typed and accepted separately, even
            ' though they hold the same word.
            lbTel2.Text = "4"
            stam2b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "3" And stam2b.Text <> "verwacht" Then
            ' Same hint as at step 1, because stam2b expects the same stem; the counter stays on 3
            ' until stam2b matches.
            hulp1b.Text = "verwacht"
            stam2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "4" And uitgang2b.Text = "/" Then
            ' Step 4 expects a literal slash in uitgang2b rather than letters. An empty uitgang2b
            ' is not equal to the slash and falls into the next branch as wrong, so the user has
            ' to type the slash itself.
            lbTel2.Text = "5"
            uitgang2b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "4" And uitgang2b.Text <> "/" Then
            ' The hint is the slash itself, which shows the user exactly what to type for this
            ' position.
            hulp1b.Text = "/"
            uitgang2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "5" And stam3b.Text = "verwacht" Then
            ' Step 5: third stem, same text as steps 1 and 3; success sets 6.
            lbTel2.Text = "6"
            stam3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "5" And stam3b.Text <> "verwacht" Then
            hulp1b.Text = "verwacht"
            stam3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "6" And uitgang3b.Text = "e" Then
            ' Step 6 checks the ending after the third stem, which here is e rather than the te of
            ' step 2. Each ending field has its own expected literal per sentence, so the three
            ' endings of one verb need not agree.
            lbTel2.Text = "7"
            uitgang3b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "6" And uitgang3b.Text <> "e" Then
            hulp1b.Text = "e"
            uitgang3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "7" And naamw3b.Text = "dag" Then
            ' Step 7 checks the noun. Success sets 8, and 8 is the only value in this sentence
            ' whose branches look at pv1b.
            lbTel2.Text = "8"
            naamw3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "7" And naamw3b.Text <> "dag" Then
            ' The noun hint is the whole noun, since naamw3b has no separate parts.
            hulp1b.Text = "dag"
            naamw3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "8" And pv1b.Text = "verwachte" Then
            ' Completing pv1b at step 8 jumps the counter from 8 to 10, skipping 9. No branch
            ' tests 10, so from now on clicks pass through the whole lbTel2 part without a match
            ' and reach the lbTel3 and lbTel4 checks. The last field shows goed3b instead of goed1
            ' or goed2.
            lbTel2.Text = "10"
            pv1b.BackColor = Color.LemonChiffon
            goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "8" And pv1b.Text <> "verwachte" Then
            ' The hint holds the full expected word, ending included, because pv1b takes the whole
            ' form in one field.
            hulp1b.Text = "verwachte"
            pv1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "11" And stam1b.Text = "verbrand" Then
            ' Second sentence: the counter runs 11 to 18 over the same eight fields in the same
            ' order, then parks on 20. This handler never writes 11, so none of these pairs can
            ' match while lbTel2 still reads 10.
            lbTel2.Text = "12"
            stam1b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "11" And stam1b.Text <> "verbrand" Then
            hulp1b.Text = "verbrand"
            stam1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "12" And uitgang1b.Text = "de" Then
            ' Here the first ending is de, not the te expected for verwacht. The expected endings
            ' are fixed literals per sentence, not derived from the stem text.
            lbTel2.Text = "13"
            uitgang1b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "12" And uitgang1b.Text <> "de" Then
            ' Hint with the expected ending de; the counter stays on 12.
            hulp1b.Text = "de"
            uitgang1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "13" And stam2b.Text = "verbrand" Then
            ' Step 13: second stem field, same verbrand text as step 11.
            lbTel2.Text = "14"
            stam2b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "13" And stam2b.Text <> "verbrand" Then
            hulp1b.Text = "verbrand"
            stam2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "14" And uitgang2b.Text = "/" Then
            ' Step 14 again expects the slash in uitgang2b, as step 4 did.
            lbTel2.Text = "15"
            uitgang2b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "14" And uitgang2b.Text <> "/" Then
            hulp1b.Text = "/"
            uitgang2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "15" And stam3b.Text = "verbrand" Then
            ' Step 15: third stem field, verbrand once more.
            lbTel2.Text = "16"
            stam3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "15" And stam3b.Text <> "verbrand" Then
            hulp1b.Text = "verbrand"
            stam3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "16" And uitgang3b.Text = "e" Then
            ' Step 16 expects e in uitgang3b, the same pattern as step 6.
            lbTel2.Text = "17"
            uitgang3b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "16" And uitgang3b.Text <> "e" Then
            hulp1b.Text = "e"
            uitgang3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "17" And naamw3b.Text = "man" Then
            ' Noun for this sentence is man; success sets 18, so the next click checks pv1b.
            lbTel2.Text = "18"
            naamw3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "17" And naamw3b.Text <> "man" Then
            hulp1b.Text = "man"
            naamw3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True

        ElseIf lbTel2.Text = "18" And pv1b.Text = "verbrande" Then
            ' Completing pv1b writes 20, skipping 19. 20 has no branch in this part, so lbTel2
            ' parks here the same way it did on 10.
            lbTel2.Text = "20"
            pv1b.BackColor = Color.LemonChiffon
            goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "18" And pv1b.Text <> "verbrande" Then
            ' Hint is the complete form verbrande for the single pv1b field.
            hulp1b.Text = "verbrande"
            pv1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "21" And stam1b.Text = "ontkurk" Then
            ' Third sentence, counter 21 to 28 then 30. Its expected endings differ from the first
            ' two sentences: te after the first stem, t after the second and te after the third.
            lbTel2.Text = "22"
            stam1b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "21" And stam1b.Text <> "ontkurk" Then
            hulp1b.Text = "ontkurk"
            stam1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "22" And uitgang1b.Text = "te" Then
            ' Step 22: te after the first stem, as in the first sentence.
            lbTel2.Text = "23"
            uitgang1b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "22" And uitgang1b.Text <> "te" Then
            hulp1b.Text = "te"
            uitgang1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "23" And stam2b.Text = "ontkurk" Then
            ' Step 23: second stem field expects ontkurk again.
            lbTel2.Text = "24"
            stam2b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "23" And stam2b.Text <> "ontkurk" Then
            hulp1b.Text = "ontkurk"
            stam2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "24" And uitgang2b.Text = "t" Then
            ' Step 24 expects the single letter t in uitgang2b, where the first two sentences
            ' expected the slash; a slash typed here is rejected.
            lbTel2.Text = "25"
            uitgang2b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "24" And uitgang2b.Text <> "t" Then
            hulp1b.Text = "t"
            uitgang2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "25" And stam3b.Text = "ontkurk" Then
            ' Step 25: third stem field, ontkurk.
            lbTel2.Text = "26"
            stam3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "25" And stam3b.Text <> "ontkurk" Then
            hulp1b.Text = "ontkurk"
            stam3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "26" And uitgang3b.Text = "te" Then
            ' Step 26 expects te in uitgang3b, two letters where the first two sentences expected
            ' only e.
            lbTel2.Text = "27"
            uitgang3b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "26" And uitgang3b.Text <> "te" Then
            hulp1b.Text = "te"
            uitgang3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "27" And naamw3b.Text = "fles" Then
            ' Noun step 27 expects fles; success leads to 28, the pv1b step.
            lbTel2.Text = "28"
            naamw3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "27" And naamw3b.Text <> "fles" Then
            hulp1b.Text = "fles"
            naamw3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "28" And pv1b.Text = "ontkurkte" Then
            ' Writes 30 after pv1b, skipping 29. Like 10 and 20, 30 is tested by no branch in this
            ' part.
            lbTel2.Text = "30"
            pv1b.BackColor = Color.LemonChiffon
            goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "28" And pv1b.Text <> "ontkurkte" Then
            hulp1b.Text = "ontkurkte"
            pv1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "31" And stam1b.Text = "verbeter" Then
            ' Fourth sentence, counter 31 to 38 then 40, with the endings de, d and de.
            lbTel2.Text = "32"
            stam1b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "31" And stam1b.Text <> "verbeter" Then
            hulp1b.Text = "verbeter"
            stam1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "32" And uitgang1b.Text = "de" Then
            ' Step 32: de after the first stem.
            lbTel2.Text = "33"
            uitgang1b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "32" And uitgang1b.Text <> "de" Then
            hulp1b.Text = "de"
            uitgang1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "33" And stam2b.Text = "verbeter" Then
            ' Step 33: second stem field, verbeter.
            lbTel2.Text = "34"
            stam2b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "33" And stam2b.Text <> "verbeter" Then
            hulp1b.Text = "verbeter"
            stam2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "34" And uitgang2b.Text = "d" Then
            ' Step 34 expects a single d in uitgang2b, unlike the t or slash of earlier sentences.
            lbTel2.Text = "35"
            uitgang2b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "34" And uitgang2b.Text <> "d" Then
            hulp1b.Text = "d"
            uitgang2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "35" And stam3b.Text = "verbeter" Then
            ' Step 35: third stem field, verbeter.
            lbTel2.Text = "36"
            stam3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "35" And stam3b.Text <> "verbeter" Then
            hulp1b.Text = "verbeter"
            stam3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "36" And uitgang3b.Text = "de" Then
            ' Step 36: de after the third stem.
            lbTel2.Text = "37"
            uitgang3b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "36" And uitgang3b.Text <> "de" Then
            hulp1b.Text = "de"
            uitgang3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "37" And naamw3b.Text = "huistaken" Then
            ' Noun step 37 expects huistaken; correct input moves to 38.
            lbTel2.Text = "38"
            naamw3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "37" And naamw3b.Text <> "huistaken" Then
            hulp1b.Text = "huistaken"
            naamw3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "38" And pv1b.Text = "verbeterde" Then
            ' pv1b complete: 38 jumps to 40, another parking value.
            lbTel2.Text = "40"
            pv1b.BackColor = Color.LemonChiffon
            goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "38" And pv1b.Text <> "verbeterde" Then
            hulp1b.Text = "verbeterde"
            pv1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True

        ElseIf lbTel2.Text = "41" And stam1b.Text = "doorweek" Then
            ' Fifth sentence, 41 to 48 then 50, with the endings te, t and te, the same pattern as
            ' the third sentence.
            lbTel2.Text = "42"
            stam1b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "41" And stam1b.Text <> "doorweek" Then
            hulp1b.Text = "doorweek"
            stam1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "42" And uitgang1b.Text = "te" Then
            ' Step 42: te after the first stem.
            lbTel2.Text = "43"
            uitgang1b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "42" And uitgang1b.Text <> "te" Then
            hulp1b.Text = "te"
            uitgang1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "43" And stam2b.Text = "doorweek" Then
            ' Step 43: second stem field, doorweek.
            lbTel2.Text = "44"
            stam2b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "43" And stam2b.Text <> "doorweek" Then
            hulp1b.Text = "doorweek"
            stam2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "44" And uitgang2b.Text = "t" Then
            ' Step 44 expects a single t in the second ending field.
            lbTel2.Text = "45"
            uitgang2b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "44" And uitgang2b.Text <> "t" Then
            hulp1b.Text = "t"
            uitgang2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "45" And stam3b.Text = "doorweek" Then
            ' Step 45: third stem field, doorweek.
            lbTel2.Text = "46"
            stam3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "45" And stam3b.Text <> "doorweek" Then
            hulp1b.Text = "doorweek"
            stam3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "46" And uitgang3b.Text = "te" Then
            ' Step 46: te after the third stem.
            lbTel2.Text = "47"
            uitgang3b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "46" And uitgang3b.Text <> "te" Then
            hulp1b.Text = "te"
            uitgang3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "47" And naamw3b.Text = "kleren" Then
            ' Noun step 47 expects kleren.
            lbTel2.Text = "48"
            naamw3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "47" And naamw3b.Text <> "kleren" Then
            hulp1b.Text = "kleren"
            naamw3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "48" And pv1b.Text = "doorweekte" Then
            ' Completion at 48 writes 50, skipping 49.
            lbTel2.Text = "50"
            pv1b.BackColor = Color.LemonChiffon
            goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "48" And pv1b.Text <> "doorweekte" Then
            hulp1b.Text = "doorweekte"
            pv1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "51" And stam1b.Text = "ontsnap" Then
            ' Sixth sentence, 51 to 58 then 60, again with te, t and te as endings.
            lbTel2.Text = "52"
            stam1b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "51" And stam1b.Text <> "ontsnap" Then
            hulp1b.Text = "ontsnap"
            stam1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "52" And uitgang1b.Text = "te" Then
            ' Step 52: te after the first stem.
            lbTel2.Text = "53"
            uitgang1b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "52" And uitgang1b.Text <> "te" Then
            hulp1b.Text = "te"
            uitgang1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "53" And stam2b.Text = "ontsnap" Then
            ' Step 53: second stem field, ontsnap.
            lbTel2.Text = "54"
            stam2b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "53" And stam2b.Text <> "ontsnap" Then
            hulp1b.Text = "ontsnap"
            stam2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "54" And uitgang2b.Text = "t" Then
            ' Step 54 expects t in uitgang2b.
            lbTel2.Text = "55"
            uitgang2b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "54" And uitgang2b.Text <> "t" Then
            hulp1b.Text = "t"
            uitgang2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "55" And stam3b.Text = "ontsnap" Then
            ' Step 55: third stem field, ontsnap.
            lbTel2.Text = "56"
            stam3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "55" And stam3b.Text <> "ontsnap" Then
            hulp1b.Text = "ontsnap"
            stam3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "56" And uitgang3b.Text = "te" Then
            ' Step 56: te after the third stem.
            lbTel2.Text = "57"
            uitgang3b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "56" And uitgang3b.Text <> "te" Then
            hulp1b.Text = "te"
            uitgang3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "57" And naamw3b.Text = "gevangene" Then
            ' Noun step 57 expects gevangene.
            lbTel2.Text = "58"
            naamw3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "57" And naamw3b.Text <> "gevangene" Then
            hulp1b.Text = "gevangene"
            naamw3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "58" And pv1b.Text = "ontsnapte" Then
            ' Completion writes 60 and parks lbTel2 again.
            lbTel2.Text = "60"
            pv1b.BackColor = Color.LemonChiffon
            goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "58" And pv1b.Text <> "ontsnapte" Then
            hulp1b.Text = "ontsnapte"
            pv1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "61" And stam1b.Text = "luk" Then
            ' The seventh sentence adds the ge2b and ge3b fields, so it has ten checks: 61 stam1b,
            ' 62 uitgang1b, 63 ge2b, 64 stam2b, 65 uitgang2b, 66 ge3b, 67 stam3b, 68 uitgang3b, 69
            ' naamw3b, then pv1b. Ten checks cannot all fit 61 to 70 and still leave 70 as the
            ' parking value, so the pv1b step uses the marker text 70- instead.
            lbTel2.Text = "62"
            stam1b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "61" And stam1b.Text <> "luk" Then
            hulp1b.Text = "luk"
            stam1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "62" And uitgang1b.Text = "te" Then
            ' Step 62: te after the first stem.
            lbTel2.Text = "63"
            uitgang1b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "62" And uitgang1b.Text <> "te" Then
            hulp1b.Text = "te"
            uitgang1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "63" And ge2b.Text = "ge" Then
            ' Step 63 checks that ge2b holds exactly ge; it sits between the first ending and the
            ' second stem.
            lbTel2.Text = "64"
            ge2b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "63" And ge2b.Text <> "ge" Then
            hulp1b.Text = "ge"
            ge2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "64" And stam2b.Text = "luk" Then
            ' With ge2b inserted, the stem at step 64 is an even step and shows goed2. Which goed
            ' marker appears follows the position in the sequence, not the kind of field.
            lbTel2.Text = "65"
            stam2b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "64" And stam2b.Text <> "luk" Then
            hulp1b.Text = "luk"
            stam2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "65" And uitgang2b.Text = "t" Then
            ' Step 65 expects t after the second stem and, being odd, shows goed1.
            lbTel2.Text = "66"
            uitgang2b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "65" And uitgang2b.Text <> "t" Then
            hulp1b.Text = "t"
            uitgang2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "66" And ge3b.Text = "ge" Then
            ' Step 66 checks the second ge field, ge3b, before the third stem.
            lbTel2.Text = "67"
            ge3b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "66" And ge3b.Text <> "ge" Then
            hulp1b.Text = "ge"
            ge3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "67" And stam3b.Text = "luk" Then
            ' Step 67: third stem field, luk.
            lbTel2.Text = "68"
            stam3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "67" And stam3b.Text <> "luk" Then
            hulp1b.Text = "luk"
            stam3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "68" And uitgang3b.Text = "te" Then
            ' Step 68 expects te in uitgang3b.
            lbTel2.Text = "69"
            uitgang3b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "68" And uitgang3b.Text <> "te" Then
            hulp1b.Text = "te"
            uitgang3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "69" And naamw3b.Text = "goocheltruc" Then
            ' A correct noun at 69 writes 70-, a text that only the pv1b pair below tests. It
            ' cannot be confused with the parking value 70. If 70 were written here, the pv1b
            ' check would never be reached.
            lbTel2.Text = "70-"
            naamw3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "69" And naamw3b.Text <> "goocheltruc" Then
            hulp1b.Text = "goocheltruc"
            naamw3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "70-" And pv1b.Text = "gelukte" Then
            ' pv1b correct at 70- writes 70, which no branch tests, parking lbTel2 as in the
            ' earlier sentences.
            lbTel2.Text = "70"
            pv1b.BackColor = Color.LemonChiffon
            goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "70-" And pv1b.Text <> "gelukte" Then
            ' Hint is the complete form with the ge part, gelukte, matching the literal tested
            ' above.
            hulp1b.Text = "gelukte"
            pv1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "71" And stam1b.Text = "red" Then
            ' Eighth sentence, same ten-field layout as the seventh: 71 to 79, then the marker
            ' 80-, then 80. The expected endings are de, slash and de.
            lbTel2.Text = "72"
            stam1b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "71" And stam1b.Text <> "red" Then
            hulp1b.Text = "red"
            stam1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "72" And uitgang1b.Text = "de" Then
            ' Step 72: de after the first stem.
            lbTel2.Text = "73"
            uitgang1b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "72" And uitgang1b.Text <> "de" Then
            hulp1b.Text = "de"
            uitgang1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "73" And ge2b.Text = "ge" Then
            ' Step 73: ge2b must hold ge.
            lbTel2.Text = "74"
            ge2b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "73" And ge2b.Text <> "ge" Then
            hulp1b.Text = "ge"
            ge2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "74" And stam2b.Text = "red" Then
            ' Step 74: second stem field, red, shown with goed2.
            lbTel2.Text = "75"
            stam2b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "74" And stam2b.Text <> "red" Then
            hulp1b.Text = "red"
            stam2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "75" And uitgang2b.Text = "/" Then
            ' Step 75 expects the slash after the second stem, as in the first two sentences.
            lbTel2.Text = "76"
            uitgang2b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "75" And uitgang2b.Text <> "/" Then
            hulp1b.Text = "/"
            uitgang2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "76" And ge3b.Text = "ge" Then
            ' Step 76: ge3b must hold ge.
            lbTel2.Text = "77"
            ge3b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "76" And ge3b.Text <> "ge" Then
            hulp1b.Text = "ge"
            ge3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "77" And stam3b.Text = "red" Then
            ' Step 77: third stem field, red.
            lbTel2.Text = "78"
            stam3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "77" And stam3b.Text <> "red" Then
            hulp1b.Text = "red"
            stam3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "78" And uitgang3b.Text = "de" Then
            ' Step 78: de after the third stem.
            lbTel2.Text = "79"
            uitgang3b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "78" And uitgang3b.Text <> "de" Then
            hulp1b.Text = "de"
            uitgang3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "79" And naamw3b.Text = "meisje" Then
            ' Noun step 79 writes the marker 80- rather than 80, for the same reason as 70- above.
            lbTel2.Text = "80-"
            naamw3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "79" And naamw3b.Text <> "meisje" Then
            hulp1b.Text = "meisje"
            naamw3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "80-" And pv1b.Text = "geredde" Then
            ' Completion at 80- writes 80.
            lbTel2.Text = "80"
            pv1b.BackColor = Color.LemonChiffon
            goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "80-" And pv1b.Text <> "geredde" Then
            hulp1b.Text = "geredde"
            pv1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "81" And stam1b.Text = "haast" Then
            ' Ninth sentence: 81 to 89, marker 90-, then 90. The endings are te, slash and e.
            lbTel2.Text = "82"
            stam1b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "81" And stam1b.Text <> "haast" Then
            hulp1b.Text = "haast"
            stam1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "82" And uitgang1b.Text = "te" Then
            ' Step 82: te after the first stem.
            lbTel2.Text = "83"
            uitgang1b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "82" And uitgang1b.Text <> "te" Then
            hulp1b.Text = "te"
            uitgang1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "83" And ge2b.Text = "ge" Then
            ' Step 83: ge2b.
            lbTel2.Text = "84"
            ge2b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "83" And ge2b.Text <> "ge" Then
            hulp1b.Text = "ge"
            ge2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "84" And stam2b.Text = "haast" Then
            ' Step 84: second stem field, haast.
            lbTel2.Text = "85"
            stam2b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "84" And stam2b.Text <> "haast" Then
            hulp1b.Text = "haast"
            stam2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "85" And uitgang2b.Text = "/" Then
            ' Step 85: slash after the second stem.
            lbTel2.Text = "86"
            uitgang2b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "85" And uitgang2b.Text <> "/" Then
            hulp1b.Text = "/"
            uitgang2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "86" And ge3b.Text = "ge" Then
            ' Step 86: ge3b.
            lbTel2.Text = "87"
            ge3b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "86" And ge3b.Text <> "ge" Then
            hulp1b.Text = "ge"
            ge3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "87" And stam3b.Text = "haast" Then
            ' Step 87: third stem field, haast.
            lbTel2.Text = "88"
            stam3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "87" And stam3b.Text <> "haast" Then
            hulp1b.Text = "haast"
            stam3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "88" And uitgang3b.Text = "e" Then
            ' Step 88 expects e, a single letter, after the third stem.
            lbTel2.Text = "89"
            uitgang3b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "88" And uitgang3b.Text <> "e" Then
            hulp1b.Text = "e"
            uitgang3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "89" And naamw3b.Text = "voetganger" Then
            ' Noun step 89 writes 90-.
            lbTel2.Text = "90-"
            naamw3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "89" And naamw3b.Text <> "voetganger" Then
            hulp1b.Text = "voetganger"
            naamw3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "90-" And pv1b.Text = "gehaaste" Then
            ' Completion at 90- writes 90.
            lbTel2.Text = "90"
            pv1b.BackColor = Color.LemonChiffon
            goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "90-" And pv1b.Text <> "gehaaste" Then
            hulp1b.Text = "gehaaste"
            pv1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "91" And stam1b.Text = "parkeer" Then
            ' Tenth and last sentence of the lbTel2 part: 91 to 99, marker 100-, then 100. The
            ' endings are de, d and de.
            lbTel2.Text = "92"
            stam1b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "91" And stam1b.Text <> "parkeer" Then
            hulp1b.Text = "parkeer"
            stam1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "92" And uitgang1b.Text = "de" Then
            ' Step 92: de after the first stem.
            lbTel2.Text = "93"
            uitgang1b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "92" And uitgang1b.Text <> "de" Then
            hulp1b.Text = "de"
            uitgang1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "93" And ge2b.Text = "ge" Then
            lbTel2.Text = "94"
            ge2b.BackColor = Color.LemonChiffon
            ' This correct branch also hides fout1. It is one of only three places in the method
            ' that hide fout1, the others being the d check at step 95 and the voor3 check at
            ' lbTel3 step 8. Everywhere else, a fout1 shown by an earlier wrong answer stays
            ' visible after the correction, and foutx is never hidden in this method.
            fout1.Visible = False
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "93" And ge2b.Text <> "ge" Then
            hulp1b.Text = "ge"
            ge2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "94" And stam2b.Text = "parkeer" Then
            ' Step 94: second stem field, parkeer.
            lbTel2.Text = "95"
            stam2b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "94" And stam2b.Text <> "parkeer" Then
            hulp1b.Text = "parkeer"
            stam2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "95" And uitgang2b.Text = "d" Then
            ' Step 95 expects d after the second stem.
            lbTel2.Text = "96"
            uitgang2b.BackColor = Color.LemonChiffon
            ' Second of the three branches that hide fout1 before showing the goed markers.
            fout1.Visible = False
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "95" And uitgang2b.Text <> "d" Then
            hulp1b.Text = "d"
            uitgang2b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "96" And ge3b.Text = "ge" Then
            ' Step 96: ge3b.
            lbTel2.Text = "97"
            ge3b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "96" And ge3b.Text <> "ge" Then
            hulp1b.Text = "ge"
            ge3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "97" And stam3b.Text = "parkeer" Then
            ' Step 97: third stem field, parkeer.
            lbTel2.Text = "98"
            stam3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "97" And stam3b.Text <> "parkeer" Then
            hulp1b.Text = "parkeer"
            stam3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "98" And uitgang3b.Text = "de" Then
            ' Step 98: de after the third stem.
            lbTel2.Text = "99"
            uitgang3b.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "98" And uitgang3b.Text <> "de" Then
            hulp1b.Text = "de"
            uitgang3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "99" And naamw3b.Text = "wagens" Then
            ' Noun step 99 writes the marker 100-.
            lbTel2.Text = "100-"
            naamw3b.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "99" And naamw3b.Text <> "wagens" Then
            hulp1b.Text = "wagens"
            naamw3b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel2.Text = "100-" And pv1b.Text = "geparkeerde" Then
            ' Writes 100, the last parking value of lbTel2. While lbTel2 keeps this text, no
            ' lbTel2 branch matches again, and every click is decided by lbTel3 or lbTel4.
            lbTel2.Text = "100"
            pv1b.BackColor = Color.LemonChiffon
            goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "100-" And pv1b.Text <> "geparkeerde" Then
            hulp1b.Text = "geparkeerde"
            pv1b.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "1" And stam1a.Text = "stort" Then
            ' The lbTel3 part is reached only when lbTel2 holds a value no branch above tests,
            ' such as a parking value from 10 to 100. It checks the a-row fields and writes hints
            ' to hulp. First sentence, 13 checks: 1 stam1a, 2 uitgang1a, 3 voor1, 4 voor2, 5 ge2,
            ' 6 stam2a, 7 uitgang2a, 8 voor3, 9 ge3, 10 stam3a, 11 uitgang3a, 12 naamw3, 13 pv1a,
            ' then 20. Example: lbTel2 on 100, lbTel3 on 1 and stort typed gives lbTel3 the text
            ' 2.
            lbTel3.Text = "2"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text <> "stort" Then
            ' hulp is the hint label for the lbTel3 part. The counter stays on 1, so stam1a is
            ' tested again on the next click.
            hulp.Text = "stort"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "2" And uitgang1a.Text = "te" Then
            ' Step 2: te after the first stem.
            lbTel3.Text = "3"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "2" And uitgang1a.Text <> "te" Then
            hulp.Text = "te"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "3" And voor1.Text = "neer" Then
            ' Step 3 checks the prefix neer in voor1. voor2 at step 4 and voor3 at step 8 expect
            ' the same prefix, each in its own field.
            lbTel3.Text = "4"
            voor1.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "3" And voor1.Text <> "neer" Then
            hulp.Text = "neer"
            voor1.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "4" And voor2.Text = "neer" Then
            ' Step 4: second prefix field, same text as step 3.
            lbTel3.Text = "5"
            voor2.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "4" And voor2.Text <> "neer" Then
            hulp.Text = "neer"
            voor2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "5" And ge2.Text = "ge" Then
            ' Step 5 checks ge2, which follows the two prefix fields and precedes the second stem.
            lbTel3.Text = "6"
            ge2.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "5" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "6" And stam2a.Text = "stort" Then
            ' Step 6: second stem field, stort.
            lbTel3.Text = "7"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "6" And stam2a.Text <> "stort" Then
            hulp.Text = "stort"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang2a.Text = "/" Then
            ' Step 7 expects a literal slash in uitgang2a; an empty field is rejected.
            lbTel3.Text = "8"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang2a.Text <> "/" Then
            hulp.Text = "/"
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "8" And voor3.Text = "neer" Then
            lbTel3.Text = "9"
            voor3.BackColor = Color.LemonChiffon
            ' Third and last branch in the method that hides fout1; here it runs for the correct
            ' voor3 answer at step 8.
            fout1.Visible = False
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "8" And voor3.Text <> "neer" Then
            hulp.Text = "neer"
            voor3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "9" And ge3.Text = "ge" Then
            ' A correct ge3 at step 9 writes 10. Unlike in the lbTel2 part, 10 is a tested step
            ' here (stam3a), because this sentence needs 13 checks before it parks on 20.
            lbTel3.Text = "10"
            ge3.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "9" And ge3.Text <> "ge" Then
            hulp.Text = "ge"
            ge3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "10" And stam3a.Text = "stort" Then
            ' Step 10: third stem field, stort.
            lbTel3.Text = "11"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "10" And stam3a.Text <> "stort" Then
            hulp.Text = "stort"
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "11" And uitgang3a.Text = "e" Then
            ' Step 11: e after the third stem.
            lbTel3.Text = "12"
            uitgang3a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "11" And uitgang3a.Text <> "e" Then
            hulp.Text = "e"
            uitgang3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "12" And naamw3.Text = "vliegtuig" Then
            ' Step 12 checks the noun vliegtuig in naamw3.
            lbTel3.Text = "13"
            naamw3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "12" And naamw3.Text <> "vliegtuig" Then
            hulp.Text = "vliegtuig"
            naamw3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "13" And pv1a.Text = "neergestorte" Then
            ' pv1a at 13 completes the sentence and writes 20, skipping 14 to 19; no branch tests
            ' 20. goed3a is the final marker for the a row, as goed3b is for the b row.
            lbTel3.Text = "20"
            pv1a.BackColor = Color.LemonChiffon
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "13" And pv1a.Text <> "neergestorte" Then
            ' Hint is the whole expected form neergestorte for the single pv1a field.
            hulp.Text = "neergestorte"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "21" And stam1a.Text = "beeld" Then
            ' Second lbTel3 sentence, 21 to 33 then 40, with the same 13-field order. The prefix
            ' is in and the endings are de, slash and e.
            lbTel3.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "21" And stam1a.Text <> "beeld" Then
            hulp.Text = "beeld"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text = "de" Then
            ' Step 22: de after the first stem.
            lbTel3.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text <> "de" Then
            hulp.Text = "de"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "23" And voor1.Text = "in" Then
            ' Step 23: voor1 must be in.
            lbTel3.Text = "24"
            voor1.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "23" And voor1.Text <> "in" Then
            hulp.Text = "in"
            voor1.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "24" And voor2.Text = "in" Then
            ' Step 24: voor2 must also be in.
            lbTel3.Text = "25"
            voor2.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "24" And voor2.Text <> "in" Then
            hulp.Text = "in"
            voor2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "25" And ge2.Text = "ge" Then
            ' Step 25: ge2.
            lbTel3.Text = "26"
            ge2.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "25" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "26" And stam2a.Text = "beeld" Then
            ' Step 26: second stem field, beeld.
            lbTel3.Text = "27"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "26" And stam2a.Text <> "beeld" Then
            hulp.Text = "beeld"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "27" And uitgang2a.Text = "/" Then
            ' Step 27: slash in uitgang2a.
            lbTel3.Text = "28"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "27" And uitgang2a.Text <> "/" Then
            hulp.Text = "/"
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "28" And voor3.Text = "in" Then
            ' Step 28: voor3 must be in.
            lbTel3.Text = "29"
            voor3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "28" And voor3.Text <> "in" Then
            hulp.Text = "in"
            voor3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "29" And ge3.Text = "ge" Then
            ' Step 29: ge3.
            lbTel3.Text = "30"
            ge3.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "29" And ge3.Text <> "ge" Then
            hulp.Text = "ge"
            ge3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "30" And stam3a.Text = "beeld" Then
            ' Step 30: third stem field, beeld.
            lbTel3.Text = "31"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "30" And stam3a.Text <> "beeld" Then
            hulp.Text = "beeld"
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "31" And uitgang3a.Text = "e" Then
            ' Step 31: e after the third stem.
            lbTel3.Text = "32"
            uitgang3a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "31" And uitgang3a.Text <> "e" Then
            hulp.Text = "e"
            uitgang3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "32" And naamw3.Text = "ziekte" Then
            ' Noun step 32 expects ziekte.
            lbTel3.Text = "33"
            naamw3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "32" And naamw3.Text <> "ziekte" Then
            hulp.Text = "ziekte"
            naamw3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "33" And pv1a.Text = "ingebeelde" Then
            ' Completion at 33 writes 40.
            lbTel3.Text = "40"
            pv1a.BackColor = Color.LemonChiffon
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "33" And pv1a.Text <> "ingebeelde" Then
            hulp.Text = "ingebeelde"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "41" And stam1a.Text = "brand" Then
            ' Third sentence, 41 to 53 then 60, with prefix uit and endings de, slash and e.
            lbTel3.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "41" And stam1a.Text <> "brand" Then
            hulp.Text = "brand"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "42" And uitgang1a.Text = "de" Then
            ' Step 42: de after the first stem.
            lbTel3.Text = "43"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "42" And uitgang1a.Text <> "de" Then
            hulp.Text = "de"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "43" And voor1.Text = "uit" Then
            ' Step 43: voor1 uit.
            lbTel3.Text = "44"
            voor1.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "43" And voor1.Text <> "uit" Then
            hulp.Text = "uit"
            voor1.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "44" And voor2.Text = "uit" Then
            ' Step 44: voor2 uit.
            lbTel3.Text = "45"
            voor2.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "44" And voor2.Text <> "uit" Then
            hulp.Text = "uit"
            voor2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "45" And ge2.Text = "ge" Then
            ' Step 45: ge2.
            lbTel3.Text = "46"
            ge2.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "45" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "46" And stam2a.Text = "brand" Then
            ' Step 46: second stem field, brand.
            lbTel3.Text = "47"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "46" And stam2a.Text <> "brand" Then
            hulp.Text = "brand"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "47" And uitgang2a.Text = "/" Then
            ' Step 47: slash in uitgang2a.
            lbTel3.Text = "48"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "47" And uitgang2a.Text <> "/" Then
            hulp.Text = "/"
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "48" And voor3.Text = "uit" Then
            ' Step 48: voor3 uit.
            lbTel3.Text = "49"
            voor3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "48" And voor3.Text <> "uit" Then
            hulp.Text = "uit"
            voor3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "49" And ge3.Text = "ge" Then
            ' Step 49: ge3.
            lbTel3.Text = "50"
            ge3.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "49" And ge3.Text <> "ge" Then
            hulp.Text = "ge"
            ge3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "50" And stam3a.Text = "brand" Then
            ' Step 50: third stem field, brand. In lbTel3, 50 is a live step, not a parking value.
            lbTel3.Text = "51"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "50" And stam3a.Text <> "brand" Then
            hulp.Text = "brand"
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "51" And uitgang3a.Text = "e" Then
            ' Step 51: e after the third stem.
            lbTel3.Text = "52"
            uitgang3a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "51" And uitgang3a.Text <> "e" Then
            hulp.Text = "e"
            uitgang3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "52" And naamw3.Text = "huis" Then
            ' Noun step 52 expects huis.
            lbTel3.Text = "53"
            naamw3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "52" And naamw3.Text <> "huis" Then
            hulp.Text = "huis"
            naamw3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True

        ElseIf lbTel3.Text = "53" And pv1a.Text = "uitgebrande" Then
            ' Completion at 53 writes 60.
            lbTel3.Text = "60"
            pv1a.BackColor = Color.LemonChiffon
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "53" And pv1a.Text <> "uitgebrande" Then
            hulp.Text = "uitgebrande"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "61" And stam1a.Text = "juich" Then
            ' Fourth sentence, 61 to 73 then 80, with prefix toe and endings te, t and te.
            lbTel3.Text = "62"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "61" And stam1a.Text <> "juich" Then
            hulp.Text = "juich"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "62" And uitgang1a.Text = "te" Then
            ' Step 62: te after the first stem.
            lbTel3.Text = "63"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "62" And uitgang1a.Text <> "te" Then
            hulp.Text = "te"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "63" And voor1.Text = "toe" Then
            ' Step 63: voor1 toe.
            lbTel3.Text = "64"
            voor1.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "63" And voor1.Text <> "toe" Then
            hulp.Text = "toe"
            voor1.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "64" And voor2.Text = "toe" Then
            ' Step 64: voor2 toe.
            lbTel3.Text = "65"
            voor2.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "64" And voor2.Text <> "toe" Then
            hulp.Text = "toe"
            voor2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "65" And ge2.Text = "ge" Then
            ' Step 65: ge2.
            lbTel3.Text = "66"
            ge2.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "65" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "66" And stam2a.Text = "juich" Then
            ' Step 66: second stem field, juich.
            lbTel3.Text = "67"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "66" And stam2a.Text <> "juich" Then
            hulp.Text = "juich"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "67" And uitgang2a.Text = "t" Then
            ' Step 67 expects t in uitgang2a.
            lbTel3.Text = "68"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "67" And uitgang2a.Text <> "t" Then
            hulp.Text = "t"
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "68" And voor3.Text = "toe" Then
            ' Step 68: voor3 toe.
            lbTel3.Text = "69"
            voor3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "68" And voor3.Text <> "toe" Then
            hulp.Text = "toe"
            voor3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "69" And ge3.Text = "ge" Then
            ' Step 69 writes 70, which in lbTel3 is the stam3a step rather than a parking value.
            lbTel3.Text = "70"
            ge3.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "69" And ge3.Text <> "ge" Then
            hulp.Text = "ge"
            ge3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "70" And stam3a.Text = "juich" Then
            ' Step 70: third stem field, juich.
            lbTel3.Text = "71"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "70" And stam3a.Text <> "juich" Then
            hulp.Text = "juich"
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "71" And uitgang3a.Text = "te" Then
            ' Step 71 expects te.
            lbTel3.Text = "72"
            uitgang3a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "71" And uitgang3a.Text <> "te" Then
            hulp.Text = "te"
            uitgang3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "72" And naamw3.Text = "renner" Then
            ' Noun step 72 expects renner.
            lbTel3.Text = "73"
            naamw3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "72" And naamw3.Text <> "renner" Then
            hulp.Text = "renner"
            naamw3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "73" And pv1a.Text = "toegejuichte" Then
            ' Completion at 73 writes 80.
            lbTel3.Text = "80"
            pv1a.BackColor = Color.LemonChiffon
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "73" And pv1a.Text <> "toegejuichte" Then
            hulp.Text = "toegejuichte"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "81" And stam1a.Text = "gooi" Then
            ' Fifth sentence, 81 to 93 then 100, with prefix stuk and endings de, d and de.
            lbTel3.Text = "82"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "81" And stam1a.Text <> "gooi" Then
            hulp.Text = "gooi"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "82" And uitgang1a.Text = "de" Then
            ' Step 82: de after the first stem.
            lbTel3.Text = "83"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "82" And uitgang1a.Text <> "de" Then
            hulp.Text = "de"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "83" And voor1.Text = "stuk" Then
            ' Step 83: voor1 stuk.
            lbTel3.Text = "84"
            voor1.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "83" And voor1.Text <> "stuk" Then
            hulp.Text = "stuk"
            voor1.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "84" And voor2.Text = "stuk" Then
            ' Step 84: voor2 stuk.
            lbTel3.Text = "85"
            voor2.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "84" And voor2.Text <> "stuk" Then
            hulp.Text = "stuk"
            voor2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "85" And ge2.Text = "ge" Then
            ' Step 85: ge2.
            lbTel3.Text = "86"
            ge2.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "85" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "86" And stam2a.Text = "gooi" Then
            ' Step 86: second stem field, gooi.
            lbTel3.Text = "87"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "86" And stam2a.Text <> "gooi" Then
            hulp.Text = "gooi"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "87" And uitgang2a.Text = "d" Then
            ' Step 87 expects d in uitgang2a.
            lbTel3.Text = "88"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "87" And uitgang2a.Text <> "d" Then
            hulp.Text = "d"
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "88" And voor3.Text = "stuk" Then
            ' Step 88: voor3 stuk.
            lbTel3.Text = "89"
            voor3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "88" And voor3.Text <> "stuk" Then
            hulp.Text = "stuk"
            voor3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "89" And ge3.Text = "ge" Then
            ' Step 89 writes 90, the stam3a step of this sentence.
            lbTel3.Text = "90"
            ge3.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "89" And ge3.Text <> "ge" Then
            hulp.Text = "ge"
            ge3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "90" And stam3a.Text = "gooi" Then
            ' Step 90: third stem field, gooi.
            lbTel3.Text = "91"
            stam3a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "90" And stam3a.Text <> "gooi" Then
            hulp.Text = "gooi"
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "91" And uitgang3a.Text = "de" Then
            ' Step 91: de after the third stem.
            lbTel3.Text = "92"
            uitgang3a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "91" And uitgang3a.Text <> "de" Then
            hulp.Text = "de"
            uitgang3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "92" And naamw3.Text = "ruiten" Then
            ' Noun step 92 expects ruiten.
            lbTel3.Text = "93"
            naamw3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "92" And naamw3.Text <> "ruiten" Then
            hulp.Text = "ruiten"
            naamw3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "93" And pv1a.Text = "stukgegooide" Then
            ' Completion at 93 writes 100. lbTel3 continues past 100: the next sentence starts at
            ' 101.
            lbTel3.Text = "100"
            pv1a.BackColor = Color.LemonChiffon
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "93" And pv1a.Text <> "stukgegooide" Then
            hulp.Text = "stukgegooide"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "101" And stam1a.Text = "hoor" Then
            ' The sixth sentence has no prefix fields, so it has ten checks: 101 stam1a, 102
            ' uitgang1a, 103 ge2, 104 stam2a, 105 uitgang2a, 106 ge3, 107 stam3a, 108 uitgang3a,
            ' 109 naamw3, 110 pv1a, then 120. Because the parking value here is 120, step 110 can
            ' be a plain number and no marker like 70- is needed.
            lbTel3.Text = "102"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "101" And stam1a.Text <> "hoor" Then
            hulp.Text = "hoor"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "102" And uitgang1a.Text = "de" Then
            ' Step 102: de after the first stem.
            lbTel3.Text = "103"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "102" And uitgang1a.Text <> "de" Then
            hulp.Text = "de"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "103" And ge2.Text = "ge" Then
            ' Step 103 checks ge2 directly after the first ending, since voor1 and voor2 are not
            ' used in this sentence.
            lbTel3.Text = "104"
            ge2.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "103" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "104" And stam2a.Text = "hoor" Then
            ' Step 104: second stem field, hoor.
            lbTel3.Text = "105"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "104" And stam2a.Text <> "hoor" Then
            hulp.Text = "hoor"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "105" And uitgang2a.Text = "d" Then
            ' Step 105 expects d.
            lbTel3.Text = "106"
            uitgang2a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "105" And uitgang2a.Text <> "d" Then
            hulp.Text = "d"
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "106" And ge3.Text = "ge" Then
            ' Step 106: ge3, with no voor3 check before it.
            lbTel3.Text = "107"
            ge3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "106" And ge3.Text <> "ge" Then
            hulp.Text = "ge"
            ge3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "107" And stam3a.Text = "hoor" Then
            ' Step 107: third stem field, hoor.
            lbTel3.Text = "108"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "107" And stam3a.Text <> "hoor" Then
            hulp.Text = "hoor"
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "108" And uitgang3a.Text = "de" Then
            ' Step 108: de after the third stem.
            lbTel3.Text = "109"
            uitgang3a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "108" And uitgang3a.Text <> "de" Then
            hulp.Text = "de"
            uitgang3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "109" And naamw3.Text = "klacht" Then
            ' Noun step 109 writes 110, which is the pv1a step.
            lbTel3.Text = "110"
            naamw3.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "109" And naamw3.Text <> "klacht" Then
            hulp.Text = "klacht"
            naamw3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "110" And pv1a.Text = "gehoorde" Then
            ' pv1a gehoorde at 110 writes 120.
            lbTel3.Text = "120"
            pv1a.BackColor = Color.LemonChiffon
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "110" And pv1a.Text <> "gehoorde" Then
            hulp.Text = "gehoorde"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "121" And stam1a.Text = "braden" Then
            ' The seventh sentence uses neither prefix nor ending fields: 121 stam1a, 122 ge2, 123
            ' stam2a, 124 ge3, 125 stam3a, 126 naamw3, 127 pv1a, then 140. Each stem field takes
            ' the whole word braden.
            lbTel3.Text = "122"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "121" And stam1a.Text <> "braden" Then
            hulp.Text = "braden"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "122" And ge2.Text = "ge" Then
            ' Step 122 checks ge2 straight after the first stem, because this sentence has no
            ' uitgang1a check.
            lbTel3.Text = "123"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "122" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "123" And stam2a.Text = "braden" Then
            ' Step 123: second stem field, braden.
            lbTel3.Text = "124"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "123" And stam2a.Text <> "braden" Then
            hulp.Text = "braden"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "124" And ge3.Text = "ge" Then
            ' Step 124: ge3.
            lbTel3.Text = "125"
            ge3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "124" And ge3.Text <> "ge" Then
            hulp.Text = "ge"
            ge3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "125" And stam3a.Text = "braden" Then
            ' Step 125: third stem field, braden.
            lbTel3.Text = "126"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "125" And stam3a.Text <> "braden" Then
            hulp.Text = "braden"
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "126" And naamw3.Text = "kippen" Then
            ' Noun step 126 expects kippen.
            lbTel3.Text = "127"
            naamw3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "126" And naamw3.Text <> "kippen" Then
            hulp.Text = "kippen"
            naamw3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True

        ElseIf lbTel3.Text = "127" And pv1a.Text = "gebraden" Then
            ' Completion at 127 jumps to 140, skipping 128 to 139.
            lbTel3.Text = "140"
            pv1a.BackColor = Color.LemonChiffon
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "127" And pv1a.Text <> "gebraden" Then
            hulp.Text = "gebraden"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "141" And stam1a.Text = "stalen" Then
            ' Eighth sentence, same seven-step layout, 141 to 147 then 160. The first stem field
            ' expects stalen while the second and third expect stolen, so one typed word cannot
            ' pass all three.
            lbTel3.Text = "142"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "141" And stam1a.Text <> "stalen" Then
            hulp.Text = "stalen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "142" And ge2.Text = "ge" Then
            ' Step 142: ge2.
            lbTel3.Text = "143"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "142" And ge2.Text <> "ge" Then
            hulp.Text = "ge"
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "143" And stam2a.Text = "stolen" Then
            ' Step 143 expects stolen, a different text from step 141.
            lbTel3.Text = "144"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "143" And stam2a.Text <> "stolen" Then
            hulp.Text = "stolen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "144" And ge3.Text = "ge" Then
            ' Step 144: ge3.
            lbTel3.Text = "145"
            ge3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "144" And ge3.Text <> "ge" Then
            hulp.Text = "ge"
            ge3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "145" And stam3a.Text = "stolen" Then
            ' Step 145: third stem field, stolen.
            lbTel3.Text = "146"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "145" And stam3a.Text <> "stolen" Then
            hulp.Text = "stolen"
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "146" And naamw3.Text = "goederen" Then
            ' Noun step 146 expects goederen.
            lbTel3.Text = "147"
            naamw3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "146" And naamw3.Text <> "goederen" Then
            hulp.Text = "goederen"
            naamw3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True

        ElseIf lbTel3.Text = "147" And pv1a.Text = "gestolen" Then
            ' pv1a gestolen at 147 writes 160.
            lbTel3.Text = "160"
            pv1a.BackColor = Color.LemonChiffon
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "147" And pv1a.Text <> "gestolen" Then
            hulp.Text = "gestolen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "161" And stam1a.Text = "begonnen" Then
            ' The ninth sentence has only the three stem fields and the noun before pv1a: 161 to
            ' 164, pv1a at 165, then 180. All three stem fields and pv1a expect the same text,
            ' begonnen, and there is no ge check.
            lbTel3.Text = "162"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "161" And stam1a.Text <> "begonnen" Then
            hulp.Text = "begonnen"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "162" And stam2a.Text = "begonnen" Then
            ' Step 162: second stem field, begonnen.
            lbTel3.Text = "163"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "162" And stam2a.Text <> "begonnen" Then
            hulp.Text = "begonnen"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "163" And stam3a.Text = "begonnen" Then
            ' Step 163: third stem field, begonnen.
            lbTel3.Text = "164"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "163" And stam3a.Text <> "begonnen" Then
            hulp.Text = "begonnen"
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "164" And naamw3.Text = "wedstrijd" Then
            ' Noun step 164 expects wedstrijd.
            lbTel3.Text = "165"
            naamw3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "164" And naamw3.Text <> "wedstrijd" Then
            hulp.Text = "wedstrijd"
            naamw3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "165" And pv1a.Text = "begonnen" Then
            ' Completion at 165 writes 180.
            lbTel3.Text = "180"
            pv1a.BackColor = Color.LemonChiffon
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "165" And pv1a.Text <> "begonnen" Then
            hulp.Text = "begonnen"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "181" And stam1a.Text = "overleden" Then
            ' Tenth sentence, same five-step layout: 181 to 184, pv1a at 185, then 200. Every stem
            ' field and pv1a expect overleden.
            lbTel3.Text = "182"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "181" And stam1a.Text <> "overleden" Then
            hulp.Text = "overleden"
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "182" And stam2a.Text = "overleden" Then
            ' Step 182: second stem field, overleden.
            lbTel3.Text = "183"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "182" And stam2a.Text <> "overleden" Then
            hulp.Text = "overleden"
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "183" And stam3a.Text = "overleden" Then
            ' Step 183: third stem field, overleden.
            lbTel3.Text = "184"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "183" And stam3a.Text <> "overleden" Then
            hulp.Text = "overleden"
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "184" And naamw3.Text = "oma" Then
            ' Noun step 184 expects oma.
            lbTel3.Text = "185"
            naamw3.BackColor = Color.LemonChiffon
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "184" And naamw3.Text <> "oma" Then
            hulp.Text = "oma"
            naamw3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel3.Text = "185" And pv1a.Text = "overleden" Then
            ' Writes 200, which no branch tests, so while lbTel3 keeps this text no lbTel3 branch
            ' matches again.
            lbTel3.Text = "200"
            pv1a.BackColor = Color.LemonChiffon
            goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "185" And pv1a.Text <> "overleden" Then
            hulp.Text = "overleden"
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "1" And tb1.Text = "verwachte" Then
            ' The lbTel4 part is reached only when neither lbTel2 nor lbTel3 holds a tested value.
            ' Here the whole form is typed in one box, tb1 to tb10 for counter 1 to 10. A correct
            ' answer advances the counter and shows a goed marker but, unlike the other parts,
            ' leaves the box's colour unchanged.
            lbTel4.Text = "2"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1.Text <> "verwachte" And tb1.Text <> "" Then
            ' Rejection needs a non-empty box: with tb1 empty neither branch matches, and the
            ' click only enables Timer80. The model answer is laid out over four labels: pv0
            ' prefix, pv1 ge, pv2 stem, pv3 ending. pv3 is moved to an x coordinate set per word,
            ' with y 5 wherever it is set. For verwachte: pv0 and pv1 empty, pv2 verwacht, pv3 e
            ' at x 274.
            pv3.Location = New Point(274, 5)
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = "verwacht"
            pv3.Text = "e"
            ' Only a rejected box is tinted. The accepted branch sets no colour, so a box rejected
            ' once stays LightSkyBlue after it is corrected.
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "2" And tb2.Text = "verbrande" Then
            ' Counter 2 checks tb2 for verbrande; a correct answer shows goed2, after goed1 for
            ' tb1.
            lbTel4.Text = "3"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text <> "verbrande" And tb2.Text <> "" Then
            ' Every rejection in this part overwrites all four of pv0 to pv3, so no part of the
            ' previous model answer stays behind. pv3 is set to x 274 again, the same value as for
            ' verwachte.
            pv3.Location = New Point(274, 5)
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = "verbrand"
            pv3.Text = "e"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "3" And tb3.Text = "gelukte" Then
            ' Counter 3 checks tb3 for gelukte.
            lbTel4.Text = "4"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text <> "gelukte" And tb3.Text <> "" Then
            ' gelukte is split into ge in pv1, luk in pv2 and te in pv3. pv3 sits at x 199,
            ' further left than the 274 used for verwacht.
            pv3.Location = New Point(199, 5)
            pv0.Text = ""
            pv1.Text = "ge"
            pv2.Text = "luk"
            pv3.Text = "te"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "4" And tb4.Text = "verbeterde" Then
            ' Counter 4 checks tb4 for verbeterde.
            lbTel4.Text = "5"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text <> "verbeterde" And tb4.Text <> "" Then
            ' verbeterde: stem verbeter and ending de, pv3 at x 268.
            pv3.Location = New Point(268, 5)
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = "verbeter"
            pv3.Text = "de"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "5" And tb5.Text = "doorweekte" Then
            ' Counter 5 checks tb5 for doorweekte.
            lbTel4.Text = "6"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text <> "doorweekte" And tb5.Text <> "" Then
            ' doorweekte: doorweek plus te, pv3 at x 284.
            pv3.Location = New Point(284, 5)
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = "doorweek"
            pv3.Text = "te"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "6" And tb6.Text = "ontsnapte" Then
            ' Counter 6 checks tb6 for ontsnapte.
            lbTel4.Text = "7"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text <> "ontsnapte" And tb6.Text <> "" Then
            ' ontsnapte: ontsnap plus te at x 264.
            pv3.Location = New Point(264, 5)
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = "ontsnap"
            pv3.Text = "te"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "7" And tb7.Text = "ontkurkte" Then
            ' Counter 7 checks tb7 for ontkurkte.
            lbTel4.Text = "8"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text <> "ontkurkte" And tb7.Text <> "" Then
            ' ontkurkte: ontkurk plus te at x 258.
            pv3.Location = New Point(258, 5)
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = "ontkurk"
            pv3.Text = "te"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "8" And tb8.Text = "geredde" Then
            ' Counter 8 checks tb8 for geredde.
            lbTel4.Text = "9"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text <> "geredde" And tb8.Text <> "" Then
            ' geredde: ge, red and de, with pv3 at x 203.
            pv3.Location = New Point(203, 5)
            pv0.Text = ""
            pv1.Text = "ge"
            pv2.Text = "red"
            pv3.Text = "de"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "9" And tb9.Text = "gehaaste" Then
            ' Counter 9 checks tb9 for gehaaste.
            lbTel4.Text = "10"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text <> "gehaaste" And tb9.Text <> "" Then
            ' gehaaste: ge, haast and e, with pv3 at x 235.
            pv3.Location = New Point(235, 5)
            pv0.Text = ""
            pv1.Text = "ge"
            pv2.Text = "haast"
            pv3.Text = "e"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "10" And tb10.Text = "geparkeerde" Then
            ' A correct tb10 writes 11. The second round of boxes is guarded by the text 11-, not
            ' 11, and no branch tests 11, so while lbTel4 reads 11 this part matches nothing.
            lbTel4.Text = "11"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text <> "geparkeerde" And tb10.Text <> "" Then
            ' geparkeerde: ge, parkeer and de, with pv3 at x 263.
            pv3.Location = New Point(263, 5)
            pv0.Text = ""
            pv1.Text = "ge"
            pv2.Text = "parkeer"
            pv3.Text = "de"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "11-" And tb1.Text = "gehoorde" Then
            ' The second round reuses tb1 to tb10 with new expected words, starting at the counter
            ' text 11- and continuing 12 to 20. This method neither clears a box nor resets its
            ' colour between the two rounds.
            lbTel4.Text = "12"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text <> "gehoorde" And tb1.Text <> "" Then
            ' gehoorde: ge, hoor and de, with pv3 at x 223.
            pv3.Location = New Point(223, 5)
            pv0.Text = ""
            pv1.Text = "ge"
            pv2.Text = "hoor"
            pv3.Text = "de"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "12" And tb2.Text = "ingebeelde" Then
            ' Counter 12 also shows goed2, as 11- did, so in this round the goed markers do not
            ' strictly alternate.
            lbTel4.Text = "13"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text <> "ingebeelde" And tb2.Text <> "" Then
            ' ingebeelde is the first model answer that uses pv0, holding the prefix in before ge,
            ' beeld and e.
            pv3.Location = New Point(234, 5)
            pv0.Text = "in"
            pv1.Text = "ge"
            pv2.Text = "beeld"
            pv3.Text = "e"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "13" And tb3.Text = "uitgebrande" Then
            ' Counter 13 checks tb3 for uitgebrande.
            lbTel4.Text = "14"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text <> "uitgebrande" And tb3.Text <> "" Then
            pv3.Location = New Point(234, 5)
            ' uitgebrande: uit, ge, brand and e; pv3 at x 234, the same as for ingebeelde.
            pv0.Text = "uit"
            pv1.Text = "ge"
            pv2.Text = "brand"
            pv3.Text = "e"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "14" And tb4.Text = "toegejuichte" Then
            ' Counter 14 checks tb4 for toegejuichte.
            lbTel4.Text = "15"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text <> "toegejuichte" And tb4.Text <> "" Then
            pv3.Location = New Point(220, 5)
            ' toegejuichte: toe, ge, juich and te, with pv3 at x 220.
            pv0.Text = "toe"
            pv1.Text = "ge"
            pv2.Text = "juich"
            pv3.Text = "te"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "15" And tb5.Text = "stukgegooide" Then
            ' Counter 15 checks tb5 for stukgegooide.
            lbTel4.Text = "16"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text <> "stukgegooide" And tb5.Text <> "" Then
            pv3.Location = New Point(220, 5)
            ' stukgegooide: stuk, ge, gooi and de, with pv3 at x 220.
            pv0.Text = "stuk"
            pv1.Text = "ge"
            pv2.Text = "gooi"
            pv3.Text = "de"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "16" And tb6.Text = "neergestorte" Then
            lbTel4.Text = "17"
            ' A correct neergestorte at 16 also writes a reminder to raad0: the text of tbNaam
            ' followed by a fixed sentence, so an empty tbNaam gives a message that starts with a
            ' comma. This is the only branch that writes raad0. It comes just before the four
            ' words whose model answers leave pv3 empty.
            raad0.Text = tbNaam.Text + ", denk eraan: Het brood is gebakken. Dus: het gebakken brood"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text <> "neergestorte" And tb6.Text <> "" Then
            pv3.Location = New Point(220, 5)
            ' neergestorte: neer, ge, stort and e, with pv3 at x 220.
            pv0.Text = "neer"
            pv1.Text = "ge"
            pv2.Text = "stort"
            pv3.Text = "e"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True

        ElseIf lbTel4.Text = "17" And tb7.Text = "gebraden" Then
            ' Counter 17 checks tb7 for gebraden.
            lbTel4.Text = "18"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text <> "gebraden" And tb7.Text <> "" Then
            ' gebraden has no separate ending: pv3 is emptied and moved to x 313, and all of
            ' braden goes into pv2 after ge.
            pv3.Location = New Point(313, 5)
            pv0.Text = ""
            pv1.Text = "ge"
            pv2.Text = "braden"
            pv3.Text = ""
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "18" And tb8.Text = "begonnen" Then
            ' Counter 18 checks tb8 for begonnen.
            lbTel4.Text = "19"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text <> "begonnen" And tb8.Text <> "" Then
            ' begonnen fills only pv2. pv3 is emptied but not moved, so it keeps the location set
            ' by the last rejection that moved it.
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = "begonnen"
            pv3.Text = ""
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "19" And tb9.Text = "gestolen" Then
            ' Counter 19 checks tb9 for gestolen.
            lbTel4.Text = "20"
            goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text <> "gestolen" And tb9.Text <> "" Then
            ' gestolen: ge in pv1 and stolen in pv2; pv3 is emptied and not moved.
            pv0.Text = ""
            pv1.Text = "ge"
            pv2.Text = "stolen"
            pv3.Text = ""
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True


        ElseIf lbTel4.Text = "20" And tb10.Text = "overleden" Then
            ' A correct overleden at 20 writes 21, which no branch tests. While all three counters
            ' hold untested values, a click only enables Timer80.
            lbTel4.Text = "21"
            goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text <> "overleden" And tb10.Text <> "" Then
            ' overleden fills only pv2, like begonnen, with pv0, pv1 and pv3 emptied.
            pv0.Text = ""
            pv1.Text = ""
            pv2.Text = "overleden"
            pv3.Text = ""
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True : foutx.Visible = True
        End If

    End Sub

End Class
