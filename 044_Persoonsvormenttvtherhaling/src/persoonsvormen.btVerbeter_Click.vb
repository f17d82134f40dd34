' Grades a fill-in exercise on Dutch verb forms, one blank per btVerbeter click. The current blank
' is named by a code in lbTel6 or lbTel7, and one long If/ElseIf chain compares that blank's text
' box with its single expected form. A right answer tints the box LemonChiffon, shows goed1 or
' goed2 with goedx, and moves the code to the next blank. A wrong answer tints it LightSkyBlue,
' shows fout1 and foutx, and spells the form out across the labels pv0 to pv4. The same codes
' drive btWissen, which clears the box the code points at, while mn1 to mn7 reset all the counters
' to "0" or "1+".
Partial Public Class persoonsvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the blank that the current code in lbTel6 or lbTel7 points at. A code is 10 ×
    ''' (sentence − 1) + blank position. For example, "33" is sentence 4, third blank (tb4c), and
    ''' "1" is tb1a. A later set adds 100 and reuses the same boxes, so "101" is tb1a again. Each
    ''' blank has a pair of branches: exact match, or any other non-empty text. A leading or
    ''' trailing space therefore counts as wrong.
    ''' </summary>
    Private Sub btVerbeter_Click(sender As System.Object, e As System.EventArgs) Handles btVerbeter.Click

        ' Runs on every click, before any answer is checked, so it also runs when the active box
        ' is empty or no code matches.
        Timer80.Enabled = True
        '-----------------------10--11--12--20--21--22--30--31--32--33--40--41--42--43--50--51--52--------------
        If lbTel6.Text = "1" And tb1a.Text = "brandden" Then
            ' Sentence 1 has a single blank, so the code jumps from "1" straight to sentence 2's
            ' first blank, "11". Skipped units likewise mark sentences with fewer blanks, as in
            ' "71" to "81".
            lbTel6.Text = "11"
            ' Successive correct branches alternate between goed1 and goed2 in chain order. Adding
            ' or removing a pair shifts that alternation for every later blank.
            tb1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "1" And tb1a.Text <> "brandden" And tb1a.Text <> "" Then
            ' A wrong answer leaves the code unchanged, so the next click checks the same box
            ' again. pv2 holds the stem and pv3 the ending: brand + den gives brandden. Labels a
            ' branch does not assign keep their current text. An empty box matches neither branch
            ' of its pair, so evaluation falls through to the tests after it, the lbTel7 ones
            ' included.
            pv2.Text = "brand" : pv3.Text = "den"
            ' Nothing in this handler hides fout1, foutx, goed1 or goed2 again, so labels shown by
            ' earlier clicks stay visible unless other code hides them.
            tb1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "11" And tb2a.Text = "begreep" Then
            ' Only a right answer moves the code on. After this line the next click tests tb2a,
            ' and tb1a is not checked again even if its text is edited later.
            lbTel6.Text = "12"
            ' A box that turned LightSkyBlue on an earlier wrong try turns LemonChiffon here, so
            ' the colour shows only the latest result for that box.
            tb2a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "11" And tb2a.Text <> "begreep" And tb2a.Text <> "" Then
            ' A vowel change is shown as the infinitive stem with the changing part in
            ' parentheses, and the past-tense vowel in pv0. Here begr(ij)p with ee gives begreep.
            pv0.Text = "ee" : pv2.Text = "begr(ij)p"
            ' pv3 is not set in this branch, so it keeps whatever ending an earlier branch left,
            ' such as "den" if the brandden branch ran last.
            tb2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "12" And tb2b.Text = "kende" Then
            ' In this set sentence 2 has two blanks, "11" and "12", so the code goes to "21"
            ' rather than "13". btWissen also lists "113" for tb2c, a code this handler reaches
            ' only in the second lbTel6 set.
            lbTel6.Text = "21"
            tb2b.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "12" And tb2b.Text <> "kende" And tb2b.Text <> "" Then
            ' Only the stem and the ending are set, and pv0, which vowel-change branches fill,
            ' keeps its previous text.
            pv2.Text = "ken" : pv3.Text = "de"
            ' The blue tint stays until a right answer in the same box repaints it LemonChiffon.
            tb2b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "21" And tb3a.Text = "vochten" Then
            lbTel6.Text = "22"
            tb3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "21" And tb3a.Text <> "vochten" And tb3a.Text <> "" Then
            ' The part in parentheses is the infinitive vowel that pv0 replaces: v(e)cht with o,
            ' plus en, gives vochten.
            pv0.Text = "o" : pv2.Text = "v(e)cht" : pv3.Text = "en"
            tb3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "22" And tb3b.Text = "kregen" Then
            lbTel6.Text = "31"
            tb3b.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "22" And tb3b.Text <> "kregen" And tb3b.Text <> "" Then
            ' kr(ij)g with e(e) replacing ij, plus the ending en, gives kregen.
            pv0.Text = "e(e)" : pv2.Text = "kr(ij)g" : pv3.Text = "en"
            tb3b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "31" And tb4a.Text = "doet" Then
            ' Sentence 4 has three blanks in this set, so the codes run "31", "32" and "33" before
            ' "41".
            lbTel6.Text = "32"
            tb4a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "31" And tb4a.Text <> "doet" And tb4a.Text <> "" Then
            ' doe + t gives doet. The present-tense ending t goes in pv3 the same way a past-tense
            ' ending does.
            pv2.Text = "doe" : pv3.Text = "t"
            tb4a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "32" And tb4b.Text = "verdient" Then
            lbTel6.Text = "33"
            tb4b.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "32" And tb4b.Text <> "verdient" And tb4b.Text <> "" Then
            pv2.Text = "verdien" : pv3.Text = "t"
            tb4b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "33" And tb4c.Text = "vind" Then
            ' tb4c expects "vind" with no added t, and its wrong-answer branch shows that form as
            ' the bare stem.
            lbTel6.Text = "41"
            tb4c.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "33" And tb4c.Text <> "vind" And tb4c.Text <> "" Then
            ' Only pv2 is set, so pv3 keeps the ending it last held, for example "t" after the
            ' verdient branch.
            pv2.Text = "vind"
            tb4c.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "41" And tb5a.Text = "lacht" Then
            lbTel6.Text = "42"
            tb5a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "41" And tb5a.Text <> "lacht" And tb5a.Text <> "" Then
            pv2.Text = "lach" : pv3.Text = "t"
            tb5a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "42" And tb5b.Text = "juicht" Then
            lbTel6.Text = "43"
            tb5b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "42" And tb5b.Text <> "juicht" And tb5b.Text <> "" Then
            pv2.Text = "juich" : pv3.Text = "t"
            tb5b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "43" And tb5c.Text = "danst" Then
            ' Sentence 5 has four blanks here, "41" to "44", and "44" is the only code in this
            ' handler that tests tb5d.
            lbTel6.Text = "44"
            tb5c.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "43" And tb5c.Text <> "danst" And tb5c.Text <> "" Then
            pv2.Text = "dans" : pv3.Text = "t"
            tb5c.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "44" And tb5d.Text = "zingt" Then
            lbTel6.Text = "51"
            tb5d.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "44" And tb5d.Text <> "zingt" And tb5d.Text <> "" Then
            pv2.Text = "zing" : pv3.Text = "t"
            tb5d.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "51" And tb6a.Text = "vertelt" Then
            lbTel6.Text = "52"
            tb6a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "51" And tb6a.Text <> "vertelt" And tb6a.Text <> "" Then
            pv2.Text = "vertel" : pv3.Text = "t"
            ' vertel + t gives vertelt. The same form is expected again in tb2b at lbTel7 code
            ' "212", whose wrong branch sets the same two labels.
            tb6a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "52" And tb6b.Text = "geloof" Then
            lbTel6.Text = "61"
            tb6b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "52" And tb6b.Text <> "geloof" And tb6b.Text <> "" Then
            ' An empty pv3 shows the form as the bare stem with no ending.
            pv2.Text = "geloof" : pv3.Text = ""
            tb6b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
            '-----------------------61--62--71--72--81--91--92-----
        ElseIf lbTel6.Text = "61" And tb7a.Text = "roept" Then
            lbTel6.Text = "62"
            ' Sentence 7 has two blanks here, "61" and "62", and sentence 8 only one, so "62" is
            ' followed by "71".
            tb7a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "61" And tb7a.Text <> "roept" And tb7a.Text <> "" Then
            pv2.Text = "roep" : pv3.Text = "t"
            tb7a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "62" And tb7b.Text = "stapt" Then
            lbTel6.Text = "71"
            tb7b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "62" And tb7b.Text <> "stapt" And tb7b.Text <> "" Then
            pv2.Text = "stap" : pv3.Text = "t"
            tb7b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "71" And tb8a.Text = "zaten" Then
            ' Sentence 9 also has a single blank, so "81" is followed by "91" in the next pair.
            lbTel6.Text = "81"
            tb8a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "71" And tb8a.Text <> "zaten" And tb8a.Text <> "" Then
            ' z(i)t with a, plus the ending en, gives zaten.
            pv0.Text = "a" : pv2.Text = "z(i)t" : pv3.Text = "en"
            tb8a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "81" And tb9a.Text = "Trof" Then
            lbTel6.Text = "91"
            tb9a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "81" And tb9a.Text <> "Trof" And tb9a.Text <> "" Then
            ' Tr(e)f with o gives Trof. pv3 is not set, so whatever ending it last held still
            ' follows the stem.
            pv0.Text = "o" : pv2.Text = "Tr(e)f"
            tb9a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "91" And tb10a.Text = "aanbelde" Then
            lbTel6.Text = "92"
            tb10a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "91" And tb10a.Text <> "aanbelde" And tb10a.Text <> "" Then
            ' Separable verb: the prefix goes in pv1, and pv2 is left-aligned and moved to x = 150
            ' so the stem follows it.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv2.Location = New Point(150, 5)
            ' pv3 goes at x = 188, after the stem in pv2.
            pv3.Location = New Point(188, 5)
            ' pv1 holds the separable prefix. No branch in this handler clears it, so "aan" stays
            ' shown on later wrong answers until a branch sets pv1 again, as the uitblies and
            ' uitlegt branches do.
            pv1.Text = "aan"
            pv2.Text = "bel" : pv3.Text = "de"
            tb10a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "92" And tb10b.Text = "stopte" Then
            ' No branch tests "100". From here on every lbTel6 test fails, and only the lbTel7
            ' branches can match.
            lbTel6.Text = "100"
            tb10b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "92" And tb10b.Text <> "stopte" And tb10b.Text <> "" Then
            ' Puts back the right alignment that the "91" wrong-answer branch set to left. pv2's
            ' moved Location is not reset here.
            pv2.TextAlign = ContentAlignment.MiddleRight
            ' stop + te gives stopte. If the aanbelde branch ran before, pv1 still shows "aan" in
            ' front.
            pv2.Text = "stop" : pv3.Text = "te"
            tb10b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
            '-----------------------101--102--111--112--121--131--132--141--151--161--171--181--191--------------
        ElseIf lbTel6.Text = "101" And tb1a.Text = "kijkt" Then
            ' Second lbTel6 set: codes 101 to 192 reuse tb1a through tb10a.
            lbTel6.Text = "102"
            ' tb1a has a new expected answer in this set, so the same box is graded against
            ' "brandden" at code "1", "kijkt" at "101", "rustten" at lbTel7 "1" and so on.
            tb1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "101" And tb1a.Text <> "kijkt" And tb1a.Text <> "" Then
            pv2.Text = "kijk" : pv3.Text = "t"
            tb1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "102" And tb1b.Text = "antwoordt" Then
            ' Sentence 1 has two blanks in this set, "101" and "102", so the code then goes to
            ' "111".
            lbTel6.Text = "111"
            tb1b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "102" And tb1b.Text <> "antwoordt" And tb1b.Text <> "" Then
            pv2.Text = "antwoord" : pv3.Text = "t"
            ' antwoord + t gives antwoordt. The stem keeps its own d before the added t.
            tb1b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "111" And tb2a.Text = "Weet" Then
            lbTel6.Text = "112"
            tb2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "111" And tb2a.Text <> "Weet" And tb2a.Text <> "" Then
            ' Weet is shown whole in pv2 and pv3 is cleared, so no ending is added after it.
            pv2.Text = "Weet" : pv3.Text = ""
            tb2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "112" And tb2b.Text = "aanwijst" Then
            lbTel6.Text = "113"
            tb2b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "112" And tb2b.Text <> "aanwijst" And tb2b.Text <> "" Then
            ' Same prefix layout as aanbelde. Here pv3 moves to x = 198 and pv2 widens to 288, so
            ' aan + wijs + t reads as aanwijst.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv3.Location = New Point(198, 5)
            pv2.Size = New System.Drawing.Size(288, 36)
            ' pv2's Location is not set in this branch, so it keeps whatever position an earlier
            ' branch gave it, for example x = 150 after the aanbelde branch.
            pv1.Text = "aan"
            pv2.Text = "wijs" : pv3.Text = "t"
            tb2b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "113" And tb2c.Text = "vraagt" Then
            ' Sentence 2 has three blanks in this set, "111" to "113", before the code moves to
            ' "121".
            lbTel6.Text = "121"
            tb2c.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "113" And tb2c.Text <> "vraagt" And tb2c.Text <> "" Then
            ' Restores the right alignment left over from the aanwijst branch.
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv2.Text = "vraag" : pv3.Text = "t"
            ' vraag + t gives vraagt. Because this branch resets the alignment to MiddleRight, the
            ' stem sits against pv3 again.
            tb2c.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "121" And tb3a.Text = "betaalt" Then
            ' Sentence 3 runs "121", "122" and "123" in this set, while the first lbTel6 set used
            ' only "21" and "22".
            lbTel6.Text = "122"
            tb3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "121" And tb3a.Text <> "betaalt" And tb3a.Text <> "" Then
            pv2.Text = "betaal" : pv3.Text = "t"
            ' betaal + t gives betaalt.
            tb3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
            '-----------------------131--132--141--151--161--171--181--------------
        ElseIf lbTel6.Text = "122" And tb3b.Text = "krijg" Then
            lbTel6.Text = "123"
            tb3b.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "122" And tb3b.Text <> "krijg" And tb3b.Text <> "" Then
            pv2.Text = "krijg" : pv3.Text = ""
            tb3b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "123" And tb3c.Text = "zegt" Then
            lbTel6.Text = "131"
            tb3c.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "123" And tb3c.Text <> "zegt" And tb3c.Text <> "" Then
            ' zeg + t gives zegt.
            pv2.Text = "zeg" : pv3.Text = "t"
            tb3c.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "131" And tb4a.Text = "tel" Then
            lbTel6.Text = "132"
            tb4a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "131" And tb4a.Text <> "tel" And tb4a.Text <> "" Then
            ' tel is shown as the bare stem with pv3 cleared, so no ending follows.
            pv2.Text = "tel" : pv3.Text = ""
            tb4a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "132" And tb4b.Text = "beginnen" Then
            lbTel6.Text = "133"
            tb4b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "132" And tb4b.Text <> "beginnen" And tb4b.Text <> "" Then
            ' pv4 holds the letter inserted between stem and ending. begin + n + en gives
            ' beginnen. pv2 is widened to 228 in the same step.
            pv2.Size = New System.Drawing.Size(228, 36)
            ' pv4 is made visible here, and nothing in this handler hides it again, so it stays
            ' shown with its last letter on later wrong answers.
            pv4.Visible = True
            pv2.Text = "begin" : pv4.Text = "n" : pv3.Text = "en"
            tb4b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "133" And tb4c.Text = "fluit" Then
            ' Sentence 4 has three blanks in this set as well, so "133" moves to "141".
            lbTel6.Text = "141"
            tb4c.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "133" And tb4c.Text <> "fluit" And tb4c.Text <> "" Then
            ' fluit is shown whole and pv3 is cleared, since the expected form is the stem itself.
            pv2.Text = "fluit" : pv3.Text = ""
            tb4c.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "141" And tb5a.Text = "Dacht" Then
            lbTel6.Text = "142"
            tb5a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "141" And tb5a.Text <> "Dacht" And tb5a.Text <> "" Then
            ' The whole stem part in parentheses is replaced: D(enk) with acht gives Dacht. pv3 is
            ' cleared so no ending follows.
            pv0.Text = "acht" : pv2.Text = "D(enk)" : pv3.Text = ""
            tb5a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "142" And tb5b.Text = "vermoedde" Then
            lbTel6.Text = "143"
            tb5b.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "142" And tb5b.Text <> "vermoedde" And tb5b.Text <> "" Then
            ' Setting MiddleRight here undoes any left alignment that an earlier prefix branch,
            ' such as aanwijst, left on pv2.
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv2.Text = "vermoed" : pv3.Text = "de"
            tb5b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "143" And tb5c.Text = "deed" Then
            ' Sentence 5 has three blanks in this set, "141" to "143", so "143" moves to "151".
            lbTel6.Text = "151"
            tb5c.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "143" And tb5c.Text <> "deed" And tb5c.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleRight
            ' Moves pv3 to x = 369 and sets pv2's width to 229 for d(oe) with eed, which gives
            ' deed.
            pv3.Location = New Point(369, 5)
            pv2.Size = New System.Drawing.Size(229, 36)
            pv0.Text = "eed" : pv2.Text = "d(oe)" : pv3.Text = ""
            tb5c.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "151" And tb6a.Text = "sneed" Then
            ' Sentence 6 has a single blank in this set, so "151" is followed by "161".
            lbTel6.Text = "161"
            tb6a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "151" And tb6a.Text <> "sneed" And tb6a.Text <> "" Then
            ' sn(ij)d with ee gives sneed. The past form takes no ending here, so pv3 is cleared.
            pv0.Text = "ee" : pv2.Text = "sn(ij)d" : pv3.Text = ""
            tb6a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "161" And tb7a.Text = "versmaadt" Then
            lbTel6.Text = "162"
            tb7a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "161" And tb7a.Text <> "versmaadt" And tb7a.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv2.Text = "versmaad" : pv3.Text = "t"
            tb7a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "162" And tb7b.Text = "mist" Then
            lbTel6.Text = "171"
            tb7b.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "162" And tb7b.Text <> "mist" And tb7b.Text <> "" Then
            ' mis + t gives mist. The stem keeps its single s.
            pv2.Text = "mis" : pv3.Text = "t"
            tb7b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "171" And tb8a.Text = "Luisterden" Then
            ' Sentence 8 has one blank here, so "171" moves straight to "181".
            lbTel6.Text = "181"
            tb8a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "171" And tb8a.Text <> "Luisterden" And tb8a.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv2.Text = "Luister" : pv3.Text = "den"
            tb8a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
            '-----------------------181--191--200-----
        ElseIf lbTel6.Text = "181" And tb9a.Text = "vroeg" Then
            lbTel6.Text = "191"
            tb9a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "181" And tb9a.Text <> "vroeg" And tb9a.Text <> "" Then
            ' Left alignment here stays in place until a later branch resets TextAlign.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv0.Text = "oe" : pv2.Text = "vr(aa)g" : pv3.Text = ""
            tb9a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel6.Text = "191" And tb10a.Text = "floten" Then
            ' "200" is the last lbTel6 code and is tested by no branch.
            lbTel6.Text = "200"
            tb10a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "191" And tb10a.Text <> "floten" And tb10a.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv3.Location = New Point(369, 5)
            pv2.Size = New System.Drawing.Size(229, 36)
            ' fl(ui)t with o(o), plus en, gives floten. The position and size set just above match
            ' the deed branch, pv3 at x = 369 and pv2 229 wide.
            pv0.Text = "o(o)" : pv2.Text = "fl(ui)t" : pv3.Text = "en"
            tb10a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
            '-----------------------1--2--21--22--31--32--41--5--------------
        ElseIf lbTel7.Text = "1" And tb1a.Text = "rustten" Then
            ' Reached only when lbTel6 holds a code no earlier branch tests, such as "100" or
            ' "200", or when the earlier box pair did not match. If lbTel6 and lbTel7 both hold
            ' tested codes, the lbTel6 branch wins.
            lbTel7.Text = "11"
            tb1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "1" And tb1a.Text <> "rustten" And tb1a.Text <> "" Then
            ' Setting MiddleRight undoes a left alignment the lbTel6 chain may have left on pv2,
            ' for example after the vroeg branch.
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv2.Text = "rust" : pv3.Text = "ten"
            tb1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "11" And tb2a.Text = "schrobde" Then
            ' Sentence 2 has a single blank in this lbTel7 set, so "11" is followed by "21".
            lbTel7.Text = "21"
            tb2a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "11" And tb2a.Text <> "schrobde" And tb2a.Text <> "" Then
            pv2.Text = "schrob" : pv3.Text = "de"
            tb2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "21" And tb3a.Text = "winnen" Then
            lbTel7.Text = "22"
            tb3a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "21" And tb3a.Text <> "winnen" And tb3a.Text <> "" Then
            ' Same inserted-letter layout as beginnen: win + n + en gives winnen.
            pv2.Size = New System.Drawing.Size(228, 36)
            pv4.Visible = True
            pv2.Text = "win" : pv4.Text = "n" : pv3.Text = "en"
            tb3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "22" And tb3b.Text = "pochen" Then
            lbTel7.Text = "31"
            tb3b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "22" And tb3b.Text <> "pochen" And tb3b.Text <> "" Then
            pv2.Text = "poch" : pv3.Text = "en"
            tb3b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "31" And tb4a.Text = "kleedden" Then
            ' Sentence 4 has two blanks here, "31" and "32", after which the code goes to "41".
            lbTel7.Text = "32"
            tb4a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "31" And tb4a.Text <> "kleedden" And tb4a.Text <> "" Then
            pv2.Text = "kleed" : pv3.Text = "den"
            tb4a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "32" And tb4b.Text = "vroor" Then
            lbTel7.Text = "41"
            tb4b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "32" And tb4b.Text <> "vroor" And tb4b.Text <> "" Then
            ' vr(ies) with oor gives vroor. pv3 is not assigned, so it shows whatever it last
            ' held.
            pv0.Text = "oor" : pv2.Text = "vr(ies)"
            tb4b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "41" And tb5a.Text = "Bood" Then
            ' Sentence 5 has one blank here, so "41" jumps to "51". The expected form starts with
            ' a capital B.
            lbTel7.Text = "51"
            tb5a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
            '-----------------------6--7--71--8--91--92--101--111--------------
        ElseIf lbTel7.Text = "41" And tb5a.Text <> "Bood" And tb5a.Text <> "" Then
            ' B(ie)d with oo gives Bood. pv3 is not assigned, so an ending left by an earlier
            ' branch still shows after the stem.
            pv0.Text = "oo" : pv2.Text = "B(ie)d"
            tb5a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "51" And tb6a.Text = "gaf" Then
            lbTel7.Text = "61"
            tb6a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "51" And tb6a.Text <> "gaf" And tb6a.Text <> "" Then
            ' g(ee)f with a gives gaf, and pv3 again keeps its previous text.
            pv0.Text = "a" : pv2.Text = "g(ee)f"
            tb6a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "61" And tb7a.Text = "Droomde" Then
            ' Sentence 7 has two blanks in this set, "61" and "62".
            lbTel7.Text = "62"
            tb7a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "61" And tb7a.Text <> "Droomde" And tb7a.Text <> "" Then
            pv2.Text = "Droom" : pv3.Text = "de"
            tb7a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "62" And tb7b.Text = "begint" Then
            lbTel7.Text = "71"
            tb7b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "62" And tb7b.Text <> "begint" And tb7b.Text <> "" Then
            ' begin + t gives begint. The beginnen branch uses the same stem with pv4 adding the
            ' n.
            pv2.Text = "begin" : pv3.Text = "t"
            tb7b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "71" And tb8a.Text = "blijven" Then
            lbTel7.Text = "72"
            tb8a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "71" And tb8a.Text <> "blijven" And tb8a.Text <> "" Then
            ' Widens pv2 to 228, the same width the beginnen and winnen branches use, so blij(f)
            ' fits beside pv4.
            pv2.Size = New System.Drawing.Size(228, 36)
            pv4.Visible = True
            ' The stem is shown with its infinitive f in parentheses, and pv4 holds the v that
            ' replaces it. blij(f) + v + en gives blijven.
            pv2.Text = "blij(f)" : pv4.Text = "v" : pv3.Text = "en"
            tb8a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "72" And tb8b.Text = "schijnt" Then
            ' Sentence 8 has two blanks here and sentence 9 one, so "72" goes to "81" and "81" to
            ' "91".
            lbTel7.Text = "81"
            tb8b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "72" And tb8b.Text <> "schijnt" And tb8b.Text <> "" Then
            pv2.Text = "schijn" : pv3.Text = "t"
            tb8b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "81" And tb9a.Text = "vochten" Then
            ' The same form vochten is expected in tb3a at lbTel6 code "21", and the wrong branch
            ' below fills pv0, pv2 and pv3 with the same three texts as that one.
            lbTel7.Text = "91"
            tb9a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "81" And tb9a.Text <> "vochten" And tb9a.Text <> "" Then
            pv0.Text = "o" : pv2.Text = "v(e)cht" : pv3.Text = "en"
            tb9a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "91" And tb10a.Text = "Omhelst" Then
            lbTel7.Text = "92"
            tb10a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "91" And tb10a.Text <> "Omhelst" And tb10a.Text <> "" Then
            ' Omhels + t gives Omhelst.
            pv2.Text = "Omhels" : pv3.Text = "t"
            tb10a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "92" And tb10b.Text = "glimlacht" Then
            ' Ends the first lbTel7 set at "100", which no branch tests. The next set starts at
            ' "101".
            lbTel7.Text = "100"
            tb10b.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "92" And tb10b.Text <> "glimlacht" And tb10b.Text <> "" Then
            pv2.Text = "glimlach" : pv3.Text = "t"
            tb10b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "101" And tb1a.Text = "raakten" Then
            ' Sentence 1 has one blank in this second lbTel7 set, so "101" goes to "111", and tb1a
            ' is now graded against "raakten".
            lbTel7.Text = "111"
            tb1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "101" And tb1a.Text <> "raakten" And tb1a.Text <> "" Then
            pv2.Text = "raak" : pv3.Text = "ten"
            tb1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "111" And tb2a.Text = "haastten" Then
            lbTel7.Text = "121"
            tb2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "111" And tb2a.Text <> "haastten" And tb2a.Text <> "" Then
            pv2.Text = "haast" : pv3.Text = "ten"
            tb2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "121" And tb3a.Text = "zuchten" Then
            ' Sentences 2 and 3 have one blank each in this set, so "111" goes to "121" and "121"
            ' to "131".
            lbTel7.Text = "131"
            tb3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "121" And tb3a.Text <> "zuchten" And tb3a.Text <> "" Then
            pv2.Text = "zucht" : pv3.Text = "en"
            tb3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "131" And tb4a.Text = "snapte" Then
            ' Sentence 4 has two blanks here, "131" and "132".
            lbTel7.Text = "132"
            tb4a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "131" And tb4a.Text <> "snapte" And tb4a.Text <> "" Then
            pv2.Text = "snap" : pv3.Text = "te"
            tb4a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "132" And tb4b.Text = "verstrekte" Then
            lbTel7.Text = "141"
            tb4b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "132" And tb4b.Text <> "verstrekte" And tb4b.Text <> "" Then
            pv2.Text = "verstrek" : pv3.Text = "te"
            tb4b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "141" And tb5a.Text = "Herinner" Then
            lbTel7.Text = "142"
            tb5a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "141" And tb5a.Text <> "Herinner" And tb5a.Text <> "" Then
            ' Herinner is shown whole in pv2. pv3 is not set, so an ending from an earlier branch
            ' can still follow it.
            pv2.Text = "Herinner"
            tb5a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "142" And tb5b.Text = "misten" Then
            ' Sentence 5 has two blanks, so "142" moves to "151".
            lbTel7.Text = "151"
            tb5b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "142" And tb5b.Text <> "misten" And tb5b.Text <> "" Then
            pv2.Text = "mis" : pv3.Text = "ten"
            tb5b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "151" And tb6a.Text = "vindt" Then
            ' Sentence 6 has two blanks in this set, "151" and "152".
            lbTel7.Text = "152"
            tb6a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "151" And tb6a.Text <> "vindt" And tb6a.Text <> "" Then
            pv2.Text = "vind" : pv3.Text = "t"
            tb6a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "152" And tb6b.Text = "gaat" Then
            lbTel7.Text = "161"
            tb6b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "152" And tb6b.Text <> "gaat" And tb6b.Text <> "" Then
            ' Uses the same widened pv2 and visible pv4 as the winnen and blijven branches.
            pv2.Size = New System.Drawing.Size(228, 36)
            pv4.Visible = True
            ' pv4 carries the doubled vowel: ga + a + t gives gaat.
            pv2.Text = "ga" : pv4.Text = "a" : pv3.Text = "t"
            tb6b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "161" And tb7a.Text = "zong" Then
            ' Sentence 7 has one blank in this set, so "161" goes to "171".
            lbTel7.Text = "171"
            tb7a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "161" And tb7a.Text <> "zong" And tb7a.Text <> "" Then
            ' z(i)ng with o gives zong, and pv3 is left unchanged.
            pv0.Text = "o" : pv2.Text = "z(i)ng"
            tb7a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "171" And tb8a.Text = "wachtte" Then
            ' Sentence 8 has two blanks here, "171" and "172".
            lbTel7.Text = "172"
            tb8a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "171" And tb8a.Text <> "wachtte" And tb8a.Text <> "" Then
            pv2.Text = "wacht" : pv3.Text = "te"
            tb8a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "172" And tb8b.Text = "uitblies" Then
            lbTel7.Text = "181"
            tb8b.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "172" And tb8b.Text <> "uitblies" And tb8b.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            ' Prefix and vowel change together: uit in pv1, bl(aa)s with ie in pv0, which gives
            ' uitblies. pv2 is left-aligned for the prefix layout.
            pv0.Text = "ie" : pv1.Text = "uit" : pv2.Text = "bl(aa)s"
            tb8b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "181" And tb9a.Text = "leden" Then
            ' Sentence 9 has one blank and sentence 10 two, so the codes run "181", "191" and
            ' "192".
            lbTel7.Text = "191"
            tb9a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "181" And tb9a.Text <> "leden" And tb9a.Text <> "" Then
            ' Restores the right alignment set to left by the uitblies branch.
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv0.Text = "e(e)" : pv2.Text = "l(ij)d" : pv3.Text = "en"
            tb9a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "191" And tb10a.Text = "beweerden" Then
            lbTel7.Text = "192"
            tb10a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "191" And tb10a.Text <> "beweerden" And tb10a.Text <> "" Then
            ' This branch sets MiddleRight itself, because the leden wrong branch, which also
            ' resets it, runs only after a wrong answer there.
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv2.Text = "beweer" : pv3.Text = "den"
            tb10a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "192" And tb10b.Text = "schoten" Then
            ' "200" is untested in lbTel7. The third set starts at "201" and again reuses tb1a
            ' through tb10b.
            lbTel7.Text = "200"
            tb10b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "192" And tb10b.Text <> "schoten" And tb10b.Text <> "" Then
            ' sch(ie)t with o(o), plus en, gives schoten. Unlike the floten branch, this branch
            ' sets neither pv3's position nor pv2's size.
            pv0.Text = "o(o)" : pv2.Text = "sch(ie)t" : pv3.Text = "en"
            tb10b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "201" And tb1a.Text = "vindt" Then
            ' Third lbTel7 set: tb1a now expects "vindt", which is also the form expected in tb6a
            ' at code "151".
            lbTel7.Text = "202"
            tb1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "201" And tb1a.Text <> "vindt" And tb1a.Text <> "" Then
            pv2.Text = "vind" : pv3.Text = "t"
            tb1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "202" And tb1b.Text = "werkt" Then
            ' Every sentence in this set has two blanks, so the codes run "201", "202", "211",
            ' "212" and on to "291", "292". tb9b is tested only at "282", and btWissen clears it
            ' only for that code.
            lbTel7.Text = "211"
            tb1b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "202" And tb1b.Text <> "werkt" And tb1b.Text <> "" Then
            pv2.Text = "werk" : pv3.Text = "t"
            tb1b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "211" And tb2a.Text = "lachen" Then
            lbTel7.Text = "212"
            tb2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "211" And tb2a.Text <> "lachen" And tb2a.Text <> "" Then
            ' lach + en gives lachen. The lacht branch at lbTel6 "41" differs only in the ending
            ' it puts in pv3.
            pv2.Text = "lach" : pv3.Text = "en"
            tb2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "212" And tb2b.Text = "vertelt" Then
            lbTel7.Text = "221"
            tb2b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "212" And tb2b.Text <> "vertelt" And tb2b.Text <> "" Then
            pv2.Text = "vertel" : pv3.Text = "t"
            tb2b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "221" And tb3a.Text = "kocht" Then
            lbTel7.Text = "222"
            tb3a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "221" And tb3a.Text <> "kocht" And tb3a.Text <> "" Then
            ' k(oop) with ocht gives kocht. The whole part in parentheses is replaced.
            pv0.Text = "ocht" : pv2.Text = "k(oop)"
            tb3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "222" And tb3b.Text = "schonk" Then
            lbTel7.Text = "231"
            tb3b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "222" And tb3b.Text <> "schonk" And tb3b.Text <> "" Then
            ' sch(e)nk with o gives schonk.
            pv0.Text = "o" : pv2.Text = "sch(e)nk"
            tb3b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "231" And tb4a.Text = "bedelde" Then
            lbTel7.Text = "232"
            tb4a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "231" And tb4a.Text <> "bedelde" And tb4a.Text <> "" Then
            pv2.Text = "bedel" : pv3.Text = "de"
            tb4a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "232" And tb4b.Text = "zwierf" Then
            lbTel7.Text = "241"
            tb4b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "232" And tb4b.Text <> "zwierf" And tb4b.Text <> "" Then
            ' zw(e)rf with ie gives zwierf.
            pv0.Text = "ie" : pv2.Text = "zw(e)rf"
            tb4b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "241" And tb5a.Text = "sluit" Then
            lbTel7.Text = "242"
            tb5a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "241" And tb5a.Text <> "sluit" And tb5a.Text <> "" Then
            ' sluit is shown whole in pv2, and pv3 is not assigned.
            pv2.Text = "sluit"
            tb5a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "242" And tb5b.Text = "blaft" Then
            lbTel7.Text = "251"
            tb5b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "242" And tb5b.Text <> "blaft" And tb5b.Text <> "" Then
            pv2.Text = "blaf" : pv3.Text = "t"
            tb5b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "251" And tb6a.Text = "wierpen" Then
            lbTel7.Text = "252"
            tb6a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "251" And tb6a.Text <> "wierpen" And tb6a.Text <> "" Then
            ' w(e)rp with ie, plus en, gives wierpen.
            pv0.Text = "ie" : pv2.Text = "w(e)rp" : pv3.Text = "en"
            tb6a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "252" And tb6b.Text = "vingen" Then
            lbTel7.Text = "261"
            tb6b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "252" And tb6b.Text <> "vingen" And tb6b.Text <> "" Then
            ' v(a)ng with i, plus en, gives vingen.
            pv0.Text = "i" : pv2.Text = "v(a)ng" : pv3.Text = "en"
            tb6b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "261" And tb7a.Text = "at" Then
            lbTel7.Text = "262"
            tb7a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "261" And tb7a.Text <> "at" And tb7a.Text <> "" Then
            ' The stem is the vowel plus t, so (ee)t with a gives at.
            pv0.Text = "a" : pv2.Text = "(ee)t"
            tb7a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "262" And tb7b.Text = "kreeg" Then
            lbTel7.Text = "271"
            tb7b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "262" And tb7b.Text <> "kreeg" And tb7b.Text <> "" Then
            ' kr(ij)g with ee gives kreeg. The lbTel6 "22" branch uses e(e) and en with the same
            ' stem to show kregen.
            pv0.Text = "ee" : pv2.Text = "kr(ij)g"
            tb7b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "271" And tb8a.Text = "deelde" Then
            lbTel7.Text = "272"
            tb8a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "271" And tb8a.Text <> "deelde" And tb8a.Text <> "" Then
            ' deel + de gives deelde.
            pv2.Text = "deel" : pv3.Text = "de"
            tb8a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "272" And tb8b.Text = "huilde" Then
            lbTel7.Text = "281"
            tb8b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "272" And tb8b.Text <> "huilde" And tb8b.Text <> "" Then
            pv2.Text = "huil" : pv3.Text = "de"
            tb8b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "281" And tb9a.Text = "landde" Then
            lbTel7.Text = "282"
            tb9a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "281" And tb9a.Text <> "landde" And tb9a.Text <> "" Then
            ' land + de gives landde.
            pv2.Text = "land" : pv3.Text = "de"
            tb9a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "282" And tb9b.Text = "kwam" Then
            lbTel7.Text = "291"
            tb9b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "282" And tb9b.Text <> "kwam" And tb9b.Text <> "" Then
            ' pv0 holds more than the vowel: k(o)m with wa gives kwam.
            pv0.Text = "wa" : pv2.Text = "k(o)m"
            tb9b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "291" And tb10a.Text = "begrijpt" Then
            lbTel7.Text = "292"
            tb10a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "291" And tb10a.Text <> "begrijpt" And tb10a.Text <> "" Then
            ' begrijp + t gives begrijpt. The lbTel6 "11" branch shows the same stem as begr(ij)p
            ' with ee for begreep.
            pv2.Text = "begrijp" : pv3.Text = "t"
            tb10a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel7.Text = "292" And tb10b.Text = "uitlegt" Then
            ' "300" is the final lbTel7 code. No branch tests it, so further clicks only re-enable
            ' Timer80.
            lbTel7.Text = "300"
            tb10b.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "292" And tb10b.Text <> "uitlegt" And tb10b.Text <> "" Then
            ' Prefix layout with pv3 at x = 186: uit + leg + t gives uitlegt. pv2 stays
            ' left-aligned after this branch.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            ' pv3 goes to x = 186, two less than the 188 used in the aanbelde branch, and pv2's
            ' position is left as it is.
            pv3.Location = New Point(186, 5)
            ' pv1 takes the prefix "uit", which replaces any "aan" an earlier prefix branch left
            ' there.
            pv1.Text = "uit"
            pv2.Text = "leg" : pv3.Text = "t"
            tb10b.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        End If

    End Sub
End Class
