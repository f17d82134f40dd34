' Handles the digit buttons 2, 3 and 4 of a drill in which the learner fills answer boxes one
' digit at a time. The form keeps its progress in four step-counter labels, lbTel1 to lbTel4,
' whose text names the step currently expected. Each handler compares those counters against the
' steps where its own digit is correct. On a match it writes the digit into that step's box, moves
' the counter one step on, and shows correct-markers. When nothing matches, only the error markers
' appear and no counter moves, so the learner retries the same step.
Partial Public Class zeventig_maal_drie
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Answers a click on digit 2. The If/ElseIf chain tests lbTel1 first, then lbTel2, lbTel3 and
    ''' lbTel4, and only the first matching branch runs. If lbTel1 and lbTel2 both hold "12", only
    ''' lbTel1 advances; lbTel2 keeps its step for a later click.
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click

        ' For lbTel1, the last character of the step picks the box in all three handlers: 1 fills
        ' fac2, 2 prod1t, 3 prod1e, 4 prod2h and 5 prod2t. Steps ending in an odd character show
        ' goed1 and even ones show goed2. The leading characters vary, and each digit button lists
        ' only some of those steps.
        If lbTel1.Text = "31" Then
            ' Trace: with lbTel1 at "31", pressing 2 writes "2" into fac2, shows goed1 and goedx,
            ' and sets lbTel1 to "32". A second press of 2 no longer matches "31", so the same box
            ' is never filled twice by one step.
            lbTel1.Text = "32" : fac2.Text = "2" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13" : prod1t.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15" : prod2h.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23" : prod1t.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25" : prod2h.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73" : prod1t.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "75" : prod2h.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44" : prod1e.Text = "2" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46" : prod2t.Text = "2" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54" : prod1e.Text = "2" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "55" Then
            lbTel1.Text = "56" : prod2t.Text = "2" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64" : prod1e.Text = "2" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "65" Then
            lbTel1.Text = "66" : prod2t.Text = "2" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            ' lbTel2 uses the lbTel1 coding, except that a step ending in 1 fills fac1 instead of
            ' fac2 (see the digit 3 and 4 handlers). The odd/even rule for goed1 and goed2 holds
            ' here too.
            lbTel2.Text = "3" : prod1t.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5" : prod2h.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13" : prod1t.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15" : prod2h.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23" : prod1t.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25" : prod2h.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94" : prod1e.Text = "2" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "95" Then
            lbTel2.Text = "96" : prod2t.Text = "2" : goed1.Visible = True : goedx.Visible = True


        ElseIf lbTel3.Text = "41" Then
            ' lbTel3 has six kinds of step: a last character of 1 fills fac1, 2 fac2, 3 prod1t, 4
            ' prod1e, 5 prod2d and 6 prod2h. Odd endings again show goed1 and even endings goed2,
            ' so 33 and 35 use goed1 while 14 and 16 use goed2.
            lbTel3.Text = "42" : fac1.Text = "2" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34" : prod1t.Text = "2" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36" : prod2d.Text = "2" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "93" Then
            lbTel3.Text = "94" : prod1t.Text = "2" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "95" Then
            lbTel3.Text = "96" : prod2d.Text = "2" : goed1.Visible = True : goedx.Visible = True


        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15" : prod1e.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17" : prod2h.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25" : prod1e.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27" : prod2h.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "84" Then
            lbTel3.Text = "85" : prod1e.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "86" Then
            lbTel3.Text = "87" : prod2h.Text = "2" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "11" Then
            ' lbTel4 drives its own pair of boxes. A step ending in 1 fills d0 and shows goed1b;
            ' one ending in 2 fills h0 and shows goed2b. goedx is shown in every branch, whichever
            ' counter matched.
            lbTel4.Text = "12" : d0.Text = "2" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62" : d0.Text = "2" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "72" : d0.Text = "2" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "43" : h0.Text = "2" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "53" : h0.Text = "2" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "82" Then
            lbTel4.Text = "83" : h0.Text = "2" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "131" Then
            lbTel4.Text = "132" : d0.Text = "2" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "191" Then
            lbTel4.Text = "192" : d0.Text = "2" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "251" Then
            lbTel4.Text = "252" : d0.Text = "2" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "261" Then
            lbTel4.Text = "262" : d0.Text = "2" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "271" Then
            lbTel4.Text = "272" : d0.Text = "2" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "112" Then
            lbTel4.Text = "113" : h0.Text = "2" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "122" Then
            lbTel4.Text = "123" : h0.Text = "2" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "182" Then
            lbTel4.Text = "183" : h0.Text = "2" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "292" Then
            lbTel4.Text = "293" : h0.Text = "2" : goed2b.Visible = True : goedx.Visible = True

        Else
            ' Reached only when no counter holds a step listed for digit 2. Counters and boxes
            ' stay unchanged, so the same step waits for another digit. Comparisons are exact
            ' string matches, so text such as " 31" or "031" also ends up here.
            fout1.Visible = True : fout1b.Visible = True : foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Answers digit 3 with the same scheme and its own step list. No counter value is listed in
    ''' more than one of the three handlers in this class. At any step, therefore, at most one of
    ''' the buttons 2, 3 and 4 is accepted for a given counter.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click
        'Delen 7 (7 = 2+5) door 3. Geldt voor oefen center. 3 ahv volgende cases : 
        If lbTel1.Text = "71" Then
            ' lbTel1 at "71" expects a 3 in fac2. The box follows from the last character, exactly
            ' as in the digit 2 handler.
            lbTel1.Text = "72" : fac2.Text = "3" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53" : prod1t.Text = "3" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55" : prod2h.Text = "3" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83" : prod1t.Text = "3" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "85" : prod2h.Text = "3" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94" : prod1e.Text = "3" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "95" Then
            lbTel1.Text = "96" : prod2t.Text = "3" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "1" Then
            ' lbTel2 step "1" fills fac1. A correct 3 moves lbTel2 to "2", which the digit 2
            ' handler accepts for prod1t.
            lbTel2.Text = "2" : fac1.Text = "3" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33" : prod1t.Text = "3" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35" : prod2h.Text = "3" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43" : prod1t.Text = "3" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45" : prod2h.Text = "3" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4" : prod1t.Text = "3" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6" : prod2d.Text = "3" : goed1.Visible = True : goedx.Visible = True


        ElseIf lbTel3.Text = "11" Then
            ' Cross-handler trace: lbTel3 at "11" takes a 3 into fac1 and becomes "12". The digit
            ' 4 handler then accepts "12" and writes 4 into fac2.
            lbTel3.Text = "12" : fac1.Text = "3" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "92" Then
            ' Step "92" fills fac2 and shows goed2, following the even-ending rule. The chain
            ' continues across buttons: "93" takes a 2 into prod1t, "94" a 4 into prod1e, "95" a 2
            ' into prod2d and "96" a 4 into prod2h, ending at "97".
            lbTel3.Text = "93" : fac2.Text = "3" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64" : prod1t.Text = "3" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66" : prod2d.Text = "3" : goed1.Visible = True : goedx.Visible = True


        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84" : prod1t.Text = "3" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86" : prod2d.Text = "3" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "21" Then
            ' lbTel4 steps ending in 1 put 3 into d0, with goed1b as feedback.
            lbTel4.Text = "22" : d0.Text = "3" : goed1b.Visible = True : goedx.Visible = True


        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42" : d0.Text = "3" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "92" Then
            ' The one lbTel4 step for digit 3 that ends in 2 fills h0 and shows goed2b.
            lbTel4.Text = "93" : h0.Text = "3" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "101-" Then
            lbTel4.Text = "102" : d0.Text = "3" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "161" Then
            lbTel4.Text = "162" : d0.Text = "3" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "181" Then
            lbTel4.Text = "182" : d0.Text = "3" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "201-" Then
            lbTel4.Text = "202" : d0.Text = "3" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "281" Then
            lbTel4.Text = "282" : d0.Text = "3" : goed1b.Visible = True : goedx.Visible = True

        Else
            ' No listed step matched digit 3. The error markers appear and all counters stay as
            ' they were, so the click costs no progress.
            fout1.Visible = True : fout1b.Visible = True : foutx.Visible = True

        End If

    End Sub


    ''' <summary>
    ''' Answers digit 4 with the same first-match order over lbTel1 to lbTel4. The comparison order
    ''' matters only when several counters hold values listed in this handler at once.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        'Delen 7 (7 = 3+4) door 4. Geldt voor oefen center. 4 ahv volgende cases : 
        If lbTel1.Text = "21" Then
            ' Steps "21", "51" and "81" accept 4 for fac2. After "51" and "81", the next steps
            ' "52" and "82" belong to the digit 3 handler, which fills prod1t.
            lbTel1.Text = "22" : fac2.Text = "4" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52" : fac2.Text = "4" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82" : fac2.Text = "4" : goed1.Visible = True : goedx.Visible = True


        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43" : prod1t.Text = "4" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45" : prod2h.Text = "4" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34" : prod1e.Text = "4" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "36" : prod2t.Text = "4" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "11" Then
            ' Worked chain for lbTel2: "11" takes 4 into fac1, "12" takes 2 into prod1t, "13" 4
            ' into prod1e, "14" 2 into prod2h and "15" 4 into prod2t. The learner alternates
            ' buttons 4 and 2, and the counter ends at "16".
            lbTel2.Text = "12" : fac1.Text = "4" : goed1.Visible = True : goedx.Visible = True


        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53" : prod1t.Text = "4" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55" : prod2h.Text = "4" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14" : prod1e.Text = "4" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16" : prod2t.Text = "4" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74" : prod1e.Text = "4" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "76" : prod2t.Text = "4" : goed1.Visible = True : goedx.Visible = True


        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84" : prod1e.Text = "4" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86" : prod2t.Text = "4" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82" : fac1.Text = "4" : goed1.Visible = True : goedx.Visible = True


        ElseIf lbTel3.Text = "12" Then
            ' Steps "12" and "32" are even endings, so they fill fac2 and show goed2 rather than
            ' goed1.
            lbTel3.Text = "13" : fac2.Text = "4" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33" : fac2.Text = "4" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24" : prod1t.Text = "4" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26" : prod2d.Text = "4" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54" : prod1t.Text = "4" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56" : prod2d.Text = "4" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "73" Then
            lbTel3.Text = "74" : prod1t.Text = "4" : goed1.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "75" Then
            lbTel3.Text = "76" : prod2d.Text = "4" : goed1.Visible = True : goedx.Visible = True


        ElseIf lbTel3.Text = "94" Then
            ' "94" and "96" are the digit 4 links in the lbTel3 chain that starts at "92" in the
            ' digit 3 handler.
            lbTel3.Text = "95" : prod1e.Text = "4" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "96" Then
            lbTel3.Text = "97" : prod2h.Text = "4" : goed2.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            ' lbTel4 step "2" ends in 2, so it fills h0 and shows goed2b before the counter moves
            ' to "3".
            lbTel4.Text = "3" : h0.Text = "4" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "81" Then
            ' Steps ending in 1 put 4 into d0. Steps ending in 2 further down put 4 into h0
            ' instead.
            lbTel4.Text = "82" : d0.Text = "4" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "121" Then
            lbTel4.Text = "122" : d0.Text = "4" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "151" Then
            lbTel4.Text = "152" : d0.Text = "4" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "171" Then
            lbTel4.Text = "172" : d0.Text = "4" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "231" Then
            lbTel4.Text = "232" : d0.Text = "4" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "192" Then
            lbTel4.Text = "193" : h0.Text = "4" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "222" Then
            lbTel4.Text = "223" : h0.Text = "4" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "242" Then
            lbTel4.Text = "243" : h0.Text = "4" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel4.Text = "262" Then
            lbTel4.Text = "263" : h0.Text = "4" : goed2b.Visible = True : goedx.Visible = True

        Else
            ' No listed step matched digit 4. Only fout1, fout1b and foutx are made visible, and
            ' the correct-markers shown earlier are left as they are.
            fout1.Visible = True : fout1b.Visible = True : foutx.Visible = True


        End If

    End Sub
End Class
