' Runs a drill in which each answer button checks a set of text counters, lbTel1 through lbTel8,
' and advances the first counter whose current text is a step that button answers. A right press
' writes the next step into that counter and shows a "goed" picture plus goedx. A press that
' matches no listed step leaves every counter unchanged and shows a "fout" picture plus foutx. The
' counters are the only state the handlers share, so the order in which a learner must press
' buttons is set entirely by which handler lists which value. Klik8, Klik9 and klik10 work on
' lbTel2, lbTel4, lbTel6, lbTel7 and lbTel8, while lb1b to lb13b work on lbTel1, lbTel3 and
' lbTel5.
Partial Public Class deeltafels_7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The first branch whose counter holds the listed text wins, so lbTel2 is tested before
    ''' lbTel4, then lbTel6, lbTel7 and lbTel8. If two counters both sit on a step answered by this
    ''' button, only the earlier one advances. For example, with lbTel4 at "9", a press sets it to
    ''' "10" and shows goed1a; a second press sets it to "11" and shows goed2a, so consecutive steps
    ''' can share one button.
    ''' </summary>
    Private Sub Klik8_Click_1(sender As Object, e As EventArgs) Handles Klik8.Click
        ' Counters are compared as exact text, so a label holding "019" or "19 " fails this test.
        ' lbTel2 reaches "19" only after klik10 moves it from "18".
        If lbTel2.Text = "19" Then
            ' The next step is written as a literal rather than computed, so each branch must name
            ' its own following value, and changing a sequence means editing every branch that
            ' touches it.
            lbTel2.Text = "20"
            ' The handlers in this file only ever set the pictures' Visible to True. None of them
            ' hides a picture again, so a shown picture stays visible after later presses.
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            ' Klik8 moves lbTel4 from "2" to "3" and then to "4". Pressing this button twice in a
            ' row is therefore right for both steps, showing goed2a first and goed1a second.
            lbTel4.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            ' On lbTel4 the buttons alternate. Two Klik8 presses take it from "12" to "14", and
            ' Klik9 takes "14" to "15". Two more Klik8 presses reach "17", and klik10 then moves
            ' it to "18".
            lbTel4.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            ' This branch is reached only when lbTel2 and lbTel4 hold none of the texts tested
            ' above. If either one does, the press advances that counter instead and lbTel6 stays
            ' at "6".
            lbTel6.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" Then
            ' The lbTel7 steps this button answers are scattered: "3", "9", "11", "13", "22",
            ' "23", "29" and "36". Because of the "22" and "23" branches, a second Klik8 press
            ' straight after the first is also right for lbTel7.
            lbTel7.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9" Then
            lbTel7.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11" Then
            lbTel7.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" Then
            lbTel7.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "22" Then
            lbTel7.Text = "23"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "23" Then
            lbTel7.Text = "24"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "29" Then
            lbTel7.Text = "30"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "36" Then
            lbTel7.Text = "37"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "6" Then
            ' lbTel8 is tested last, so it advances only when no earlier counter matches any
            ' branch of this handler.
            lbTel8.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "9" Then
            lbTel8.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14" Then
            lbTel8.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "16" Then
            lbTel8.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "19" Then
            lbTel8.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "25" Then
            lbTel8.Text = "26"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "30" Then
            lbTel8.Text = "31"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "32" Then
            lbTel8.Text = "33"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "40" Then
            ' Traced with Klik9: lbTel8 at "39" moves to "40" on Klik9 and shows goed1a. This
            ' branch then moves it to "41" and shows goed3a, the only goed3a step in Klik8.
            lbTel8.Text = "41"
            goed3a.Visible = True
            goedx.Visible = True
        Else
            ' A miss changes no counter, so the learner can retry the same step with another
            ' button. The shared foutx picture appears together with fout1a.
            fout1a.Visible = True
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' This follows the same counter order as Klik8. A given counter value should appear under only
    ''' one button; otherwise more than one button would count as right for that step.
    ''' </summary>
    Private Sub Klik9_Click_1(sender As Object, e As EventArgs) Handles Klik9.Click
        ' This handler answers only one lbTel2 step ("13" to "14") and one lbTel4 step ("14" to
        ' "15"). Most of its branches work on lbTel6, lbTel7 and lbTel8.
        If lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            ' Moving lbTel6 from "2" to "5" takes three Klik9 presses in a row, showing goed2a,
            ' goed1a and goed2a. Longer runs of the same kind cover "9" to "12" and "14" to "18".
            lbTel6.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" Then
            lbTel6.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" Then
            ' Klik8 moves lbTel7 from "3" to "4", and this branch then takes it from "4" to "5".
            ' The two buttons must therefore be pressed in that order.
            lbTel7.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" Then
            lbTel7.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" Then
            lbTel7.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" Then
            lbTel7.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "26" Then
            lbTel7.Text = "27"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "27" Then
            lbTel7.Text = "28"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "35" Then
            lbTel7.Text = "36"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "38" Then
            lbTel7.Text = "39"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "2" Then
            lbTel8.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "4" Then
            lbTel8.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "10" Then
            lbTel8.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "13" Then
            lbTel8.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "18" Then
            lbTel8.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "20" Then
            ' This is the only goed3a branch in Klik9. It follows Klik8, which moves lbTel8 from
            ' "19" to "20".
            lbTel8.Text = "21"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "34" Then
            lbTel8.Text = "35"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "39" Then
            lbTel8.Text = "40"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' As in Klik8, a miss leaves every counter unchanged and shows fout1a and foutx.
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Only three steps, on lbTel2, lbTel4 and lbTel6, are answered by this button. Every other
    ''' state shows the wrong-answer pictures.
    ''' </summary>
    Private Sub klik10_Click_1(sender As Object, e As EventArgs) Handles klik10.Click
        ' lbTel2 at "18" moves to "19", and Klik8 then takes "19" to "20". The order of the steps
        ' comes from where each value is listed, not from the order of the handlers.
        If lbTel2.Text = "18" Then
            lbTel2.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            ' lbTel4 at "17" is the value left by Klik8's run from "15" to "17", so this step must
            ' come right after that run.
            lbTel4.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' None of the three listed steps matched, so no counter moves and the "a" wrong-answer
            ' picture is shown with foutx.
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The lb1b to lb13b handlers make up a second panel. They step only lbTel1, lbTel3 and lbTel5
    ''' and show goed1 to goed3 and fout1. The Klik8, Klik9 and klik10 handlers use the "a" pictures
    ''' instead. goedx and foutx are shared by both panels.
    ''' </summary>
    Private Sub lb1b_Click_1(sender As Object, e As EventArgs) Handles lb1b.Click
        ' The lbTel1 test comes first, so while lbTel1 holds "6", a press never reaches lbTel3 or
        ' lbTel5 even if one of them is also on a step this button answers.
        If lbTel1.Text = "6" Then
            ' lb8b moves lbTel1 from "5" to "6", and this branch then takes it to "7". lb8b
            ' followed by lb1b is the required order for those two steps.
            lbTel1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11-" Then
            lbTel5.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' A miss leaves lbTel1, lbTel3 and lbTel5 as they were and shows fout1 together with
            ' the shared foutx.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' lbTel1 goes from "15" to "16" here and then from "16" to "17" in lb4b. For lbTel3, this
    ''' handler's "12" to "13" step is followed by lb7b taking "13" to "14".
    ''' </summary>
    Private Sub lb2b_Click_1(sender As Object, e As EventArgs) Handles lb2b.Click
        If lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            ' goed3 is shown here, in lb9b and in lb10b. Each branch names its own picture from
            ' goed1, goed2 or goed3; no rule in the code chooses among them.
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' lb11b brings lbTel1 to "9", this branch moves it to "10", and lb10b then takes it to "11".
    ''' </summary>
    Private Sub lb3b_Click_1(sender As Object, e As EventArgs) Handles lb3b.Click
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Each branch here continues a step made by another button: lbTel1 at "16" comes from lb2b,
    ''' lbTel3 at "16" from lb10b, and lbTel5 at "3" from lb9b.
    ''' </summary>
    Private Sub lb4b_Click_1(sender As Object, e As EventArgs) Handles lb4b.Click
        If lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb5b_Click_1(sender As Object, e As EventArgs) Handles lb5b.Click
        ' The lowest lbTel1 step handled in this panel is "2", and lbTel3 and lbTel5 start at "1"
        ' in lb13b. A counter holding any other text falls through to the wrong-answer branch.
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' lb6b continues three chains: lbTel1 at "4" after lb13b, lbTel3 at "6" after lb3b, and lbTel5
    ''' at "4" after lb4b.
    ''' </summary>
    Private Sub lb6b_Click_1(sender As Object, e As EventArgs) Handles lb6b.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' lb8b brings lbTel5 to "17" and this branch moves it to "18". lb11b then takes it on to "19".
    ''' </summary>
    Private Sub lb7b_Click_1(sender As Object, e As EventArgs) Handles lb7b.Click
        If lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' lbTel1 at "5" follows lb6b, lbTel3 at "9" follows lb12b, and lbTel5 at "16" follows lb3b, so
    ''' each branch sits one step after another button.
    ''' </summary>
    Private Sub lb8b_Click_1(sender As Object, e As EventArgs) Handles lb8b.Click
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' lbTel3 at "10" is the value lb8b leaves. This branch moves it to "11" and shows goed3 rather
    ''' than goed1 or goed2.
    ''' </summary>
    Private Sub lb9b_Click_1(sender As Object, e As EventArgs) Handles lb9b.Click
        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' lbTel1 goes from "10" to "11" with goed3. The lbTel5 step from "14" to "15" is followed by
    ''' lb3b, which moves it to "16".
    ''' </summary>
    Private Sub lb10b_Click_1(sender As Object, e As EventArgs) Handles lb10b.Click
        If lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' In this panel, lbTel3 going to "20" and lbTel5 going to "19" are the highest values those
    ''' two counters reach.
    ''' </summary>
    Private Sub lb11b_Click_1(sender As Object, e As EventArgs) Handles lb11b.Click
        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb12b_Click_1(sender As Object, e As EventArgs) Handles lb12b.Click
        ' As in lb1b, the step text here is "11-", not "11", and a right answer moves it to "12".
        If lbTel1.Text = "11-" Then
            lbTel1.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' lb5b leaves lbTel1 at "3". This branch moves it to "4", and lb6b then answers the next step.
    ''' </summary>
    Private Sub lb13b_Click_1(sender As Object, e As EventArgs) Handles lb13b.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            ' Moves lbTel3 from "1" to "2". The next right answer for lbTel3 is then lb5b, which
            ' takes "2" to "3".
            lbTel3.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
