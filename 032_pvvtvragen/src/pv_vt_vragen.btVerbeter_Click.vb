' Checks a pupil's answers in a drill on strong past-tense verb forms, one answer per click of
' btVerbeter, and moves the drill on only when the answer matches. All progress is held as text in
' three labels used as counters. lbTel2 walks ten verbs through five boxes each, lbTel3 walks ten
' more verbs the same way, and lbTel4 walks twenty sentence steps over tb1 to tb10. One If chain
' tests lbTel2 first, then lbTel3, then lbTel4, so a later section runs only while the earlier
' counters hold values that none of their branches tests. Results appear as recoloured answer
' boxes, as the goed and fout marks, and as hints written into vb or into pv0 to pv3.
Partial Public Class pv_vt_vragen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One click handler checks every step of the drill. The step is chosen only by the text of
    ''' lbTel2, lbTel3 and lbTel4, tested in that order in one If chain, so at most one branch runs
    ''' per click. A click that matches no branch changes nothing but Timer80.
    ''' </summary>
    Private Sub btVerbeter_Click(sender As Object, e As EventArgs) Handles btVerbeter.Click
        ' This runs on every click, before any check and whatever the outcome. It also runs on
        ' clicks that match no branch, such as an empty sentence box or a counter parked between
        ' verbs.
        Timer80.Enabled = True

        ' lbTel2 is the step counter for the first ten verbs, held as text. Each verb takes five
        ' steps: present stem in stam1a, past form in uitgang1a, the same past form again in
        ' stam2a, ending in uitgang2a, and finite verb in pv1a. A correct answer moves the counter
        ' on by one. A wrong answer leaves it unchanged, so the pupil retries the same step.
        ' Example for the first verb: "zing", "zong", "zong", "/", "zong". Answers must match
        ' exactly, and nothing is trimmed, so a stray space counts as wrong.
        If lbTel2.Text = "1" And stam1a.Text = "zing" Then
            ' Counters are compared as whole strings, not as numbers. So "1" and "10" never match
            ' each other, and a label text such as " 1" or "01" would match no branch at all.
            ' Writing the next value here is the only thing that moves the drill. The wrong branch
            ' of the pair writes nothing to lbTel2, which is how a retry stays on the same step.
            lbTel2.Text = "2"
            ' LemonChiffon marks a correctly answered box and LightSkyBlue a wrong one. A later
            ' correct answer in the same box overwrites the blue. In these sections goed1 goes
            ' with stem steps, goed2 with past-form and ending steps, and goed3 with the finite
            ' verb. goedx or foutx is shown alongside each mark.
            stam1a.BackColor = Color.LemonChiffon
            ' goed1 is set visible in many branches but never hidden anywhere in this handler.
            ' After the first correct stem it stays shown through every later step, whatever the
            ' pupil answers next.
            goed1.Visible = True
            ' goedx and foutx are only ever made visible here, never hidden. After one wrong and
            ' one right answer, both marks therefore show at the same time as far as this handler
            ' is concerned.
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" And stam1a.Text <> "zing" Then
            ' This branch tests the same counter value as the one above with the opposite
            ' condition, so exactly one of the pair runs at this step. An empty box lands here and
            ' counts as wrong.
            stam1a.BackColor = Color.LightSkyBlue
            ' fout1 is the one wrong mark for every kind of step, while correct answers are split
            ' over goed1, goed2 and goed3. A wrong stem, past form, ending or finite verb all show
            ' the same fout1.
            fout1.Visible = True
            ' Nothing in this handler clears an answer box after a wrong try. The pupil edits the
            ' same entry and clicks again, and the same counter value picks the same pair of
            ' branches.
            foutx.Visible = True
        ElseIf lbTel2.Text = "2" And uitgang1a.Text = "zong" Then
            ' Only the past-form step of each verb writes to vb. Wrong answers at the stem, second
            ' stem, ending and finite-verb steps get no text hint, only the blue colour and the
            ' fout marks.
            lbTel2.Text = "3"
            ' This clears the hint that the wrong branch of this step may have put in vb. Without
            ' it, the answer would stay visible during the stem2, ending and finite-verb steps
            ' that follow.
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" And uitgang1a.Text <> "zong" Then
            ' On a wrong past form, vb shows the expected word as a hint. The correct branch of
            ' this same step clears vb again, so the hint stays only until the step is passed.
            vb.Text = "zong"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "3" And stam2a.Text = "zong" Then
            ' stam2a must hold exactly the word that uitgang1a was accepted with at step "2". Each
            ' check carries its own literal, so the same past form is written out in the uitgang1a
            ' test, in the vb hint and in the stam2a test. Changing a verb means changing every
            ' one of these literals together, plus the finite verb if it is built from the same
            ' form.
            lbTel2.Text = "4"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" And stam2a.Text <> "zong" Then
            ' A wrong second stem gets no hint, even though the expected word is the past form
            ' accepted one step earlier and may still be in uitgang1a on screen.
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "4" And uitgang2a.Text = "/" Then
            ' "/" stands for "no ending". The past form stays as it is, so the next step expects
            ' pv1a to be "zong", the same as stam2a.
            lbTel2.Text = "5"
            ' The "/" ending is expected wherever the finite verb is the bare past form. In lbTel2
            ' that holds for "zing", "zwerf", "geef", "vraag" and "tref". In lbTel3 it holds for
            ' "verspreek", "begiet", "begrijp", "verschuil" and "beweeg". For "tref" and "beweeg"
            ' the finite verb is the bare form with a capital letter.
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" And uitgang2a.Text <> "/" Then
            ' Typing "en" for a singular verb such as "zing" lands here, as does leaving uitgang2a
            ' empty. Only the literal "/" passes this step.
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "5" And pv1a.Text = "zong" Then
            ' After this answer lbTel2 reads "6". No branch of this handler ever writes a value
            ' ending in a dash, so clicking alone cannot move the counter from "6" to "6-". Until
            ' its text changes, every click falls through to the lbTel3 and lbTel4 tests.
            lbTel2.Text = "6"
            pv1a.BackColor = Color.LemonChiffon
            ' goed3 appears only at the finite-verb steps of the two verb sections. The sentence
            ' section shows goed1 and goed2 but never goed3.
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" And pv1a.Text <> "zong" Then
            ' pv1a is compared with "zong" exactly as written. Under the default binary comparison
            ' a capitalised "Zong" is wrong here, while at the finite-verb step of "tref" only the
            ' capitalised form passes.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "6-" And stam1a.Text = "kijk" Then
            ' The trailing dash marks the first step of every verb after the first. The step
            ' before leaves the counter at a plain "6", which no branch tests, so clicks at that
            ' point go on to the lbTel3 and lbTel4 checks below. Checking resumes with the next
            ' verb's stem only once the text is "6-". The same pause sits between all verbs of
            ' this counter, from "11-" up to "46-".
            lbTel2.Text = "7"
            ' Each later verb repeats the five steps of the first at the values "n-", "n+1",
            ' "n+2", "n+3" and "n+4", then stops on "n+5". For "kijk" that means "6-" for the
            ' stem, "7" for "keek", "8" for "keek" again, "9" for "en" and "10" for "keken",
            ' ending on "11".
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6-" And stam1a.Text <> "kijk" Then
            ' The BackColor of stam1a, uitgang1a, stam2a, uitgang2a and pv1a is set for every verb
            ' but never reset to a neutral colour here. When a new verb starts, each box still
            ' shows the colour of its last check on the previous verb until it is checked again.
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "7" And uitgang1a.Text = "keek" Then
            lbTel2.Text = "8"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" And uitgang1a.Text <> "keek" Then
            ' The hint is the full accepted past form. After a wrong try the pupil can copy vb
            ' into uitgang1a, and at the next step type the same word into stam2a, which expects
            ' exactly that text.
            vb.Text = "keek"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "8" And stam2a.Text = "keek" Then
            lbTel2.Text = "9"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" And stam2a.Text <> "keek" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "9" And uitgang2a.Text = "en" Then
            ' "en" is the plural ending. Adding it to the past form can change the spelling, as
            ' the finite-verb step of this verb shows.
            lbTel2.Text = "10"
            uitgang2a.BackColor = Color.LemonChiffon
            ' This is the only line in the handler that hides fout1. It runs only on a correct
            ' ending for "kijk". Every other correct answer leaves fout1 showing if an earlier
            ' wrong answer set it.
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "10" And pv1a.Text = "keken" Then
            ' The expected form is "keken", not stam2a plus uitgang2a ("keek" + "en" would give
            ' "keeken"). So pv1a cannot be checked by joining the two earlier answers, and each
            ' finite verb is listed in full.
            lbTel2.Text = "11"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" And pv1a.Text <> "keken" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "11-" And stam1a.Text = "zwerf" Then
            ' "zwerf" changes e to ie. The steps run "zwerf", "zwierf", "zwierf", "/", "zwierf",
            ' at counter values "11-" to "15", ending on "16".
            lbTel2.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11-" And stam1a.Text <> "zwerf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "12" And uitgang1a.Text = "zwierf" Then
            lbTel2.Text = "13"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" And uitgang1a.Text <> "zwierf" Then
            vb.Text = "zwierf"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "13" And stam2a.Text = "zwierf" Then
            lbTel2.Text = "14"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" And stam2a.Text <> "zwierf" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "14" And uitgang2a.Text = "/" Then
            lbTel2.Text = "15"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "15" And pv1a.Text = "zwierf" Then
            lbTel2.Text = "16"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" And pv1a.Text <> "zwierf" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "16-" And stam1a.Text = "werp" Then
            ' "werp" runs "werp", "wierp", "wierp", "en", "wierpen". Here the finite verb equals
            ' stam2a and uitgang2a joined, unlike "keken" and "wonnen", so joining works for some
            ' verbs but cannot serve as the general check.
            lbTel2.Text = "17"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16-" And stam1a.Text <> "werp" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "17" And uitgang1a.Text = "wierp" Then
            lbTel2.Text = "18"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" And uitgang1a.Text <> "wierp" Then
            vb.Text = "wierp"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "18" And stam2a.Text = "wierp" Then
            lbTel2.Text = "19"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "18" And stam2a.Text <> "wierp" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "19" And uitgang2a.Text = "en" Then
            lbTel2.Text = "20"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "20" And pv1a.Text = "wierpen" Then
            lbTel2.Text = "21"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" And pv1a.Text <> "wierpen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "21-" And stam1a.Text = "win" Then
            ' "win" runs "win", "won", "won", "en", "wonnen" at "21-" to "25", ending on "26". The
            ' vb hint at step "22" shows only "won", not the doubled form needed two steps later.
            lbTel2.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21-" And stam1a.Text <> "win" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "22" And uitgang1a.Text = "won" Then
            lbTel2.Text = "23"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" And uitgang1a.Text <> "won" Then
            vb.Text = "won"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "23" And stam2a.Text = "won" Then
            lbTel2.Text = "24"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" And stam2a.Text <> "won" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "24" And uitgang2a.Text = "en" Then
            lbTel2.Text = "25"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "25" And pv1a.Text = "wonnen" Then
            ' "won" plus "en" must be typed as "wonnen" with a doubled n, a second case where the
            ' finite verb differs from the two earlier answers joined together.
            lbTel2.Text = "26"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" And pv1a.Text <> "wonnen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "26-" And stam1a.Text = "blijf" Then
            ' "blijf" runs "blijf", "bleef", "bleef", "en", "bleven". Joining "bleef" and "en"
            ' would give "bleefen", so the finite verb drops one e and turns f into v. That is why
            ' step "30" tests the full word "bleven".
            lbTel2.Text = "27"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26-" And stam1a.Text <> "blijf" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "27" And uitgang1a.Text = "bleef" Then
            lbTel2.Text = "28"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" And uitgang1a.Text <> "bleef" Then
            vb.Text = "bleef"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "28" And stam2a.Text = "bleef" Then
            lbTel2.Text = "29"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" And stam2a.Text <> "bleef" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "29" And uitgang2a.Text = "en" Then
            lbTel2.Text = "30"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "30" And pv1a.Text = "bleven" Then
            lbTel2.Text = "31"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "30" And pv1a.Text <> "bleven" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "31-" And stam1a.Text = "geef" Then
            ' "geef" runs "geef", "gaf", "gaf", "/", "gaf". The finite verb is the bare past form,
            ' so pv1a expects the same three letters as uitgang1a and stam2a.
            lbTel2.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31-" And stam1a.Text <> "geef" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "32" And uitgang1a.Text = "gaf" Then
            lbTel2.Text = "33"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" And uitgang1a.Text <> "gaf" Then
            vb.Text = "gaf"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "33" And stam2a.Text = "gaf" Then
            lbTel2.Text = "34"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" And stam2a.Text <> "gaf" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "34" And uitgang2a.Text = "/" Then
            lbTel2.Text = "35"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "35" And pv1a.Text = "gaf" Then
            lbTel2.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" And pv1a.Text <> "gaf" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "36-" And stam1a.Text = "vraag" Then
            ' "vraag" runs "vraag", "vroeg", "vroeg", "/", "vroeg" at "36-" to "40", ending on
            ' "41".
            lbTel2.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "36-" And stam1a.Text <> "vraag" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "37" And uitgang1a.Text = "vroeg" Then
            lbTel2.Text = "38"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" And uitgang1a.Text <> "vroeg" Then
            vb.Text = "vroeg"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "38" And stam2a.Text = "vroeg" Then
            lbTel2.Text = "39"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "38" And stam2a.Text <> "vroeg" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "39" And uitgang2a.Text = "/" Then
            lbTel2.Text = "40"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "39" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "40" And pv1a.Text = "vroeg" Then
            lbTel2.Text = "41"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "40" And pv1a.Text <> "vroeg" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "41-" And stam1a.Text = "tref" Then
            ' "tref" runs "tref", "trof", "trof", "/", and then "Trof" with a capital at step
            ' "45". The lowercase "trof" is right at steps "42" and "43" but wrong at "45".
            lbTel2.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41-" And stam1a.Text <> "tref" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "42" And uitgang1a.Text = "trof" Then
            lbTel2.Text = "43"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" And uitgang1a.Text <> "trof" Then
            vb.Text = "trof"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "43" And stam2a.Text = "trof" Then
            lbTel2.Text = "44"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" And stam2a.Text <> "trof" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "44" And uitgang2a.Text = "/" Then
            lbTel2.Text = "45"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "45" And pv1a.Text = "Trof" Then
            ' The expected finite verb is "Trof" with a capital letter, while the stem step before
            ' took "trof". The box must match this spelling exactly unless Option Compare Text is
            ' in effect. "Overwonnen" and "Bewoog" below work the same way, as do tb1, tb9 and
            ' tb10 in the sentence part.
            lbTel2.Text = "46"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" And pv1a.Text <> "Trof" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "46-" And stam1a.Text = "treed" Then
            ' "treed" runs "treed", "trad", "trad", "en", "traden". Here "trad" plus "en" gives
            ' the finite verb directly.
            lbTel2.Text = "47"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46-" And stam1a.Text <> "treed" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "47" And uitgang1a.Text = "trad" Then
            lbTel2.Text = "48"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" And uitgang1a.Text <> "trad" Then
            vb.Text = "trad"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "48" And stam2a.Text = "trad" Then
            lbTel2.Text = "49"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "48" And stam2a.Text <> "trad" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "49" And uitgang2a.Text = "en" Then
            lbTel2.Text = "50"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "49" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "50" And pv1a.Text = "traden" Then
            ' This is the tenth verb. lbTel2 therefore passes through fifty step values, "1" to
            ' "5" for the first verb and a dashed start plus four plain values for each of the
            ' nine others.
            lbTel2.Text = "51"
            ' After the last step of this counter, "51" matches no branch. That leaves the lbTel3
            ' section below open to later clicks.
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "50" And pv1a.Text <> "traden" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text = "overwin" Then
            ' The lbTel3 branches are reached only when lbTel2 holds a value that none of its
            ' branches tests. Examples are "51" after its last step, or a plain number such as "6"
            ' between verbs. Because lbTel2 is tested first in the chain, this section runs only
            ' while lbTel2 is parked on such a value. The lbTel4 section depends on both earlier
            ' counters in the same way.
            lbTel3.Text = "2"
            ' lbTel3 repeats the lbTel2 layout exactly. It uses "1" to "5" for the first verb,
            ' then "n-" followed by four plain values for each of nine more, and stops on "51".
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text <> "overwin" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "2" And uitgang1a.Text = "overwon" Then
            ' "overwin" runs "overwin", "overwon", "overwon", "en", "Overwonnen". The finite verb
            ' doubles the n just as "wonnen" does, so it too differs from "overwon" and "en"
            ' joined.
            lbTel3.Text = "3"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" And uitgang1a.Text <> "overwon" Then
            ' The same vb label carries the past-form hints of both verb sections. Each hint is
            ' cleared only by the correct branch of the step that wrote it.
            vb.Text = "overwon"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "3" And stam2a.Text = "overwon" Then
            lbTel3.Text = "4"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" And stam2a.Text <> "overwon" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "4" And uitgang2a.Text = "en" Then
            lbTel3.Text = "5"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "5" And pv1a.Text = "Overwonnen" Then
            ' The capital letter is part of the expected answer. A pupil who typed "overwon" in
            ' lowercase at the earlier steps must still type "Overwonnen" here.
            lbTel3.Text = "6"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" And pv1a.Text <> "Overwonnen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "6-" And stam1a.Text = "verspreek" Then
            ' This is the same dash pause as in lbTel2. A plain "6" in lbTel3 matches nothing, so
            ' the next verb starts only at "6-".
            lbTel3.Text = "7"
            ' "verspreek" runs "verspreek", "versprak", "versprak", "/", "versprak" at "6-" to
            ' "10" of lbTel3.
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6-" And stam1a.Text <> "verspreek" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang1a.Text = "versprak" Then
            lbTel3.Text = "8"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" And uitgang1a.Text <> "versprak" Then
            vb.Text = "versprak"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "8" And stam2a.Text = "versprak" Then
            lbTel3.Text = "9"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" And stam2a.Text <> "versprak" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "9" And uitgang2a.Text = "/" Then
            lbTel3.Text = "10"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "10" And pv1a.Text = "versprak" Then
            lbTel3.Text = "11"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" And pv1a.Text <> "versprak" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "11-" And stam1a.Text = "begiet" Then
            ' "begiet" runs "begiet", "begoot", "begoot", "/", "begoot". The finite verb is the
            ' bare past form.
            lbTel3.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11-" And stam1a.Text <> "begiet" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "12" And uitgang1a.Text = "begoot" Then
            lbTel3.Text = "13"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" And uitgang1a.Text <> "begoot" Then
            vb.Text = "begoot"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "13" And stam2a.Text = "begoot" Then
            lbTel3.Text = "14"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" And stam2a.Text <> "begoot" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "14" And uitgang2a.Text = "/" Then
            lbTel3.Text = "15"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "15" And pv1a.Text = "begoot" Then
            lbTel3.Text = "16"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" And pv1a.Text <> "begoot" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "16-" And stam1a.Text = "verkies" Then
            ' "verkies" runs "verkies", "verkoos", "verkoos", "en", "verkozen". The finite verb
            ' drops one o and has z where the past form has s, so it is not "verkoos" plus "en".
            lbTel3.Text = "17"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16-" And stam1a.Text <> "verkies" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "17" And uitgang1a.Text = "verkoos" Then
            lbTel3.Text = "18"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" And uitgang1a.Text <> "verkoos" Then
            vb.Text = "verkoos"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "18" And stam2a.Text = "verkoos" Then
            lbTel3.Text = "19"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" And stam2a.Text <> "verkoos" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "19" And uitgang2a.Text = "en" Then
            lbTel3.Text = "20"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "20" And pv1a.Text = "verkozen" Then
            lbTel3.Text = "21"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" And pv1a.Text <> "verkozen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "21-" And stam1a.Text = "verdwijn" Then
            ' "verdwijn" runs "verdwijn", "verdween", "verdween", "en", "verdwenen". One e of
            ' "verdween" is dropped before the ending.
            lbTel3.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21-" And stam1a.Text <> "verdwijn" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text = "verdween" Then
            lbTel3.Text = "23"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text <> "verdween" Then
            vb.Text = "verdween"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "23" And stam2a.Text = "verdween" Then
            lbTel3.Text = "24"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" And stam2a.Text <> "verdween" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "24" And uitgang2a.Text = "en" Then
            lbTel3.Text = "25"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "25" And pv1a.Text = "verdwenen" Then
            lbTel3.Text = "26"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" And pv1a.Text <> "verdwenen" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "26-" And stam1a.Text = "vertrek" Then
            ' "vertrek" runs "vertrek", "vertrok", "vertrok", "en", "vertrokken". The k is doubled
            ' in the finite verb, the lbTel3 counterpart of "wonnen".
            lbTel3.Text = "27"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26-" And stam1a.Text <> "vertrek" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "27" And uitgang1a.Text = "vertrok" Then
            lbTel3.Text = "28"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" And uitgang1a.Text <> "vertrok" Then
            vb.Text = "vertrok"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "28" And stam2a.Text = "vertrok" Then
            lbTel3.Text = "29"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" And stam2a.Text <> "vertrok" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "29" And uitgang2a.Text = "en" Then
            lbTel3.Text = "30"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "30" And pv1a.Text = "vertrokken" Then
            ' Of the twenty verbs, only "win", "overwin" and "vertrek" expect a doubled consonant
            ' in the finite verb. Matching that, only their three sentence hints set pv2 to a
            ' letter, and all others set it to an empty text.
            lbTel3.Text = "31"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "30" And pv1a.Text <> "vertrokken" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "31-" And stam1a.Text = "begrijp" Then
            ' "begrijp" runs "begrijp", "begreep", "begreep", "/", "begreep" at "31-" to "35".
            lbTel3.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31-" And stam1a.Text <> "begrijp" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "32" And uitgang1a.Text = "begreep" Then
            lbTel3.Text = "33"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" And uitgang1a.Text <> "begreep" Then
            vb.Text = "begreep"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "33" And stam2a.Text = "begreep" Then
            lbTel3.Text = "34"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" And stam2a.Text <> "begreep" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "34" And uitgang2a.Text = "/" Then
            lbTel3.Text = "35"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "35" And pv1a.Text = "begreep" Then
            lbTel3.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" And pv1a.Text <> "begreep" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "36-" And stam1a.Text = "begeef" Then
            ' "begeef" runs "begeef", "begaf", "begaf", "en", "begaven". The f of the past form
            ' becomes v before the ending.
            lbTel3.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36-" And stam1a.Text <> "begeef" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "37" And uitgang1a.Text = "begaf" Then
            lbTel3.Text = "38"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" And uitgang1a.Text <> "begaf" Then
            vb.Text = "begaf"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "38" And stam2a.Text = "begaf" Then
            lbTel3.Text = "39"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "38" And stam2a.Text <> "begaf" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "39" And uitgang2a.Text = "en" Then
            lbTel3.Text = "40"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "39" And uitgang2a.Text <> "en" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "40" And pv1a.Text = "begaven" Then
            lbTel3.Text = "41"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "40" And pv1a.Text <> "begaven" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "41-" And stam1a.Text = "verschuil" Then
            ' "verschuil" runs "verschuil", "verschool", "verschool", "/", "verschool" at "41-" to
            ' "45".
            lbTel3.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41-" And stam1a.Text <> "verschuil" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "42" And uitgang1a.Text = "verschool" Then
            lbTel3.Text = "43"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" And uitgang1a.Text <> "verschool" Then
            vb.Text = "verschool"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "43" And stam2a.Text = "verschool" Then
            lbTel3.Text = "44"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" And stam2a.Text <> "verschool" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "44" And uitgang2a.Text = "/" Then
            lbTel3.Text = "45"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "45" And pv1a.Text = "verschool" Then
            lbTel3.Text = "46"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" And pv1a.Text <> "verschool" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "46-" And stam1a.Text = "beweeg" Then
            ' "beweeg" runs "beweeg", "bewoog", "bewoog", "/", and then "Bewoog" with a capital at
            ' step "50".
            lbTel3.Text = "47"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46-" And stam1a.Text <> "beweeg" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "47" And uitgang1a.Text = "bewoog" Then
            lbTel3.Text = "48"
            vb.Text = ""
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" And uitgang1a.Text <> "bewoog" Then
            vb.Text = "bewoog"
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "48" And stam2a.Text = "bewoog" Then
            lbTel3.Text = "49"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48" And stam2a.Text <> "bewoog" Then
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "49" And uitgang2a.Text = "/" Then
            lbTel3.Text = "50"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "49" And uitgang2a.Text <> "/" Then
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "50" And pv1a.Text = "Bewoog" Then
            lbTel3.Text = "51"
            ' lbTel3 also ends at "51", which no branch tests, so later clicks reach the sentence
            ' section.
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "50" And pv1a.Text <> "Bewoog" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1.Text = "zong" Then
            ' This is the sentence part: one step per box, tb1 to tb10, with steps "2" to "10"
            ' following without a dash. Unlike the earlier sections, a correct answer here sets no
            ' BackColor. A box turned LightSkyBlue by an earlier wrong try is therefore not
            ' changed back by this handler.
            lbTel4.Text = "2"
            ' The ten answers of this first set are, in order, the ten finite verbs that pv1a
            ' accepts in the lbTel2 section: "zong", "keken", "zwierf", "wierpen", "wonnen",
            ' "bleven", "gaf", "vroeg", "Trof", "traden".
            goed1.Visible = True
            ' In the first set goed1 marks odd steps and goed2 even steps. In this section the
            ' mark no longer tells which kind of form was asked for.
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1.Text <> "zong" And tb1.Text <> "" Then
            ' An empty box matches neither branch of a step, so a click with nothing typed only
            ' enables Timer80 and changes nothing else. Only a non-empty wrong answer gets a hint
            ' and the wrong mark here. The stem and ending sections have no such test and mark an
            ' empty box wrong.
            pv0.Text = "o"
            ' Worked hint: z(i)ng with "o" in place of the bracketed i gives "zong". pv2 and pv3
            ' are empty because nothing is doubled and no ending is added, which matches tb1.
            pv1.Text = "z(i)ng"
            ' All four hint labels are written on every wrong sentence answer, with an empty text
            ' where a part is unused. No piece of an earlier step's hint can remain next to the
            ' new one.
            pv2.Text = ""
            pv3.Text = ""
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text = "keken" Then
            ' Correct sentence answers leave pv0 to pv3 untouched. The last hint stays on screen
            ' until the next wrong answer replaces it.
            lbTel4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text <> "keken" And tb2.Text <> "" Then
            ' Here no consonant is doubled, so pv2 is empty: k(ij)k with "e" gives "kek", and
            ' adding "en" gives "keken".
            pv0.Text = "e"
            pv1.Text = "k(ij)k"
            pv2.Text = ""
            pv3.Text = "en"
            ' The conditions use And, which in Visual Basic evaluates both sides. Here both sides
            ' are plain Text comparisons without side effects, so the outcome is the same as with
            ' short-circuit evaluation.
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text = "zwierf" Then
            lbTel4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text <> "zwierf" And tb3.Text <> "" Then
            ' zw(e)rf with "ie" in place of the e gives "zwierf". The bracketed part can be one
            ' letter while pv0 has two.
            pv0.Text = "ie"
            pv1.Text = "zw(e)rf"
            pv2.Text = ""
            pv3.Text = ""
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text = "wierpen" Then
            lbTel4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text <> "wierpen" And tb4.Text <> "" Then
            ' w(e)rp with "ie" gives "wierp", and pv3 "en" makes it "wierpen", the answer tb4
            ' expects.
            pv0.Text = "ie"
            pv1.Text = "w(e)rp"
            pv2.Text = ""
            pv3.Text = "en"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text = "wonnen" Then
            lbTel4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text <> "wonnen" And tb5.Text <> "" Then
            ' Hint fields for a wrong sentence answer work as follows. pv1 is the present stem
            ' with the vowel to replace in brackets, pv0 is the past vowel, pv2 is a consonant to
            ' double, and pv3 is the ending. Worked example: w(i)n with "o" gives "won", doubling
            ' "n" gives "wonn", and adding "en" gives "wonnen", the answer tb5 expects.
            pv0.Text = "o"
            pv1.Text = "w(i)n"
            pv2.Text = "n"
            pv3.Text = "en"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text = "bleven" Then
            lbTel4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text <> "bleven" And tb6.Text <> "" Then
            ' The hint stem is bl(ij)v with a v, while step "26-" expects "blijf" in stam1a. With
            ' "e" and "en" it reads "bleven", the answer tb6 expects.
            pv0.Text = "e"
            pv1.Text = "bl(ij)v"
            pv2.Text = ""
            pv3.Text = "en"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text = "gaf" Then
            lbTel4.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text <> "gaf" And tb7.Text <> "" Then
            ' With pv3 empty the answer is singular and takes no ending: g(ee)f with "a" gives
            ' "gaf".
            pv0.Text = "a"
            pv1.Text = "g(ee)f"
            pv2.Text = ""
            pv3.Text = ""
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text = "vroeg" Then
            lbTel4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text <> "vroeg" And tb8.Text <> "" Then
            ' vr(aa)g with "oe" gives "vroeg". The answer is singular, so pv3 stays empty.
            pv0.Text = "oe"
            pv1.Text = "vr(aa)g"
            pv2.Text = ""
            pv3.Text = ""
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text = "Trof" Then
            lbTel4.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text <> "Trof" And tb9.Text <> "" Then
            ' The hint stem is written "Tr(e)f" with a capital, so replacing e by "o" gives
            ' exactly "Trof", the case-sensitive answer for tb9.
            pv0.Text = "o"
            pv1.Text = "Tr(e)f"
            pv2.Text = ""
            pv3.Text = ""
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text = "traden" Then
            lbTel4.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text <> "traden" And tb10.Text <> "" Then
            ' tr(ee)d with "a" gives "trad", and "en" gives "traden".
            pv0.Text = "a"
            pv1.Text = "tr(ee)d"
            pv2.Text = ""
            pv3.Text = "en"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text = "Overwonnen" Then
            ' tb1 is checked again, this time against the second set of verbs, and tb2 to tb10
            ' follow at steps "12" to "20". The same ten boxes serve both sets. The "11" to "11-"
            ' pause, the only dash in this counter, keeps this check apart from the first set's
            ' step "1".
            lbTel4.Text = "12"
            ' goed2 shows for both step "11-" and step "12", so the odd and even pattern of the
            ' first set shifts. From step "13" on, odd steps show goed1 and even steps goed2.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text <> "Overwonnen" And tb1.Text <> "" Then
            ' Overw(i)n with "o" gives "Overwon", doubling n gives "Overwonn", and "en" gives
            ' "Overwonnen". This is the same pattern as w(i)n at step "5", with the capital
            ' carried in the hint stem.
            pv0.Text = "o"
            pv1.Text = "Overw(i)n"
            pv2.Text = "n"
            pv3.Text = "en"
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text = "versprak" Then
            lbTel4.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text <> "versprak" And tb2.Text <> "" Then
            ' verspr(ee)k with "a" gives "versprak". No ending is added, as in the lbTel3
            ' finite-verb step for this verb.
            pv0.Text = "a"
            pv1.Text = "verspr(ee)k"
            pv2.Text = ""
            pv3.Text = ""
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text = "begoot" Then
            lbTel4.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text <> "begoot" And tb3.Text <> "" Then
            ' beg(ie)t with "oo" gives "begoot".
            pv0.Text = "oo"
            pv1.Text = "beg(ie)t"
            pv2.Text = ""
            pv3.Text = ""
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text = "verkozen" Then
            lbTel4.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text <> "verkozen" And tb4.Text <> "" Then
            ' The hint stem verk(ie)z is spelled with z, while stam1a expected "verkies". With "o"
            ' and "en" it reads "verkozen".
            pv0.Text = "o"
            pv1.Text = "verk(ie)z"
            pv2.Text = ""
            pv3.Text = "en"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text = "verdwenen" Then
            lbTel4.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text <> "verdwenen" And tb5.Text <> "" Then
            ' verdw(ij)n with "e" and "en" gives "verdwenen".
            pv0.Text = "e"
            pv1.Text = "verdw(ij)n"
            pv2.Text = ""
            pv3.Text = "en"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text = "vertrokken" Then
            lbTel4.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text <> "vertrokken" And tb6.Text <> "" Then
            ' Same pattern with a doubled "k": vertr(e)k with "o" gives "vertrok", doubling "k"
            ' gives "vertrokk", and adding "en" gives "vertrokken".
            pv0.Text = "o"
            pv1.Text = "vertr(e)k"
            pv2.Text = "k"
            pv3.Text = "en"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text = "begreep" Then
            lbTel4.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text <> "begreep" And tb7.Text <> "" Then
            ' begr(ij)p with "ee" gives "begreep". The answer is singular, so there is no ending.
            pv0.Text = "ee"
            pv1.Text = "begr(ij)p"
            pv2.Text = ""
            pv3.Text = ""
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text = "begaven" Then
            lbTel4.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text <> "begaven" And tb8.Text <> "" Then
            ' beg(ee)v with "a" and "en" gives "begaven". The stem uses v, while stam1a expected
            ' "begeef" with f.
            pv0.Text = "a"
            pv1.Text = "beg(ee)v"
            pv2.Text = ""
            pv3.Text = "en"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text = "verschool" Then
            lbTel4.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text <> "verschool" And tb9.Text <> "" Then
            ' versch(ui)l with "oo" gives "verschool".
            pv0.Text = "oo"
            pv1.Text = "versch(ui)l"
            pv2.Text = ""
            pv3.Text = ""
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text = "Bewoog" Then
            ' This is the last sentence of the second set. Beyond "21" no branch of any counter is
            ' tested in this section.
            lbTel4.Text = "21"
            ' infinitief is emptied only on this final correct answer, after which no further
            ' sentence step exists.
            infinitief.Text = ""
            ' If lbTel2 and lbTel3 also stand at "51" when lbTel4 reaches "21", no counter value
            ' is tested anywhere in the chain. Every further click then only enables Timer80.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text <> "Bewoog" And tb10.Text <> "" Then
            ' Bew(ee)g with "oo" gives "Bewoog", capitalised in the hint just as in the expected
            ' answer.
            pv0.Text = "oo"
            pv1.Text = "Bew(ee)g"
            pv2.Text = ""
            pv3.Text = ""
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
