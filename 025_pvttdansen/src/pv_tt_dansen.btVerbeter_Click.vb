' Checks a learner's verb analysis one field per press of btVerbeter, using the texts of three
' labels, lbTel2, lbTel3 and lbTel4, as step counters. lbTel2 and lbTel3 each walk ten sentence
' sets of five steps over stam1a, uitgang1a, stam2a, uitgang2a and pv1a, and compare the typed
' text with a fixed word. lbTel4 then walks twenty whole finite verbs in tb1 to tb10. A correct
' answer advances its counter and colours the box; a wrong one colours it LightSkyBlue and leaves
' the counter as it is, and an lbTel4 mistake also fills pv1 to pv3 with the verb split into
' parts. The counters are tried in the order lbTel2, lbTel3, lbTel4, and the opening step of every
' set after the first matches only a dash-suffixed value, which this method never writes.
Partial Public Class pv_tt_dansen
    Inherits Form

    'verbetering tel 2
    Private Sub btVerbeter_Click(sender As System.Object, e As System.EventArgs) Handles btVerbeter.Click

        ' Each press checks one step only, because this is a single If/ElseIf chain and the first
        ' matching branch wins. The lbTel2 branches are tested before lbTel3, and lbTel3 before
        ' lbTel4. A later counter's step is reached only while every earlier counter holds a value
        ' none of its branches handle. Timer80 is enabled on every press, before any check and
        ' whatever the outcome, including presses that match no branch at all.
        Timer80.Enabled = True


        '''''''''''''''''zinstelsel 1''''''''''''''''''''''''''''''''''
        If lbTel2.Text = "1" And stam1a.Text = "werk" Then
            ' The counters are label texts compared as strings, not numbers. A correct answer
            ' moves the counter on by one, so the next press checks the next field. In each
            ' sentence set the order is stem 1, ending 1, stem 2, ending 2, finite verb. Set k
            ' starts at (k-1)*5+1 and its last step writes k*5+1; for example set 2 runs from "6-"
            ' to "10" and writes "11".
            lbTel2.Text = "2"
            ' LemonChiffon marks a correct stam, uitgang or pv1a answer and LightSkyBlue a wrong
            ' one. Nothing in this method sets a box back to another colour, so a corrected box
            ' keeps LemonChiffon after the counter moves on.
            stam1a.BackColor = Color.LemonChiffon
            ' goed1 marks a correct stem, goed2 a correct ending and goed3 a correct finite verb.
            ' goedx is shown together with each of them.
            goed1.Visible = True
            ' goedx appears with every correct mark and foutx with every wrong one, and this
            ' method never hides either. After one right and one wrong answer both are visible
            ' together. A correct run through set 1 takes five presses, moving lbTel2 "1" to "2",
            ' "2" to "3", "3" to "4", "4" to "5" and "5" to "6".
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" And Not stam1a.Text = "werk" Then
            ' A wrong answer leaves lbTel2 unchanged, so the next press checks this same field
            ' again. Together with the branch above, this covers every text for this counter
            ' value. An empty box therefore counts as wrong here, and so does any extra space,
            ' since nothing is trimmed before the comparison.
            stam1a.BackColor = Color.LightSkyBlue
            ' Every wrong answer shows fout1 and foutx, whichever field was checked, so the marks
            ' do not tell stem, ending and finite verb apart.
            fout1.Visible = True
            ' And evaluates both operands, which does no harm here because each one is a plain
            ' text comparison. Comparison binds tighter than Not, so Not stam1a.Text = "werk" is
            ' true for any text other than "werk".
            foutx.Visible = True


        ElseIf lbTel2.Text = "2" And uitgang1a.Text = "t" Then
            ' Set 1 uses the ending "t": "werk" + "t" is the finite verb checked at step "5".
            lbTel2.Text = "3"
            ' If the ending was wrong on an earlier press, this repaints the LightSkyBlue from
            ' that press, so the box shows only the latest result.
            uitgang1a.BackColor = Color.LemonChiffon
            ' goed2 marks an ending step. In every lbTel2 and lbTel3 set the stem steps show
            ' goed1, the ending steps goed2 and the last step goed3, so a correct set shows goed1,
            ' goed2, goed1, goed2, goed3 in turn.
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" And Not uitgang1a.Text = "t" Then
            ' A wrong ending keeps lbTel2 at "2", so the next press checks uitgang1a again and
            ' does not look at stam1a, which was already accepted.
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "3" And stam2a.Text = "werk" Then
            ' The second sentence uses the same verb. In every set, stem 2 and ending 2 expect the
            ' same text as stem 1 and ending 1.
            lbTel2.Text = "4"
            ' stam2a is a separate box from stam1a, so the learner types the stem a second time.
            ' An accepted stam1a does not carry over, and stam2a is not checked until lbTel2
            ' reaches "3".
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" And Not stam2a.Text = "werk" Then
            ' Step "3" can only be reached once the stem and ending of the first sentence were
            ' both accepted, because lbTel2 rises by one per correct answer from "1".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "4" And uitgang2a.Text = "t" Then
            ' After this step lbTel2 reads "5", so the next press checks pv1a against the whole
            ' verb "werkt".
            lbTel2.Text = "5"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" And Not uitgang2a.Text = "t" Then
            ' uitgang2a is compared with the same "t" as uitgang1a two steps earlier. Each box is
            ' judged only on its own step, so a correct uitgang1a does not excuse a wrong
            ' uitgang2a.
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "5" And pv1a.Text = "werkt" Then
            ' This is the last step of set 1, where "werk" plus "t" gives "werkt". The "6" written
            ' here matches no lbTel2 branch, because set 2 starts at "6-". Until lbTel2 reads
            ' "6-", presses fall through to the lbTel3 and lbTel4 branches.
            lbTel2.Text = "6"
            ' pv1a is the finite-verb box for every set of both lbTel2 and lbTel3. Each step 5
            ' compares it with that set's word, for example "werkt" at "5" and "leren" at "10".
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "5" And Not pv1a.Text = "werkt" Then
            ' A wrong pv1a keeps lbTel2 at "5", so set 1 cannot end until pv1a holds exactly
            ' "werkt", and every press until then is decided in these two branches.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '''''''''''''''''zinstelsel 2''''''''''''''''''''''''''''''''''''''''''
        ElseIf lbTel2.Text = "6-" And stam1a.Text = "leer" Then
            ' Steps that open a set match a counter with a trailing dash, so the plain value
            ' written at the end of the previous set cannot start the next set by itself. Keep the
            ' dash when adding or moving a set, or the set boundaries stop lining up.
            lbTel2.Text = "7"
            ' Set 2 checks stam1a again. This method does not empty that box, so if it still holds
            ' "werk" from set 1, the check against "leer" fails and the box is marked
            ' LightSkyBlue.
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "6-" And Not stam1a.Text = "leer" Then
            ' The opening value of set k is (k-1)*5+1 with a dash added: "6-" for set 2, "11-" for
            ' set 3 and so on up to "46-" for set 10.
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "7" And uitgang1a.Text = "en" Then
            ' Set 2 uses the ending "en" in both sentences; uitgang1a is checked here at "7" and
            ' uitgang2a at "9".
            lbTel2.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "7" And Not uitgang1a.Text = "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "8" And stam2a.Text = "leer" Then
            ' The second stem is checked two steps after the opening value, so in set 2 ("6-") it
            ' comes at "8" and the second ending at "9".
            lbTel2.Text = "9"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "8" And Not stam2a.Text = "leer" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "9" And uitgang2a.Text = "en" Then
            lbTel2.Text = "10"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "9" And Not uitgang2a.Text = "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "10" And pv1a.Text = "leren" Then
            ' The finite verb is checked as a whole word, not built from the two earlier answers.
            ' "leer" plus "en" would give "leeren", but "leren" is expected. The lbTel4 branches
            ' show this stem as "le(e)r".
            lbTel2.Text = "11"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "10" And Not pv1a.Text = "leren" Then
            ' A learner who joins the two accepted parts and types "leeren" lands here, and lbTel2
            ' stays at "10" until pv1a reads "leren".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '''''''''''''''''''''zinstelsel 3'''''''''''''''''''''''''''''''''
        ElseIf lbTel2.Text = "11-" And stam1a.Text = "denk" Then
            ' Set 3 opens at "11-", which is 2*5+1 with the dash added.
            lbTel2.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "11-" And Not stam1a.Text = "denk" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "12" And uitgang1a.Text = "/" Then
            ' An ending of "/" means the verb takes no ending here. The pupil has to type the
            ' slash itself, and an empty box counts as wrong. The finite verb checked two steps on
            ' is the bare stem.
            lbTel2.Text = "13"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "12" And Not uitgang1a.Text = "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "13" And stam2a.Text = "denk" Then
            lbTel2.Text = "14"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "13" And Not stam2a.Text = "denk" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "14" And uitgang2a.Text = "/" Then
            ' uitgang2a also expects "/", so both sentences of set 3 are answered with no ending.
            lbTel2.Text = "15"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "14" And Not uitgang2a.Text = "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "15" And pv1a.Text = "Denk" Then
            ' The expected finite verb is "Denk" with a capital, unlike the stem "denk" checked
            ' earlier, and it must match exactly as written. The same holds for "Luistert",
            ' "Rekenen", "Vertrekken" and "Verzamel" further on.
            lbTel2.Text = "16"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "15" And Not pv1a.Text = "Denk" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '''''''''''''''''''''zinstelsel 4'''''''''''''''''''''''''''''
        ElseIf lbTel2.Text = "16-" And stam1a.Text = "krijg" Then
            ' Set 4 opens at "16-" (3*5+1) and, like set 3, expects the "/" ending in both
            ' sentences.
            lbTel2.Text = "17"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "16-" And Not stam1a.Text = "krijg" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "17" And uitgang1a.Text = "/" Then
            lbTel2.Text = "18"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "17" And Not uitgang1a.Text = "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "18" And stam2a.Text = "krijg" Then
            lbTel2.Text = "19"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "18" And Not stam2a.Text = "krijg" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "19" And uitgang2a.Text = "/" Then
            ' This is the fourth step of set 4, so it writes "20", and pv1a is the only field of
            ' the set still to be checked.
            lbTel2.Text = "20"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "19" And Not uitgang2a.Text = "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "20" And pv1a.Text = "krijg" Then
            ' "krijg" plus the "/" ending is the finite verb "krijg".
            lbTel2.Text = "21"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "20" And Not pv1a.Text = "krijg" Then
            ' pv1a is not compared with anything until lbTel2 reaches "20", so typing "krijg"
            ' there earlier does not change the counter; only a press at this step can accept it.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '''''''''''''''''''''zinstelsel 5'''''''''''''''''''''''''''''''''
        ElseIf lbTel2.Text = "21-" And stam1a.Text = "juich" Then
            ' Set 5 opens at "21-" (4*5+1) and expects the ending "en" in both sentences.
            lbTel2.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "21-" And Not stam1a.Text = "juich" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "22" And uitgang1a.Text = "en" Then
            lbTel2.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "22" And Not uitgang1a.Text = "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "23" And stam2a.Text = "juich" Then
            lbTel2.Text = "24"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "23" And Not stam2a.Text = "juich" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "24" And uitgang2a.Text = "en" Then
            ' Step "24" is set 5's second ending. A correct answer moves lbTel2 to "25", ready for
            ' pv1a.
            lbTel2.Text = "25"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "24" And Not uitgang2a.Text = "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "25" And pv1a.Text = "juichen" Then
            ' "juich" + "en" joined give "juichen", the expected finite verb, so in this set the
            ' three accepted answers fit together letter for letter.
            lbTel2.Text = "26"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "25" And Not pv1a.Text = "juichen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '''''''''''''''''''zinstelsel 6''''''''''''''''''''''''''''''
        ElseIf lbTel2.Text = "26-" And stam1a.Text = "huil" Then
            ' Set 6 opens at "26-" (5*5+1) and uses the ending "t", as set 1 does.
            lbTel2.Text = "27"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "26-" And Not stam1a.Text = "huil" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "27" And uitgang1a.Text = "t" Then
            lbTel2.Text = "28"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "27" And Not uitgang1a.Text = "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "28" And stam2a.Text = "huil" Then
            lbTel2.Text = "29"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "28" And Not stam2a.Text = "huil" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "29" And uitgang2a.Text = "t" Then
            lbTel2.Text = "30"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "29" And Not uitgang2a.Text = "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "30" And pv1a.Text = "huilt" Then
            ' "huil" + "t" = "huilt". The counter then reads "30" before and "31" after this step,
            ' and no lbTel2 branch handles "31" until it reads "31-".
            lbTel2.Text = "31"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "30" And Not pv1a.Text = "huilt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '''''''''''''''''''zinstelsel 7''''''''''''''''''''''''''''''
        ElseIf lbTel2.Text = "31-" And stam1a.Text = "zing" Then
            ' Set 7 opens at "31-" (6*5+1); "zing" + "t" gives the "zingt" checked at "35".
            lbTel2.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "31-" And Not stam1a.Text = "zing" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "32" And uitgang1a.Text = "t" Then
            lbTel2.Text = "33"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "32" And Not uitgang1a.Text = "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "33" And stam2a.Text = "zing" Then
            lbTel2.Text = "34"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "33" And Not stam2a.Text = "zing" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "34" And uitgang2a.Text = "t" Then
            lbTel2.Text = "35"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "34" And Not uitgang2a.Text = "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "35" And pv1a.Text = "zingt" Then
            lbTel2.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "35" And Not pv1a.Text = "zingt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            'zinstelsel 8'''''''''''''''''''''''''''''''''''''''
        ElseIf lbTel2.Text = "36-" And stam1a.Text = "klets" Then
            ' Set 8 opens at "36-" (7*5+1). The stem "klets" already ends in s, and the ending "t"
            ' is still required: "klets" + "t" = "kletst".
            lbTel2.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "36-" And Not stam1a.Text = "klets" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "37" And uitgang1a.Text = "t" Then
            lbTel2.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "37" And Not uitgang1a.Text = "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "38" And stam2a.Text = "klets" Then
            lbTel2.Text = "39"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "38" And Not stam2a.Text = "klets" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "39" And uitgang2a.Text = "t" Then
            lbTel2.Text = "40"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "39" And Not uitgang2a.Text = "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "40" And pv1a.Text = "kletst" Then
            lbTel2.Text = "41"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "40" And Not pv1a.Text = "kletst" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '''''''''''''''''''zinstelsel 9''''''''''''''''''''''''''''
        ElseIf lbTel2.Text = "41-" And stam1a.Text = "sneeuw" Then
            ' Set 9 opens at "41-" (8*5+1), with the stem "sneeuw" and the ending "t".
            lbTel2.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "41-" And Not stam1a.Text = "sneeuw" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "42" And uitgang1a.Text = "t" Then
            lbTel2.Text = "43"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "42" And Not uitgang1a.Text = "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "43" And stam2a.Text = "sneeuw" Then
            lbTel2.Text = "44"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "43" And Not stam2a.Text = "sneeuw" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "44" And uitgang2a.Text = "t" Then
            lbTel2.Text = "45"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "44" And Not uitgang2a.Text = "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "45" And pv1a.Text = "sneeuwt" Then
            ' "sneeuw" + "t" = "sneeuwt". lbTel2 then reads "46", which differs from set 10's
            ' opening value "46-" only by the dash.
            lbTel2.Text = "46"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "45" And Not pv1a.Text = "sneeuwt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '''''''''''''''''zinstelsel 10'''''''''''''''''''''''''''''''''''''
        ElseIf lbTel2.Text = "46-" And stam1a.Text = "luister" Then
            ' Set 10 opens at "46-" (9*5+1), with the stem "luister" and the ending "t".
            lbTel2.Text = "47"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "46-" And Not stam1a.Text = "luister" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "47" And uitgang1a.Text = "t" Then
            lbTel2.Text = "48"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "47" And Not uitgang1a.Text = "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "48" And stam2a.Text = "luister" Then
            lbTel2.Text = "49"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "48" And Not stam2a.Text = "luister" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "49" And uitgang2a.Text = "t" Then
            ' A correct second ending moves lbTel2 to "50", its last step.
            lbTel2.Text = "50"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "49" And Not uitgang2a.Text = "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel2.Text = "50" And pv1a.Text = "Luistert" Then
            ' This is the last lbTel2 step. The "51" written here matches no lbTel2 branch, so
            ' every later press passes on to the lbTel3 branches.
            lbTel2.Text = "51"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "50" And Not pv1a.Text = "Luistert" Then
            ' A wrong finite verb keeps lbTel2 at "50". Every press then checks pv1a again, and
            ' the lbTel3 and lbTel4 branches cannot be reached while this counter matches.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '''''''''''''verbtering tel 3""""""""""""''''''''''''''''''''''

            '''''''''''''''''zinstelsel 1''''''''''''''''''''''''''''''''''
        ElseIf lbTel3.Text = "1" And stam1a.Text = "open" Then
            ' The lbTel3 steps repeat the lbTel2 pattern with other verbs and the same fields
            ' stam1a, uitgang1a, stam2a, uitgang2a and pv1a. They run only when lbTel2 holds a
            ' value none of its branches handle, such as "51", or a plain "6" between two sets.
            lbTel3.Text = "2"
            ' lbTel3's set 1 starts at a plain "1", like lbTel2's, so it runs as soon as lbTel2
            ' holds a value none of its branches match. For example, with lbTel2 at "6" and lbTel3
            ' at "1", a stam1a of "leer" is checked against "open" here and marked wrong.
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" And Not stam1a.Text = "open" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "2" And uitgang1a.Text = "en" Then
            ' Set 1 of lbTel3 expects "en" in both endings; they are checked at "2" and "4".
            lbTel3.Text = "3"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" And Not uitgang1a.Text = "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "3" And stam2a.Text = "open" Then
            lbTel3.Text = "4"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" And Not stam2a.Text = "open" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "4" And uitgang2a.Text = "en" Then
            lbTel3.Text = "5"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" And Not uitgang2a.Text = "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "5" And pv1a.Text = "openen" Then
            ' Here stem plus ending joined directly give the checked word: "open" + "en" =
            ' "openen".
            lbTel3.Text = "6"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "5" And Not pv1a.Text = "openen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '''''''''''''''''''zinstelsel 2''''''''''''''''''''''''''''''''
        ElseIf lbTel3.Text = "6-" And stam1a.Text = "reken" Then
            ' lbTel3's sets open at the same dashed values as lbTel2's, "6-" for set 2 up to "46-"
            ' for set 10, so the (k-1)*5+1 rule holds for both counters.
            lbTel3.Text = "7"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "6-" And Not stam1a.Text = "reken" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "7" And uitgang1a.Text = "en" Then
            lbTel3.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "7" And Not uitgang1a.Text = "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "8" And stam2a.Text = "reken" Then
            lbTel3.Text = "9"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "8" And Not stam2a.Text = "reken" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "9" And uitgang2a.Text = "en" Then
            lbTel3.Text = "10"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "9" And Not uitgang2a.Text = "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "10" And pv1a.Text = "Rekenen" Then
            ' The expected word is "Rekenen" with a capital, while stam1a and stam2a take "reken";
            ' "reken" + "en" joined is "rekenen", which differs from it in the case of its first
            ' letter.
            lbTel3.Text = "11"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "10" And Not pv1a.Text = "Rekenen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            'zinstelsel 3'''''''''''''''''''''''''''''''''''''''
        ElseIf lbTel3.Text = "11-" And stam1a.Text = "babbel" Then
            ' Set 3 of lbTel3 opens at "11-", with the stem "babbel" and the ending "t".
            lbTel3.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "11-" And Not stam1a.Text = "babbel" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "12" And uitgang1a.Text = "t" Then
            lbTel3.Text = "13"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "12" And Not uitgang1a.Text = "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "13" And stam2a.Text = "babbel" Then
            lbTel3.Text = "14"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "13" And Not stam2a.Text = "babbel" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "14" And uitgang2a.Text = "t" Then
            lbTel3.Text = "15"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "14" And Not uitgang2a.Text = "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "15" And pv1a.Text = "babbelt" Then
            ' "babbel" + "t" = "babbelt", written in lower case here, while the hint in the
            ' word-label handlers starts with a capital.
            lbTel3.Text = "16"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "15" And Not pv1a.Text = "babbelt" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            'zinstelsel 4''''''''''''''''''''''''''''''''''''''
        ElseIf lbTel3.Text = "16-" And stam1a.Text = "wandel" Then
            ' Set 4 opens at "16-". "wandel" takes the "/" ending in both sentences, like "denk"
            ' and "krijg" in the lbTel2 sets.
            lbTel3.Text = "17"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "16-" And Not stam1a.Text = "wandel" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "17" And uitgang1a.Text = "/" Then
            lbTel3.Text = "18"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "17" And Not uitgang1a.Text = "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "18" And stam2a.Text = "wandel" Then
            lbTel3.Text = "19"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "18" And Not stam2a.Text = "wandel" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "19" And uitgang2a.Text = "/" Then
            lbTel3.Text = "20"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "19" And Not uitgang2a.Text = "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "20" And pv1a.Text = "wandel" Then
            ' "wandel" with the "/" ending is itself the finite verb "wandel".
            lbTel3.Text = "21"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "20" And Not pv1a.Text = "wandel" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            'zinstelsel 5''''''''''''''''''''''''''''''
        ElseIf lbTel3.Text = "21-" And stam1a.Text = "regen" Then
            ' Set 5 opens at "21-", with the stem "regen" and the ending "t", which give the
            ' "regent" checked at "25".
            lbTel3.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "21-" And Not stam1a.Text = "regen" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "22" And uitgang1a.Text = "t" Then
            lbTel3.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "22" And Not uitgang1a.Text = "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "23" And stam2a.Text = "regen" Then
            lbTel3.Text = "24"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "23" And Not stam2a.Text = "regen" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "24" And uitgang2a.Text = "t" Then
            lbTel3.Text = "25"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "24" And Not uitgang2a.Text = "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "25" And pv1a.Text = "regent" Then
            lbTel3.Text = "26"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "25" And Not pv1a.Text = "regent" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            'zinstelsel 6''''''''''''''''''''''''''''
        ElseIf lbTel3.Text = "26-" And stam1a.Text = "vertrek" Then
            ' Set 6 opens at "26-" with the stem "vertrek". The ending "en" is accepted in both
            ' sentences, although the finite verb checked at "30" is spelled with "kk".
            lbTel3.Text = "27"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "26-" And Not stam1a.Text = "vertrek" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "27" And uitgang1a.Text = "en" Then
            lbTel3.Text = "28"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "27" And Not uitgang1a.Text = "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "28" And stam2a.Text = "vertrek" Then
            lbTel3.Text = "29"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "28" And Not stam2a.Text = "vertrek" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "29" And uitgang2a.Text = "en" Then
            lbTel3.Text = "30"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "29" And Not uitgang2a.Text = "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "30" And pv1a.Text = "Vertrekken" Then
            ' Here too the whole word differs from stem plus ending. "vertrek" plus "en" is
            ' "vertreken", while "Vertrekken" with a doubled k is expected. The lbTel4 branch
            ' shows that extra k as a separate part.
            lbTel3.Text = "31"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "30" And Not pv1a.Text = "Vertrekken" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            'zinstelsel 7''''''''''''''''''''''''''''
        ElseIf lbTel3.Text = "31-" And stam1a.Text = "begin" Then
            ' Set 7 opens at "31-", with the stem "begin" and the "/" ending in both sentences.
            lbTel3.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "31-" And Not stam1a.Text = "begin" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "32" And uitgang1a.Text = "/" Then
            lbTel3.Text = "33"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "32" And Not uitgang1a.Text = "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "33" And stam2a.Text = "begin" Then
            lbTel3.Text = "34"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "33" And Not stam2a.Text = "begin" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "34" And uitgang2a.Text = "/" Then
            lbTel3.Text = "35"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "34" And Not uitgang2a.Text = "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "35" And pv1a.Text = "begin" Then
            ' "begin" plus the "/" ending gives "begin", so the finite verb equals the stem.
            lbTel3.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "35" And Not pv1a.Text = "begin" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            'zinstelsel 8''''''''''''''''''''''''''''''''''''
        ElseIf lbTel3.Text = "36-" And stam1a.Text = "verzamel" Then
            ' Set 8 opens at "36-" with the stem "verzamel" and no ending; pv1a then expects
            ' "Verzamel" with a capital at "40".
            lbTel3.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "36-" And Not stam1a.Text = "verzamel" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "37" And uitgang1a.Text = "/" Then
            lbTel3.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "37" And Not uitgang1a.Text = "/" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "38" And stam2a.Text = "verzamel" Then
            lbTel3.Text = "39"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "38" And Not stam2a.Text = "verzamel" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "39" And uitgang2a.Text = "/" Then
            lbTel3.Text = "40"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "39" And Not uitgang2a.Text = "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "40" And pv1a.Text = "Verzamel" Then
            lbTel3.Text = "41"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "40" And Not pv1a.Text = "Verzamel" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            'zinstelsel 9'''''''''''''''''''''''''''''''''''
        ElseIf lbTel3.Text = "41-" And stam1a.Text = "bewonder" Then
            ' Set 9 opens at "41-"; "bewonder" + "t" gives the "bewondert" checked at "45".
            lbTel3.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "41-" And Not stam1a.Text = "bewonder" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "42" And uitgang1a.Text = "t" Then
            lbTel3.Text = "43"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "42" And Not uitgang1a.Text = "t" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "43" And stam2a.Text = "bewonder" Then
            lbTel3.Text = "44"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "43" And Not stam2a.Text = "bewonder" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "44" And uitgang2a.Text = "t" Then
            lbTel3.Text = "45"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "44" And Not uitgang2a.Text = "t" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "45" And pv1a.Text = "bewondert" Then
            lbTel3.Text = "46"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "45" And Not pv1a.Text = "bewondert" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            'zinstelsel 10''''''''''''''''''''''''''''''''
        ElseIf lbTel3.Text = "46-" And stam1a.Text = "vergezel" Then
            ' Set 10 opens at "46-" with "vergezel" and the "en" ending, which is accepted
            ' although the finite verb checked at "50" doubles the l.
            lbTel3.Text = "47"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "46-" And Not stam1a.Text = "vergezel" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "47" And uitgang1a.Text = "en" Then
            lbTel3.Text = "48"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "47" And Not uitgang1a.Text = "en" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "48" And stam2a.Text = "vergezel" Then
            lbTel3.Text = "49"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "48" And Not stam2a.Text = "vergezel" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "49" And uitgang2a.Text = "en" Then
            lbTel3.Text = "50"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "49" And Not uitgang2a.Text = "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "50" And pv1a.Text = "vergezellen" Then
            ' "vergezel" plus "en" would be "vergezelen", but "vergezellen" with a doubled l is
            ' expected. This is the last lbTel3 step. The "51" it writes matches no lbTel3 branch,
            ' so later presses reach the lbTel4 branches only while lbTel2 also holds a value it
            ' does not handle.
            lbTel3.Text = "51"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "50" And Not pv1a.Text = "vergezellen" Then
            ' A wrong pv1a at "50" holds lbTel3 there. As long as lbTel2 also holds an unhandled
            ' value, each press checks pv1a again and lbTel4 is not reached.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '''''''''''''''' verbetering tel 4'''''''''''''''''''''''''''
        ElseIf lbTel4.Text = "1" And tb1.Text = "werkt" Then
            ' The lbTel4 steps check the whole finite verb of one sentence per step in tb1 to
            ' tb10. A correct answer turns the box PaleGoldenrod instead of LemonChiffon. Which of
            ' goed1 and goed2 is shown varies per step and is not tied to stem or ending as in the
            ' earlier branches.
            lbTel4.Text = "2"
            ' PaleGoldenrod is used only on the tb boxes, so a correct whole-verb answer looks
            ' different from an accepted stam, uitgang or pv1a box.
            tb1.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" And Not tb1.Text = "werkt" And Not tb1.Text = "" Then
            ' Unlike the lbTel2 and lbTel3 branches, the lbTel4 check ignores an empty box: it
            ' takes no branch, marks nothing and leaves the counter where it is. A filled-in wrong
            ' answer shows the correct split as pv1 plus pv2 plus pv3, here "werk" + "" + "t" =
            ' "werkt".
            pv1.Text = "werk"
            pv2.Text = ""
            pv3.Text = "t"
            ' A wrong tb answer leaves lbTel4 as it is, so the same box is checked again after the
            ' learner edits it. This method changes pv1 to pv3 only on a wrong lbTel4 answer, so
            ' the split stays on screen after the box is corrected.
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "2" And tb2.Text = "leren" Then
            lbTel4.Text = "3"
            tb2.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" And Not tb2.Text = "leren" And Not tb2.Text = "" Then
            ' "le(e)r" shows both forms of the stem, so joining the three parts does not give the
            ' checked word "leren".
            pv1.Text = "le(e)r"
            pv2.Text = ""
            pv3.Text = "en"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "3" And tb3.Text = "Denk" Then
            lbTel4.Text = "4"
            ' The boxes are checked in order, one per step: step N of set 1 checks tbN, so tb3 is
            ' checked at "3" and, in set 2, again at "13".
            tb3.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "3" And Not tb3.Text = "Denk" And Not tb3.Text = "" Then
            ' An empty pv3 shows that this verb has no ending: "Denk" + "" + "" = "Denk". This
            ' matches the "/" ending expected in the lbTel2 steps for the same verb.
            pv1.Text = "Denk"
            pv2.Text = ""
            pv3.Text = ""
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "4" And tb4.Text = "krijg" Then
            lbTel4.Text = "5"
            ' Step 4 of set 1 expects "krijg" in tb4, the word lbTel2 expects at "20". Step N of
            ' lbTel4's set 1 repeats the finite verb of lbTel2's set N.
            tb4.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "4" And Not tb4.Text = "krijg" And Not tb4.Text = "" Then
            pv1.Text = "krijg"
            pv2.Text = ""
            pv3.Text = ""
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "5" And tb5.Text = "juichen" Then
            lbTel4.Text = "6"
            tb5.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "5" And Not tb5.Text = "juichen" And Not tb5.Text = "" Then
            ' "juich" + "" + "en" = "juichen", the same split the accepted lbTel2 answers of set 5
            ' follow.
            pv1.Text = "juich"
            pv2.Text = ""
            pv3.Text = "en"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "6" And tb6.Text = "huilt" Then
            lbTel4.Text = "7"
            tb6.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "6" And Not tb6.Text = "huilt" And Not tb6.Text = "" Then
            pv1.Text = "huil"
            pv2.Text = ""
            pv3.Text = "t"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "7" And tb7.Text = "zingt" Then
            lbTel4.Text = "8"
            tb7.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "7" And Not tb7.Text = "zingt" And Not tb7.Text = "" Then
            pv1.Text = "zing"
            pv2.Text = ""
            pv3.Text = "t"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "8" And tb8.Text = "kletst" Then
            lbTel4.Text = "9"
            tb8.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "8" And Not tb8.Text = "kletst" And Not tb8.Text = "" Then
            ' "klets" + "" + "t" = "kletst"; the split keeps the stem's final s apart from the
            ' ending t.
            pv1.Text = "klets"
            pv2.Text = ""
            pv3.Text = "t"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "9" And tb9.Text = "sneeuwt" Then
            ' Step 9 writes "10", which set 1's last step matches directly, because only set
            ' openings carry a dash.
            lbTel4.Text = "10"
            tb9.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "9" And Not tb9.Text = "sneeuwt" And Not tb9.Text = "" Then
            pv1.Text = "sneeuw"
            pv2.Text = ""
            pv3.Text = "t"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "10" And tb10.Text = "Luistert" Then
            ' Step 10 writes "11", but set 2 of the lbTel4 steps starts at "11-". This counter
            ' stops matching until it reads "11-".
            lbTel4.Text = "11"
            tb10.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "10" And Not tb10.Text = "Luistert" And Not tb10.Text = "" Then
            ' The split starts with a capital, "Luister" + "" + "t", to match the capitalised
            ' "Luistert" checked here.
            pv1.Text = "Luister"
            pv2.Text = ""
            pv3.Text = "t"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            'zinstelsel 2
        ElseIf lbTel4.Text = "11-" And tb1.Text = "openen" Then
            ' Set 2 reuses tb1 to tb10 with new expected words, so each box is checked once per
            ' set.
            lbTel4.Text = "12"
            tb1.BackColor = Color.PaleGoldenrod
            ' Set 2 opens with goed2, and step "12" also shows goed2. From "13" on, odd steps show
            ' goed1 and even steps goed2, as in set 1.
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "11-" And Not tb1.Text = "openen" And Not tb1.Text = "" Then
            ' Step N+10 repeats the finite verb of lbTel3's set N: here "open" + "" + "en" =
            ' "openen", the word lbTel3 checks at "5".
            pv1.Text = "open"
            pv2.Text = ""
            pv3.Text = "en"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "12" And tb2.Text = "Rekenen" Then
            lbTel4.Text = "13"
            tb2.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "12" And Not tb2.Text = "Rekenen" And Not tb2.Text = "" Then
            ' "Reken" + "" + "en" = "Rekenen", with the capital carried in pv1.
            pv1.Text = "Reken"
            pv2.Text = ""
            pv3.Text = "en"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "13" And tb3.Text = "babbelt" Then
            lbTel4.Text = "14"
            tb3.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "13" And Not tb3.Text = "babbelt" And Not tb3.Text = "" Then
            pv1.Text = "babbel"
            pv2.Text = ""
            pv3.Text = "t"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "14" And tb4.Text = "wandel" Then
            lbTel4.Text = "15"
            tb4.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "14" And Not tb4.Text = "wandel" And Not tb4.Text = "" Then
            ' "wandel" + "" + "" = "wandel", the no-ending case of lbTel3's set 4.
            pv1.Text = "wandel"
            pv2.Text = ""
            pv3.Text = ""
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "15" And tb5.Text = "regent" Then
            lbTel4.Text = "16"
            tb5.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "15" And Not tb5.Text = "regent" And Not tb5.Text = "" Then
            ' The split for "regent" is "regen" + "" + "t", matching lbTel3's set 5.
            pv1.Text = "regen"
            pv2.Text = ""
            pv3.Text = "t"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "16" And tb6.Text = "Vertrekken" Then
            lbTel4.Text = "17"
            tb6.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "16" And Not tb6.Text = "Vertrekken" And Not tb6.Text = "" Then
            ' pv2 holds a doubled consonant that belongs to neither the stem nor the ending:
            ' "Vertrek" + "k" + "en" = "Vertrekken". Every other wrong branch clears pv2, so a
            ' letter shown for an earlier step does not stay on screen with the next split.
            pv1.Text = "Vertrek"
            pv2.Text = "k"
            pv3.Text = "en"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "17" And tb7.Text = "begin" Then
            lbTel4.Text = "18"
            tb7.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "17" And Not tb7.Text = "begin" And Not tb7.Text = "" Then
            ' "begin" + "" + "" = "begin". With pv2 and pv3 both empty, pv1 alone shows the
            ' answer.
            pv1.Text = "begin"
            pv2.Text = ""
            pv3.Text = ""
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "18" And tb8.Text = "Verzamel" Then
            lbTel4.Text = "19"
            tb8.BackColor = Color.PaleGoldenrod
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "18" And Not tb8.Text = "Verzamel" And Not tb8.Text = "" Then
            pv1.Text = "Verzamel"
            pv2.Text = ""
            pv3.Text = ""
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "19" And tb9.Text = "bewondert" Then
            lbTel4.Text = "20"
            tb9.BackColor = Color.PaleGoldenrod
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "19" And Not tb9.Text = "bewondert" And Not tb9.Text = "" Then
            pv1.Text = "bewonder"
            pv2.Text = ""
            pv3.Text = "t"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "20" And tb10.Text = "vergezellen" Then
            lbTel4.Text = "21"
            tb10.BackColor = Color.PaleGoldenrod
            ' This is the last lbTel4 step, and it also clears infinitief. No branch handles "21",
            ' so once all three counters have run out, a press only enables Timer80.
            infinitief.Text = ""
            ' The last correct answer shows goed2 like every even step. This method does not hide
            ' goed1 to goed3, fout1, goedx or foutx when the exercise ends.
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "20" And Not tb10.Text = "vergezellen" And Not tb10.Text = "" Then
            pv1.Text = "vergezel"
            ' "vergezel" + "l" + "en" = "vergezellen", the same doubling as for "Vertrekken" in
            ' the branch for step 16.
            pv2.Text = "l"
            pv3.Text = "en"
            ' As in every lbTel4 wrong branch, the counter is not touched, so a wrong answer keeps
            ' lbTel4 at "20" until tb10 holds exactly "vergezellen".
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        End If



    End Sub    'einde verbetering tel 2

End Class
