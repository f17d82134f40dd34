' Checks presses of number buttons 0 to 5 against the step counters lbTel2, lbTel4, lbTel6, lbTel7
' and lbTel8, and advances the counter whose current step takes the pressed number as its answer.
' Each counter label holds its exercise's step number as text, and these handlers read and write
' only that text, so the labels are the state shared between clicks and with the rest of the form.
' A match writes the next step and shows a right picture with goedx; no match shows fout1a and
' foutx. Each step's value sits under the button that answers it, so the branches form the answer
' key.
Partial Public Class deeltafels_3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All handlers test the labels in the same order: lbTel2, lbTel4, lbTel6, lbTel7, then lbTel8.
    ''' The first match wins, and only one counter moves per click.
    ''' </summary>
    Private Sub Klik0_Click_1(sender As Object, e As EventArgs) Handles Klik0.Click
        ' If lbTel2 shows "14" and lbTel4 shows "19", one Klik0 click moves only lbTel2 to "15". A
        ' second Klik0 click then moves lbTel4 to "20", because "15" no longer matches.
        If lbTel2.Text = "14" Then
            ' Counters are compared as exact strings, so "14" matches only that text; a counter
            ' showing "014" or " 14" would skip this branch and fall to the wrong pictures.
            lbTel2.Text = "15"
            ' In these handlers goedx comes with every right answer and foutx with every wrong
            ' one, while the step itself picks goed1a, goed2a or goed3a.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' A wrong answer leaves every counter unchanged, so the pupil stays on the same step
            ' and can try again. None of these handlers ever hide a picture once it has been
            ' shown.
            fout1a.Visible = True
            ' fout1a is the only wrong picture used in these handlers, whatever the counter or
            ' step.
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' No handler looks at which exercise is open; only label texts decide, so a counter of another
    ''' exercise that shows one of the tested values would take the click if it is tested before the
    ''' one in play.
    ''' </summary>
    Private Sub Klik1_Click_1(sender As Object, e As EventArgs) Handles Klik1.Click
        ' Moving a step into or out of this handler also changes which other button is right at
        ' that step, so edit the matching branch in the other handler too.
        If lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "38" Then
            ' Steps 38, 39 and 40 of lbTel7 are answered 1, 2 and 4, so they sit in Klik1, Klik2
            ' and Klik4 in turn before the counter reaches "41".
            lbTel7.Text = "39"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    Private Sub Klik2_Click_1(sender As Object, e As EventArgs) Handles Klik2.Click
        If lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8" Then
            lbTel7.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9" Then
            ' lbTel7 is tested for "8" in one branch and "9" in the next, but ElseIf leaves after
            ' the first match, so one click moves it from 8 to 9 only, and a second click on 2 is
            ' needed to reach "10".
            lbTel7.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "39" Then
            lbTel7.Text = "40"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "10" Then
            lbTel8.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "21-" Then
            lbTel8.Text = "22"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "34" Then
            lbTel8.Text = "35"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    Private Sub Klik3_Click_1(sender As Object, e As EventArgs) Handles Klik3.Click
        ' The first step of exercise 2, 6 : 2, is answered by 3, so a clean run of that exercise
        ' passes this branch first. A counter shows one text at a time, so the order of branches
        ' on the same counter changes nothing; only the order between counters decides which one
        ' moves.
        If lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            ' Clicking 3 three times in a row takes lbTel2 from "9" to "10", "11" and "12", one
            ' branch per click.
            lbTel2.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            ' This is the last step of lbTel2: no branch in these handlers matches lbTel2 once it
            ' shows "21".
            lbTel2.Text = "21"
            ' goed3a is the picture shown when a counter moves to "21" or "41". The other right
            ' answers show goed1a or goed2a, as set per step.
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "1" Then
            lbTel7.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11" Then
            lbTel7.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" Then
            lbTel7.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "21-" Then
            lbTel7.Text = "22"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "23" Then
            lbTel7.Text = "24"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "27" Then
            lbTel7.Text = "28"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "30" Then
            lbTel7.Text = "31"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "6" Then
            lbTel8.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "9" Then
            lbTel8.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "11" Then
            lbTel8.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "20" Then
            lbTel8.Text = "21"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "22" Then
            lbTel8.Text = "23"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "25" Then
            lbTel8.Text = "26"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "33" Then
            lbTel8.Text = "34"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "37" Then
            lbTel8.Text = "38"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    Private Sub Klik4_Click_1(sender As Object, e As EventArgs) Handles Klik4.Click
        ' lbTel2 goes from "14" to "15" on Klik0, and then from "15" to "16" here. Those
        ' steps span two buttons, so their order matters when reordering answers.
        If lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            ' Exercise 4 starts with lbTel4 at "1", whose answer is 4, so the first right press in
            ' that exercise is on Klik4.
            lbTel4.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            ' lbTel4 steps 3 and 4 both take 4, so the pupil presses Klik4 twice in a row; the
            ' second press matches "4" because the first one wrote it.
            lbTel4.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            ' lbTel6 has one branch in each of these six handlers, for steps 2, 5, 7, 10, 14 and
            ' 19, so its other steps are answered by the higher number buttons.
            lbTel6.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" Then
            lbTel7.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" Then
            lbTel7.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "22" Then
            lbTel7.Text = "23"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "24" Then
            lbTel7.Text = "25"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "34" Then
            lbTel7.Text = "35"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "40" Then
            ' This is the step from "40" to "41", which shows goed3a like the other steps to "21".
            ' lbTel8 reaches "41" the same way, through Klik5.
            lbTel7.Text = "41"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "1" Then
            ' Exercise 8 opens on "12 : ?  =  3", answered 4, which is why lbTel8 at "1" is
            ' matched in Klik4.
            lbTel8.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "7" Then
            lbTel8.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "12" Then
            lbTel8.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "17" Then
            lbTel8.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "29" Then
            ' Steps 29, 30 and 31 of lbTel8 are answered 4, 5 and 4, so the right press switches
            ' between Klik4 and Klik5.
            lbTel8.Text = "30"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "31" Then
            lbTel8.Text = "32"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "36" Then
            lbTel8.Text = "37"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "39" Then
            lbTel8.Text = "40"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    Private Sub Klik5_Click_1(sender As Object, e As EventArgs) Handles Klik5.Click
        ' Klik5 holds few steps, so most clicks on it fall through to the wrong pictures unless
        ' one of these exact values is showing.
        If lbTel2.Text = "2" Then
            ' This is the only lbTel2 step answered by 5, reached after Klik3 has moved the
            ' counter from "1" to "2".
            lbTel2.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            lbTel4.Text = "21"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" Then
            lbTel7.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "31" Then
            lbTel7.Text = "32"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "35" Then
            lbTel7.Text = "36"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "2" Then
            lbTel8.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "30" Then
            lbTel8.Text = "31"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "40" Then
            ' No handler for 0 to 5 has a branch on "41", so once lbTel8 shows it these buttons
            ' can no longer move it, and a press falls to the wrong pictures unless another
            ' counter matches.
            lbTel8.Text = "41"
            goed3a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

End Class
