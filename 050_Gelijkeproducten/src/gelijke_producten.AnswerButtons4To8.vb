' Checks the pupil's answers to a series of sums through five answer-button handlers, Klik4 to
' Klik8. The texts of the counter labels lbTel1 to lbTel5 hold the current position. A handler
' compares those texts with fixed strings in a set order. On the first match it writes the next
' value into that label and shows goed pictures and goedx, and for some lbTel2 steps it fills t0
' or e0. With no match it shows the fout pictures and foutx. The next expected button depends only
' on the label text, so one run of values can pass from handler to handler, for example lbTel5
' going from "9" to "12" through Klik6, Klik4 and Klik8.
Partial Public Class gelijke_producten
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picture shown on some correct steps in place of goed1 or goed2. Examples are lbTel5 at "18"
    ''' under Klik4, lbTel1 at "18" under Klik6 and the two lbTel2 steps of Klik6 that skip values.
    ''' No handler here hides it again.
    ''' </summary>
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox

#Region "Rekensommen"


    ''' <summary>
    ''' Handler for one answer button. It finds the first lbTel label holding a question this button
    ''' answers, moves that label on by one and shows the right pictures. With no match it shows
    ''' every wrong picture. Pictures are only made visible here and none is hidden, so anything
    ''' shown after an earlier click stays shown.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        ' The labels are tested in a fixed order, lbTel1 through lbTel5, and the first match wins.
        ' lbTel3 and lbTel4 are checked against the same numbers, so if both held "15" only lbTel3
        ' would move on this click. Likewise lbTel2 at "18" is matched before lbTel5 at "18" is
        ' ever considered.
        If lbTel1.Text = "41" Then
            ' The label text is both the question marker and the test. The match is an exact
            ' string comparison, so a text such as "041" or "41 " falls through to the wrong
            ' branch. Four clicks of this button in a row take lbTel1 from "41" to "45",
            ' alternating goed1 and goed2. At "45" the next match is in Klik8, which carries the
            ' run on to "49".
            lbTel1.Text = "42"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "65" Then
            ' lbTel2 moves on by one here, but this button's lbTel2 values are two apart. So at
            ' "66", a second click of Klik4 finds no lbTel2 match and is judged on the later
            ' labels, or else gets the fout pictures.
            lbTel2.Text = "66"
            ' The accepted digit goes to t0 for these four questions and to e0 for the lbTel2
            ' questions below.
            t0.Text = "4"
            ' These four branches are the only places in these handlers that write t0. Klik6 and
            ' Klik8 write their digits to e0.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "67" Then
            lbTel2.Text = "68"
            t0.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "69" Then
            lbTel2.Text = "70"
            t0.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            t0.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "18" Then
            ' The lbTel2 tests come before those for lbTel3 to lbTel5. A matching lbTel2 value
            ' therefore takes the click even when a later label is also waiting on this button.
            lbTel2.Text = "19"
            e0.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            e0.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            e0.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            e0.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            e0.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            e0.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55"
            e0.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "56" Then
            lbTel2.Text = "57"
            e0.Text = "4"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "15" Then
            ' lbTel3 steps show the "a" pictures and lbTel4 steps the "b" pictures. lbTel1, lbTel2
            ' and lbTel5 share goed1 to goed3.
            lbTel3.Text = "16"
            ' Example: with lbTel1 and lbTel2 matching nothing above, lbTel3 at "15" becomes "16"
            ' and goed1a plus goedx appear. A second click then finds "16" and gives "17" with
            ' goed2a.
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "75" Then
            lbTel3.Text = "76"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "82" Then
            lbTel3.Text = "83"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "15" Then
            ' The lbTel4 tables in Klik4, Klik5, Klik6 and Klik8 match the lbTel3 tables entry for
            ' entry, with the same values and the same picture numbers, b in place of a. Editing
            ' one table without the other makes the two labels follow different sequences.
            lbTel4.Text = "16"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "46"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "47"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "63" Then
            lbTel4.Text = "64"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "74" Then
            lbTel4.Text = "75"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "75" Then
            lbTel4.Text = "76"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "81" Then
            lbTel4.Text = "82"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "82" Then
            lbTel4.Text = "83"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "8" Then
            ' lbTel5 runs pass between buttons. "9" goes to "10" by Klik6, "10" to "11" here, and
            ' "11" to "12" by Klik8, each step showing its own goed picture.
            lbTel5.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            ' From "17", Klik8 moves lbTel5 to "18", and this branch then takes it to "19" with
            ' goed3. That happens only when lbTel2 is not "18" at the same time.
            lbTel5.Text = "19"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "22"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "44" Then
            ' lbTel1 at "44" is tested first. With both labels at "44", this click moves lbTel1
            ' and leaves lbTel5 where it is.
            lbTel5.Text = "45"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "46" Then
            ' From "46" this button gives "47". Klik8 then gives "48", and Klik5 jumps the label
            ' to "51".
            lbTel5.Text = "47"
            goed2.Visible = True
            goedx.Visible = True

        Else
            ' No counter changes on a wrong answer, so the pupil stays on the same question and
            ' can click again. All three fout pictures are shown whichever group was active.
            fout1.Visible = True
            fout1a.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as Klik4 with its own question numbers. lbTel2 is not tested by this button, so
    ''' any lbTel2 question falls to the wrong branch here unless another label matches first.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        ' lbTel1 runs from "5" to "9" on this button alone, alternating goed1 and goed2. Because
        ' lbTel1 is tested before lbTel3, with both labels at "7" only lbTel1 advances.
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then
            ' None of this button's lbTel3 or lbTel4 branches shows goed1a or goed1b. They
            ' alternate the second and third pictures as the values go 4, 7, 14, 17 and so on.
            lbTel3.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            ' Example run across buttons: lbTel3 at "14" goes to "15" here with goed2a. Klik4 then
            ' takes it to "16" with goed1a and to "17" with goed2a, and this button takes it to
            ' "18" with goed3a.
            lbTel3.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "4" Then
            ' With lbTel3 and lbTel4 both at "4", the lbTel3 branch above takes the click, so
            ' lbTel4 waits for a later click.
            lbTel4.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "35"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "37" Then
            lbTel4.Text = "38"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "29" Then
            ' Example: lbTel5 at "29" becomes "30" here with goed1. Klik6 then takes "30" to "31"
            ' with goed2.
            lbTel5.Text = "30"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "40" Then
            lbTel5.Text = "41"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "43" Then
            lbTel5.Text = "44"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "48" Then
            ' This step jumps by three, so 49 and 50 are never reached through it.
            lbTel5.Text = "51"
            goed3.Visible = True
            goedx.Visible = True


        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme. On lbTel2 steps this button writes "6" into e0.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        ' Three clicks take lbTel1 from "16" to "19", showing goed1, goed2 and then goed3. The
        ' lbTel1 runs of Klik4, Klik5, Klik7 and Klik8 differ: each has four steps that alternate
        ' goed1 and goed2.
        If lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35"
            e0.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "36" Then
            ' lbTel2 is tested before lbTel5. With both labels at "36", this branch takes the
            ' click and lbTel5 stays put.
            lbTel2.Text = "37"
            e0.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "38" Then
            ' Moves from 38 to 40 and shows goed3 instead of goed2, so 39 is skipped.
            lbTel2.Text = "40"
            e0.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" Then
            ' Example: lbTel2 at "74" goes to "75" with e0 set to "6", "76" goes to "77" the same
            ' way, and "78" jumps to "81" with goed3. This is the same three-step shape as the run
            ' from "34" to "40".
            lbTel2.Text = "75"
            e0.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "76" Then
            lbTel2.Text = "77"
            e0.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "78" Then
            ' Likewise 78 goes to 81, skipping 79 and 80.
            lbTel2.Text = "81"
            e0.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            ' lbTel3 is reached only after lbTel1 and lbTel2 have both failed to match. Example:
            ' lbTel3 at "24" goes to "25" by Klik5, then to "26" and "27" here, then to "28" by
            ' Klik5.
            lbTel3.Text = "26"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "56" Then
            lbTel3.Text = "57"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "84" Then
            ' From "84" the run starts at goed2a rather than goed1a, and it ends with goed3a at
            ' "86".
            lbTel3.Text = "85"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86"
            goed3a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "25" Then
            lbTel4.Text = "26"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "27"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "43"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "55" Then
            lbTel4.Text = "56"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "56" Then
            lbTel4.Text = "57"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "62" Then
            lbTel4.Text = "63"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "84" Then
            lbTel4.Text = "85"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "85" Then
            lbTel4.Text = "86"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            ' Example: lbTel5 at "6" becomes "7" with goed2 and goedx. This needs every test for
            ' lbTel1 to lbTel4 above to miss first.
            lbTel5.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "30" Then
            lbTel5.Text = "31"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "37"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Only lbTel1 is tested here. Any state of the other labels counts as a wrong answer for this
    ''' button.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        ' Four clicks take lbTel1 from "25" to "29". lbTel2 to lbTel5 are not checked, so a
        ' question waiting on those labels gets the fout pictures from this button while the
        ' counters stay unchanged.
        If lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "29"
            goed2.Visible = True
            goedx.Visible = True

        Else
            ' Same wrong-answer block as the other handlers: four pictures are shown, and no
            ' label, t0 or e0 is changed.
            fout1.Visible = True
            fout1a.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme. On lbTel2 steps this button writes "8" into e0.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        ' Continues the lbTel1 run that Klik4 ends at "45": four clicks here take it to "49",
        ' again alternating goed1 and goed2.
        If lbTel1.Text = "45" Then
            lbTel1.Text = "46"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "48" Then
            lbTel1.Text = "49"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "26" Then
            ' These four lbTel2 steps, "26" to "32" in twos, all show goed2 and put "8" in e0.
            ' That overwrites whatever digit an earlier step left there.
            lbTel2.Text = "27"
            e0.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            e0.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            e0.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            e0.Text = "8"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "35" Then
            ' Example: lbTel3 at "34" goes to "35" by Klik5. This button then takes it to "36" and
            ' "37", and Klik5 finishes at "38" with goed3a.
            lbTel3.Text = "36"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "37"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "67"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "73"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "35" Then
            ' As in the other handlers, lbTel4 is judged only when lbTel3 holds none of this
            ' button's values.
            lbTel4.Text = "36"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "37"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "65" Then
            lbTel4.Text = "66"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "66" Then
            lbTel4.Text = "67"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "72"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "72" Then
            lbTel4.Text = "73"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "21"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "47" Then
            ' lbTel1 at "47" is tested first and would take this click. Otherwise lbTel5 goes to
            ' "48", and Klik5 then jumps it to "51".
            lbTel5.Text = "48"
            goed1.Visible = True
            goedx.Visible = True


        Else
            ' A label value this button does not list also ends up here. For example, lbTel5 at
            ' "48" moves on only through Klik5, so clicking Klik8 there shows the fout pictures.
            fout1.Visible = True
            fout1a.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub


#End Region

End Class
