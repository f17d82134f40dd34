' Checks a Dutch separable-verb exercise on a Windows Forms form, one answer per click, with every
' check held in the single btVerbeter_Click handler. The class keeps no fields or variables of its
' own: all state lives in the form's controls. That state is the counter labels read and written
' as text, the back colours of the answer fields, the visibility of the goed and fout markers, the
' hint label hulp and the answer labels pv0 to pv3. Each click reads the counters, compares one
' control's Text with a fixed literal and writes the outcome back into those controls. Any other
' code on the form that writes these labels or colours changes what the next click will check.
Partial Public Class deelwoord3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks one step of the exercise per click. Three counters, kept as label text, pick the
    ''' step. lbTel2 and then lbTel3 walk through two lists of ten words part by part. lbTel4 walks
    ''' through the whole words typed in tb1 to tb10. The ElseIf chain is tried top to bottom and
    ''' only the first matching branch runs, so lbTel2 is tested before lbTel3 and lbTel3 before
    ''' lbTel4. While a later counter is in use, the earlier ones must hold a value that no branch
    ''' tests, such as "100", or their branches would run first.
    ''' </summary>
    Private Sub btVerbeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerbeter.Click
        ' Switched on before any check, so this runs on every click, also when the counters match
        ' no branch and nothing else changes.
        Timer80.Enabled = True
        ' Each step is a pair of branches. The first takes an exact match of the field; the second
        ' takes any other text, empty included. Together they cover every input, so for a counter
        ' value listed here exactly one of the pair runs. In VB = binds tighter than Not, so Not
        ' stam1a.Text = "zet" reads as Not (stam1a.Text = "zet"). Text is compared as it stands
        ' with no trimming, so a trailing space counts as wrong. And evaluates both sides, which
        ' costs nothing with plain Text reads.
        If lbTel2.Text = "1" And stam1a.Text = "zet" Then
            ' On a right answer the counter moves on by one, the field turns LemonChiffon and a
            ' goed marker shows with goedx. Parts alternate between goed1 and goed2 from step to
            ' step, and goed3 is kept for the whole word. This handler never hides these markers
            ' or resets the colour.
            lbTel2.Text = "2" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "1" And Not stam1a.Text = "zet" Then
            ' On a wrong answer the counter stays, so the next click checks the same field again.
            ' hulp gets the expected text, the field turns LightSkyBlue, and fout1 with foutx
            ' show; every wrong part uses fout1.
            hulp.Text = "zet" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "2" And voor1.Text = "af" Then
            ' Step 2 is the separable prefix in voor1, checked only after the stem in stam1a is
            ' right.
            lbTel2.Text = "3" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "2" And Not voor1.Text = "af" Then
            ' Example: lbTel2 reads "2" and voor1 holds "Af". With Option Compare Binary, the VB
            ' default, the capital A makes the two strings unequal, so this branch runs instead of
            ' the one above. stam1a keeps the LemonChiffon it got on step 1, so the form now shows
            ' one yellow field and one blue field. Whatever hulp showed before is replaced by
            ' "af", since the hint is assigned and not appended.
            hulp.Text = "af" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "3" And stam2a.Text = "zet" Then
            ' Steps 3 and 4 ask for the stem again in stam2a, then the past-tense ending in
            ' uitgang1a, giving "zet" + "te".
            lbTel2.Text = "4" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "3" And Not stam2a.Text = "zet" Then
            ' stam2a is checked on its own. The right stem typed into stam1a on step 1 is not
            ' copied here, so leaving stam2a empty fails with the same "zet" hint the pupil
            ' already saw on step 1.
            hulp.Text = "zet" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "4" And uitgang1a.Text = "te" Then
            ' The expected ending follows the 't kofschip rule of Dutch spelling. A stem ending in
            ' t, k, f, s, ch or p takes "te"; any other stem takes "de". So "zet" gets "te" here,
            ' while "beeld" in the next block gets "de".
            lbTel2.Text = "5" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "4" And Not uitgang1a.Text = "te" Then
            ' Trace: after "zet" the pupil types "de". Neither "de" nor a near miss such as "ten"
            ' equals "te", so the counter stays at "4", uitgang1a turns blue and hulp shows "te".
            ' uitgang1a is a different control from uitgang2a, and the two are compared against
            ' different literals on steps 4 and 9.
            hulp.Text = "te" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "5" And voor2.Text = "af" Then
            ' Steps 5 and 6 ask for the prefix twice more, in voor2 and then voor3. Each field is
            ' checked in its own step, in this order.
            lbTel2.Text = "6" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "5" And Not voor2.Text = "af" Then
            ' Fields are looked at strictly one per click. If voor2 is wrong but voor3 is already
            ' right, this click reports only voor2. voor3 is not read until the counter has moved
            ' on to "6".
            hulp.Text = "af" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "6" And voor3.Text = "af" Then
            ' goed2 goes visible here while goed1 from step 5 is still showing, because neither
            ' marker is hidden by this handler. After a few steps both markers can be visible
            ' together.
            lbTel2.Text = "7" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "6" And Not voor3.Text = "af" Then
            ' The blue set here does not last. Once voor3 is corrected, the next click takes the
            ' matching branch above, and that branch paints the same field LemonChiffon over this
            ' colour.
            hulp.Text = "af" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "7" And ge2.Text = "ge" Then
            ' Step 7 is the "ge" that goes between prefix and stem in the participle. Every word
            ' in all three sections expects this same text.
            lbTel2.Text = "8" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "7" And Not ge2.Text = "ge" Then
            ' An empty ge2 lands here too. "" = "ge" is False, Not turns it into True, and hulp
            ' shows "ge". fout1 and foutx become visible next to any goed markers already shown,
            ' since no branch hides either kind.
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "8" And stam3a.Text = "zet" Then
            ' Step 8 asks for the stem once more, in stam3a, before the participle ending.
            lbTel2.Text = "9" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "8" And Not stam3a.Text = "zet" Then
            ' Trace: stam3a holds "zett". The exact compare with "zet" fails on the extra t, so
            ' the counter stays "8", stam3a turns LightSkyBlue and hulp reads "zet". Only one hint
            ' is visible at a time, because each wrong branch replaces hulp.Text.
            hulp.Text = "zet" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "9" And uitgang2a.Text = "/" Then
            ' The last part step sets "10-", not "10". The dash marks that the whole word is still
            ' to be checked. Counter values are compared as text, so "10-" and "10" are separate
            ' states and no arithmetic is done; each next value is written out literally. Plain
            ' "10" is set only after the whole-word check, and no lbTel2 branch tests it, so later
            ' clicks fall through to the lbTel3 and lbTel4 checks. A "/" in uitgang2a is the
            ' expected answer when no ending is added, because the stem "zet" already ends in t.
            lbTel2.Text = "10-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "9" And Not uitgang2a.Text = "/" Then
            ' On a wrong ending hulp shows "/" itself, the same mark the pupil is expected to
            ' enter.
            hulp.Text = "/" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "10-" And pv1a.Text = "afgezet" Then
            ' Step "10-" compares the whole participle in pv1a. It is prefix + "ge" + stem + the
            ' second ending, leaving out a "/": "af" + "ge" + "zet" = "afgezet". A right answer
            ' shows goed3 and sets the counter to plain "10".
            lbTel2.Text = "10" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "10-" And Not pv1a.Text = "afgezet" Then
            ' A wrong whole word keeps the counter at "10-" and puts the full participle in hulp.
            hulp.Text = "afgezet" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '11
        ElseIf lbTel2.Text = "11" And stam1a.Text = "beeld" Then
            ' Every block repeats the same ten checks with the counter range moved up by ten: 11
            ' to 19, then "20-", then "20". A new word needs ten branch pairs on the next free
            ' range plus the expected text for each field.
            lbTel2.Text = "12" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "11" And Not stam1a.Text = "beeld" Then
            ' The second word starts at "11", a value no branch in this handler writes; the first
            ' word leaves the counter at "10". The "11" pair therefore runs only once lbTel2.Text
            ' reads "11". While "10" stays in place, clicks pass this block and go on to the
            ' lbTel3 checks.
            hulp.Text = "beeld" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "12" And voor1.Text = "in" Then
            ' The next value "13" is written as a literal, not worked out from "12". Because the
            ' counter is matched as text, a stray space or a leading zero such as "012" in the
            ' label would match no branch at all.
            lbTel2.Text = "13" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "12" And Not voor1.Text = "in" Then
            ' The stem and prefix fields are the same controls for every word, so whatever the
            ' pupil left from the previous word is what gets compared. "af" still sitting in voor1
            ' from word 1 fails here with the hint "in".
            hulp.Text = "in" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "13" And stam2a.Text = "beeld" Then
            ' stam2a for "beeld" is compared with the same literal as stam1a on step 11. The two
            ' checks are independent, so a typo in only one of the two fields fails only that one
            ' step.
            lbTel2.Text = "14" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "13" And Not stam2a.Text = "beeld" Then
            hulp.Text = "beeld" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "14" And uitgang1a.Text = "de" Then
            ' "beeld" ends in d, which is not in the 't kofschip set, so the past ending is "de".
            lbTel2.Text = "15" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "14" And Not uitgang1a.Text = "de" Then
            ' Trace: a pupil who types "te" by habit from "zet" lands here, because "beeld" ends
            ' in d. The counter stays "14", uitgang1a turns blue and hulp shows "de".
            hulp.Text = "de" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "15" And voor2.Text = "in" Then
            ' voor2 for word 2 expects "in". A match moves the counter from "15" to "16" and shows
            ' goed1, the same marker that step 5 used for word 1.
            lbTel2.Text = "16" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "15" And Not voor2.Text = "in" Then
            hulp.Text = "in" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "16" And voor3.Text = "in" Then
            lbTel2.Text = "17" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "16" And Not voor3.Text = "in" Then
            ' Wrong voor3: the counter stays at "16" and hulp shows "in". A blank voor3 also ends
            ' up here, since an empty string is not equal to "in".
            hulp.Text = "in" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "17" And ge2.Text = "ge" Then
            lbTel2.Text = "18" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "17" And Not ge2.Text = "ge" Then
            ' ge2 is one control shared by all words, so a "ge" left in it from word 1 passes at
            ' once unless the pupil changed it. Any other text left over fails here with the hint
            ' "ge".
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "18" And stam3a.Text = "beeld" Then
            lbTel2.Text = "19" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "18" And Not stam3a.Text = "beeld" Then
            hulp.Text = "beeld" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "19" And uitgang2a.Text = "/" Then
            ' The stem already ends in d, so no extra d is added: "/" again, and "in" + "ge" +
            ' "beeld" = "ingebeeld".
            lbTel2.Text = "20-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "19" And Not uitgang2a.Text = "/" Then
            ' Typing "d" here fails. The expected mark is "/" because "beeld" already ends in d,
            ' so hulp shows "/" and the counter stays at "19".
            hulp.Text = "/" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "20-" And pv1a.Text = "ingebeeld" Then
            ' The right whole word "ingebeeld" sets plain "20" and leaves the "20-" pair behind.
            ' goed3 shows, just as it did for "afgezet".
            lbTel2.Text = "20" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "20-" And Not pv1a.Text = "ingebeeld" Then
            ' pv1a is the same field for every word. A wrong whole word leaves the full answer in
            ' hulp and the field blue until a later right answer paints it LemonChiffon again.
            hulp.Text = "ingebeeld" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '21
        ElseIf lbTel2.Text = "21" And stam1a.Text = "punt" Then
            ' Word 3 starts with the stem "punt" in stam1a. A match sets "22" and shows goed1;
            ' like "11", the value "21" is never written by this handler.
            lbTel2.Text = "22" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "21" And Not stam1a.Text = "punt" Then
            hulp.Text = "punt" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "22" And voor1.Text = "aan" Then
            lbTel2.Text = "23" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "22" And Not voor1.Text = "aan" Then
            ' Wrong prefix for word 3, with hint "aan". Both "an" and "aan " with a trailing space
            ' end up here, since only the exact three letters match.
            hulp.Text = "aan" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "23" And stam2a.Text = "punt" Then
            lbTel2.Text = "24" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "23" And Not stam2a.Text = "punt" Then
            hulp.Text = "punt" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "24" And uitgang1a.Text = "te" Then
            lbTel2.Text = "25" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "24" And Not uitgang1a.Text = "te" Then
            ' Trace: "punt" ends in t, which is in the 't kofschip set. So "de" typed here fails,
            ' and hulp shows "te".
            hulp.Text = "te" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "25" And voor2.Text = "aan" Then
            lbTel2.Text = "26" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "25" And Not voor2.Text = "aan" Then
            hulp.Text = "aan" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "26" And voor3.Text = "aan" Then
            lbTel2.Text = "27" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "26" And Not voor3.Text = "aan" Then
            hulp.Text = "aan" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "27" And ge2.Text = "ge" Then
            lbTel2.Text = "28" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "27" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "28" And stam3a.Text = "punt" Then
            lbTel2.Text = "29" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "28" And Not stam3a.Text = "punt" Then
            hulp.Text = "punt" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "29" And uitgang2a.Text = "/" Then
            ' "punt" ends in t: "te" for the past, "/" for the participle, giving "aangepunt".
            lbTel2.Text = "30-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "29" And Not uitgang2a.Text = "/" Then
            ' Typing "t" for "punt" fails. The stem already ends in t, so the expected mark is
            ' "/", and hulp shows that mark.
            hulp.Text = "/" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "30-" And pv1a.Text = "aangepunt" Then
            lbTel2.Text = "30" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "30-" And Not pv1a.Text = "aangepunt" Then
            ' Trace: pv1a holds "aangepuntt". Only "aangepunt" matches exactly, so the counter
            ' stays at "30-" and the next click checks pv1a again.
            hulp.Text = "aangepunt" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '31
        ElseIf lbTel2.Text = "31" And stam1a.Text = "brand" Then
            ' Word 4 runs from "31" up to "40". Its stem "brand" is checked first, in stam1a, and
            ' a match shows goed1.
            lbTel2.Text = "32" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "31" And Not stam1a.Text = "brand" Then
            hulp.Text = "brand" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "32" And voor1.Text = "uit" Then
            lbTel2.Text = "33" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "32" And Not voor1.Text = "uit" Then
            ' Hint "uit" for the prefix. The same literal comes back for voor2 at "35" and for
            ' voor3 at "36", each in its own click.
            hulp.Text = "uit" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "33" And stam2a.Text = "brand" Then
            lbTel2.Text = "34" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "33" And Not stam2a.Text = "brand" Then
            hulp.Text = "brand" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "34" And uitgang1a.Text = "de" Then
            lbTel2.Text = "35" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "34" And Not uitgang1a.Text = "de" Then
            ' Trace: "brand" ends in d, which is outside the 't kofschip set. So "te" fails here
            ' and hulp shows "de".
            hulp.Text = "de" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "35" And voor2.Text = "uit" Then
            lbTel2.Text = "36" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "35" And Not voor2.Text = "uit" Then
            hulp.Text = "uit" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "36" And voor3.Text = "uit" Then
            lbTel2.Text = "37" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "36" And Not voor3.Text = "uit" Then
            hulp.Text = "uit" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "37" And ge2.Text = "ge" Then
            lbTel2.Text = "38" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "37" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "38" And stam3a.Text = "brand" Then
            lbTel2.Text = "39" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "38" And Not stam3a.Text = "brand" Then
            hulp.Text = "brand" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "39" And uitgang2a.Text = "/" Then
            ' "brand" ends in d: "de" for the past, "/" for the participle, giving "uitgebrand".
            lbTel2.Text = "40-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "39" And Not uitgang2a.Text = "/" Then
            ' Typing "d" for "brand" fails. The stem already ends in d, so "/" is expected, the
            ' same as for "beeld".
            hulp.Text = "/" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "40-" And pv1a.Text = "uitgebrand" Then
            lbTel2.Text = "40" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "40-" And Not pv1a.Text = "uitgebrand" Then
            ' A pupil who doubles the final d and writes "uitgebrandd" lands here. The hint is the
            ' full "uitgebrand".
            hulp.Text = "uitgebrand" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '41
        ElseIf lbTel2.Text = "41" And stam1a.Text = "poets" Then
            ' Word 5, stem "poets", starts at "41". A match moves the counter to "42"; a mismatch
            ' keeps it at "41".
            lbTel2.Text = "42" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "41" And Not stam1a.Text = "poets" Then
            hulp.Text = "poets" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "42" And voor1.Text = "op" Then
            lbTel2.Text = "43" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "42" And Not voor1.Text = "op" Then
            ' Hint "op" for the two-letter prefix. A trailing space or "Op" with a capital fails,
            ' because the comparison is exact.
            hulp.Text = "op" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "43" And stam2a.Text = "poets" Then
            lbTel2.Text = "44" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "43" And Not stam2a.Text = "poets" Then
            hulp.Text = "poets" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "44" And uitgang1a.Text = "te" Then
            lbTel2.Text = "45" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "44" And Not uitgang1a.Text = "te" Then
            ' Trace: "poets" ends in s, one of the 't kofschip letters. So "de" fails and hulp
            ' shows "te".
            hulp.Text = "te" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "45" And voor2.Text = "op" Then
            lbTel2.Text = "46" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "45" And Not voor2.Text = "op" Then
            hulp.Text = "op" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "46" And voor3.Text = "op" Then
            lbTel2.Text = "47" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "46" And Not voor3.Text = "op" Then
            hulp.Text = "op" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "47" And ge2.Text = "ge" Then
            lbTel2.Text = "48" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "47" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "48" And stam3a.Text = "poets" Then
            lbTel2.Text = "49" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "48" And Not stam3a.Text = "poets" Then
            hulp.Text = "poets" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "49" And uitgang2a.Text = "t" Then
            ' "poets" ends in s but not in t or d, so the participle takes "t" to match "te": "op"
            ' + "ge" + "poets" + "t" = "opgepoetst".
            lbTel2.Text = "50-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "49" And Not uitgang2a.Text = "t" Then
            ' For "poets" the mark "/" is wrong. The stem ends in s, not in t or d, so "t" is
            ' required, and hulp shows it. This is the first word in the lbTel2 run whose step-9
            ' answer is a letter rather than "/".
            hulp.Text = "t" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "50-" And pv1a.Text = "opgepoetst" Then
            ' The whole word "opgepoetst" sets "50". The final t checked in uitgang2a is part of
            ' it, so "opgepoets" without that t fails in the branch below.
            lbTel2.Text = "50" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "50-" And Not pv1a.Text = "opgepoetst" Then
            hulp.Text = "opgepoetst" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '51
        ElseIf lbTel2.Text = "51" And stam1a.Text = "hak" Then
            ' Word 6, stem "hak", spans "51" to "60". A match here shows goed1 and sets "52".
            lbTel2.Text = "52" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "51" And Not stam1a.Text = "hak" Then
            hulp.Text = "hak" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "52" And voor1.Text = "om" Then
            lbTel2.Text = "53" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "52" And Not voor1.Text = "om" Then
            ' Hint "om". A pupil who leaves "op" from word 5 in voor1 fails here, because that
            ' field is shared by every word.
            hulp.Text = "om" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "53" And stam2a.Text = "hak" Then
            lbTel2.Text = "54" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "53" And Not stam2a.Text = "hak" Then
            hulp.Text = "hak" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "54" And uitgang1a.Text = "te" Then
            lbTel2.Text = "55" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "54" And Not uitgang1a.Text = "te" Then
            ' "hak" ends in k, so the ending is "te". Typing "de" here fails with that hint.
            hulp.Text = "te" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "55" And voor2.Text = "om" Then
            lbTel2.Text = "56" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "55" And Not voor2.Text = "om" Then
            hulp.Text = "om" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "56" And voor3.Text = "om" Then
            lbTel2.Text = "57" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "56" And Not voor3.Text = "om" Then
            hulp.Text = "om" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "57" And ge2.Text = "ge" Then
            lbTel2.Text = "58" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "57" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "58" And stam3a.Text = "hak" Then
            lbTel2.Text = "59" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "58" And Not stam3a.Text = "hak" Then
            hulp.Text = "hak" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "59" And uitgang2a.Text = "t" Then
            ' "hak" ends in k: "te", then "t", giving "omgehakt".
            lbTel2.Text = "60-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "59" And Not uitgang2a.Text = "t" Then
            ' A "/" typed for "hak" fails, because the stem ends in k and not in t. hulp shows
            ' "t".
            hulp.Text = "t" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "60-" And pv1a.Text = "omgehakt" Then
            lbTel2.Text = "60" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "60-" And Not pv1a.Text = "omgehakt" Then
            ' Trace: "omgehakd" fails on the last letter, the counter stays "60-", and hulp shows
            ' "omgehakt".
            hulp.Text = "omgehakt" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '61
        ElseIf lbTel2.Text = "61" And stam1a.Text = "leg" Then
            ' Word 7 starts at "61" with the stem "leg". A match sets "62".
            lbTel2.Text = "62" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "61" And Not stam1a.Text = "leg" Then
            hulp.Text = "leg" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "62" And voor1.Text = "aan" Then
            lbTel2.Text = "63" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "62" And Not voor1.Text = "aan" Then
            ' Hint "aan", the same prefix as word 3. It is still compared afresh for this word,
            ' because the counter decides which literal applies.
            hulp.Text = "aan" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "63" And stam2a.Text = "leg" Then
            lbTel2.Text = "64" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "63" And Not stam2a.Text = "leg" Then
            hulp.Text = "leg" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "64" And uitgang1a.Text = "de" Then
            lbTel2.Text = "65" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "64" And Not uitgang1a.Text = "de" Then
            ' "leg" ends in g, which is not in the 't kofschip set. Typing "te" fails here, and
            ' hulp shows "de".
            hulp.Text = "de" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "65" And voor2.Text = "aan" Then
            lbTel2.Text = "66" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "65" And Not voor2.Text = "aan" Then
            hulp.Text = "aan" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "66" And voor3.Text = "aan" Then
            lbTel2.Text = "67" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "66" And Not voor3.Text = "aan" Then
            hulp.Text = "aan" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "67" And ge2.Text = "ge" Then
            lbTel2.Text = "68" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "67" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "68" And stam3a.Text = "leg" Then
            lbTel2.Text = "69" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "68" And Not stam3a.Text = "leg" Then
            hulp.Text = "leg" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "69" And uitgang2a.Text = "d" Then
            ' "leg" ends in g, so it takes "de" and then "d", giving "aangelegd".
            lbTel2.Text = "70-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "69" And Not uitgang2a.Text = "d" Then
            ' This is the first "d" answer at step 9 in the lbTel2 run. Both "/" and "t" fail
            ' here, and hulp shows "d".
            hulp.Text = "d" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "70-" And pv1a.Text = "aangelegd" Then
            lbTel2.Text = "70" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "70-" And Not pv1a.Text = "aangelegd" Then
            ' Trace: "aangelegt" ends in t and fails. The hint is "aangelegd", and the counter
            ' stays "70-".
            hulp.Text = "aangelegd" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '71
        ElseIf lbTel2.Text = "71" And stam1a.Text = "juich" Then
            ' Word 8, stem "juich", spans "71" to "80". A match here shows goed1.
            lbTel2.Text = "72" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "71" And Not stam1a.Text = "juich" Then
            hulp.Text = "juich" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "72" And voor1.Text = "toe" Then
            lbTel2.Text = "73" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "72" And Not voor1.Text = "toe" Then
            ' Hint "toe". Typing "to" or "toe." ends up here, since only the exact text matches.
            hulp.Text = "toe" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "73" And stam2a.Text = "juich" Then
            lbTel2.Text = "74" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "73" And Not stam2a.Text = "juich" Then
            hulp.Text = "juich" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "74" And uitgang1a.Text = "te" Then
            lbTel2.Text = "75" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "74" And Not uitgang1a.Text = "te" Then
            ' "juich" ends in ch, which the 't kofschip set includes, so the ending is "te".
            ' Typing "de" fails here.
            hulp.Text = "te" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "75" And voor2.Text = "toe" Then
            lbTel2.Text = "76" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "75" And Not voor2.Text = "toe" Then
            hulp.Text = "toe" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "76" And voor3.Text = "toe" Then
            lbTel2.Text = "77" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "76" And Not voor3.Text = "toe" Then
            hulp.Text = "toe" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "77" And ge2.Text = "ge" Then
            lbTel2.Text = "78" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "77" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "78" And stam3a.Text = "juich" Then
            lbTel2.Text = "79" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "78" And Not stam3a.Text = "juich" Then
            hulp.Text = "juich" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "79" And uitgang2a.Text = "t" Then
            ' "juich" ends in ch: "te", then "t", giving "toegejuicht".
            lbTel2.Text = "80-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "79" And Not uitgang2a.Text = "t" Then
            ' "/" and "d" both fail after "juich". hulp shows "t", the ending that goes with "te".
            hulp.Text = "t" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "80-" And pv1a.Text = "toegejuicht" Then
            lbTel2.Text = "80" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "80-" And Not pv1a.Text = "toegejuicht" Then
            ' Example: "toegejuichd" fails on its last letter. The whole word must end in t, and
            ' hulp shows "toegejuicht".
            hulp.Text = "toegejuicht" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

        ElseIf lbTel2.Text = "81" And stam1a.Text = "stel" Then
            ' Block for counter values 81 to 89, then "90-" and "90". "stel" ends in l, so it
            ' takes "de" and "d", giving "uitgesteld".
            lbTel2.Text = "82" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "81" And Not stam1a.Text = "stel" Then
            ' Word 9, stem "stel", starts at "81". A wrong stem leaves the counter at "81" and
            ' shows the hint "stel".
            hulp.Text = "stel" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "82" And voor1.Text = "uit" Then
            lbTel2.Text = "83" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "82" And Not voor1.Text = "uit" Then
            ' Hint "uit", the same prefix as word 4, compared again because this word has its own
            ' counter range.
            hulp.Text = "uit" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "83" And stam2a.Text = "stel" Then
            lbTel2.Text = "84" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "83" And Not stam2a.Text = "stel" Then
            hulp.Text = "stel" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "84" And uitgang1a.Text = "de" Then
            lbTel2.Text = "85" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "84" And Not uitgang1a.Text = "de" Then
            ' "stel" ends in l, so the ending is "de". Typing "te" fails here with that hint.
            hulp.Text = "de" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "85" And voor2.Text = "uit" Then
            lbTel2.Text = "86" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "85" And Not voor2.Text = "uit" Then
            hulp.Text = "uit" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "86" And voor3.Text = "uit" Then
            lbTel2.Text = "87" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "86" And Not voor3.Text = "uit" Then
            hulp.Text = "uit" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "87" And ge2.Text = "ge" Then
            lbTel2.Text = "88" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "87" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "88" And stam3a.Text = "stel" Then
            lbTel2.Text = "89" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "88" And Not stam3a.Text = "stel" Then
            hulp.Text = "stel" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "89" And uitgang2a.Text = "d" Then
            ' For "stel", "d" is right at step 9. It moves the counter to "90-", the whole-word
            ' step.
            lbTel2.Text = "90-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "89" And Not uitgang2a.Text = "d" Then
            hulp.Text = "d" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "90-" And pv1a.Text = "uitgesteld" Then
            lbTel2.Text = "90" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "90-" And Not pv1a.Text = "uitgesteld" Then
            ' Example: "uitgesteldt" and "uitgestelt" both fail. The hint is "uitgesteld".
            hulp.Text = "uitgesteld" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '91
        ElseIf lbTel2.Text = "91" And stam1a.Text = "keer" Then
            ' Word 10, stem "keer", spans "91" to "100". It is the last word of the lbTel2 run.
            lbTel2.Text = "92" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "91" And Not stam1a.Text = "keer" Then
            hulp.Text = "keer" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "92" And voor1.Text = "terug" Then
            lbTel2.Text = "93" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "92" And Not voor1.Text = "terug" Then
            ' The prefix "terug" has five letters, the longest in the first run. On a mismatch the
            ' hint is "terug".
            hulp.Text = "terug" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "93" And stam2a.Text = "keer" Then
            lbTel2.Text = "94" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "93" And Not stam2a.Text = "keer" Then
            hulp.Text = "keer" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "94" And uitgang1a.Text = "de" Then
            ' "keer" ends in r, so "de" here and "d" at step 9, giving "teruggekeerd".
            lbTel2.Text = "95" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "94" And Not uitgang1a.Text = "de" Then
            ' Trace: "keer" ends in r. "te" fails here, and hulp shows "de".
            hulp.Text = "de" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "95" And voor2.Text = "terug" Then
            lbTel2.Text = "96" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "95" And Not voor2.Text = "terug" Then
            hulp.Text = "terug" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "96" And voor3.Text = "terug" Then
            lbTel2.Text = "97" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "96" And Not voor3.Text = "terug" Then
            hulp.Text = "terug" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "97" And ge2.Text = "ge" Then
            lbTel2.Text = "98" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "97" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "98" And stam3a.Text = "keer" Then
            ' A match on stam3a sets "99", the last plain two-digit value of this run.
            lbTel2.Text = "99" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "98" And Not stam3a.Text = "keer" Then
            hulp.Text = "keer" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "99" And uitgang2a.Text = "d" Then
            ' Last part step of the lbTel2 run. After the whole-word check below, the counter
            ' holds "100", which no lbTel2 branch tests. From then on every click passes this
            ' section and reaches the lbTel3 checks.
            lbTel2.Text = "100-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "99" And Not uitgang2a.Text = "d" Then
            ' "/" fails for "keer", because the stem does not end in d. hulp shows "d".
            hulp.Text = "d" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel2.Text = "100-" And pv1a.Text = "teruggekeerd" Then
            ' "100" has three characters, so it cannot be confused with "10". The comparison is on
            ' the whole string, not on a prefix of it.
            lbTel2.Text = "100" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "100-" And Not pv1a.Text = "teruggekeerd" Then
            ' Trace: "teruggekeert" ends in t and fails. The hint is "teruggekeerd", and the
            ' counter stays "100-".
            hulp.Text = "teruggekeerd" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '01
        ElseIf lbTel3.Text = "1" And stam1a.Text = "stap" Then
            ' Second run of ten words, with the same ten steps and the same fields, driven by
            ' lbTel3. It is reached only when lbTel2 holds a value no branch above tests. That
            ' also happens between words, when lbTel2 reads "10", "20" and so on. A click then
            ' lands here if lbTel3 holds a tested value, and checks stam1a against this list
            ' instead.
            lbTel3.Text = "2" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "1" And Not stam1a.Text = "stap" Then
            ' Wrong stem for the first word of this run, with hint "stap". The lbTel2 and lbTel3
            ' words share stam1a, so the field may still hold a stem from the first run, and that
            ' stem fails here.
            hulp.Text = "stap" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "2" And voor1.Text = "door" Then
            lbTel3.Text = "3" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "2" And Not voor1.Text = "door" Then
            ' Hint "door". The prefix fields are the same voor1, voor2 and voor3 used by the
            ' lbTel2 run.
            hulp.Text = "door" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "3" And stam2a.Text = "stap" Then
            lbTel3.Text = "4" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "3" And Not stam2a.Text = "stap" Then
            hulp.Text = "stap" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "4" And uitgang1a.Text = "te" Then
            lbTel3.Text = "5" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "4" And Not uitgang1a.Text = "te" Then
            ' "stap" ends in p, so the ending is "te". Typing "de" fails with that hint.
            hulp.Text = "te" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "5" And voor2.Text = "door" Then
            lbTel3.Text = "6" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "5" And Not voor2.Text = "door" Then
            hulp.Text = "door" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "6" And voor3.Text = "door" Then
            lbTel3.Text = "7" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "6" And Not voor3.Text = "door" Then
            hulp.Text = "door" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "7" And ge2.Text = "ge" Then
            lbTel3.Text = "8" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "7" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "8" And stam3a.Text = "stap" Then
            lbTel3.Text = "9" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "8" And Not stam3a.Text = "stap" Then
            hulp.Text = "stap" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "9" And uitgang2a.Text = "t" Then
            ' "stap" ends in p: "te", then "t", giving "doorgestapt".
            lbTel3.Text = "10-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "9" And Not uitgang2a.Text = "t" Then
            ' After "stap", "/" and "d" both fail. hulp shows "t".
            hulp.Text = "t" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "10-" And pv1a.Text = "doorgestapt" Then
            ' lbTel3 moves to "10", which no branch tests. The next word waits at "11", in the
            ' same way as in the first run.
            lbTel3.Text = "10" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "10-" And Not pv1a.Text = "doorgestapt" Then
            ' Trace: "doorgestapd" fails on its last letter. The counter stays "10-", and hulp
            ' shows "doorgestapt".
            hulp.Text = "doorgestapt" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '11 los
        ElseIf lbTel3.Text = "11" And stam1a.Text = "los" Then
            lbTel3.Text = "12" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "11" And Not stam1a.Text = "los" Then
            ' Hint "los" for the stem of word 2 in this run. A mismatch keeps lbTel3 at "11".
            hulp.Text = "los" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "12" And voor1.Text = "op" Then
            lbTel3.Text = "13" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "12" And Not voor1.Text = "op" Then
            ' Hint "op". A capital letter or a trailing space makes the field fail.
            hulp.Text = "op" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "13" And stam2a.Text = "los" Then
            lbTel3.Text = "14" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "13" And Not stam2a.Text = "los" Then
            hulp.Text = "los" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "14" And uitgang1a.Text = "te" Then
            lbTel3.Text = "15" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "14" And Not uitgang1a.Text = "te" Then
            ' "los" ends in s, so the ending is "te", by the same reasoning as for "poets" in the
            ' first run.
            hulp.Text = "te" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "15" And voor2.Text = "op" Then
            lbTel3.Text = "16" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "15" And Not voor2.Text = "op" Then
            hulp.Text = "op" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "16" And voor3.Text = "op" Then
            lbTel3.Text = "17" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "16" And Not voor3.Text = "op" Then
            hulp.Text = "op" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "17" And ge2.Text = "ge" Then
            lbTel3.Text = "18" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "17" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "18" And stam3a.Text = "los" Then
            lbTel3.Text = "19" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "18" And Not stam3a.Text = "los" Then
            hulp.Text = "los" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "19" And uitgang2a.Text = "t" Then
            ' "los" ends in s: "te", then "t", giving "opgelost".
            lbTel3.Text = "20-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "19" And Not uitgang2a.Text = "t" Then
            ' "/" fails for "los", since the stem ends in s and not in t. hulp shows "t".
            hulp.Text = "t" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "20-" And pv1a.Text = "opgelost" Then
            lbTel3.Text = "20" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "20-" And Not pv1a.Text = "opgelost" Then
            ' Trace: "opgelosd" fails on its last letter, and the hint is "opgelost".
            hulp.Text = "opgelost" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '21
        ElseIf lbTel3.Text = "21" And stam1a.Text = "gooi" Then
            ' The stem "gooi" starts word 3 of this run at "21". A match sets "22".
            lbTel3.Text = "22" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "21" And Not stam1a.Text = "gooi" Then
            hulp.Text = "gooi" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "22" And voor1.Text = "stuk" Then
            lbTel3.Text = "23" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "22" And Not voor1.Text = "stuk" Then
            ' Hint "stuk", four letters, compared exactly.
            hulp.Text = "stuk" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "23" And stam2a.Text = "gooi" Then
            lbTel3.Text = "24" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "23" And Not stam2a.Text = "gooi" Then
            hulp.Text = "gooi" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "24" And uitgang1a.Text = "de" Then
            ' "gooi" ends in a vowel, so "de" here and "d" at step 9, giving "stukgegooid".
            lbTel3.Text = "25" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "24" And Not uitgang1a.Text = "de" Then
            ' A "te" typed after "gooi" fails here, and hulp shows "de".
            hulp.Text = "de" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "25" And voor2.Text = "stuk" Then
            lbTel3.Text = "26" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "25" And Not voor2.Text = "stuk" Then
            hulp.Text = "stuk" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "26" And voor3.Text = "stuk" Then
            lbTel3.Text = "27" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "26" And Not voor3.Text = "stuk" Then
            hulp.Text = "stuk" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "27" And ge2.Text = "ge" Then
            lbTel3.Text = "28" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "27" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "28" And stam3a.Text = "gooi" Then
            lbTel3.Text = "29" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "28" And Not stam3a.Text = "gooi" Then
            hulp.Text = "gooi" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "29" And uitgang2a.Text = "d" Then
            lbTel3.Text = "30-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "29" And Not uitgang2a.Text = "d" Then
            ' Typing "t" for "gooi" fails, because a stem ending in a vowel takes "d". hulp shows
            ' "d".
            hulp.Text = "d" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "30-" And pv1a.Text = "stukgegooid" Then
            lbTel3.Text = "30" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "30-" And Not pv1a.Text = "stukgegooid" Then
            ' "stukgegooit" fails on its last letter, and the hint is "stukgegooid".
            hulp.Text = "stukgegooid" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '31
        ElseIf lbTel3.Text = "31" And stam1a.Text = "vul" Then
            ' Word 4 of this run has the stem "vul" and spans "31" to "40".
            lbTel3.Text = "32" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "31" And Not stam1a.Text = "vul" Then
            hulp.Text = "vul" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "32" And voor1.Text = "in" Then
            lbTel3.Text = "33" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "32" And Not voor1.Text = "in" Then
            ' Hint "in", the same prefix as "beeld" in the first run, compared under this run's
            ' counter.
            hulp.Text = "in" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "33" And stam2a.Text = "vul" Then
            lbTel3.Text = "34" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "33" And Not stam2a.Text = "vul" Then
            hulp.Text = "vul" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "34" And uitgang1a.Text = "de" Then
            lbTel3.Text = "35" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "34" And Not uitgang1a.Text = "de" Then
            ' "vul" ends in l, so "te" fails here, and hulp shows "de".
            hulp.Text = "de" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "35" And voor2.Text = "in" Then
            lbTel3.Text = "36" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "35" And Not voor2.Text = "in" Then
            hulp.Text = "in" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "36" And voor3.Text = "in" Then
            lbTel3.Text = "37" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "36" And Not voor3.Text = "in" Then
            hulp.Text = "in" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "37" And ge2.Text = "ge" Then
            lbTel3.Text = "38" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "37" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "38" And stam3a.Text = "vul" Then
            lbTel3.Text = "39" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "38" And Not stam3a.Text = "vul" Then
            hulp.Text = "vul" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "39" And uitgang2a.Text = "d" Then
            ' "vul" ends in l: "de", then "d", giving "ingevuld".
            lbTel3.Text = "40-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "39" And Not uitgang2a.Text = "d" Then
            ' "/" and "t" fail after "vul". hulp shows "d".
            hulp.Text = "d" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "40-" And pv1a.Text = "ingevuld" Then
            lbTel3.Text = "40" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "40-" And Not pv1a.Text = "ingevuld" Then
            ' Trace: "ingevult" fails on its last letter, and the hint is "ingevuld".
            hulp.Text = "ingevuld" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '41
        ElseIf lbTel3.Text = "41" And stam1a.Text = "rust" Then
            ' The stem "rust" starts word 5 of this run at "41".
            lbTel3.Text = "42" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "41" And Not stam1a.Text = "rust" Then
            hulp.Text = "rust" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "42" And voor1.Text = "uit" Then
            lbTel3.Text = "43" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "42" And Not voor1.Text = "uit" Then
            ' Hint "uit". A pupil who leaves "in" in voor1 from the previous word ends up here.
            hulp.Text = "uit" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "43" And stam2a.Text = "rust" Then
            lbTel3.Text = "44" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "43" And Not stam2a.Text = "rust" Then
            hulp.Text = "rust" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "44" And uitgang1a.Text = "te" Then
            lbTel3.Text = "45" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "44" And Not uitgang1a.Text = "te" Then
            ' "rust" ends in t, so the ending is "te". Typing "de" fails.
            hulp.Text = "te" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "45" And voor2.Text = "uit" Then
            lbTel3.Text = "46" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "45" And Not voor2.Text = "uit" Then
            hulp.Text = "uit" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "46" And voor3.Text = "uit" Then
            lbTel3.Text = "47" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "46" And Not voor3.Text = "uit" Then
            hulp.Text = "uit" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "47" And ge2.Text = "ge" Then
            lbTel3.Text = "48" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "47" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "48" And stam3a.Text = "rust" Then
            lbTel3.Text = "49" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "48" And Not stam3a.Text = "rust" Then
            hulp.Text = "rust" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "49" And uitgang2a.Text = "/" Then
            ' "rust" ends in t: "te" for the past, and "/" for the participle, giving "uitgerust".
            lbTel3.Text = "50-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "49" And Not uitgang2a.Text = "/" Then
            ' Only "/" matches here. A "t" would double the final t, so it fails with the hint
            ' "/". This is the first "/" answer in the lbTel3 run.
            hulp.Text = "/" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "50-" And pv1a.Text = "uitgerust" Then
            lbTel3.Text = "50" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "50-" And Not pv1a.Text = "uitgerust" Then
            ' Trace: "uitgerustt" fails, the counter stays "50-", and hulp shows "uitgerust".
            hulp.Text = "uitgerust" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '51
        ElseIf lbTel3.Text = "51" And stam1a.Text = "raas" Then
            ' Word 6 of this run, stem "raas", spans "51" to "60". A match sets "52".
            lbTel3.Text = "52" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "51" And Not stam1a.Text = "raas" Then
            hulp.Text = "raas" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "52" And voor1.Text = "uit" Then
            lbTel3.Text = "53" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "52" And Not voor1.Text = "uit" Then
            ' Hint "uit", the same prefix as in the word before. It is still checked again,
            ' because the counter has moved to a new range.
            hulp.Text = "uit" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "53" And stam2a.Text = "raas" Then
            lbTel3.Text = "54" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "53" And Not stam2a.Text = "raas" Then
            hulp.Text = "raas" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "54" And uitgang1a.Text = "de" Then
            ' "raas" ends in s yet takes "de". The rule looks at the infinitive "razen", whose
            ' stem ends in z, so the participle "uitgeraasd" ends in d.
            lbTel3.Text = "55" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "54" And Not uitgang1a.Text = "de" Then
            ' Trace: a pupil who applies the 't kofschip rule to the s of "raas" types "te" and
            ' lands here. The hint is "de".
            hulp.Text = "de" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "55" And voor2.Text = "uit" Then
            lbTel3.Text = "56" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "55" And Not voor2.Text = "uit" Then
            hulp.Text = "uit" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "56" And voor3.Text = "uit" Then
            lbTel3.Text = "57" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "56" And Not voor3.Text = "uit" Then
            hulp.Text = "uit" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "57" And ge2.Text = "ge" Then
            lbTel3.Text = "58" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "57" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "58" And stam3a.Text = "raas" Then
            lbTel3.Text = "59" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "58" And Not stam3a.Text = "raas" Then
            hulp.Text = "raas" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "59" And uitgang2a.Text = "d" Then
            lbTel3.Text = "60-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "59" And Not uitgang2a.Text = "d" Then
            ' Step 9 for "raas" expects "d", which matches the "de" on step 4. Typing "t" fails
            ' here.
            hulp.Text = "d" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "60-" And pv1a.Text = "uitgeraasd" Then
            lbTel3.Text = "60" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "60-" And Not pv1a.Text = "uitgeraasd" Then
            ' Example: "uitgeraast" follows the spelling letter s and fails. The hint is
            ' "uitgeraasd".
            hulp.Text = "uitgeraasd" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '61
        ElseIf lbTel3.Text = "61" And stam1a.Text = "naai" Then
            ' Word 7 of this run has the stem "naai". A mismatch keeps lbTel3 at "61".
            lbTel3.Text = "62" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "61" And Not stam1a.Text = "naai" Then
            hulp.Text = "naai" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "62" And voor1.Text = "in" Then
            lbTel3.Text = "63" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "62" And Not voor1.Text = "in" Then
            ' Hint "in". A blank voor1 also lands here.
            hulp.Text = "in" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "63" And stam2a.Text = "naai" Then
            lbTel3.Text = "64" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "63" And Not stam2a.Text = "naai" Then
            hulp.Text = "naai" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "64" And uitgang1a.Text = "de" Then
            lbTel3.Text = "65" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "64" And Not uitgang1a.Text = "de" Then
            ' "naai" ends in a vowel. Typing "te" fails, and hulp shows "de".
            hulp.Text = "de" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "65" And voor2.Text = "in" Then
            lbTel3.Text = "66" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "65" And Not voor2.Text = "in" Then
            hulp.Text = "in" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "66" And voor3.Text = "in" Then
            lbTel3.Text = "67" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "66" And Not voor3.Text = "in" Then
            hulp.Text = "in" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "67" And ge2.Text = "ge" Then
            lbTel3.Text = "68" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "67" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "68" And stam3a.Text = "naai" Then
            lbTel3.Text = "69" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "68" And Not stam3a.Text = "naai" Then
            hulp.Text = "naai" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "69" And uitgang2a.Text = "d" Then
            ' "naai" ends in a vowel: "de", then "d", giving "ingenaaid".
            lbTel3.Text = "70-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "69" And Not uitgang2a.Text = "d" Then
            ' "t" and "/" fail after "naai". hulp shows "d".
            hulp.Text = "d" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "70-" And pv1a.Text = "ingenaaid" Then
            lbTel3.Text = "70" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "70-" And Not pv1a.Text = "ingenaaid" Then
            ' Trace: "ingenaait" fails on its last letter, and the hint is "ingenaaid".
            hulp.Text = "ingenaaid" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '71
        ElseIf lbTel3.Text = "71" And stam1a.Text = "stort" Then
            ' Word 8 of this run, stem "stort", spans "71" to "80".
            lbTel3.Text = "72" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "71" And Not stam1a.Text = "stort" Then
            hulp.Text = "stort" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "72" And voor1.Text = "neer" Then
            lbTel3.Text = "73" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "72" And Not voor1.Text = "neer" Then
            ' Hint "neer", four letters, compared exactly.
            hulp.Text = "neer" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "73" And stam2a.Text = "stort" Then
            lbTel3.Text = "74" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "73" And Not stam2a.Text = "stort" Then
            hulp.Text = "stort" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "74" And uitgang1a.Text = "te" Then
            lbTel3.Text = "75" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "74" And Not uitgang1a.Text = "te" Then
            ' "stort" ends in t, so the ending is "te". Typing "de" fails here with that hint.
            hulp.Text = "te" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "75" And voor2.Text = "neer" Then
            lbTel3.Text = "76" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "75" And Not voor2.Text = "neer" Then
            hulp.Text = "neer" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "76" And voor3.Text = "neer" Then
            lbTel3.Text = "77" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "76" And Not voor3.Text = "neer" Then
            hulp.Text = "neer" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "77" And ge2.Text = "ge" Then
            lbTel3.Text = "78" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "77" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "78" And stam3a.Text = "stort" Then
            lbTel3.Text = "79" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "78" And Not stam3a.Text = "stort" Then
            hulp.Text = "stort" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "79" And uitgang2a.Text = "/" Then
            ' "stort" ends in t: "te", then "/", giving "neergestort".
            lbTel3.Text = "80-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "79" And Not uitgang2a.Text = "/" Then
            ' Typing "t" after "stort" would double the t and fails. hulp shows "/", the mark for
            ' no added ending.
            hulp.Text = "/" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "80-" And pv1a.Text = "neergestort" Then
            lbTel3.Text = "80" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "80-" And Not pv1a.Text = "neergestort" Then
            ' Trace: "neergestortt" fails, and the hint is "neergestort".
            hulp.Text = "neergestort" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '81
        ElseIf lbTel3.Text = "81" And stam1a.Text = "pomp" Then
            ' Word 9 of this run has the stem "pomp". A match sets "82".
            lbTel3.Text = "82" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "81" And Not stam1a.Text = "pomp" Then
            hulp.Text = "pomp" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "82" And voor1.Text = "leeg" Then
            lbTel3.Text = "83" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "82" And Not voor1.Text = "leeg" Then
            ' The prefix "leeg" followed by "ge" gives a double g in the whole word "leeggepompt".
            ' Here only "leeg" is asked for.
            hulp.Text = "leeg" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "83" And stam2a.Text = "pomp" Then
            lbTel3.Text = "84" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "83" And Not stam2a.Text = "pomp" Then
            hulp.Text = "pomp" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "84" And uitgang1a.Text = "te" Then
            lbTel3.Text = "85" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "84" And Not uitgang1a.Text = "te" Then
            ' "pomp" ends in p, so "de" fails here, and hulp shows "te".
            hulp.Text = "te" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "85" And voor2.Text = "leeg" Then
            lbTel3.Text = "86" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "85" And Not voor2.Text = "leeg" Then
            hulp.Text = "leeg" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "86" And voor3.Text = "leeg" Then
            lbTel3.Text = "87" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "86" And Not voor3.Text = "leeg" Then
            hulp.Text = "leeg" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "87" And ge2.Text = "ge" Then
            lbTel3.Text = "88" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "87" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "88" And stam3a.Text = "pomp" Then
            lbTel3.Text = "89" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "88" And Not stam3a.Text = "pomp" Then
            hulp.Text = "pomp" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "89" And uitgang2a.Text = "t" Then
            ' "pomp" ends in p: "te", then "t", giving "leeggepompt".
            lbTel3.Text = "90-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "89" And Not uitgang2a.Text = "t" Then
            ' "/" and "d" fail after "pomp". hulp shows "t".
            hulp.Text = "t" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "90-" And pv1a.Text = "leeggepompt" Then
            lbTel3.Text = "90" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "90-" And Not pv1a.Text = "leeggepompt" Then
            ' A single g, as in "leegepompt", fails here. The hint is "leeggepompt".
            hulp.Text = "leeggepompt" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '91
        ElseIf lbTel3.Text = "91" And stam1a.Text = "haal" Then
            ' The stem "haal" starts the last word of the lbTel3 run at "91".
            lbTel3.Text = "92" : stam1a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "91" And Not stam1a.Text = "haal" Then
            hulp.Text = "haal" : stam1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "92" And voor1.Text = "in" Then
            lbTel3.Text = "93" : voor1.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "92" And Not voor1.Text = "in" Then
            ' Hint "in", compared exactly.
            hulp.Text = "in" : voor1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "93" And stam2a.Text = "haal" Then
            lbTel3.Text = "94" : stam2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "93" And Not stam2a.Text = "haal" Then
            hulp.Text = "haal" : stam2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "94" And uitgang1a.Text = "de" Then
            lbTel3.Text = "95" : uitgang1a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "94" And Not uitgang1a.Text = "de" Then
            ' "haal" ends in l. Typing "te" fails, and hulp shows "de".
            hulp.Text = "de" : uitgang1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "95" And voor2.Text = "in" Then
            lbTel3.Text = "96" : voor2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "95" And Not voor2.Text = "in" Then
            hulp.Text = "in" : voor2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "96" And voor3.Text = "in" Then
            lbTel3.Text = "97" : voor3.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "96" And Not voor3.Text = "in" Then
            hulp.Text = "in" : voor3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "97" And ge2.Text = "ge" Then
            lbTel3.Text = "98" : ge2.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "97" And Not ge2.Text = "ge" Then
            hulp.Text = "ge" : ge2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "98" And stam3a.Text = "haal" Then
            lbTel3.Text = "99" : stam3a.BackColor = Color.LemonChiffon : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "98" And Not stam3a.Text = "haal" Then
            hulp.Text = "haal" : stam3a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "99" And uitgang2a.Text = "d" Then
            ' "haal" ends in l: "de", then "d", giving "ingehaald".
            lbTel3.Text = "100-" : uitgang2a.BackColor = Color.LemonChiffon : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "99" And Not uitgang2a.Text = "d" Then
            ' "/" and "t" fail after "haal". hulp shows "d".
            hulp.Text = "d" : uitgang2a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "100-" And pv1a.Text = "ingehaald" Then
            ' lbTel3 ends at "100", which no lbTel3 branch tests, so clicks can reach the lbTel4
            ' section. Until then, lbTel4 "1" to "9" could never run, since lbTel3 "1" to "9" are
            ' tested first.
            lbTel3.Text = "100" : pv1a.BackColor = Color.LemonChiffon : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "100-" And Not pv1a.Text = "ingehaald" Then
            ' A wrong final word of the lbTel3 run keeps the counter at "100-". The lbTel4 checks
            ' cannot be reached until "ingehaald" matches.
            hulp.Text = "ingehaald" : pv1a.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '11
        ElseIf lbTel4.Text = "1" And tb1.Text = "afgezet" Then
            ' Third section: the whole participle typed in one go, one box per word, tb1 to tb10.
            ' lbTel4 counts words, not parts, so a right answer moves straight to the next word.
            ' The first list repeats the ten lbTel2 words in the same order. Right answers here
            ' set no colour; only goed1 or goed2 and goedx show.
            lbTel4.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "1" And Not tb1.Text = "afgezet" And Not tb1.Text = "" Then
            ' The wrong branch also needs a non-empty box. An empty box matches neither branch, so
            ' the click changes nothing and the counter stays; in the lbTel2 and lbTel3 sections
            ' empty text counts as wrong. The correct answer is shown in parts: prefix in pv0,
            ' "ge" in pv1, stem in pv2 and ending in pv3. Here the stem already ends in t, so pv3
            ' is blanked and its Location is left where an earlier word put it.
            pv0.Text = "af" : pv1.Text = "ge" : pv2.Text = "zet" : pv3.Text = ""
            ' The box keeps the wrong text and turns LightSkyBlue; this section does not use hulp.
            ' The counter stays, so the next click checks the same box again. This handler never
            ' sets the box colour back.
            tb1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text = "ingebeeld" Then
            ' A right answer clears nothing. pv0 to pv3 keep whatever the last wrong word put
            ' there, and the box colour is left as it was. In this first list, goed2 shows for the
            ' even-numbered words.
            lbTel4.Text = "3" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "2" And Not tb2.Text = "ingebeeld" And Not tb2.Text = "" Then
            ' As with "afgezet", the stem "beeld" already ends in d, so pv3 is blanked and not
            ' moved.
            pv0.Text = "in" : pv1.Text = "ge" : pv2.Text = "beeld" : pv3.Text = ""
            ' tb2 turns blue but keeps the pupil's text. The next click compares that same text
            ' again, so it has to be edited before the counter can move on.
            tb2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text = "aangepunt" Then
            ' Trace: lbTel2 and lbTel3 both hold "100", lbTel4 holds "3" and tb3 holds
            ' "aangepunt". The two earlier sections match nothing, so this branch runs and lbTel4
            ' becomes "4".
            lbTel4.Text = "4" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "3" And Not tb3.Text = "aangepunt" And Not tb3.Text = "" Then
            ' "punt" ends in t. As with "zet" and "beeld", no ending is shown, and pv3 is blanked
            ' rather than moved.
            pv0.Text = "aan" : pv1.Text = "ge" : pv2.Text = "punt" : pv3.Text = ""
            tb3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text = "uitgebrand" Then
            ' A right "uitgebrand" sets "5" and shows goed2, following the odd-and-even pattern of
            ' this list.
            lbTel4.Text = "5" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "4" And Not tb4.Text = "uitgebrand" And Not tb4.Text = "" Then
            ' pv3 is blanked for "uitgebrand", since "brand" already ends in d. Words 1 to 4 of
            ' this list all blank pv3, so word 5 is the first to set pv3.Location.
            pv0.Text = "uit" : pv1.Text = "ge" : pv2.Text = "brand" : pv3.Text = ""
            tb4.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text = "opgepoetst" Then
            ' A match on word 5 sets "6" and shows goed1. pv0 to pv3 are left untouched.
            lbTel4.Text = "6" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "5" And Not tb5.Text = "opgepoetst" And Not tb5.Text = "" Then
            ' pv3 is placed by hand at a fixed x per word, y 5, so the ending sits right after the
            ' stem in pv2. The number belongs to this word only: after "opgepoets" it is 232,
            ' after "omgehak" below it is 207. A new word with an ending needs its own x value.
            pv3.Location = New Point(232, 5)
            ' Only pv0 to pv2 are filled on this line. pv3 gets its text on the next line, after
            ' its Location has been set.
            pv0.Text = "op" : pv1.Text = "ge" : pv2.Text = "poets"
            ' "t" is the ending after s, the same letter checked in uitgang2a at step 49 of the
            ' part-by-part run.
            pv3.Text = "t"
            ' The box keeps the wrong text and turns blue. fout1 and foutx show, and lbTel4 stays
            ' at "5".
            tb5.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text = "omgehakt" Then
            ' A right "omgehakt" sets "7" and shows goed2.
            lbTel4.Text = "7" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "6" And Not tb6.Text = "omgehakt" And Not tb6.Text = "" Then
            ' The x value is set before the texts are filled; both happen in the same click, so
            ' the label shows the ending at its new place.
            pv3.Location = New Point(207, 5)
            ' The prefix "om", "ge" and the stem "hak" go into their three labels. The ending
            ' follows on the next line.
            pv0.Text = "om" : pv1.Text = "ge" : pv2.Text = "hak"
            ' "t" after a stem ending in k.
            pv3.Text = "t"
            ' lbTel4 stays at "6", so the next click checks tb6 again.
            tb6.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text = "aangelegd" Then
            ' A right "aangelegd" sets "8" and shows goed1.
            lbTel4.Text = "8" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "7" And Not tb7.Text = "aangelegd" And Not tb7.Text = "" Then
            ' "aangeleg" needs a different x than "omgehak" because each value is tied to the
            ' width of its own prefix and stem.
            pv3.Location = New Point(202, 5)
            ' The prefix "aan", "ge" and the stem "leg" together spell the part before the ending.
            pv0.Text = "aan" : pv1.Text = "ge" : pv2.Text = "leg"
            ' "d" after a stem ending in g, at x 202.
            pv3.Text = "d"
            ' tb7 turns blue and lbTel4 stays at "7".
            tb7.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text = "toegejuicht" Then
            ' A right "toegejuicht" sets "9" and shows goed2.
            lbTel4.Text = "9" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "8" And Not tb8.Text = "toegejuicht" And Not tb8.Text = "" Then
            ' x 220 for "toegejuich" lies between 207 for "omgehak" and 232 for "opgepoets".
            pv3.Location = New Point(220, 5)
            pv0.Text = "toe" : pv1.Text = "ge" : pv2.Text = "juich"
            ' "t" after the ch of "juich".
            pv3.Text = "t"
            ' lbTel4 stays at "8", and tb8 keeps the wrong text for the pupil to edit.
            tb8.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text = "uitgesteld" Then
            ' A right "uitgesteld" moves lbTel4 to "10" and shows goed1. Here "10" is tested,
            ' unlike the "10" left in lbTel2 or lbTel3.
            lbTel4.Text = "10" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "9" And Not tb9.Text = "uitgesteld" And Not tb9.Text = "" Then
            ' x 207 again, the same value as for "omgehak". The numbers are chosen per word and
            ' can repeat.
            pv3.Location = New Point(207, 5)
            pv0.Text = "uit" : pv1.Text = "ge" : pv2.Text = "stel"
            ' "d" after the l of "stel".
            pv3.Text = "d"
            ' tb9 turns blue and lbTel4 stays at "9".
            tb9.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text = "teruggekeerd" Then
            ' A right answer on word 10 sets lbTel4 to "11", but the second list starts at "11-".
            ' No branch tests plain "11", so until the counter reads "11-" a click only starts
            ' Timer80.
            lbTel4.Text = "11" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "10" And Not tb10.Text = "teruggekeerd" And Not tb10.Text = "" Then
            ' x 223 is for "teruggekeer", eleven letters, yet it is smaller than the 232 used for
            ' the nine-letter "opgepoets". The value does not follow the letter count.
            pv3.Location = New Point(223, 5)
            pv0.Text = "terug" : pv1.Text = "ge" : pv2.Text = "keer"
            ' "d" after the r of "keer".
            pv3.Text = "d"
            ' tb10 turns blue and lbTel4 stays at "10".
            tb10.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True

            '01
        ElseIf lbTel4.Text = "11-" And tb1.Text = "doorgestapt" Then
            ' Word 11 uses tb1 again, and so on down to tb10, so the same ten boxes hold both
            ' lists; this list repeats the lbTel3 words in order.
            lbTel4.Text = "12" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "11-" And Not tb1.Text = "doorgestapt" And Not tb1.Text = "" Then
            ' From here on each wrong word shows the answer in pv0 to pv3 in the same way as the
            ' first list, with its own pv3 position.
            pv3.Location = New Point(218, 5)
            ' "door", "ge" and "stap" go into pv0 to pv2, with the ending "t" placed at x 218 by
            ' the line above.
            pv0.Text = "door" : pv1.Text = "ge" : pv2.Text = "stap"
            pv3.Text = "t"
            ' The wrong text stays in tb1, which may still be blue from the first list; the colour
            ' is simply set again.
            tb1.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text = "opgelost" Then
            ' Word 12 shows goed2, the same marker that word 11 showed just before it.
            lbTel4.Text = "13" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "12" And Not tb2.Text = "opgelost" And Not tb2.Text = "" Then
            ' x 200 for "opgelos".
            pv3.Location = New Point(200, 5)
            pv0.Text = "op" : pv1.Text = "ge" : pv2.Text = "los"
            ' "t" after the s of "los".
            pv3.Text = "t"
            ' tb2 turns blue and lbTel4 stays at "12".
            tb2.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text = "stukgegooid" Then
            ' A right "stukgegooid" sets "14" and shows goed1.
            lbTel4.Text = "14" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "13" And Not tb3.Text = "stukgegooid" And Not tb3.Text = "" Then
            ' x 217 is shared with "ingehaal" at word 20.
            pv3.Location = New Point(217, 5)
            pv0.Text = "stuk" : pv1.Text = "ge" : pv2.Text = "gooi"
            ' "d" after the vowel ending of "gooi".
            pv3.Text = "d"
            tb3.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text = "ingevuld" Then
            ' A right "ingevuld" sets "15" and shows goed2.
            lbTel4.Text = "15" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "14" And Not tb4.Text = "ingevuld" And Not tb4.Text = "" Then
            ' x 199, the smallest value in this handler, is used for "ingevul".
            pv3.Location = New Point(199, 5)
            pv0.Text = "in" : pv1.Text = "ge" : pv2.Text = "vul"
            ' "d" after the l of "vul".
            pv3.Text = "d"
            tb4.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text = "uitgerust" Then
            ' A right "uitgerust" sets "16" and shows goed1.
            lbTel4.Text = "16" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "15" And Not tb5.Text = "uitgerust" And Not tb5.Text = "" Then
            ' No ending for "uitgerust", because the stem ends in t. pv3 is blanked and keeps the
            ' position of the previous word, which shows nothing while its text is empty.
            pv0.Text = "uit" : pv1.Text = "ge" : pv2.Text = "rust" : pv3.Text = ""
            ' pv3.Location is written only in wrong branches. The position kept here is the one
            ' from the last wrong word that had an ending, which need not be word 14.
            tb5.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text = "uitgeraasd" Then
            ' A right "uitgeraasd" sets "17" and shows goed2.
            lbTel4.Text = "17" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "16" And Not tb6.Text = "uitgeraasd" And Not tb6.Text = "" Then
            ' "uitgeraas" and "ingenaai" below share x 219, though their texts differ; each value
            ' is set per word, not worked out from the text.
            pv3.Location = New Point(219, 5)
            pv0.Text = "uit" : pv1.Text = "ge" : pv2.Text = "raas"
            ' "d" for "raas", which matches the "de" expected at step 54 of the lbTel3 run.
            pv3.Text = "d"
            tb6.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text = "ingenaaid" Then
            ' A right "ingenaaid" sets "18" and shows goed1.
            lbTel4.Text = "18" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "17" And Not tb7.Text = "ingenaaid" And Not tb7.Text = "" Then
            pv3.Location = New Point(219, 5)
            pv0.Text = "in" : pv1.Text = "ge" : pv2.Text = "naai"
            ' "d" after the vowel ending of "naai".
            pv3.Text = "d"
            tb7.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text = "neergestort" Then
            ' A right "neergestort" sets "19" and shows goed2.
            lbTel4.Text = "19" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "18" And Not tb8.Text = "neergestort" And Not tb8.Text = "" Then
            ' "stort" ends in t, so again there is no ending: pv3 is blanked and not moved.
            pv0.Text = "neer" : pv1.Text = "ge" : pv2.Text = "stort" : pv3.Text = ""
            ' pv3 keeps whatever x it was last given. With its text empty, that position makes no
            ' difference for this word.
            tb8.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text = "leeggepompt" Then
            ' A right "leeggepompt" sets "20" and shows goed1.
            lbTel4.Text = "20" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "19" And Not tb9.Text = "leeggepompt" And Not tb9.Text = "" Then
            ' x 233, the largest value in this handler, is used for "leeggepomp".
            pv3.Location = New Point(233, 5)
            pv0.Text = "leeg" : pv1.Text = "ge" : pv2.Text = "pomp"
            ' "t" after the p of "pomp".
            pv3.Text = "t"
            tb9.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text = "ingehaald" Then
            ' A right answer on the last word sets lbTel4 to "21", which no branch tests, so
            ' further clicks change nothing here.
            lbTel4.Text = "21" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "20" And Not tb10.Text = "ingehaald" And Not tb10.Text = "" Then
            ' x 217, the same value as for "stukgegooi".
            pv3.Location = New Point(217, 5)
            pv0.Text = "in" : pv1.Text = "ge" : pv2.Text = "haal"
            ' "d" after the l of "haal".
            pv3.Text = "d"
            ' tb10 turns blue and lbTel4 stays at "20", so only a right "ingehaald" can move it on
            ' to "21".
            tb10.BackColor = Color.LightSkyBlue : fout1.Visible = True : foutx.Visible = True
        End If
    End Sub
End Class
