' Checks, one click at a time, what has been typed into a fixed sequence of text controls against
' hard-coded Dutch word forms, and marks each answer right or wrong on the form. Progress lives
' only in the Text of three counter labels, lbTel2, lbTel3 and lbTel4, used as step numbers: a
' right answer moves the counter on, and a wrong one leaves it so the same step is judged again on
' the next click. lbTel2 and lbTel3 each take ten words through five checks (stam1a, uitgang1a,
' stam2a, uitgang2a, pv1a), while lbTel4 runs twenty whole-word checks over tb1 to tb10 and writes
' a split hint into pv1, pv2 and pv3 on a miss. A single ElseIf chain tests lbTel2 first, then
' lbTel3, then lbTel4, so a counter on an active step hides every later one. Feedback is given by
' box colours and by making the goed and fout controls visible, and Timer80 is switched on at
' every click.
Imports System.IO.File
Imports System.IO.StreamReader
Imports System.Media.SoundPlayer
Imports System.IO.StreamWriter
Imports System.Data.SqlServerCe
Partial Public Class pv_vt_dansen
    Inherits System.Windows.Forms.Form


#Region "Verbeter knop"

    ''' <summary>
    ''' Walks one If/ElseIf chain from the top and runs only the first branch whose counter value
    ''' and text test both hold, so at most one step is judged per click. Each test is an exact
    ''' string comparison with =, combined with the non-short-circuit And, which here only reads two
    ''' Text properties. A counter holding a value the chain does not name, such as "6" or "51",
    ''' makes every branch for that counter false and sends the click on to the next counter's
    ''' tests. A box holding "raak " with a trailing space counts as wrong, not as right.
    ''' </summary>
    Private Sub btVerbeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerbeter.Click
        ' Switched on before any test, so it runs on every click, including clicks where no branch
        ' matches at all, such as an empty tb box during the lbTel4 steps or a counter value that
        ' the chain does not name.
        Timer80.Enabled = True
        If lbTel2.Text = "1" And stam1a.Text = "raak" Then

            '******************************************************************************
            lbTel2.Text = "2"
            ' The counter was set to "2" just above, so a repeated click no longer judges stam1a
            ' but moves on to uitgang1a. The LemonChiffon background stays on the box as the mark
            ' of an accepted step.
            stam1a.BackColor = Color.LemonChiffon
            ' In the lbTel2 and lbTel3 sections goed1 marks a right stam box, goed2 a right
            ' uitgang box and goed3 a right pv1a. No branch in this handler sets any goed control
            ' back to False, so each mark stays visible once shown.
            goed1.Visible = True
            ' goedx appears together with every right answer in all three sections, whichever goed
            ' control is used alongside it.
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" And stam1a.Text <> "raak" Then
            ' A miss leaves lbTel2 at "1", so the text can be changed and the button clicked again
            ' as often as needed until stam1a reads exactly "raak". This box turns LemonChiffon
            ' only when its own step later succeeds.
            stam1a.BackColor = Color.LightSkyBlue
            ' Every wrong step in the lbTel2 and lbTel3 sections shows the same fout1 control,
            ' whichever box was wrong, so fout1 never tells which of the five boxes failed.
            fout1.Visible = True
            ' foutx is the companion of fout1 and is shown on every miss in all three sections. No
            ' branch here ever hides foutx.
            foutx.Visible = True

        ElseIf lbTel2.Text = "2" And uitgang1a.Text = "ten" Then

            ' Reached only after stam1a was accepted, because the counter can become "2" only in
            ' the first branch. The ending "ten" is the part that joins onto "raak" to give
            ' "raakten", which pv1a must hold three steps later.
            lbTel2.Text = "3"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            ' From here the remaining steps of this word are stam2a at "3", uitgang2a at "4" and
            ' pv1a at "5", each reachable only through the right answer before it.
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" And uitgang1a.Text <> "ten" Then
            ' A wrong ending keeps the step at "2", and stam1a keeps the LemonChiffon colour it
            ' got in the previous step, so earlier successes stay marked while a later step fails.
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel2.Text = "3" And stam2a.Text = "raak" Then

            ' stam2a is a second box that must again hold "raak". It is judged on its own, so a
            ' right stam1a does not carry over and the stem has to be given twice.
            lbTel2.Text = "4"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" And stam2a.Text <> "raak" Then
            ' Only the colour of stam2a changes here; the colours that stam1a and uitgang1a
            ' received in earlier steps are left untouched.
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "4" And uitgang2a.Text = "ten" Then

            ' The counter moves to "5", after which pv1a is the only box judged for this word,
            ' while the four part boxes keep their colours.
            lbTel2.Text = "5"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" And uitgang2a.Text <> "ten" Then
            ' uitgang2a is compared only with the literal "ten", never with the text accepted in
            ' uitgang1a, so a right first ending does not make this step pass.
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '****************************************************
        ElseIf lbTel2.Text = "5" And pv1a.Text = "raakten" Then


            ' Last check of the first word: pv1a must hold "raakten", which is "raak" + "ten", the
            ' two parts accepted above. The counter becomes "6", and no branch tests lbTel2 for
            ' "6", so later clicks fall through to the lbTel3 and lbTel4 tests. The next word's
            ' branches need "6-", a value this handler never writes itself.
            lbTel2.Text = "6"
            pv1a.BackColor = Color.LemonChiffon
            ' goed3 appears only on right pv1a answers; a wrong pv1a still shows fout1, like every
            ' other miss.
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "5" And pv1a.Text <> "raakten" Then
            ' On a miss the counter stays at "5", so pv1a can be retyped and checked again while
            ' the four part boxes keep their LemonChiffon colour.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel2.Text = "6-" And stam1a.Text = "snap" Then

            ' The "6-" value opens the second word, "snap". It uses the same five boxes as the
            ' first word, so this branch judges stam1a against a new literal and colours it
            ' LemonChiffon again.
            lbTel2.Text = "7"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "6-" And stam1a.Text <> "snap" Then
            ' While the counter reads "6-", whatever stam1a holds lands in this branch or the one
            ' above, because the two tests are exact opposites, so the lbTel3 and lbTel4 tests are
            ' never reached during this step.
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "7" And uitgang1a.Text = "te" Then

            ' The ending for "snap" is "te", not "ten". If uitgang1a still held "ten" from the
            ' first word, the click would go to the miss branch below until the box is changed.
            lbTel2.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "7" And uitgang1a.Text <> "te" Then
            ' A miss here does not undo the accepted stem: stam1a stays LemonChiffon and the
            ' counter stays "7".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel2.Text = "8" And stam2a.Text = "snap" Then

            ' The counter values for one word run k-, k+1, k+2, k+3, k+4 and end at k+5; for
            ' "snap" that is "6-", "7", "8", "9", "10" and then "11".
            lbTel2.Text = "9"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "8" And stam2a.Text <> "snap" Then
            ' Same miss handling as for every stam step: only stam2a is recoloured and the counter
            ' stays "8".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "9" And uitgang2a.Text = "te" Then

            ' The counter moves to "10", which is also where pv1a for "snap" gets judged.
            lbTel2.Text = "10"
            uitgang2a.BackColor = Color.LemonChiffon
            ' This is the only branch in the whole chain that hides fout1; every other right
            ' answer leaves fout1 as it was, so in every other step a miss mark stays on screen
            ' beside a later goed mark.
            fout1.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "9" And uitgang2a.Text <> "te" Then
            ' A miss keeps the counter at "9", and fout1 becomes visible again even if the branch
            ' above hid it on an earlier pass.
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel2.Text = "10" And pv1a.Text = "snapte" Then

            ' "snap" + "te" gives "snapte". The counter becomes "11", which, like "6", has no
            ' branch of its own, so the third word starts only once the counter reads "11-".
            lbTel2.Text = "11"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "10" And pv1a.Text <> "snapte" Then
            ' While the counter stays at "10", this pair of branches catches every pv1a text, so
            ' the lbTel3 and lbTel4 tests wait.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel2.Text = "11-" And stam1a.Text = "mis" Then

            ' "11-" opens the third word, "mis", again in stam1a.
            lbTel2.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "11-" And stam1a.Text <> "mis" Then
            ' Any stam1a text other than "mis" fails here, including the stems of the two earlier
            ' words.
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "12" And uitgang1a.Text = "ten" Then

            ' "mis" takes "ten", like "raak", so "misten" is expected in pv1a at step "15".
            lbTel2.Text = "13"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "12" And uitgang1a.Text <> "ten" Then
            ' A wrong ending keeps the counter at "12".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel2.Text = "13" And stam2a.Text = "mis" Then

            ' Second copy of the stem "mis", judged in stam2a.
            lbTel2.Text = "14"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "13" And stam2a.Text <> "mis" Then
            ' Only stam2a is recoloured; the counter stays "13".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "14" And uitgang2a.Text = "ten" Then

            ' Counter to "15", leaving pv1a as the last step for "mis".
            lbTel2.Text = "15"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "14" And uitgang2a.Text <> "ten" Then
            ' A miss here keeps the counter at "14".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel2.Text = "15" And pv1a.Text = "misten" Then

            ' "mis" + "ten" = "misten". The counter becomes "16", a value with no branch, so the
            ' fourth word waits for "16-".
            lbTel2.Text = "16"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "15" And pv1a.Text <> "misten" Then
            ' A wrong pv1a keeps the counter at "15" and shows fout1, not goed3.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel2.Text = "16-" And stam1a.Text = "werk" Then

            ' "16-" opens the fourth word, "werk".
            lbTel2.Text = "17"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "16-" And stam1a.Text <> "werk" Then
            ' Any text but "werk" keeps the counter at "16-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "17" And uitgang1a.Text = "te" Then

            ' "werk" takes "te", like "snap".
            lbTel2.Text = "18"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "17" And uitgang1a.Text <> "te" Then
            ' A wrong ending keeps the counter at "17".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel2.Text = "18" And stam2a.Text = "werk" Then

            ' stam2a must hold "werk" again.
            lbTel2.Text = "19"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "18" And stam2a.Text <> "werk" Then
            ' Only stam2a turns LightSkyBlue; the counter stays "18".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "19" And uitgang2a.Text = "te" Then

            ' Counter to "20", the pv1a step for "werk".
            lbTel2.Text = "20"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "19" And uitgang2a.Text <> "te" Then
            ' A miss keeps the counter at "19".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel2.Text = "20" And pv1a.Text = "werkte" Then

            ' "werk" + "te" = "werkte". The counter becomes "21" and the fifth word waits for
            ' "21-".
            lbTel2.Text = "21"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "20" And pv1a.Text <> "werkte" Then
            ' A wrong pv1a keeps the counter at "20".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel2.Text = "21-" And stam1a.Text = "smaak" Then

            ' "21-" opens the fifth word, "smaak".
            lbTel2.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "21-" And stam1a.Text <> "smaak" Then
            ' Any other stam1a text keeps the counter at "21-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "22" And uitgang1a.Text = "te" Then

            ' "smaak" takes "te".
            lbTel2.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "22" And uitgang1a.Text <> "te" Then
            ' A miss keeps the counter at "22".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel2.Text = "23" And stam2a.Text = "smaak" Then

            ' Second copy of "smaak" in stam2a.
            lbTel2.Text = "24"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "23" And stam2a.Text <> "smaak" Then
            ' A miss keeps the counter at "23".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "24" And uitgang2a.Text = "te" Then

            ' Counter to "25", the pv1a step for "smaak".
            lbTel2.Text = "25"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "24" And uitgang2a.Text <> "te" Then
            ' A miss keeps the counter at "24".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel2.Text = "25" And pv1a.Text = "smaakte" Then

            ' "smaak" + "te" = "smaakte"; the counter becomes "26" and the sixth word waits for
            ' "26-".
            lbTel2.Text = "26"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "25" And pv1a.Text <> "smaakte" Then
            ' A wrong pv1a keeps the counter at "25".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel2.Text = "26-" And stam1a.Text = "deel" Then

            ' "26-" opens the sixth word, "deel"; from this word on the endings are "de" or "den"
            ' instead of "te" or "ten".
            lbTel2.Text = "27"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "26-" And stam1a.Text <> "deel" Then
            ' Any other stam1a text keeps the counter at "26-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "27" And uitgang1a.Text = "de" Then

            ' "deel" takes "de", so a "te" left from earlier words fails here.
            lbTel2.Text = "28"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "27" And uitgang1a.Text <> "de" Then
            ' A miss keeps the counter at "27".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel2.Text = "28" And stam2a.Text = "deel" Then

            ' Second copy of "deel" in stam2a.
            lbTel2.Text = "29"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "28" And stam2a.Text <> "deel" Then
            ' A miss keeps the counter at "28".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "29" And uitgang2a.Text = "de" Then

            ' Counter to "30", the pv1a step for "deel".
            lbTel2.Text = "30"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "29" And uitgang2a.Text <> "de" Then
            ' A miss keeps the counter at "29".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel2.Text = "30" And pv1a.Text = "deelde" Then

            ' "deel" + "de" = "deelde"; the counter becomes "31" and the seventh word waits for
            ' "31-".
            lbTel2.Text = "31"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "30" And pv1a.Text <> "deelde" Then
            ' A wrong pv1a keeps the counter at "30".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel2.Text = "31-" And stam1a.Text = "droom" Then

            ' "31-" opens the seventh word, stem "droom" in lower case.
            lbTel2.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "31-" And stam1a.Text <> "droom" Then
            ' The comparison is exact, so "Droom" with a capital letter also fails here under the
            ' default binary string comparison.
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "32" And uitgang1a.Text = "de" Then

            ' "droom" takes "de".
            lbTel2.Text = "33"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "32" And uitgang1a.Text <> "de" Then
            ' A miss keeps the counter at "32".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel2.Text = "33" And stam2a.Text = "droom" Then

            ' stam2a must hold lower-case "droom" again.
            lbTel2.Text = "34"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "33" And stam2a.Text <> "droom" Then
            ' A miss keeps the counter at "33".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "34" And uitgang2a.Text = "de" Then

            ' Counter to "35", the pv1a step for this word.
            lbTel2.Text = "35"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "34" And uitgang2a.Text <> "de" Then
            ' A miss keeps the counter at "34".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel2.Text = "35" And pv1a.Text = "Droomde" Then

            ' The literal begins with a capital D, so under the default binary comparison pv1a
            ' must be typed as "Droomde"; the lower-case form "droomde" goes to the miss branch
            ' below. The counter becomes "36" and the eighth word waits for "36-".
            lbTel2.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "35" And pv1a.Text <> "Droomde" Then
            ' A miss keeps the counter at "35".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel2.Text = "36-" And stam1a.Text = "schrob" Then

            ' "36-" opens the eighth word, "schrob".
            lbTel2.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "36-" And stam1a.Text <> "schrob" Then
            ' Any other stam1a text keeps the counter at "36-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "37" And uitgang1a.Text = "de" Then

            ' "schrob" takes "de".
            lbTel2.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "37" And uitgang1a.Text <> "de" Then
            ' A miss keeps the counter at "37".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel2.Text = "38" And stam2a.Text = "schrob" Then

            ' Second copy of "schrob" in stam2a.
            lbTel2.Text = "39"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "38" And stam2a.Text <> "schrob" Then
            ' A miss keeps the counter at "38".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "39" And uitgang2a.Text = "de" Then

            ' Counter to "40", the pv1a step for "schrob".
            lbTel2.Text = "40"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "39" And uitgang2a.Text <> "de" Then
            ' A miss keeps the counter at "39".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel2.Text = "40" And pv1a.Text = "schrobde" Then

            ' "schrob" + "de" = "schrobde"; the counter becomes "41" and the ninth word waits for
            ' "41-".
            lbTel2.Text = "41"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "40" And pv1a.Text <> "schrobde" Then
            ' A wrong pv1a keeps the counter at "40".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel2.Text = "41-" And stam1a.Text = "schreeuw" Then

            ' "41-" opens the ninth word, "schreeuw".
            lbTel2.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "41-" And stam1a.Text <> "schreeuw" Then
            ' Any other stam1a text keeps the counter at "41-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "42" And uitgang1a.Text = "den" Then

            ' "schreeuw" takes "den", so "de" fails here.
            lbTel2.Text = "43"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "42" And uitgang1a.Text <> "den" Then
            ' A miss keeps the counter at "42".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel2.Text = "43" And stam2a.Text = "schreeuw" Then

            ' Second copy of "schreeuw" in stam2a.
            lbTel2.Text = "44"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "43" And stam2a.Text <> "schreeuw" Then
            ' A miss keeps the counter at "43".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "44" And uitgang2a.Text = "den" Then

            ' Counter to "45", the pv1a step for "schreeuw".
            lbTel2.Text = "45"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "44" And uitgang2a.Text <> "den" Then
            ' A miss keeps the counter at "44".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel2.Text = "45" And pv1a.Text = "schreeuwden" Then

            ' "schreeuw" + "den" = "schreeuwden"; the counter becomes "46" and the last lbTel2
            ' word waits for "46-".
            lbTel2.Text = "46"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "45" And pv1a.Text <> "schreeuwden" Then
            ' A wrong pv1a keeps the counter at "45".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel2.Text = "46-" And stam1a.Text = "luister" Then

            ' "46-" opens the tenth and last word of the lbTel2 section, stem "luister" in lower
            ' case.
            lbTel2.Text = "47"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "46-" And stam1a.Text <> "luister" Then
            ' Any other stam1a text keeps the counter at "46-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "47" And uitgang1a.Text = "den" Then

            ' "luister" takes "den".
            lbTel2.Text = "48"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "47" And uitgang1a.Text <> "den" Then
            ' A miss keeps the counter at "47".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel2.Text = "48" And stam2a.Text = "luister" Then

            ' Second copy of "luister" in stam2a.
            lbTel2.Text = "49"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "48" And stam2a.Text <> "luister" Then
            ' A miss keeps the counter at "48".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel2.Text = "49" And uitgang2a.Text = "den" Then

            ' Counter to "50", the last pv1a step of the lbTel2 section.
            lbTel2.Text = "50"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "49" And uitgang2a.Text <> "den" Then
            ' A miss keeps the counter at "49".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel2.Text = "50" And pv1a.Text = "Luisterden" Then

            ' The literal starts with a capital L, so pv1a must read "Luisterden" exactly. The
            ' counter ends at "51", which no branch names, so from then on every click passes over
            ' all the lbTel2 tests and reaches the lbTel3 ones.
            lbTel2.Text = "51"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "50" And pv1a.Text <> "Luisterden" Then
            ' A miss keeps the counter at "50", so the lbTel3 steps stay out of reach until this
            ' one is answered.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel3.Text = "1" And stam1a.Text = "ontdek" Then

            ' The lbTel3 steps are reached only while lbTel2 holds a value its branches do not
            ' name, for example "51" or "6" between words, because for each named lbTel2 value the
            ' = and <> pair catches every text. The same five-box scheme then runs for ten more
            ' words, starting with "ontdek", and counts on lbTel3 from "1".
            lbTel3.Text = "2"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" And stam1a.Text <> "ontdek" Then
            ' Any other stam1a text keeps lbTel3 at "1"; lbTel2 is never touched in this section.
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "2" And uitgang1a.Text = "te" Then

            ' "ontdek" takes "te".
            lbTel3.Text = "3"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" And uitgang1a.Text <> "te" Then
            ' A miss keeps lbTel3 at "2".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel3.Text = "3" And stam2a.Text = "ontdek" Then

            ' Second copy of "ontdek" in stam2a.
            lbTel3.Text = "4"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" And stam2a.Text <> "ontdek" Then
            ' A miss keeps lbTel3 at "3".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "4" And uitgang2a.Text = "te" Then

            ' lbTel3 to "5", the pv1a step for "ontdek".
            lbTel3.Text = "5"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" And uitgang2a.Text <> "te" Then
            ' A miss keeps lbTel3 at "4".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel3.Text = "5" And pv1a.Text = "ontdekte" Then

            ' "ontdek" + "te" = "ontdekte"; lbTel3 becomes "6", which, as in the lbTel2 section,
            ' has no branch, so the next word waits for "6-".
            lbTel3.Text = "6"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "5" And pv1a.Text <> "ontdekte" Then
            ' A wrong pv1a keeps lbTel3 at "5".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel3.Text = "6-" And stam1a.Text = "vergis" Then

            ' lbTel3 "6-" opens "vergis".
            lbTel3.Text = "7"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "6-" And stam1a.Text <> "vergis" Then
            ' Any other stam1a text keeps lbTel3 at "6-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "7" And uitgang1a.Text = "te" Then

            ' "vergis" takes "te".
            lbTel3.Text = "8"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "7" And uitgang1a.Text <> "te" Then
            ' A miss keeps lbTel3 at "7".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel3.Text = "8" And stam2a.Text = "vergis" Then

            ' Second copy of "vergis" in stam2a.
            lbTel3.Text = "9"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "8" And stam2a.Text <> "vergis" Then
            ' A miss keeps lbTel3 at "8".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "9" And uitgang2a.Text = "te" Then

            ' lbTel3 to "10", the pv1a step for "vergis".
            lbTel3.Text = "10"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "9" And uitgang2a.Text <> "te" Then
            ' A miss keeps lbTel3 at "9".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel3.Text = "10" And pv1a.Text = "vergiste" Then

            ' "vergis" + "te" = "vergiste"; lbTel3 becomes "11" and the next word waits for "11-".
            lbTel3.Text = "11"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "10" And pv1a.Text <> "vergiste" Then
            ' A wrong pv1a keeps lbTel3 at "10".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel3.Text = "11-" And stam1a.Text = "misluk" Then

            ' lbTel3 "11-" opens "misluk".
            lbTel3.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "11-" And stam1a.Text <> "misluk" Then
            ' Any other stam1a text keeps lbTel3 at "11-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "12" And uitgang1a.Text = "ten" Then

            ' "misluk" takes "ten".
            lbTel3.Text = "13"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "12" And uitgang1a.Text <> "ten" Then
            ' A miss keeps lbTel3 at "12".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel3.Text = "13" And stam2a.Text = "misluk" Then

            ' Second copy of "misluk" in stam2a.
            lbTel3.Text = "14"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "13" And stam2a.Text <> "misluk" Then
            ' A miss keeps lbTel3 at "13".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "14" And uitgang2a.Text = "ten" Then

            ' lbTel3 to "15", the pv1a step for "misluk".
            lbTel3.Text = "15"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "14" And uitgang2a.Text <> "ten" Then
            ' A miss keeps lbTel3 at "14".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel3.Text = "15" And pv1a.Text = "mislukten" Then

            ' "misluk" + "ten" = "mislukten"; lbTel3 becomes "16" and the next word waits for
            ' "16-".
            lbTel3.Text = "16"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "15" And pv1a.Text <> "mislukten" Then
            ' A wrong pv1a keeps lbTel3 at "15".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel3.Text = "16-" And stam1a.Text = "verwittig" Then

            ' lbTel3 "16-" opens "verwittig" in lower case.
            lbTel3.Text = "17"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "16-" And stam1a.Text <> "verwittig" Then
            ' Any other stam1a text keeps lbTel3 at "16-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "17" And uitgang1a.Text = "de" Then

            ' "verwittig" takes "de".
            lbTel3.Text = "18"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "17" And uitgang1a.Text <> "de" Then
            ' A miss keeps lbTel3 at "17".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel3.Text = "18" And stam2a.Text = "verwittig" Then

            ' Second copy of "verwittig" in stam2a.
            lbTel3.Text = "19"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "18" And stam2a.Text <> "verwittig" Then
            ' A miss keeps lbTel3 at "18".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "19" And uitgang2a.Text = "de" Then

            ' lbTel3 to "20", the pv1a step for this word.
            lbTel3.Text = "20"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "19" And uitgang2a.Text <> "de" Then
            ' A miss keeps lbTel3 at "19".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel3.Text = "20" And pv1a.Text = "Verwittigde" Then

            ' The literal starts with a capital V, so pv1a must read "Verwittigde" exactly; lbTel3
            ' then becomes "21" and the next word waits for "21-".
            lbTel3.Text = "21"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "20" And pv1a.Text <> "Verwittigde" Then
            ' A miss keeps lbTel3 at "20".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel3.Text = "21-" And stam1a.Text = "bedoel" Then

            ' lbTel3 "21-" opens "bedoel".
            lbTel3.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "21-" And stam1a.Text <> "bedoel" Then
            ' Any other stam1a text keeps lbTel3 at "21-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "22" And uitgang1a.Text = "den" Then

            ' "bedoel" takes "den".
            lbTel3.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "22" And uitgang1a.Text <> "den" Then
            ' A miss keeps lbTel3 at "22".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel3.Text = "23" And stam2a.Text = "bedoel" Then

            ' Second copy of "bedoel" in stam2a.
            lbTel3.Text = "24"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "23" And stam2a.Text <> "bedoel" Then
            ' A miss keeps lbTel3 at "23".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "24" And uitgang2a.Text = "den" Then

            ' lbTel3 to "25", the pv1a step for "bedoel".
            lbTel3.Text = "25"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "24" And uitgang2a.Text <> "den" Then
            ' A miss keeps lbTel3 at "24".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel3.Text = "25" And pv1a.Text = "bedoelden" Then

            ' "bedoel" + "den" = "bedoelden"; lbTel3 becomes "26" and the next word waits for
            ' "26-".
            lbTel3.Text = "26"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "25" And pv1a.Text <> "bedoelden" Then
            ' A wrong pv1a keeps lbTel3 at "25".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '**************************************************************************
        ElseIf lbTel3.Text = "26-" And stam1a.Text = "bedreig" Then

            ' lbTel3 "26-" opens "bedreig".
            lbTel3.Text = "27"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "26-" And stam1a.Text <> "bedreig" Then
            ' Any other stam1a text keeps lbTel3 at "26-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "27" And uitgang1a.Text = "den" Then

            ' "bedreig" takes "den".
            lbTel3.Text = "28"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "27" And uitgang1a.Text <> "den" Then
            ' A miss keeps lbTel3 at "27".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel3.Text = "28" And stam2a.Text = "bedreig" Then

            ' Second copy of "bedreig" in stam2a.
            lbTel3.Text = "29"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "28" And stam2a.Text <> "bedreig" Then
            ' A miss keeps lbTel3 at "28".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "29" And uitgang2a.Text = "den" Then

            ' lbTel3 to "30", the pv1a step for "bedreig".
            lbTel3.Text = "30"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "29" And uitgang2a.Text <> "den" Then
            ' A miss keeps lbTel3 at "29".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel3.Text = "30" And pv1a.Text = "bedreigden" Then

            ' "bedreig" + "den" = "bedreigden"; lbTel3 becomes "31" and the next word waits for
            ' "31-".
            lbTel3.Text = "31"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "30" And pv1a.Text <> "bedreigden" Then
            ' A wrong pv1a keeps lbTel3 at "30".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel3.Text = "31-" And stam1a.Text = "stofzuig" Then

            ' lbTel3 "31-" opens "stofzuig".
            lbTel3.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "31-" And stam1a.Text <> "stofzuig" Then
            ' Any other stam1a text keeps lbTel3 at "31-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "32" And uitgang1a.Text = "de" Then

            ' "stofzuig" takes "de".
            lbTel3.Text = "33"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "32" And uitgang1a.Text <> "de" Then
            ' A miss keeps lbTel3 at "32".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel3.Text = "33" And stam2a.Text = "stofzuig" Then

            ' Second copy of "stofzuig" in stam2a.
            lbTel3.Text = "34"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "33" And stam2a.Text <> "stofzuig" Then
            ' A miss keeps lbTel3 at "33".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "34" And uitgang2a.Text = "de" Then

            ' lbTel3 to "35", the pv1a step for "stofzuig".
            lbTel3.Text = "35"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "34" And uitgang2a.Text <> "de" Then
            ' A miss keeps lbTel3 at "34".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel3.Text = "35" And pv1a.Text = "stofzuigde" Then

            ' "stofzuig" + "de" = "stofzuigde"; lbTel3 becomes "36" and the next word waits for
            ' "36-".
            lbTel3.Text = "36"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "35" And pv1a.Text <> "stofzuigde" Then
            ' A wrong pv1a keeps lbTel3 at "35".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel3.Text = "36-" And stam1a.Text = "vergader" Then

            ' lbTel3 "36-" opens "vergader" in lower case.
            lbTel3.Text = "37"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "36-" And stam1a.Text <> "vergader" Then
            ' Any other stam1a text keeps lbTel3 at "36-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "37" And uitgang1a.Text = "de" Then

            ' "vergader" takes "de".
            lbTel3.Text = "38"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "37" And uitgang1a.Text <> "de" Then
            ' A miss keeps lbTel3 at "37".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel3.Text = "38" And stam2a.Text = "vergader" Then

            ' Second copy of "vergader" in stam2a.
            lbTel3.Text = "39"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "38" And stam2a.Text <> "vergader" Then
            ' A miss keeps lbTel3 at "38".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "39" And uitgang2a.Text = "de" Then

            ' lbTel3 to "40", the pv1a step for this word.
            lbTel3.Text = "40"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "39" And uitgang2a.Text <> "de" Then
            ' A miss keeps lbTel3 at "39".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel3.Text = "40" And pv1a.Text = "Vergaderde" Then

            ' The literal starts with a capital V, so pv1a must read "Vergaderde" exactly; lbTel3
            ' then becomes "41" and the next word waits for "41-".
            lbTel3.Text = "41"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "40" And pv1a.Text <> "Vergaderde" Then
            ' A miss keeps lbTel3 at "40".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel3.Text = "41-" And stam1a.Text = "verhuis" Then

            ' lbTel3 "41-" opens "verhuis".
            lbTel3.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "41-" And stam1a.Text <> "verhuis" Then
            ' Any other stam1a text keeps lbTel3 at "41-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "42" And uitgang1a.Text = "den" Then

            ' "verhuis" takes "den".
            lbTel3.Text = "43"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "42" And uitgang1a.Text <> "den" Then
            ' A miss keeps lbTel3 at "42".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel3.Text = "43" And stam2a.Text = "verhuis" Then

            ' Second copy of "verhuis" in stam2a.
            lbTel3.Text = "44"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "43" And stam2a.Text <> "verhuis" Then
            ' A miss keeps lbTel3 at "43".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "44" And uitgang2a.Text = "den" Then

            ' lbTel3 to "45", the pv1a step for "verhuis".
            lbTel3.Text = "45"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "44" And uitgang2a.Text <> "den" Then
            ' A miss keeps lbTel3 at "44".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel3.Text = "45" And pv1a.Text = "verhuisden" Then

            ' "verhuis" + "den" = "verhuisden"; lbTel3 becomes "46" and the last word of this
            ' section waits for "46-".
            lbTel3.Text = "46"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "45" And pv1a.Text <> "verhuisden" Then
            ' A wrong pv1a keeps lbTel3 at "45".
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '**************************************************************************
        ElseIf lbTel3.Text = "46-" And stam1a.Text = "beloof" Then

            ' lbTel3 "46-" opens "beloof", the tenth word of this section.
            lbTel3.Text = "47"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "46-" And stam1a.Text <> "beloof" Then
            ' Any other stam1a text keeps lbTel3 at "46-".
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "47" And uitgang1a.Text = "den" Then

            ' "beloof" takes "den".
            lbTel3.Text = "48"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "47" And uitgang1a.Text <> "den" Then
            ' A miss keeps lbTel3 at "47".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '*************************************************************
        ElseIf lbTel3.Text = "48" And stam2a.Text = "beloof" Then

            ' Second copy of "beloof" in stam2a.
            lbTel3.Text = "49"
            stam2a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "48" And stam2a.Text <> "beloof" Then
            ' A miss keeps lbTel3 at "48".
            stam2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "49" And uitgang2a.Text = "den" Then

            ' lbTel3 to "50", the last pv1a step of the lbTel3 section.
            lbTel3.Text = "50"
            uitgang2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "49" And uitgang2a.Text <> "den" Then
            ' A miss keeps lbTel3 at "49".
            uitgang2a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '****************************************************
        ElseIf lbTel3.Text = "50" And pv1a.Text = "beloofden" Then

            ' "beloof" + "den" = "beloofden"; lbTel3 ends at "51", which no branch names, so from
            ' then on clicks pass over the lbTel3 tests and reach the lbTel4 ones.
            lbTel3.Text = "51"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "50" And pv1a.Text <> "beloofden" Then
            ' A miss keeps lbTel3 at "50", so the lbTel4 section stays out of reach until this
            ' step is answered.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


            '***************************************************************************
        ElseIf lbTel4.Text = "1" And tb1.Text = "raakten" Then

            ' The lbTel4 tests run only when neither lbTel2 nor lbTel3 is on a named step. Each
            ' step judges one whole word typed into one of tb1 to tb10; a right answer advances
            ' the counter and shows a goed mark, but unlike the earlier sections it does not
            ' recolour the box.
            lbTel4.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" And tb1.Text <> "raakten" And tb1.Text <> "" Then

            ' On a miss the hint is written into pv1, pv2 and pv3 as stem, middle part and ending,
            ' here "raak", "" and "ten"; an empty pv2 means this word has no middle part in the
            ' hint.
            pv1.Text = "raak"
            pv2.Text = ""
            pv3.Text = "ten"
            ' Only non-empty wrong text gets here: because of the extra <> "" test an empty tb1
            ' matches neither branch for "1", and no later branch tests lbTel4 for "1", so such a
            ' click only enables Timer80.
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "2" And tb2.Text = "snapte" Then

            ' In this first round odd-numbered boxes tb1, tb3, tb5, tb7 and tb9 show goed1 on a
            ' right answer, and even-numbered ones show goed2.
            lbTel4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" And tb2.Text <> "snapte" And tb2.Text <> "" Then

            ' Hint for "snapte": "snap", "", "te"; the counter stays "2" until tb2 is right.
            pv1.Text = "snap"
            pv2.Text = ""
            pv3.Text = "te"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "3" And tb3.Text = "misten" Then

            ' tb3 must read "misten", the same word pv1a accepted in the lbTel2 section.
            lbTel4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "3" And tb3.Text <> "misten" And tb3.Text <> "" Then

            ' Hint "mis", "", "ten"; the counter stays "3".
            pv1.Text = "mis"
            pv2.Text = ""
            pv3.Text = "ten"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "4" And tb4.Text = "werkte" Then

            ' tb4 right moves the counter to "5".
            lbTel4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "4" And tb4.Text <> "werkte" And tb4.Text <> "" Then

            ' Hint "werk", "", "te"; the counter stays "4".
            pv1.Text = "werk"
            pv2.Text = ""
            pv3.Text = "te"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" And tb5.Text = "smaakte" Then

            ' tb5 right moves the counter to "6", which here is a named step, so the first round
            ' continues straight on without a "-" value.
            lbTel4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "5" And tb5.Text <> "smaakte" And tb5.Text <> "" Then

            ' Hint "smaak", "", "te".
            pv1.Text = "smaak"
            pv2.Text = ""
            pv3.Text = "te"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "6" And tb6.Text = "deelde" Then

            ' tb6 right moves the counter to "7".
            lbTel4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "6" And tb6.Text <> "deelde" And tb6.Text <> "" Then

            ' Hint "deel", "", "de".
            pv1.Text = "deel"
            pv2.Text = ""
            pv3.Text = "de"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "7" And tb7.Text = "Droomde" Then

            ' tb7 must read "Droomde" with a capital D, the same literal used for pv1a in the
            ' lbTel2 section.
            lbTel4.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "7" And tb7.Text <> "Droomde" And tb7.Text <> "" Then

            ' The hint stem is written as "Droom" with a capital, matching the expected "Droomde".
            pv1.Text = "Droom"
            pv2.Text = ""
            pv3.Text = "de"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "8" And tb8.Text = "schrobde" Then

            ' tb8 right moves the counter to "9".
            lbTel4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "8" And tb8.Text <> "schrobde" And tb8.Text <> "" Then

            ' Hint "schrob", "", "de".
            pv1.Text = "schrob"
            pv2.Text = ""
            pv3.Text = "de"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "9" And tb9.Text = "schreeuwden" Then

            ' tb9 right moves the counter to "10".
            lbTel4.Text = "10"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "9" And tb9.Text <> "schreeuwden" And tb9.Text <> "" Then

            ' Hint "schreeuw", "", "den".
            pv1.Text = "schreeuw"
            pv2.Text = ""
            pv3.Text = "den"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "10" And tb10.Text = "Luisterden" Then

            ' tb10 right moves the counter to "11", which has no branch; the second round starts
            ' only once lbTel4 reads "11-".
            lbTel4.Text = "11"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "10" And tb10.Text <> "Luisterden" And tb10.Text <> "" Then

            ' Hint "Luister", "", "den", capitalised like the expected "Luisterden".
            pv1.Text = "Luister"
            pv2.Text = ""
            pv3.Text = "den"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
            '***********************************************************************************************************

        ElseIf lbTel4.Text = "11-" And tb1.Text = "ontdekte" Then

            ' The second round reuses tb1 to tb10 for the lbTel3 words, so tb1 is judged twice:
            ' for "raakten" at step "1" and for "ontdekte" here. In this round tb1 shows goed2
            ' instead of goed1; from tb2 on, odd boxes again show goed1 and even boxes goed2.
            lbTel4.Text = "12"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "11-" And tb1.Text <> "ontdekte" And tb1.Text <> "" Then

            ' Hint "ontdek", "", "te"; lbTel4 stays at "11-".
            pv1.Text = "ontdek"
            pv2.Text = ""
            pv3.Text = "te"
            ' No lbTel4 branch ever sets a tb box to LemonChiffon, so a box turned LightSkyBlue in
            ' either round keeps that colour after a later right answer.
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "12" And tb2.Text = "vergiste" Then

            ' tb2 right moves the counter to "13".
            lbTel4.Text = "13"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "12" And tb2.Text <> "vergiste" And tb2.Text <> "" Then

            ' Hint "vergis", "", "te".
            pv1.Text = "vergis"
            pv2.Text = ""
            pv3.Text = "te"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "13" And tb3.Text = "mislukten" Then

            ' tb3 right moves the counter to "14".
            lbTel4.Text = "14"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "13" And tb3.Text <> "mislukten" And tb3.Text <> "" Then

            ' Hint "misluk", "", "ten".
            pv1.Text = "misluk"
            pv2.Text = ""
            pv3.Text = "ten"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "14" And tb4.Text = "Verwittigde" Then

            ' tb4 must read "Verwittigde" with a capital V.
            lbTel4.Text = "15"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "14" And tb4.Text <> "Verwittigde" And tb4.Text <> "" Then

            ' Hint "Verwittig", "", "de", capitalised like the expected word.
            pv1.Text = "Verwittig"
            pv2.Text = ""
            pv3.Text = "de"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "15" And tb5.Text = "bedoelden" Then

            ' tb5 right moves the counter to "16".
            lbTel4.Text = "16"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "15" And tb5.Text <> "bedoelden" And tb5.Text <> "" Then

            ' Hint "bedoel", "", "den".
            pv1.Text = "bedoel"
            pv2.Text = ""
            pv3.Text = "den"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "16" And tb6.Text = "bedreigden" Then

            ' tb6 right moves the counter to "17".
            lbTel4.Text = "17"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "16" And tb6.Text <> "bedreigden" And tb6.Text <> "" Then

            ' Hint "bedreig", "", "den".
            pv1.Text = "bedreig"
            pv2.Text = ""
            pv3.Text = "den"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "17" And tb7.Text = "stofzuigde" Then

            ' tb7 right moves the counter to "18".
            lbTel4.Text = "18"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "17" And tb7.Text <> "stofzuigde" And tb7.Text <> "" Then

            ' Hint "stofzuig", "", "de".
            pv1.Text = "stofzuig"
            pv2.Text = ""
            pv3.Text = "de"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "18" And tb8.Text = "Vergaderde" Then

            ' tb8 must read "Vergaderde" with a capital V.
            lbTel4.Text = "19"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "18" And tb8.Text <> "Vergaderde" And tb8.Text <> "" Then

            ' Hint "Vergader", "", "de".
            pv1.Text = "Vergader"
            pv2.Text = ""
            pv3.Text = "de"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "19" And tb9.Text = "verhuisden" Then

            ' tb9 right moves the counter to "20", the last step.
            lbTel4.Text = "20"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "19" And tb9.Text <> "verhuisden" And tb9.Text <> "" Then

            ' One of only two hints that fill pv2: the stem is shown as "verhui(z)" with "s" in
            ' the middle control and "den" as ending, where all the other hints leave pv2 empty.
            pv1.Text = "verhui(z)"
            pv2.Text = "s"
            pv3.Text = "den"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel4.Text = "20" And tb10.Text = "beloofden" Then

            lbTel4.Text = "21"
            ' Last right answer of the whole chain: the counter becomes "21", which no branch
            ' names, and infinitief is cleared. After this, clicks match nothing unless one of the
            ' counter labels is given a value the chain names.
            infinitief.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "20" And tb10.Text <> "beloofden" And tb10.Text <> "" Then

            ' The other hint that fills pv2: "beloo(v)", "f" and "den". The counter stays "20", so
            ' tb10 can be retried until it reads "beloofden".
            pv1.Text = "beloo(v)"
            pv2.Text = "f"
            pv3.Text = "den"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True


        End If
    End Sub
#End Region

End Class
