' Checks each answer-button click against the counter labels and moves the matching step forward.
' Every handler walks its labels in a fixed order and compares their text with literal values. On
' the first match it writes a new value and shows one goed picture; with no match it shows the
' fout pictures and changes no label. The Klik handlers share lbTel1 to lbTel4, e0, goed1 to
' goed3, and fout1, fout1a and fout1d, while the lb*b handlers share lbTel5 and lbTel6 with goed1c
' to goed3c and fout1c, and both groups set goedx and foutx. Which button fits a step is spread
' across the handlers, so changing a step means checking each handler that lists its value or the
' value before it.
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click compares the step labels against fixed texts. The first match is the question
    ''' being shown, and this button is its right answer. Any other text, including an empty label,
    ''' takes the Else branch and counts as wrong.
    ''' </summary>
    Private Sub Klik5_Click(sender As Object, e As EventArgs) Handles Klik5.Click
        ' The ElseIf order decides which label advances when more than one holds a listed value.
        ' lbTel1 is tested first, then lbTel2, then lbTel3. Only the first match changes, and the
        ' other labels stay as they are for the next click.
        If lbTel1.Text = "32" Then
            ' Each right answer writes the value that the next question starts from: lbTel1 at 33
            ' is next answered only by Klik9, which writes 34.
            lbTel1.Text = "33"
            goed2.Visible = True
            ' goedx is shown with every right answer in every handler, beside the picture chosen
            ' for that step, so goedx alone does not tell which handler was clicked.
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            ' Writing 45 passes lbTel1 to klik10, the only handler that lists lbTel1 at 45.
            lbTel1.Text = "45"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "48" Then
            ' 49 is listed for lbTel1 in both klik10 and klik12, so after this step either button
            ' is accepted.
            lbTel1.Text = "49"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            ' Step 52 jumps to 61, so no step from 53 to 60 is ever written by these handlers. The
            ' same jump is in klik12 for lbTel1 and lbTel3, and in Klik8 for lbTel2. goed3 is
            ' shown at every jump in these handlers, and also at step 38 in klik11.
            lbTel1.Text = "61"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            ' lbTel2 branches run only when lbTel1 holds none of the four values above: with
            ' lbTel1 at 32 and lbTel2 at 31, one click writes 33 to lbTel1 and a second click
            ' writes 32 to lbTel2.
            lbTel2.Text = "32"
            ' Here lbTel2 steps show goed1 and lbTel1 steps show goed2, while Klik6 mostly pairs
            ' them the other way, so the picture depends on both the button and the label.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            ' lbTel2 at 52 is then answered only by Klik8, which jumps it to 61.
            lbTel2.Text = "52"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            ' lbTel3 goes up by one on each right answer, and the right button changes in runs.
            ' The runs are 5 to 8 here, 9 to 12 in Klik9, 16 to 18 in Klik6, 25 to 28 in Klik7, 29
            ' to 32 in klik10, 36 to 38 in klik11, 45 to 48 in Klik8 and 49 to 52 in klik12. goed1
            ' and goed2 alternate within a run, except that step 52 shows goed3. No lbTel3 branch
            ' matches a value between runs, such as 13 to 15.
            lbTel3.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            ' Writing 9 hands lbTel3 to Klik9, whose run from 9 to 12 follows on directly.
            lbTel3.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' A wrong answer leaves every label as it was, so the same step stays open and can be
            ' tried again. No handler here hides any picture, so goed and fout pictures shown
            ' earlier stay visible until something else hides them.
            fout1.Visible = True
            fout1a.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Klik6 tests four labels in the order lbTel1, lbTel2, lbTel3, lbTel4, so a lbTel4 step
    ''' advances only when none of the earlier values is present on the other three labels.
    ''' </summary>
    Private Sub Klik6_Click(sender As Object, e As EventArgs) Handles Klik6.Click
        ' lbTel1 steps 1, 5, 9, 27 and 31 are each paired with lbTel2 at one more (2, 6, 10, 28
        ' and 32), all answered by Klik6, with goed1 for lbTel1 and goed2 for lbTel2.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            ' klik11 also matches lbTel1 at 38 and writes the same 39, but shows goed3, so the
            ' step advances alike and only the picture differs with the button.
            lbTel1.Text = "39"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "38" Then
            ' Both lbTel1 and lbTel2 list 38 here; if both labels hold it, the first click moves
            ' lbTel1 to 39 and only a second Klik6 click reaches this branch.
            lbTel2.Text = "39"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            ' From 16, three Klik6 clicks give 17, 18 and 19, showing goed2, goed1 and goed2.
            lbTel3.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "58" Then
            ' Every lbTel4 step in Klik6 and Klik8 shows goed2, apart from the 68 jump, which
            ' shows goed3.
            lbTel4.Text = "59"
            ' e0 is written only on lbTel4 steps. Klik6 sets it to "6" and Klik8 sets it to "8",
            ' so its text shows which of the two buttons last answered a lbTel4 step correctly.
            e0.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "60" Then
            lbTel4.Text = "61"
            e0.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "62" Then
            lbTel4.Text = "63"
            e0.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "64" Then
            lbTel4.Text = "65"
            e0.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "66" Then
            lbTel4.Text = "67"
            e0.Text = "6"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "68" Then
            ' Step 68 jumps to 71, so 69 and 70 are never written. The other lbTel4 steps here go
            ' from an even value to the next odd one, so only even values are matched.
            lbTel4.Text = "71"
            e0.Text = "6"
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1d.Visible = True
            ' A value listed nowhere in this handler, such as lbTel4 at 71 after the jump, has no
            ' branch of its own, so the click ends here unless another label matches first.
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Klik7 tests only lbTel3, so it never changes lbTel1, lbTel2 or lbTel4, and any click while
    ''' lbTel3 is outside 25 to 28 shows the fout pictures.
    ''' </summary>
    Private Sub Klik7_Click(sender As Object, e As EventArgs) Handles Klik7.Click
        If lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            ' Writing 29 hands lbTel3 on to klik10, which answers 29 to 32.
            lbTel3.Text = "29"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub Klik8_Click(sender As Object, e As EventArgs) Handles Klik8.Click
        ' lbTel1 at 11, 16 and 21 is each paired with lbTel2 at one more (12, 17, 22), also
        ' answered here, and the two steps of each pair show different goed pictures.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            ' Writing 52 leaves lbTel1 on the step that Klik5 and klik12 both answer with the jump
            ' to 61.
            lbTel1.Text = "52"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "61"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "48"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48" Then
            ' 49 opens the lbTel3 run that klik12 answers, where Klik8 lists no lbTel3 value.
            lbTel3.Text = "49"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            ' Klik8 covers lbTel4 from 18 to 24 and Klik6 covers it from 58 to 68, so the two
            ' buttons never list the same lbTel4 value.
            lbTel4.Text = "19"
            e0.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            lbTel4.Text = "21"
            e0.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            e0.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            e0.Text = "8"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub Klik9_Click(sender As Object, e As EventArgs) Handles Klik9.Click
        ' Klik9 shows goed1 for every lbTel1 step and goed2 for every lbTel2 step it answers.
        If lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "37" Then
            ' klik11 also answers lbTel1 at 37 with 38, showing goed2 instead, so either button
            ' moves the label to the same next step.
            lbTel1.Text = "38"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "37"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub klik10_Click(sender As Object, e As EventArgs) Handles klik10.Click
        ' lbTel1 and lbTel2 steps here pair up as a value and one more (29 and 30, 41 and 42, 45
        ' and 46, 49 and 50), with goed1 for lbTel1 and goed2 for lbTel2 in every pair.
        If lbTel1.Text = "29" Then
            lbTel1.Text = "30"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "49" Then
            lbTel1.Text = "50"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "30"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub klik11_Click(sender As Object, e As EventArgs) Handles klik11.Click
        ' From lbTel1 at 36, three klik11 clicks reach 39 and show goed1, goed2 and goed3 in turn.
        If lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            lbTel1.Text = "39"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "37"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "38" Then
            lbTel3.Text = "39"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' klik12 lists the same four values, 49 to 52, for lbTel1 and lbTel3; lbTel1 is tested first,
    ''' so when both hold the same value only lbTel1 advances on that click.
    ''' </summary>
    Private Sub klik12_Click(sender As Object, e As EventArgs) Handles klik12.Click
        ' Step 49 is also accepted by klik10; both handlers write "50" and show goed1. Steps 51
        ' and 52 are shared with Klik8 and Klik5 in the same way, with the same result in each
        ' pair.
        If lbTel1.Text = "49" Then
            lbTel1.Text = "50"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "50" Then
            lbTel1.Text = "51"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "61"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "49" Then
            lbTel3.Text = "50"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "61"
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The lb*b handlers show goed1c, goed2c or goed3c on a right answer. goed3c appears only for
    ''' step 12.
    ''' </summary>
    Private Sub lb1b_Click(sender As Object, e As EventArgs) Handles lb1b.Click
        ' Every lb*b handler tests lbTel5 before lbTel6 with the same values. lbTel6 advances only
        ' while lbTel5 holds none of them.
        If lbTel5.Text = "12" Then
            ' Each right click writes the matched number plus one, which another lb*b button may
            ' answer next: here 12 becomes 13 with goed3c.
            lbTel5.Text = "13"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "19"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "29" Then
            lbTel5.Text = "30"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "43" Then
            ' 43 becomes 44, which lb5b answers by writing 45 with goed2c, so these two steps take
            ' lb1b and then lb5b.
            lbTel5.Text = "44"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "19"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "29" Then
            lbTel6.Text = "30"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "43" Then
            lbTel6.Text = "44"
            goed1c.Visible = True
            goedx.Visible = True
        Else
            ' On a wrong answer the lb*b handlers show only fout1c, not fout1, fout1a and fout1d
            ' as the Klik handlers do. goedx and foutx are shared by both groups.
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb2b_Click(sender As Object, e As EventArgs) Handles lb2b.Click
        ' lb2b answers only step 47, on lbTel5 first and on lbTel6 otherwise; every other value on
        ' both labels shows fout1c.
        If lbTel5.Text = "47" Then
            lbTel5.Text = "48"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "47" Then
            lbTel6.Text = "48"
            goed1c.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb3b_Click(sender As Object, e As EventArgs) Handles lb3b.Click
        If lbTel5.Text = "9" Then
            ' 9 becomes 10, which lb6b then answers by writing 11 with goed2c.
            lbTel5.Text = "10"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "22"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "34" Then
            ' 34 sits inside a run: lb6b writes 34 from 33, this branch writes 35, and lb7b then
            ' writes 36.
            lbTel5.Text = "35"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" Then
            lbTel6.Text = "10"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "22"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "35"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb4b_Click(sender As Object, e As EventArgs) Handles lb4b.Click
        ' lb4b shows goed1c for every step it answers, on both labels.
        If lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "25-" Then
            lbTel5.Text = "26"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "37-" Then
            lbTel5.Text = "38"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "16"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "25-" Then
            lbTel6.Text = "26"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "37-" Then
            lbTel6.Text = "38"
            goed1c.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb5b_Click(sender As Object, e As EventArgs) Handles lb5b.Click
        ' lb5b answers steps 1 and 44 on either label: 1 becomes 2 with goed1c, and 44 becomes 45
        ' with goed2c.
        If lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "44" Then
            lbTel5.Text = "45"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "44" Then
            lbTel6.Text = "45"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb6b_Click(sender As Object, e As EventArgs) Handles lb6b.Click
        If lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13-" Then
            lbTel5.Text = "14"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "40" Then
            lbTel5.Text = "41"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "11"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13-" Then
            lbTel6.Text = "14"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "34"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "40" Then
            lbTel6.Text = "41"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb7b_Click(sender As Object, e As EventArgs) Handles lb7b.Click
        ' lb7b answers 3 and 35 with goed1c; if lbTel5 and lbTel6 both read 35, the first click
        ' moves lbTel5 to 36 and a second click moves lbTel6.
        If lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "35" Then
            lbTel6.Text = "36"
            goed1c.Visible = True
            goedx.Visible = True
        Else
            ' A wrong lb7b click shows fout1c and foutx and leaves both labels unchanged, so the
            ' same step can be tried again.
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
