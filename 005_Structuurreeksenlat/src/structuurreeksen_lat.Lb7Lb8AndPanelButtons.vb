' Runs a two-button quiz on the form. lb7_Click and lb8_Click each read ten text counters, lbTel1
' to lbTel10, and advance the first counter whose text is listed for that button. A correct step
' writes one letter into a b label and shows tick labels; any other click shows cross labels and
' colours the clicked button. The counter texts are the only state the two handlers share, so the
' value a counter holds decides which button is right at each step. The other handlers show and
' hide the info panel, the name form, the web panel and an on/off pair, and start a report
' process.
Partial Public Class structuurreeksen_lat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on the first answer button. Counters are tried in order from lbTel1 to
    ''' lbTel10, and only the first counter whose text equals one of the listed values advances. Any
    ''' counter not in play must therefore hold a value that neither this handler nor lb8_Click
    ''' lists, or it would take the click.
    ''' </summary>
    Private Sub lb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        ' Worked through for lbTel1 at 7: lb8_Click takes it to 8, a click here takes it to 11,
        ' and neither handler lists 11 for lbTel1. While lbTel1 stays 11, every click passes on to
        ' lbTel2 and the counters after it.
        If lbTel1.Text = "8" Then
            ' Jumps from 8 straight to 11. No shown code ever sets 9 or 10, so those values are
            ' never reached through these handlers.
            lbTel1.Text = "11"
            ' Each correct step writes one letter into one of the labels b1 to b8, and the tick
            ' shown depends on that label. b1, b3, b5 and b7 go with goed1, and b2 and b6 go with
            ' goed2. b8 goes with goed3 for lbTel1 to lbTel5 and with goed4 for lbTel6 to lbTel10.
            b8.Text = "z"
            goed3.Visible = True
            ' Neither handler hides goedx, goed1 to goed4, fout1 or foutx. Each click only adds to
            ' what is shown.
            goedx.Visible = True

        ElseIf lbTel1.Text = "16" Then
            ' The test is text equality, not a number test. A counter holding " 16" or "016"
            ' matches none of these branches and falls through like any unlisted value.
            lbTel1.Text = "17"
            b6.Text = "n"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            ' Worked through: with lbTel2 at 1, lb8 sets it to 2. This branch then matches 2 and
            ' sets 3. Correct answers therefore alternate between the two buttons as the listed
            ' values dictate.
            lbTel2.Text = "3"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "11" Then
            ' Counters are separate, so lbTel2 at 11 is unaffected by lbTel1 also reaching 11.
            ' Equal values on different counters interact only through the order of the checks.
            lbTel2.Text = "12"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "37"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then
            ' lbTel2 and lbTel3 both list 2 in this handler. With both at 2, a click advances only
            ' lbTel2 to 3, and lbTel3 waits for a later click on this button.
            lbTel3.Text = "3"
            b2.Text = "j"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "56" Then
            lbTel3.Text = "57"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            ' For the value 1, this handler advances lbTel4 and lbTel9, while lb8_Click advances
            ' lbTel2 and lbTel7. With lbTel2 and lbTel4 both at 1, a click here skips lbTel2 and
            ' moves lbTel4.
            lbTel4.Text = "2"
            b1.Text = "p"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            b1.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "37"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "48" Then
            ' 48 jumps to 51, skipping 49 and 50, in the same way as in lb8_Click.
            lbTel4.Text = "51"
            b8.Text = "z"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "58" Then
            ' 101 is above every value listed in either handler. A counter that reaches it is
            ' never matched again here, and later clicks fall through to the counters that follow.
            lbTel5.Text = "101"
            b8.Text = "w"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "7" Then
            ' lbTel5's values are not tested in ascending order, because 58 comes before 7. The
            ' order among one counter's values does not matter, since a counter holds one text at
            ' a time and its listed values are distinct.
            lbTel5.Text = "8"
            b7.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            b7.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            b2.Text = "b"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            b5.Text = "d"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "47" Then
            lbTel5.Text = "48"
            b7.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "52" Then
            lbTel5.Text = "53"
            b2.Text = "w"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "57" Then
            ' 57 is listed for lbTel5 but is not a step here. It gives the same cross and colour
            ' as the Else branch and leaves lbTel5 at 57, so only lb8_Click, which takes 57 to 58,
            ' moves it on. Unlike reaching the Else, matching here also stops lbTel6 to lbTel10
            ' from being checked.
            fout1.Visible = True
            foutx.Visible = True
            lb7.BackColor = Color.LightSkyBlue

        ElseIf lbTel6.Text = "8" Then
            ' In both handlers, lbTel6 to lbTel10 repeat the values and letters of lbTel1 to
            ' lbTel5. The b8 steps differ only in showing goed4 instead of goed3. These branches
            ' are reached only when none of lbTel1 to lbTel5 holds a value listed here.
            lbTel6.Text = "11"
            b8.Text = "z"
            goed4.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "17"
            b6.Text = "n"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "27"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "36" Then
            lbTel6.Text = "37"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "46" Then
            lbTel6.Text = "47"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "52" Then
            lbTel6.Text = "53"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "2" Then
            lbTel7.Text = "3"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "11" Then
            lbTel7.Text = "12"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "21" Then
            lbTel7.Text = "22"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "36" Then
            lbTel7.Text = "37"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "41" Then
            lbTel7.Text = "42"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "51" Then
            lbTel7.Text = "52"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "2" Then
            lbTel8.Text = "3"
            b2.Text = "j"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "16" Then
            lbTel8.Text = "17"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "26" Then
            lbTel8.Text = "27"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "31" Then
            lbTel8.Text = "32"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "46" Then
            lbTel8.Text = "47"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "56" Then
            lbTel8.Text = "57"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "1" Then
            lbTel9.Text = "2"
            b1.Text = "p"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "11" Then
            lbTel9.Text = "12"
            b1.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "21" Then
            lbTel9.Text = "22"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "36" Then
            lbTel9.Text = "37"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "48" Then
            lbTel9.Text = "51"
            b8.Text = "z"
            goed4.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "7" Then
            ' lbTel10 has no 57 branch like lbTel5's. At 57 it reaches the Else, which has the
            ' same visible effect and also leaves the counter unchanged.
            lbTel10.Text = "8"
            b7.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "17" Then
            lbTel10.Text = "18"
            b7.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "22" Then
            lbTel10.Text = "23"
            b2.Text = "b"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "35" Then
            lbTel10.Text = "36"
            b5.Text = "d"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "47" Then
            lbTel10.Text = "48"
            b7.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "52" Then
            lbTel10.Text = "53"
            b2.Text = "w"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "58" Then
            ' Same exit as lbTel5's 58 step, ending the counter at 101, but shown with goed4.
            lbTel10.Text = "101"
            b8.Text = "w"
            goed4.Visible = True
            goedx.Visible = True

        Else
            ' Reached when no counter holds a value listed in this handler, which includes empty
            ' text. No counter changes, so the same step stays open and a click on the other
            ' button can still be correct.
            fout1.Visible = True
            foutx.Visible = True
            ' Marks this button as a wrong choice. Neither handler resets the colour, so it stays
            ' after a later correct answer.
            lb7.BackColor = Color.LightSkyBlue
        End If

    End Sub

    ''' <summary>
    ''' Handles a click on the second answer button, under the same rules as lb7_Click: the first
    ''' matching counter wins and any other value falls through to the cross. For each counter the
    ''' values listed here differ from most of those in lb7_Click, so at each step only one button
    ''' is right.
    ''' </summary>
    Private Sub lb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        ' Checked before lbTel2 to lbTel10. If lbTel1 holds a listed value, it advances even when
        ' a later counter also matches.
        If lbTel1.Text = "7" Then
            ' For lbTel1, this handler lists 7, 13, 25, 37, 41 and 51, and lb7_Click lists none of
            ' them for lbTel1. For each of these values, only this button advances the counter.
            lbTel1.Text = "8"
            b7.Text = "v"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            b3.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            b5.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            b7.Text = "t"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "12" Then
            ' Worked through for lbTel2 at 11: lb7_Click takes it to 12, then this branch takes 12
            ' to 13 and writes r into b2. The right order of clicks is therefore lb7, then lb8.
            lbTel2.Text = "13"
            b2.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            b2.Text = "b"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            b3.Text = "r"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "48" Then
            ' Same jump from 48 to 51 as in lb7_Click. As a b8 step for one of the first five
            ' counters, it shows goed3.
            lbTel2.Text = "51"
            b8.Text = "r"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "56" Then
            lbTel2.Text = "57"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            b7.Text = "w"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            b5.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            b3.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            b3.Text = "f"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "48"
            b7.Text = "s"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            b3.Text = "z"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            b5.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            b2.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            b2.Text = "g"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "37" Then
            lbTel4.Text = "38"
            b7.Text = "s"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "47" Then
            lbTel4.Text = "48"
            b7.Text = "v"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "6" Then
            ' Paired steps for lbTel5: this branch takes 6 to 7, and lb7_Click then takes 7 to 8
            ' and writes n into b7.
            lbTel5.Text = "7"
            b6.Text = "h"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "26" Then
            lbTel5.Text = "27"
            b6.Text = "h"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "41" Then
            lbTel5.Text = "42"
            b1.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "57" Then
            ' Only this handler takes lbTel5 from 57 to 58. lb7_Click then takes 58 to 101, after
            ' which lbTel5 matches no branch in either handler.
            lbTel5.Text = "58"
            b7.Text = "t"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            b7.Text = "v"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            b3.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "25" Then
            lbTel6.Text = "26"
            b5.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "37" Then
            lbTel6.Text = "38"
            b7.Text = "t"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "41" Then
            lbTel6.Text = "42"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "51" Then
            lbTel6.Text = "52"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "1" Then
            lbTel7.Text = "2"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "13"
            b2.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "22" Then
            lbTel7.Text = "23"
            b2.Text = "b"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "33" Then
            lbTel7.Text = "34"
            b3.Text = "r"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "48" Then
            ' Same 48 to 51 jump as in lb7_Click. This counter shows goed4 where lbTel2 shows
            ' goed3.
            lbTel7.Text = "51"
            b8.Text = "r"
            goed4.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "56" Then
            lbTel7.Text = "57"
            b6.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "7" Then
            lbTel8.Text = "8"
            b7.Text = "w"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "15" Then
            lbTel8.Text = "16"
            b5.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "23" Then
            lbTel8.Text = "24"
            b3.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "33" Then
            lbTel8.Text = "34"
            b3.Text = "f"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "47" Then
            lbTel8.Text = "48"
            b7.Text = "s"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "53" Then
            lbTel8.Text = "54"
            b3.Text = "z"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "5" Then
            lbTel9.Text = "6"
            b5.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "12" Then
            lbTel9.Text = "13"
            b2.Text = "r"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "22" Then
            lbTel9.Text = "23"
            b2.Text = "g"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "37" Then
            lbTel9.Text = "38"
            b7.Text = "s"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "47" Then
            lbTel9.Text = "48"
            b7.Text = "v"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "6" Then
            ' Mirrors lbTel5's 6 step, with the same letter h written into b6.
            lbTel10.Text = "7"
            b6.Text = "h"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "26" Then
            lbTel10.Text = "27"
            b6.Text = "h"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "41" Then
            lbTel10.Text = "42"
            b1.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "57" Then
            lbTel10.Text = "58"
            b7.Text = "t"
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' Same outcome as a wrong choice in lb7_Click: the step stays unchanged and only this
            ' button is coloured.
            fout1.Visible = True
            foutx.Visible = True
            lb8.BackColor = Color.LightSkyBlue
        End If
    End Sub

    ''' <summary>
    ''' Opens the info panel about the makers, but only while naampanel or Panel1 is visible. With
    ''' both hidden, the click does nothing. Both branches set the same three controls, so the order
    ''' of the checks does not change the result.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        If naampanel.Visible = True Then

            ' The close button is shown together with the panel, so the panel always appears with
            ' a way to hide it through btSluiten_Click.
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True


        ElseIf Panel1.Visible = True Then

            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Closes the info panel by hiding the same three controls that mnAuteur_Click shows. Both
    ''' branches do the same thing; only the test on lbTel1 decides whether anything happens.
    ''' </summary>
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        ' This is a text comparison, not a numeric one. "9", "10" and "101" all pass because they
        ' sort at or after "1". Text that sorts before "1" and is not "0", such as an empty string
        ' or "05", matches neither branch and leaves the panel open.
        If lbTel1.Text >= "1" Then
            ' Hides exactly the three controls that mnAuteur_Click shows. naampanel and Panel1 are
            ' left as they were, so the quiz or name form underneath stays in the same state.
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        ElseIf lbTel1.Text = "0" Then
            ' Covers "0", which sorts before "1" and so fails the first test.
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False

        End If



    End Sub

    ''' <summary>
    ''' Accepts the name form only when both fields are non-empty, and a field holding only spaces
    ''' counts as filled. On success lbTel1 becomes "1+", which neither answer handler lists, so
    ''' lbTel1 takes no clicks until other code changes it. btSluiten_Click still treats "1+" as at
    ''' or after "1" and can close the info panel.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' And, unlike AndAlso, evaluates both comparisons. With two plain text reads, the result
        ' is the same either way.
        If tbNaam.Text <> "" And tbFam.Text <> "" Then
            naampanel.Visible = False
            ' lbEv2 shows only the first-name field followed by " !". The surname is required
            ' above but is not displayed here.
            lbEv2.Text = tbNaam.Text & " !"
            lbTel1.Text = "1+"
        Else
            ' When a field is missing, the hint Raad and its button are shown, and the name form
            ' stays open. lbTel1 and lbEv2 are not changed.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' When btOK was shown by btSluit_Click with a first name present, the surname was the
        ' empty field, so focus is moved there. With an empty first name, focus is left where it
        ' was.
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub

    ''' <summary>
    ''' Handles both the webstek control and the mnWebstek menu item. Cyrono is given whatever text
    ''' tbCyrono holds as its address, without any check here, and then the panel and its stop
    ''' button are shown.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click, mnWebstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        ' Only hides the stop button and the panel. Cyrono itself is not called here, and the next
        ' open navigates again from tbCyrono.
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' btAan and btUit work as a toggle. Each click hides the clicked button and shows the other,
    ''' and swaps uit and aan with it, so one of each pair stays visible if they start that way.
    ''' Clicking btAan shows uit, and clicking btUit shows aan.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    ''' <summary>
    ''' Exact reverse of btAan_Click, so two clicks in a row restore all four controls.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' Starts the process with the settings held in ProcessRapport's StartInfo. The Boolean
        ' that Start returns is not used.
        ProcessRapport.Start()
    End Sub

End Class
