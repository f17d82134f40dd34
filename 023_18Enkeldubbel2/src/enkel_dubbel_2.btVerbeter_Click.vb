' Checks typed answers one step at a time for eight separate sequences, each tracked by a label
' (lbTel1 to lbTel8) whose Text holds the current step as a string from "1" to "20", with "21"
' meaning the sequence is finished. Each click of btVerbeter walks one long If/ElseIf chain. The
' first branch whose counter equals its step and whose named text box holds the expected literal
' moves that counter on by one and shows goed1 or goed2 plus goedx; for lbTel4 to lbTel8 it also
' recolours the answered box. The chains are tested in counter order, so at most one counter moves
' per click and lbTel1 has priority over lbTel2 and so on. If nothing matches, fout1 and foutx are
' shown, and several sequences check the same text boxes against different answers.
Partial Public Class enkel_dubbel_2
    Inherits Form

    ''' <summary>
    ''' Reads only label and text box Text values and writes only label Text, control Visible and
    ''' BackColor, so the counter labels are the whole state between clicks. Because the chain stops
    ''' at the first true condition, one click can never move two counters or two steps. A counter
    ''' holding anything outside "1" to "20" (empty, "0", "21") matches none of its branches, so
    ''' that sequence takes no part until some other code sets it to a step value.
    ''' </summary>
    Private Sub btVerbeter_Click(sender As System.Object, e As System.EventArgs) Handles btVerbeter.Click 'Variabele waarde veranderen met elke "if"
        ' Both parts must hold: the counter text must be exactly "1" and tb1a must equal the
        ' literal, including the hyphen and with no extra spaces around it. The And operator
        ' evaluates both sides even when the counter part is false, which only costs a read of the
        ' box's Text here.
        If lbTel1.Text = "1" And tb1a.Text = "man-nen" Then
            ' The counter is stored as text, not as a number, so the next step is written as the
            ' literal "2". On the next click, the lbTel1 branch for "2" then looks at tb1b instead
            ' of tb1a, and an answer left in tb1a no longer matters for this sequence.
            lbTel1.Text = "2"
            ' The feedback picture alternates with the step: odd steps 1, 3, 5 up to 19 show goed1
            ' and even steps 2 up to 18 show goed2. For example, the click that moves the counter
            ' from "1" to "2" shows goed1, and the click that moves it from "2" to "3" shows
            ' goed2.
            goed1.Visible = True
            ' goedx is made visible on every successful step in all eight chains. This handler
            ' only ever sets Visible to True and never hides goed1, goed2, goed3 or goedx again,
            ' so after the first success they stay shown unless other code resets them.
            goedx.Visible = True
        ElseIf lbTel1.Text = "2" And tb1b.Text = "po-ten" Then
            ' Step 2 checks tb1b, the box next to the one used in step 1.
            lbTel1.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "3" And tb2b.Text = "re-den" Then
            ' From step 3 onward, the box checked for each step does not follow the order of the
            ' box names: step 3 uses tb2b and step 4 then uses tb2a. Typing the step 4 answer into
            ' tb2a first does nothing until the counter has reached "4".
            lbTel1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "4" And tb2a.Text = "stok-ken" Then
            lbTel1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "5" And tb3a.Text = "bal-ken" Then
            lbTel1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "6" And tb3b.Text = "za-ken" Then
            lbTel1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "7" And tb4a.Text = "zak-ken" Then
            lbTel1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" And tb4b.Text = "spe-len" Then
            lbTel1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "9" And tb5a.Text = "spel-den" Then
            lbTel1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "10" And tb6a.Text = "bal-len" Then
            ' Step 10 checks tb6a and step 11 then goes back to tb5b, so the order of boxes per
            ' step is fixed by these branches and not by the layout of the names.
            lbTel1.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11" And tb5b.Text = "mo-len" Then
            lbTel1.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" And tb6b.Text = "ba-len" Then
            lbTel1.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" And tb7a.Text = "ton-nen" Then
            lbTel1.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" And tb7b.Text = "sto-ken" Then
            lbTel1.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" And tb8b.Text = "we-ten" Then
            ' Steps 15 and 16 again take the b box before the a box (tb8b, then tb8a), like steps
            ' 3 and 4.
            lbTel1.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" And tb8a.Text = "red-den" Then
            lbTel1.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" And tb9a.Text = "wet-ten" Then
            lbTel1.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" And tb9b.Text = "ma-nen" Then
            lbTel1.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" And tb10a.Text = "pot-ten" Then
            lbTel1.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" And tb10b.Text = "to-nen" Then
            ' Last step of the first sequence. Once lbTel1 reads "21", none of its branches can
            ' match again. Every later click then falls straight through to the lbTel2 chain and
            ' the ones after it.
            lbTel1.Text = "21"
            ' Clearing woord happens only when the lbTel1 sequence is completed. No other chain
            ' touches woord.
            woord.Text = ""
            ' goed3 takes the place of goed1 or goed2 on the step from "20" to "21" in every
            ' chain, marking completion.
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" And tb1a.Text = "bal-len" Then
            ' This chain is reached only if no lbTel1 branch matched. For example, with lbTel1 at
            ' "1", lbTel2 at "1" and tb1a holding "bal-len", the lbTel1 test fails because it
            ' expects "man-nen". The lbTel2 test then passes, and lbTel2 becomes "2" while lbTel1
            ' stays at "1".
            lbTel2.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" And tb1b.Text = "aap-jes" Then
            lbTel2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" And tb1c.Text = "na-men" Then
            ' The second sequence also uses the c column boxes (tb1c, tb2c and so on), mixed with
            ' a and b boxes at various steps.
            lbTel2.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" And tb2c.Text = "sla-pen" Then
            lbTel2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" And tb3c.Text = "dra-den" Then
            lbTel2.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" And tb2b.Text = "huis-taak" Then
            ' tb2b is shared: lbTel1 step 3 expects "re-den", lbTel2 step 6 expects "huis-taak",
            ' and lbTel3 step 4 expects "ver-koop". Which answer counts depends only on which
            ' counter currently sits on the matching step and comes first in the chain.
            lbTel2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" And tb3b.Text = "paard-je" Then
            lbTel2.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" And tb2a.Text = "man-den" Then
            lbTel2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" And tb4b.Text = "maan-den" Then
            lbTel2.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" And tb4c.Text = "pa-len" Then
            lbTel2.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" And tb3a.Text = "kan-nen" Then
            lbTel2.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" And tb5c.Text = "kna-pen" Then
            lbTel2.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" And tb6c.Text = "ja-ren" Then
            lbTel2.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" And tb5b.Text = "be-straal" Then
            lbTel2.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" And tb4a.Text = "bak-ker" Then
            lbTel2.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" And tb5a.Text = "vlag-gen" Then
            lbTel2.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" And tb7c.Text = "da-gen" Then
            lbTel2.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "18" And tb6a.Text = "knap-pe" Then
            lbTel2.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" And tb6b.Text = "paal-tje" Then
            lbTel2.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" And tb7a.Text = "jas-sen" Then
            ' Completing the second sequence shows goed3 but, unlike the first sequence, leaves
            ' woord unchanged.
            lbTel2.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" And tb1c.Text = "ho-ren" Then
            ' Third chain, reached only when neither lbTel1 nor lbTel2 matched on this click. It
            ' starts with the c box (tb1c) rather than an a box.
            lbTel3.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" And tb1a.Text = "mos-sel" Then
            lbTel3.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" And tb1b.Text = "voor-deur" Then
            lbTel3.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" And tb2b.Text = "ver-koop" Then
            lbTel3.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" And tb2c.Text = "bo-ter" Then
            lbTel3.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" And tb3c.Text = "bo-ze" Then
            lbTel3.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" And tb2a.Text = "kop-pen" Then
            lbTel3.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" And tb3a.Text = "mol-len" Then
            lbTel3.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" And tb4c.Text = "mo-len" Then
            ' The same word "mo-len" is also expected by lbTel1 at step 11, but there in tb5b.
            ' Here the same text must be typed in tb4c at step 9 of this sequence.
            lbTel3.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" And tb5c.Text = "lo-per" Then
            lbTel3.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" And tb3b.Text = "school-tje" Then
            lbTel3.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" And tb4a.Text = "bom-men" Then
            lbTel3.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" And tb4b.Text = "boom-pjes" Then
            lbTel3.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" And tb5a.Text = "bos-sen" Then
            lbTel3.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" And tb6a.Text = "be-ton" Then
            lbTel3.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" And tb5b.Text = "be-loof" Then
            lbTel3.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" And tb7a.Text = "fop-pen" Then
            lbTel3.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" And tb6b.Text = "ge-woon" Then
            lbTel3.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" And tb6c.Text = "ro-ver" Then
            lbTel3.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" And tb7c.Text = "bo-men" Then
            ' Last step of the third sequence; after "21", clicks pass on to the lbTel4 chain.
            lbTel3.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1.Text = "vis-sen" Then
            ' From this chain on, the boxes follow the step number: step N checks tbN, so step 1
            ' uses tb1 and step 20 uses tb20. The lbTel5 and lbTel6 chains reuse the same twenty
            ' boxes with other answers.
            lbTel4.Text = "2"
            ' Colouring the box marks it as answered. The colour is only set, never reset here,
            ' and a box stays Moccasin even if its text is edited afterwards.
            tb1.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text = "bed-den" Then
            lbTel4.Text = "3"
            tb2.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text = "mug-gen" Then
            lbTel4.Text = "4"
            tb3.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text = "stok-ken" Then
            lbTel4.Text = "5"
            tb4.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text = "vlam-men" Then
            lbTel4.Text = "6"
            tb5.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text = "schub-ben" Then
            lbTel4.Text = "7"
            tb6.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text = "ster-ren" Then
            lbTel4.Text = "8"
            tb7.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text = "stop-pen" Then
            lbTel4.Text = "9"
            tb8.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text = "kat-ten" Then
            lbTel4.Text = "10"
            tb9.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text = "kas-ten" Then
            lbTel4.Text = "11"
            tb10.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" And tb11.Text = "bo-men" Then
            ' Step 11 checks tb11 against "bo-men", the same word lbTel3 expects in tb7c at its
            ' step 20.
            lbTel4.Text = "12"
            tb11.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" And tb12.Text = "ste-nen" Then
            lbTel4.Text = "13"
            tb12.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" And tb13.Text = "be-ren" Then
            lbTel4.Text = "14"
            tb13.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And tb14.Text = "zo-nen" Then
            lbTel4.Text = "15"
            tb14.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" And tb15.Text = "ra-pen" Then
            lbTel4.Text = "16"
            tb15.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" And tb16.Text = "bro-den" Then
            lbTel4.Text = "17"
            tb16.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" And tb17.Text = "pe-ren" Then
            lbTel4.Text = "18"
            tb17.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" And tb18.Text = "stu-ren" Then
            lbTel4.Text = "19"
            tb18.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" And tb19.Text = "gra-ten" Then
            lbTel4.Text = "20"
            tb19.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" And tb20.Text = "kno-pen" Then
            lbTel4.Text = "21"
            tb20.BackColor = Color.Moccasin
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" And tb1.Text = "kat" Then
            ' Reached only when no lbTel4 branch matched. With lbTel4 and lbTel5 both at "1" and
            ' tb1 holding "kat", the lbTel4 test fails against "vis-sen" and this branch moves
            ' lbTel5 to "2". If tb1 held "vis-sen", lbTel4 would move instead.
            lbTel5.Text = "2"
            tb1.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" And tb2.Text = "mus" Then
            lbTel5.Text = "3"
            tb2.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" And tb3.Text = "zoon" Then
            lbTel5.Text = "4"
            tb3.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" And tb4.Text = "ton" Then
            lbTel5.Text = "5"
            tb4.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" And tb5.Text = "bek" Then
            lbTel5.Text = "6"
            tb5.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" And tb6.Text = "beek" Then
            lbTel5.Text = "7"
            tb6.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" And tb7.Text = "raam" Then
            lbTel5.Text = "8"
            tb7.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8" And tb8.Text = "doos" Then
            lbTel5.Text = "9"
            tb8.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" And tb9.Text = "raaf" Then
            lbTel5.Text = "10"
            tb9.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10" And tb10.Text = "mees" Then
            lbTel5.Text = "11"
            tb10.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" And tb11.Text = "hok-ken" Then
            ' Steps 1 to 10 of this sequence expect single words without a hyphen. Steps 11 to 20
            ' expect hyphenated forms, so typing "hokken" here does not match.
            lbTel5.Text = "12"
            tb11.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" And tb12.Text = "kip-pen" Then
            lbTel5.Text = "13"
            tb12.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" And tb13.Text = "lat-ten" Then
            lbTel5.Text = "14"
            tb13.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" And tb14.Text = "pen-nen" Then
            lbTel5.Text = "15"
            tb14.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" And tb15.Text = "be-ren" Then
            lbTel5.Text = "16"
            tb15.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" And tb16.Text = "bus-sen" Then
            lbTel5.Text = "17"
            tb16.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" And tb17.Text = "dro-men" Then
            lbTel5.Text = "18"
            tb17.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" And tb18.Text = "za-gen" Then
            lbTel5.Text = "19"
            tb18.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" And tb19.Text = "big-gen" Then
            lbTel5.Text = "20"
            tb19.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" And tb20.Text = "mu-ren" Then
            lbTel5.Text = "21"
            tb20.BackColor = Color.Moccasin
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" And tb1.Text = "trekken." Then
            ' In this chain, the trailing full stop is part of every expected answer. "trekken"
            ' without the stop fails and ends up in the Else branch unless an earlier or later
            ' chain happens to match.
            lbTel6.Text = "2"
            tb1.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" And tb2.Text = "lopen." Then
            lbTel6.Text = "3"
            tb2.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" And tb3.Text = "nemen." Then
            lbTel6.Text = "4"
            tb3.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" And tb4.Text = "liggen." Then
            lbTel6.Text = "5"
            tb4.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" And tb5.Text = "zwemmen." Then
            lbTel6.Text = "6"
            tb5.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" And tb6.Text = "sturen." Then
            lbTel6.Text = "7"
            tb6.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" And tb7.Text = "zingen." Then
            lbTel6.Text = "8"
            tb7.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" And tb8.Text = "vragen." Then
            lbTel6.Text = "9"
            tb8.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" And tb9.Text = "knorren." Then
            lbTel6.Text = "10"
            tb9.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" And tb10.Text = "hebben." Then
            lbTel6.Text = "11"
            tb10.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" And tb11.Text = "koop." Then
            ' Steps 11 to 20 expect short verb forms, still ending in a full stop, in boxes tb11
            ' to tb20.
            lbTel6.Text = "12"
            tb11.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" And tb12.Text = "meet." Then
            lbTel6.Text = "13"
            tb12.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" And tb13.Text = "bid." Then
            lbTel6.Text = "14"
            tb13.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" And tb14.Text = "draag." Then
            lbTel6.Text = "15"
            tb14.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" And tb15.Text = "huur." Then
            lbTel6.Text = "16"
            tb15.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" And tb16.Text = "beloon." Then
            lbTel6.Text = "17"
            tb16.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" And tb17.Text = "kus." Then
            lbTel6.Text = "18"
            tb17.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" And tb18.Text = "slaap." Then
            lbTel6.Text = "19"
            tb18.BackColor = Color.Moccasin
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" And tb19.Text = "dans." Then
            lbTel6.Text = "20"
            tb19.BackColor = Color.Moccasin
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" And tb20.Text = "droom." Then
            lbTel6.Text = "21"
            tb20.BackColor = Color.Moccasin
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "1" And tb1d.Text = "vlaggen." Then
            ' The seventh sequence uses its own d column boxes, tb1d to tb20d, and marks answered
            ' boxes PaleGreen instead of Moccasin. This keeps it from sharing boxes with the
            ' chains above.
            lbTel7.Text = "2"
            tb1d.BackColor = Color.PaleGreen
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "2" And tb2d.Text = "kramen." Then
            lbTel7.Text = "3"
            tb2d.BackColor = Color.PaleGreen
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" And tb3d.Text = "rekken!" Then
            ' The punctuation must match too: step 3 expects an exclamation mark, while steps 6
            ' and 15 expect a question mark instead of a full stop.
            lbTel7.Text = "4"
            tb3d.BackColor = Color.PaleGreen
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" And tb4d.Text = "weten." Then
            lbTel7.Text = "5"
            tb4d.BackColor = Color.PaleGreen
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" And tb5d.Text = "bommen." Then
            lbTel7.Text = "6"
            tb5d.BackColor = Color.PaleGreen
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" And tb6d.Text = "kwelen?" Then
            lbTel7.Text = "7"
            tb6d.BackColor = Color.PaleGreen
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" And tb7d.Text = "roken." Then
            lbTel7.Text = "8"
            tb7d.BackColor = Color.PaleGreen
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8" And tb8d.Text = "redden." Then
            lbTel7.Text = "9"
            tb8d.BackColor = Color.PaleGreen
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9" And tb9d.Text = "tonnen." Then
            lbTel7.Text = "10"
            tb9d.BackColor = Color.PaleGreen
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" And tb10d.Text = "reken." Then
            lbTel7.Text = "11"
            tb10d.BackColor = Color.PaleGreen
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11" And tb11d.Text = "bomen." Then
            lbTel7.Text = "12"
            tb11d.BackColor = Color.PaleGreen
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" And tb12d.Text = "rokken." Then
            lbTel7.Text = "13"
            tb12d.BackColor = Color.PaleGreen
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" And tb13d.Text = "kwellen." Then
            lbTel7.Text = "14"
            tb13d.BackColor = Color.PaleGreen
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" And tb14d.Text = "reden." Then
            lbTel7.Text = "15"
            tb14d.BackColor = Color.PaleGreen
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" And tb15d.Text = "zeggen?" Then
            lbTel7.Text = "16"
            tb15d.BackColor = Color.PaleGreen
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" And tb16d.Text = "dopen." Then
            lbTel7.Text = "17"
            tb16d.BackColor = Color.PaleGreen
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" And tb17d.Text = "zonen." Then
            lbTel7.Text = "18"
            tb17d.BackColor = Color.PaleGreen
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" And tb18d.Text = "zegen." Then
            lbTel7.Text = "19"
            tb18d.BackColor = Color.PaleGreen
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" And tb19d.Text = "tonen." Then
            lbTel7.Text = "20"
            tb19d.BackColor = Color.PaleGreen
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" And tb20d.Text = "zonnen." Then
            ' Last step of the seventh sequence; after this, only the lbTel8 chain and the Else
            ' branch remain for later clicks.
            lbTel7.Text = "21"
            tb20d.BackColor = Color.PaleGreen
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "1" And tb1e.Text = "l" Then
            ' The eighth sequence checks single or doubled letters in the e column boxes and marks
            ' them LemonChiffon. A doubled letter such as "ll" does not match a branch expecting
            ' "l", and the reverse also fails.
            lbTel8.Text = "2"
            tb1e.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "2" And tb2e.Text = "ll" Then
            lbTel8.Text = "3"
            tb2e.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "3" And tb3e.Text = "mm" Then
            lbTel8.Text = "4"
            tb3e.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "4" And tb4e.Text = "m" Then
            lbTel8.Text = "5"
            tb4e.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "5" And tb5e.Text = "rr" Then
            lbTel8.Text = "6"
            tb5e.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "6" And tb6e.Text = "rr" Then
            ' Steps 5 and 6 expect the same "rr" but in different boxes (tb5e, then tb6e). Because
            ' each step reads only its own box, typing "rr" in tb6e early does not count until the
            ' counter reaches "6"; steps 15 and 16 and steps 19 and 20 repeat this pattern.
            lbTel8.Text = "7"
            tb6e.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "7" And tb7e.Text = "k" Then
            lbTel8.Text = "8"
            tb7e.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "8" And tb8e.Text = "kk" Then
            lbTel8.Text = "9"
            tb8e.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "9" And tb9e.Text = "s" Then
            lbTel8.Text = "10"
            tb9e.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "10" And tb10e.Text = "ss" Then
            lbTel8.Text = "11"
            tb10e.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "11" And tb11e.Text = "n" Then
            lbTel8.Text = "12"
            tb11e.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "12" And tb12e.Text = "nn" Then
            lbTel8.Text = "13"
            tb12e.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "13" And tb13e.Text = "g" Then
            lbTel8.Text = "14"
            tb13e.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14" And tb14e.Text = "gg" Then
            lbTel8.Text = "15"
            tb14e.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "15" And tb15e.Text = "bb" Then
            lbTel8.Text = "16"
            tb15e.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "16" And tb16e.Text = "bb" Then
            lbTel8.Text = "17"
            tb16e.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "17" And tb17e.Text = "d" Then
            lbTel8.Text = "18"
            tb17e.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "18" And tb18e.Text = "dd" Then
            lbTel8.Text = "19"
            tb18e.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "19" And tb19e.Text = "ff" Then
            lbTel8.Text = "20"
            tb19e.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "20" And tb20e.Text = "ff" Then
            ' Final step of the last chain: tb20e must hold "ff", and goed3 is shown.
            lbTel8.Text = "21"
            tb20e.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        Else
            ' Reached when no branch matched: the box for the current step of every active counter
            ' is wrong, or every counter is at "21" or outside "1" to "20". Success branches never
            ' hide fout1 or foutx, and this branch never hides goed1, goed2, goed3 or goedx, so
            ' both kinds of feedback can be visible at once.
            fout1.Visible = True
            ' foutx is always shown together with fout1, in the same way as goedx with the goed
            ' pictures.
            foutx.Visible = True
        End If
    End Sub

End Class
