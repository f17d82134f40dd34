' Grades typed answers one step per click of btVerbeter. The texts of lbTel2, lbTel3 and lbTel4
' serve as counters, read in that order by a single If/ElseIf chain. The lbTel2 and lbTel3 rounds
' walk a verb through seven boxes, stam1a to pv1a, and the lbTel4 round checks whole participles
' in tb1 to tb10. A right answer advances the counter and shows a goed picture with goedx; a wrong
' one keeps the counter and shows fout1 with foutx. Exactly one branch or none runs per click.
Partial Public Class deelwoord2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks one step of the exercise per click. The text of lbTel2, lbTel3 and lbTel4 decides
    ''' which step is due, and the box for that step is compared with a fixed answer.
    ''' </summary>
    Private Sub btVerbeter_Click(sender As Object, e As EventArgs) Handles btVerbeter.Click

        ' This is set before any check, so the timer starts on every click, even when no branch
        ' matches.
        Timer80.Enabled = True

        ' Each lbTel2 step value has a right branch (=) and a wrong branch (<>), and together they
        ' match any text. So while lbTel2 holds one of its 70 step values (1 to 7, 11 to 17, up to
        ' 91 to 97), the chain never reaches the lbTel3 or lbTel4 checks. Answers are compared as
        ' whole strings, so "troost " with a trailing space counts as wrong.
        If lbTel2.Text = "1" And stam1a.Text = "troost" Then
            ' Each verb takes seven steps, numbered 1 to 7, 11 to 17 and so on within its block of
            ' ten. The steps are: the stem in stam1a, the stem again in stam2a, the past-tense
            ' ending in uitgang1a, "ge" in ge2, the stem in stam3a, the participle ending in
            ' uitgang2a and the full participle in pv1a.
            lbTel2.Text = "2"
            ' LemonChiffon clears any LightSkyBlue that an earlier wrong try left on this same
            ' box. Every right branch of the two step rounds recolours only the box it checked.
            stam1a.BackColor = Color.LemonChiffon
            ' goed1 and goed2 alternate from step to step, and goed3 is kept for the full
            ' participle. fout1 is the only wrong-answer marker.
            goed1.Visible = True
            ' goedx appears with every goed picture, just as foutx appears with fout1. No branch
            ' in this method hides either one again.
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" And stam1a.Text <> "troost" Then
            ' A wrong answer leaves the counter unchanged, so the next click checks the same box
            ' again.
            stam1a.BackColor = Color.LightSkyBlue
            ' fout1 is the wrong-answer picture for all three rounds and does not say which box
            ' failed. In the step rounds, the LightSkyBlue colour on the checked box is what
            ' singles it out.
            fout1.Visible = True
            ' foutx is shown by every wrong branch in the chain, next to fout1.
            foutx.Visible = True

        ElseIf lbTel2.Text = "2" And stam2a.Text = "troost" Then
            ' Step 2 asks for the same stem a second time. For this verb, stam1a, stam2a and
            ' stam3a all expect "troost", and each is checked on its own click.
            lbTel2.Text = "3"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" And stam2a.Text <> "troost" Then
            ' An empty stam2a also lands here, because "" is not "troost". The step rounds mark an
            ' empty box wrong, while the lbTel4 round below ignores it.
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "3" And uitgang1a.Text = "te" Then
            ' Traced for this verb, the seven expected texts are troost, troost, te, ge, troost, /
            ' and getroost, checked at steps 1 to 7 in that order.
            lbTel2.Text = "4"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" And uitgang1a.Text <> "te" Then
            ' A wrong ending keeps lbTel2 at "3". stam1a and stam2a, already accepted, are not
            ' read again, and only uitgang1a is rechecked on the next click.
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "4" And ge2.Text = "ge" Then
            ' ge2 expects "ge" at step 4 of every verb in both step rounds, so across the blocks
            ' only the step number changes in this pair of branches.
            lbTel2.Text = "5"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "5" And stam3a.Text = "troost" Then
            ' stam3a is the third place the stem is asked for. Its text is the middle part of the
            ' participle that pv1a must hold two steps later.
            lbTel2.Text = "6"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" And stam3a.Text <> "troost" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "6" And uitgang2a.Text = "/" Then
            ' "/" is the literal text expected when the participle adds no ending letter. The
            ' shown verbs use it when the stem already ends in t or d: troost, red, arbeid, twist,
            ' haast.
            lbTel2.Text = "7"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "7" And pv1a.Text = "getroost" Then
            ' The last step of a verb jumps to the next multiple of ten (7 to 10), not to 8.
            lbTel2.Text = "10"
            ' The fixed text compared here is ge2, stam3a and uitgang2a joined, with "/" adding
            ' nothing: "ge" + "troost" gives "getroost". Every verb in both step rounds fits this,
            ' for example "ge" + "teken" + "d" = "getekend" and "ge" + "slip" + "t" = "geslipt".
            pv1a.BackColor = Color.LemonChiffon
            ' goed3 is shown only by a right pv1a in the two step rounds. The lbTel4 round never
            ' uses it.
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" And pv1a.Text <> "getroost" Then
            ' pv1a is compared with a whole word rather than a part. A wrong try leaves lbTel2 at
            ' "7", so only this box is read again and the six accepted boxes stay LemonChiffon.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "11" And stam1a.Text = "red" Then
            lbTel2.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" And stam1a.Text <> "red" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "12" And stam2a.Text = "red" Then
            lbTel2.Text = "13"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" And stam2a.Text <> "red" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "13" And uitgang1a.Text = "de" Then
            ' For "red" the past-tense ending is "de" rather than "te". Step 16 still expects "/"
            ' because this stem ends in d, so the participle is "gered".
            lbTel2.Text = "14"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "14" And ge2.Text = "ge" Then
            lbTel2.Text = "15"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "15" And stam3a.Text = "red" Then
            lbTel2.Text = "16"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" And stam3a.Text <> "red" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "16" And uitgang2a.Text = "/" Then
            ' This is the same "/" as at step 6 of troost. "ge" + "red" with nothing added gives
            ' the "gered" checked at step 17.
            lbTel2.Text = "17"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "17" And pv1a.Text = "gered" Then
            ' "17" jumps to "20", and the third verb waits at "21". Verb k uses the steps
            ' 10(k-1)+1 to 10(k-1)+7, so verb 3 uses 21 to 27.
            lbTel2.Text = "20"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" And pv1a.Text <> "gered" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "21" And stam1a.Text = "arbeid" Then
            ' Third verb, arbeid: stam1a, stam2a and stam3a expect "arbeid", uitgang1a "de" at
            ' step 23, uitgang2a "/" at step 26 and pv1a "gearbeid" at step 27.
            lbTel2.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" And stam1a.Text <> "arbeid" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "22" And stam2a.Text = "arbeid" Then
            lbTel2.Text = "23"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" And stam2a.Text <> "arbeid" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "23" And uitgang1a.Text = "de" Then
            lbTel2.Text = "24"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "24" And ge2.Text = "ge" Then
            lbTel2.Text = "25"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "25" And stam3a.Text = "arbeid" Then
            lbTel2.Text = "26"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" And stam3a.Text <> "arbeid" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "26" And uitgang2a.Text = "/" Then
            lbTel2.Text = "27"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "27" And pv1a.Text = "gearbeid" Then
            ' After gearbeid, lbTel2 holds "30", which no branch tests, and the fourth verb waits
            ' at "31".
            lbTel2.Text = "30"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" And pv1a.Text <> "gearbeid" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "31" And stam1a.Text = "twist" Then
            ' Fourth verb, twist, steps 31 to 37: "te" at step 33, "/" at step 36 since the stem
            ' ends in t, and "getwist" at step 37.
            lbTel2.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" And stam1a.Text <> "twist" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "32" And stam2a.Text = "twist" Then
            lbTel2.Text = "33"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" And stam2a.Text <> "twist" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "33" And uitgang1a.Text = "te" Then
            lbTel2.Text = "34"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "34" And ge2.Text = "ge" Then
            lbTel2.Text = "35"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "35" And stam3a.Text = "twist" Then
            lbTel2.Text = "36"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" And stam3a.Text <> "twist" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "36" And uitgang2a.Text = "/" Then
            ' "/" is accepted again, so "getwist" is "ge" + "twist" with no added letter.
            lbTel2.Text = "37"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "36" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "37" And pv1a.Text = "getwist" Then
            lbTel2.Text = "40"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" And pv1a.Text <> "getwist" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "41" And stam1a.Text = "haast" Then
            ' Fifth verb, haast, steps 41 to 47: "te", then "/", then "gehaast". It is the last of
            ' the five verbs in this round whose step 6 expects "/". The remaining five expect "d"
            ' or "t".
            lbTel2.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" And stam1a.Text <> "haast" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "42" And stam2a.Text = "haast" Then
            lbTel2.Text = "43"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" And stam2a.Text <> "haast" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "43" And uitgang1a.Text = "te" Then
            lbTel2.Text = "44"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "44" And ge2.Text = "ge" Then
            lbTel2.Text = "45"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "45" And stam3a.Text = "haast" Then
            lbTel2.Text = "46"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" And stam3a.Text <> "haast" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "46" And uitgang2a.Text = "/" Then
            lbTel2.Text = "47"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "47" And pv1a.Text = "gehaast" Then
            lbTel2.Text = "50"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" And pv1a.Text <> "gehaast" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "51" And stam1a.Text = "teken" Then
            ' Sixth verb, teken, steps 51 to 57. It is the first verb in this round whose step 6
            ' expects a letter: "d" at step 56, after "de" at step 53.
            lbTel2.Text = "52"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" And stam1a.Text <> "teken" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "52" And stam2a.Text = "teken" Then
            lbTel2.Text = "53"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" And stam2a.Text <> "teken" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "53" And uitgang1a.Text = "de" Then
            ' "de" is expected here, and the matching "d" follows at step 56.
            lbTel2.Text = "54"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "54" And ge2.Text = "ge" Then
            lbTel2.Text = "55"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "55" And stam3a.Text = "teken" Then
            lbTel2.Text = "56"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" And stam3a.Text <> "teken" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "56" And uitgang2a.Text = "d" Then
            ' For every shown verb this ending follows the past-tense ending in uitgang1a: "d"
            ' after "de", "t" after "te", and "/" when the stem already ends in t or d.
            lbTel2.Text = "57"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "56" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "57" And pv1a.Text = "getekend" Then
            ' "getekend" is "ge" + "teken" + "d". A right answer moves lbTel2 to "60", and the
            ' seventh verb waits at "61".
            lbTel2.Text = "60"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "57" And pv1a.Text <> "getekend" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "61" And stam1a.Text = "leg" Then
            ' Seventh verb, leg, steps 61 to 67: "de" at step 63, "d" at step 66, and "gelegd" at
            ' step 67.
            lbTel2.Text = "62"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" And stam1a.Text <> "leg" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "62" And stam2a.Text = "leg" Then
            lbTel2.Text = "63"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" And stam2a.Text <> "leg" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "63" And uitgang1a.Text = "de" Then
            lbTel2.Text = "64"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "64" And ge2.Text = "ge" Then
            lbTel2.Text = "65"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "65" And stam3a.Text = "leg" Then
            lbTel2.Text = "66"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" And stam3a.Text <> "leg" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "66" And uitgang2a.Text = "d" Then
            ' The "d" for leg matches the "de" accepted at step 63.
            lbTel2.Text = "67"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "66" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "67" And pv1a.Text = "gelegd" Then
            lbTel2.Text = "70"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "67" And pv1a.Text <> "gelegd" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "71" And stam1a.Text = "schaats" Then
            ' Eighth verb, schaats, steps 71 to 77: "te" at step 73 and "t" at step 76. That is
            ' the only "t" ending in the lbTel2 round. The participle is "geschaatst" = "ge" +
            ' "schaats" + "t".
            lbTel2.Text = "72"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" And stam1a.Text <> "schaats" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "72" And stam2a.Text = "schaats" Then
            lbTel2.Text = "73"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" And stam2a.Text <> "schaats" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "73" And uitgang1a.Text = "te" Then
            lbTel2.Text = "74"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "74" And ge2.Text = "ge" Then
            lbTel2.Text = "75"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "75" And stam3a.Text = "schaats" Then
            lbTel2.Text = "76"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "75" And stam3a.Text <> "schaats" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "76" And uitgang2a.Text = "t" Then
            ' Every other verb in this round expects "/" or "d" at step 6. Only schaats expects
            ' "t".
            lbTel2.Text = "77"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "76" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "77" And pv1a.Text = "geschaatst" Then
            lbTel2.Text = "80"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "77" And pv1a.Text <> "geschaatst" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "81" And stam1a.Text = "parkeer" Then
            ' Ninth verb, parkeer, steps 81 to 87: "de", then "d", giving "geparkeerd" at step 87.
            lbTel2.Text = "82"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "81" And stam1a.Text <> "parkeer" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "82" And stam2a.Text = "parkeer" Then
            lbTel2.Text = "83"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" And stam2a.Text <> "parkeer" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "83" And uitgang1a.Text = "de" Then
            lbTel2.Text = "84"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "84" And ge2.Text = "ge" Then
            lbTel2.Text = "85"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "85" And stam3a.Text = "parkeer" Then
            lbTel2.Text = "86"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "85" And stam3a.Text <> "parkeer" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "86" And uitgang2a.Text = "d" Then
            lbTel2.Text = "87"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "86" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "87" And pv1a.Text = "geparkeerd" Then
            ' "90" matches no branch, and the tenth verb waits at "91".
            lbTel2.Text = "90"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "87" And pv1a.Text <> "geparkeerd" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "91" And stam1a.Text = "geeuw" Then
            ' Tenth verb, geeuw, steps 91 to 97: "de" and "d", giving "gegeeuwd". The stem itself
            ' begins with "ge".
            lbTel2.Text = "92"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" And stam1a.Text <> "geeuw" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "92" And stam2a.Text = "geeuw" Then
            lbTel2.Text = "93"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" And stam2a.Text <> "geeuw" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "93" And uitgang1a.Text = "de" Then
            lbTel2.Text = "94"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "93" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "94" And ge2.Text = "ge" Then
            ' ge2 still expects only "ge" here. The stem's own leading "ge" belongs in stam1a,
            ' stam2a and stam3a, so "gegeeuwd" is "ge" + "geeuw" + "d".
            lbTel2.Text = "95"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "94" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "95" And stam3a.Text = "geeuw" Then
            lbTel2.Text = "96"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "95" And stam3a.Text <> "geeuw" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "96" And uitgang2a.Text = "d" Then
            lbTel2.Text = "97"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "96" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "97" And pv1a.Text = "gegeeuwd" Then
            ' "100" matches no lbTel2 branch, the same as 10 to 90. While lbTel2 holds it, every
            ' click falls through to the lbTel3 and lbTel4 checks.
            lbTel2.Text = "100"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "97" And pv1a.Text <> "gegeeuwd" Then
            ' A wrong "gegeeuwd" keeps lbTel2 at "97". While it stays there, the lbTel3 and lbTel4
            ' checks cannot run.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "1" And stam1a.Text = "slip" Then
            ' This block uses the same seven steps, boxes and step numbers as the lbTel2 block,
            ' with a second list of verbs. It is reached only when lbTel2 holds none of its step
            ' values.
            lbTel3.Text = "2"
            ' The lbTel3 verbs, in order, are slip, werk, nies, hoor, trouw, vonnis, volg, open,
            ' fop and klop. Their participles are the answers lbTel4 expects at steps "11-" to 20.
            stam1a.BackColor = Color.LemonChiffon
            ' This sits below all 140 lbTel2 branches, so it runs only when lbTel2 holds a value
            ' outside its 70 step values, such as "10" or "100".
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text <> "slip" Then
            ' As in the lbTel2 round, an empty stam1a fails here and is marked LightSkyBlue.
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "2" And stam2a.Text = "slip" Then
            lbTel3.Text = "3"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" And stam2a.Text <> "slip" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "3" And uitgang1a.Text = "te" Then
            lbTel3.Text = "4"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "4" And ge2.Text = "ge" Then
            lbTel3.Text = "5"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "5" And stam3a.Text = "slip" Then
            lbTel3.Text = "6"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" And stam3a.Text <> "slip" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "6" And uitgang2a.Text = "t" Then
            ' slip takes "t" at step 6, after "te" at step 3, and pv1a must then hold "geslipt" =
            ' "ge" + "slip" + "t".
            lbTel3.Text = "7"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "7" And pv1a.Text = "geslipt" Then
            ' "10" matches no lbTel3 branch, and the second verb waits at "11".
            lbTel3.Text = "10"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" And pv1a.Text <> "geslipt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "11" And stam1a.Text = "werk" Then
            ' Second verb, werk, steps 11 to 17: "te", then "t", giving "gewerkt".
            lbTel3.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" And stam1a.Text <> "werk" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "12" And stam2a.Text = "werk" Then
            lbTel3.Text = "13"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" And stam2a.Text <> "werk" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "13" And uitgang1a.Text = "te" Then
            lbTel3.Text = "14"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "14" And ge2.Text = "ge" Then
            lbTel3.Text = "15"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "15" And stam3a.Text = "werk" Then
            lbTel3.Text = "16"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" And stam3a.Text <> "werk" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "16" And uitgang2a.Text = "t" Then
            lbTel3.Text = "17"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "17" And pv1a.Text = "gewerkt" Then
            lbTel3.Text = "20"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" And pv1a.Text <> "gewerkt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "21" And stam1a.Text = "nies" Then
            ' Third verb, nies, steps 21 to 27. It expects "de" at step 23 and "d" at step 26, so
            ' the participle checked at step 27 is "geniesd".
            lbTel3.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" And stam1a.Text <> "nies" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "22" And stam2a.Text = "nies" Then
            lbTel3.Text = "23"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" And stam2a.Text <> "nies" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "23" And uitgang1a.Text = "de" Then
            lbTel3.Text = "24"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "24" And ge2.Text = "ge" Then
            lbTel3.Text = "25"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "25" And stam3a.Text = "nies" Then
            lbTel3.Text = "26"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" And stam3a.Text <> "nies" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "26" And uitgang2a.Text = "d" Then
            ' The "d" for nies follows the "de" accepted at step 23.
            lbTel3.Text = "27"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "27" And pv1a.Text = "geniesd" Then
            lbTel3.Text = "30"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" And pv1a.Text <> "geniesd" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "31" And stam1a.Text = "hoor" Then
            ' Fourth verb, hoor, steps 31 to 37: "de", then "d", giving "gehoord".
            lbTel3.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" And stam1a.Text <> "hoor" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "32" And stam2a.Text = "hoor" Then
            lbTel3.Text = "33"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" And stam2a.Text <> "hoor" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "33" And uitgang1a.Text = "de" Then
            lbTel3.Text = "34"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "34" And ge2.Text = "ge" Then
            lbTel3.Text = "35"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "35" And stam3a.Text = "hoor" Then
            lbTel3.Text = "36"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" And stam3a.Text <> "hoor" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "36" And uitgang2a.Text = "d" Then
            lbTel3.Text = "37"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "37" And pv1a.Text = "gehoord" Then
            lbTel3.Text = "40"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" And pv1a.Text <> "gehoord" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "41" And stam1a.Text = "trouw" Then
            ' Fifth verb, trouw, steps 41 to 47: "de", then "d", giving "getrouwd".
            lbTel3.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" And stam1a.Text <> "trouw" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "42" And stam2a.Text = "trouw" Then
            lbTel3.Text = "43"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" And stam2a.Text <> "trouw" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "43" And uitgang1a.Text = "de" Then
            lbTel3.Text = "44"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "44" And ge2.Text = "ge" Then
            lbTel3.Text = "45"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "45" And stam3a.Text = "trouw" Then
            lbTel3.Text = "46"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" And stam3a.Text <> "trouw" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "46" And uitgang2a.Text = "d" Then
            lbTel3.Text = "47"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "47" And pv1a.Text = "getrouwd" Then
            lbTel3.Text = "50"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" And pv1a.Text <> "getrouwd" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "51" And stam1a.Text = "vonnis" Then
            ' Sixth verb, vonnis, steps 51 to 57: "te" at step 53 and "t" at step 56, giving
            ' "gevonnist" = "ge" + "vonnis" + "t".
            lbTel3.Text = "52"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" And stam1a.Text <> "vonnis" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "52" And stam2a.Text = "vonnis" Then
            lbTel3.Text = "53"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" And stam2a.Text <> "vonnis" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "53" And uitgang1a.Text = "te" Then
            lbTel3.Text = "54"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "54" And ge2.Text = "ge" Then
            lbTel3.Text = "55"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "55" And stam3a.Text = "vonnis" Then
            lbTel3.Text = "56"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "55" And stam3a.Text <> "vonnis" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "56" And uitgang2a.Text = "t" Then
            ' "t" is expected here because step 53 accepted "te" for this verb.
            lbTel3.Text = "57"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "56" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "57" And pv1a.Text = "gevonnist" Then
            lbTel3.Text = "60"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "57" And pv1a.Text <> "gevonnist" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "61" And stam1a.Text = "volg" Then
            ' Seventh verb, volg, steps 61 to 67: "de", then "d", giving "gevolgd".
            lbTel3.Text = "62"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" And stam1a.Text <> "volg" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "62" And stam2a.Text = "volg" Then
            lbTel3.Text = "63"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" And stam2a.Text <> "volg" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "63" And uitgang1a.Text = "de" Then
            lbTel3.Text = "64"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "64" And ge2.Text = "ge" Then
            lbTel3.Text = "65"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "65" And stam3a.Text = "volg" Then
            lbTel3.Text = "66"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" And stam3a.Text <> "volg" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "66" And uitgang2a.Text = "d" Then
            lbTel3.Text = "67"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "66" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "67" And pv1a.Text = "gevolgd" Then
            lbTel3.Text = "70"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "67" And pv1a.Text <> "gevolgd" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "71" And stam1a.Text = "open" Then
            ' Eighth verb, open, steps 71 to 77: "de", then "d", giving "geopend".
            lbTel3.Text = "72"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" And stam1a.Text <> "open" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "72" And stam2a.Text = "open" Then
            lbTel3.Text = "73"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "72" And stam2a.Text <> "open" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "73" And uitgang1a.Text = "de" Then
            lbTel3.Text = "74"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "73" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "74" And ge2.Text = "ge" Then
            lbTel3.Text = "75"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "75" And stam3a.Text = "open" Then
            lbTel3.Text = "76"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "75" And stam3a.Text <> "open" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "76" And uitgang2a.Text = "d" Then
            lbTel3.Text = "77"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "76" And uitgang2a.Text <> "d" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "77" And pv1a.Text = "geopend" Then
            lbTel3.Text = "80"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "77" And pv1a.Text <> "geopend" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "81" And stam1a.Text = "fop" Then
            ' Ninth verb, fop, steps 81 to 87: "te", then "t", giving "gefopt".
            lbTel3.Text = "82"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" And stam1a.Text <> "fop" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "82" And stam2a.Text = "fop" Then
            lbTel3.Text = "83"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "82" And stam2a.Text <> "fop" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "83" And uitgang1a.Text = "te" Then
            lbTel3.Text = "84"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "84" And ge2.Text = "ge" Then
            lbTel3.Text = "85"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "84" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "85" And stam3a.Text = "fop" Then
            lbTel3.Text = "86"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "85" And stam3a.Text <> "fop" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "86" And uitgang2a.Text = "t" Then
            lbTel3.Text = "87"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "86" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "87" And pv1a.Text = "gefopt" Then
            lbTel3.Text = "90"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "87" And pv1a.Text <> "gefopt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "91" And stam1a.Text = "klop" Then
            ' Tenth verb, klop, steps 91 to 97: "te", then "t", giving "geklopt".
            lbTel3.Text = "92"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "91" And stam1a.Text <> "klop" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "92" And stam2a.Text = "klop" Then
            lbTel3.Text = "93"
            stam2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "92" And stam2a.Text <> "klop" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "93" And uitgang1a.Text = "te" Then
            lbTel3.Text = "94"
            uitgang1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "93" And uitgang1a.Text <> "te" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "94" And ge2.Text = "ge" Then
            lbTel3.Text = "95"
            ge2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "94" And ge2.Text <> "ge" Then
            ge2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "95" And stam3a.Text = "klop" Then
            lbTel3.Text = "96"
            stam3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "95" And stam3a.Text <> "klop" Then
            stam3a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "96" And uitgang2a.Text = "t" Then
            ' No verb in the lbTel3 round expects "/" at step 6. Each expects "t" or "d".
            lbTel3.Text = "97"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "96" And uitgang2a.Text <> "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "97" And pv1a.Text = "geklopt" Then
            ' "100" matches no lbTel3 branch. While lbTel3 holds it or another multiple of ten,
            ' clicks fall through to the lbTel4 checks.
            lbTel3.Text = "100"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "97" And pv1a.Text <> "geklopt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "1" And tb1.Text = "getroost" Then
            ' This round uses one box per verb, tb1 to tb10, each holding the full participle.
            ' Step n checks box tb n, and a right answer moves the counter one step on.
            lbTel4.Text = "2"
            ' This round runs only when neither lbTel2 nor lbTel3 holds one of its step values.
            ' Right answers here do not recolour the tb box, so a box turned LightSkyBlue by an
            ' earlier wrong try keeps that colour after it is corrected.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1.Text <> "getroost" And tb1.Text <> "" Then
            ' The wrong branch also requires a non-empty box. An empty box is therefore neither
            ' accepted nor marked wrong, and the click changes nothing except starting the timer.
            pv1.Text = "ge"
            ' The feedback splits the expected participle over pv1, pv2 and pv3: "ge", the stem,
            ' and an ending. Read together here they give "getroost".
            pv2.Text = "troost"
            ' pv3 is empty for the five verbs whose step rounds expect "/" (troost, red, arbeid,
            ' twist, haast). Its position is not changed for steps 1 to 5. From step 6 on, every
            ' wrong branch moves pv3 before setting its text.
            pv3.Text = ""
            ' Only the checked box is recoloured. lbTel4 stays at "1", so tb1 is read again on the
            ' next click.
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" And tb2.Text = "gered" Then
            lbTel4.Text = "3"
            ' goed1 and goed2 alternate by step: odd steps 1 to 9 show goed1, and even steps 2 to
            ' 10 show goed2.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text <> "gered" And tb2.Text <> "" Then
            ' Worked for step 2: a wrong non-empty tb2 shows "ge", "red" and an empty pv3, which
            ' read together give "gered".
            pv1.Text = "ge"
            pv2.Text = "red"
            pv3.Text = ""
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "3" And tb3.Text = "gearbeid" Then
            lbTel4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text <> "gearbeid" And tb3.Text <> "" Then
            pv1.Text = "ge"
            pv2.Text = "arbeid"
            pv3.Text = ""
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "4" And tb4.Text = "getwist" Then
            lbTel4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text <> "getwist" And tb4.Text <> "" Then
            ' For twist the split is "ge" and "twist" with an empty pv3, giving "getwist".
            pv1.Text = "ge"
            pv2.Text = "twist"
            pv3.Text = ""
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" And tb5.Text = "gehaast" Then
            lbTel4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text <> "gehaast" And tb5.Text <> "" Then
            ' Step 5 is the last wrong branch that leaves pv3 empty and unmoved.
            pv1.Text = "ge"
            pv2.Text = "haast"
            pv3.Text = ""
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "6" And tb6.Text = "getekend" Then
            lbTel4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text <> "getekend" And tb6.Text <> "" Then
            ' pv3 is moved so the ending sits right after the stem in pv2. The x value grows with
            ' the stem's length, for example 95 for "leg", 126 for "teken" and 155 for "schaats";
            ' y is 5 for every verb.
            pv3.Location = New Point(126, 5)
            ' Step 6 is the first wrong branch with a non-empty pv3: "ge", "teken", "d".
            pv1.Text = "ge"
            pv2.Text = "teken"
            pv3.Text = "d"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "7" And tb7.Text = "gelegd" Then
            lbTel4.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text <> "gelegd" And tb7.Text <> "" Then
            ' leg is the shortest stem in this round and gets the smallest x, 95. fop in round two
            ' gets 99.
            pv3.Location = New Point(95, 5)
            pv1.Text = "ge"
            pv2.Text = "leg"
            pv3.Text = "d"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "8" And tb8.Text = "geschaatst" Then
            lbTel4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text <> "geschaatst" And tb8.Text <> "" Then
            ' For schaats, pv3 shows "t", matching the step-76 ending of the lbTel2 round, at x =
            ' 155.
            pv3.Location = New Point(155, 5)
            pv1.Text = "ge"
            pv2.Text = "schaats"
            pv3.Text = "t"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "9" And tb9.Text = "geparkeerd" Then
            lbTel4.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text <> "geparkeerd" And tb9.Text <> "" Then
            ' parkeer and sneeuw at step 10 both use x = 156, although "sneeuw" has one letter
            ' fewer.
            pv3.Location = New Point(156, 5)
            pv1.Text = "ge"
            pv2.Text = "parkeer"
            pv3.Text = "d"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "10" And tb10.Text = "gesneeuwd" Then
            ' "11" is written here, but the first step of round two tests "11-". After tb10 is
            ' right, no lbTel4 branch matches, and the round continues only once lbTel4 holds
            ' "11-".
            lbTel4.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text <> "gesneeuwd" And tb10.Text <> "" Then
            ' The x value is not a fixed amount per letter. The four-letter stems alone range from
            ' 109 (volg) to 120 (werk, open).
            pv3.Location = New Point(156, 5)
            pv1.Text = "ge"
            pv2.Text = "sneeuw"
            pv3.Text = "d"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "11-" And tb1.Text = "geslipt" Then
            lbTel4.Text = "12"
            ' "11-" shows goed2, as step 12 does. From step 13 on, odd steps show goed1 and even
            ' steps show goed2.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text <> "geslipt" And tb1.Text <> "" Then
            ' Round two starts again at tb1. The split for slip is "ge", "slip", "t" with pv3 at x
            ' = 102.
            pv3.Location = New Point(102, 5)
            pv1.Text = "ge"
            pv2.Text = "slip"
            pv3.Text = "t"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "12" And tb2.Text = "gewerkt" Then
            ' Steps 12 to 20 check the second list of verbs and reuse the same boxes: step n
            ' checks tb(n - 10), so step 12 uses tb2 and step 20 uses tb10.
            lbTel4.Text = "13"
            ' This is the second goed2 in a row after "11-". The alternation resumes at step 13.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text <> "gewerkt" And tb2.Text <> "" Then
            ' werk and open at step 18 share x = 120 for pv3.
            pv3.Location = New Point(120, 5)
            pv1.Text = "ge"
            pv2.Text = "werk"
            pv3.Text = "t"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "13" And tb3.Text = "geniesd" Then
            lbTel4.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text <> "geniesd" And tb3.Text <> "" Then
            ' For nies the split is "ge", "nies", "d", matching the "geniesd" of the lbTel3 round,
            ' with pv3 at x = 111.
            pv3.Location = New Point(111, 5)
            pv1.Text = "ge"
            pv2.Text = "nies"
            pv3.Text = "d"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "14" And tb4.Text = "gehoord" Then
            lbTel4.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text <> "gehoord" And tb4.Text <> "" Then
            ' hoor puts pv3 at x = 118, so "ge" + "hoor" + "d" reads as "gehoord".
            pv3.Location = New Point(118, 5)
            pv1.Text = "ge"
            pv2.Text = "hoor"
            pv3.Text = "d"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "15" And tb5.Text = "getrouwd" Then
            lbTel4.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text <> "getrouwd" And tb5.Text <> "" Then
            ' trouw is five letters and gets x = 131, the same length as "teken", which gets 126.
            pv3.Location = New Point(131, 5)
            pv1.Text = "ge"
            pv2.Text = "trouw"
            pv3.Text = "d"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "16" And tb6.Text = "gevonnist" Then
            lbTel4.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text <> "gevonnist" And tb6.Text <> "" Then
            ' vonnis is the longest stem of round two and gets the largest x there, 138.
            pv3.Location = New Point(138, 5)
            pv1.Text = "ge"
            pv2.Text = "vonnis"
            pv3.Text = "t"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "17" And tb7.Text = "gevolgd" Then
            lbTel4.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text <> "gevolgd" And tb7.Text <> "" Then
            ' volg has the smallest x of the four-letter stems, 109.
            pv3.Location = New Point(109, 5)
            pv1.Text = "ge"
            pv2.Text = "volg"
            pv3.Text = "d"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "18" And tb8.Text = "geopend" Then
            lbTel4.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text <> "geopend" And tb8.Text <> "" Then
            ' open shares x = 120 with werk, with "d" instead of "t" as the ending.
            pv3.Location = New Point(120, 5)
            pv1.Text = "ge"
            pv2.Text = "open"
            pv3.Text = "d"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "19" And tb9.Text = "gefopt" Then
            lbTel4.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text <> "gefopt" And tb9.Text <> "" Then
            ' fop is the shortest stem of round two, at x = 99.
            pv3.Location = New Point(99, 5)
            pv1.Text = "ge"
            pv2.Text = "fop"
            pv3.Text = "t"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "20" And tb10.Text = "geklopt" Then
            ' "21" matches no branch, so once tb10 is right, further clicks change nothing except
            ' starting the timer.
            lbTel4.Text = "21"
            ' The last right answer shows goed2, not goed3. goed3 is used only by the step rounds.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text <> "geklopt" And tb10.Text <> "" Then
            ' klop puts pv3 at x = 112, so the feedback reads "ge" + "klop" + "t" = "geklopt".
            pv3.Location = New Point(112, 5)
            pv1.Text = "ge"
            pv2.Text = "klop"
            pv3.Text = "t"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub
End Class
