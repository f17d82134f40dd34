' Advances a step-by-step exercise when lb7x is clicked, using the Text of lbTel5 and lbTel6 as
' string step counters shared with the rest of the form. The handler compares the counters against
' fixed step values. On the first match it writes "5", "7" or "-" into one blank label, moves that
' counter to its next step, and shows goedx plus one of goed1b, goed2b or goed3b. A few steps show
' the raad3 hint instead, and any other step shows fout1b and foutx without touching either
' counter. The lbTel5 steps are tested first, so they take precedence over lbTel6.
Partial Public Class plus_min_10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only one branch runs per click, even where one step leads straight into another listed step.
    ''' For example, 33 becomes 34 on one click, and a second click is needed to go from 34 to 35.
    ''' </summary>
    Private Sub lb7x_Click(sender As Object, e As EventArgs) Handles lb7x.Click
        ' The counters are compared as exact strings, not numbers, so a step must be stored in the
        ' same form, such as "2" and not "02". The lbTel5 steps repeat every 50. Steps 2, 6, 12,
        ' 16, 21, 25, 33, 34, 42 and 46 fill lb3, lb10, lb13, lb20, lb21, lb28, lb35, lb36, lb43
        ' and lb50 with "5", and steps 52 to 96 fill the same labels again.
        If lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            lb3.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            ' Some steps move the counter by 5 instead of 1, for example 6 becomes 11 and 16
            ' becomes 21. The values in between, such as 7 to 10, match no lbTel5 branch, so in
            ' those states a click is judged only through the lbTel6 tests.
            lbTel5.Text = "11"
            lb10.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            lb13.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "21"
            lb20.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "22"
            lb21.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26"
            lb28.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            lb35.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            lb36.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "42" Then
            lbTel5.Text = "43"
            lb43.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "46" Then
            lbTel5.Text = "51"
            lb50.Text = "5"
            ' Steps 46, 96 and 146 are each the last step of their round and fill lb50. They are
            ' the only ones that show goed3b.
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "52" Then
            lbTel5.Text = "53"
            lb3.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "56" Then
            lbTel5.Text = "61"
            lb10.Text = "5"
            ' The confirmation label is chosen per step, not per blank. For the same blank lb10,
            ' step 6 shows goed2b but step 56 shows goed1b.
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "62" Then
            lbTel5.Text = "63"
            lb13.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "66" Then
            lbTel5.Text = "71"
            lb20.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "71" Then
            lbTel5.Text = "72"
            lb21.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "75" Then
            lbTel5.Text = "76"
            lb28.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "83" Then
            lbTel5.Text = "84"
            lb35.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "84" Then
            lbTel5.Text = "85"
            lb36.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "92" Then
            lbTel5.Text = "93"
            lb43.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "96" Then
            lbTel5.Text = "101"
            lb50.Text = "5"
            goed3b.Visible = True
            goedx.Visible = True
            'TABEL VAN 7
        ElseIf lbTel5.Text = "102" Then
            ' From step 102 the same ten blanks are filled with "7" instead of "5", at the same
            ' offsets as the earlier rounds: 102 lines up with 2 and 52, and 146 with 46 and 96.
            lbTel5.Text = "103"
            lb3.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "106" Then
            lbTel5.Text = "111"
            lb10.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "112" Then
            lbTel5.Text = "113"
            lb13.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "116" Then
            lbTel5.Text = "121"
            lb20.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "121" Then
            lbTel5.Text = "122"
            lb21.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "125" Then
            lbTel5.Text = "126"
            lb28.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "133" Then
            lbTel5.Text = "134"
            lb35.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "134" Then
            lbTel5.Text = "135"
            lb36.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "142" Then
            lbTel5.Text = "143"
            lb43.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "146" Then
            lbTel5.Text = "151"
            lb50.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "15" Or lbTel5.Text = "44" Or
            lbTel5.Text = "65" Or lbTel5.Text = "94" Or
            lbTel5.Text = "115" Or lbTel5.Text = "144" Or
            lbTel6.Text = "23" Or lbTel6.Text = "33" Or
            lbTel6.Text = "63" Or lbTel6.Text = "73" Or
            lbTel6.Text = "103" Or lbTel6.Text = "113" Or
            lbTel6.Text = "143" Or lbTel6.Text = "153" Or
            lbTel6.Text = "183" Or lbTel6.Text = "193" Then
            ' This branch is reached for six lbTel5 steps and ten lbTel6 steps that no lbTel5
            ' branch above matches. It shows a hint rather than an error, and neither counter
            ' changes, so the learner stays on the same step. VB's Or evaluates every comparison
            ' in the list, which is harmless for plain string tests. Because this test comes
            ' before the single lbTel6 steps below, a value listed here can never reach them.
            raad3.Visible = True
            hulp1b.Visible = False
            ' The message is built at click time from whatever tbNaam currently holds.
            raad3.Text = "Dat kan, " & tbNaam.Text & ", maar hier moet de vorige oefening anders."
        ElseIf lbTel6.Text = "2" Then
            ' These lbTel6 steps put a "-" into lb14, lb17, lb24 and lb27 in that order, two
            ' consecutive steps at a time. Steps 2→3 and 3→4 fill lb14 and lb17, then 12→13 and
            ' 13→14 fill lb24 and lb27. The pattern repeats every 40, at 42, 82, 122 and 162.
            lbTel6.Text = "3"
            lb14.Text = "-"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "4"
            lb17.Text = "-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            lb24.Text = "-"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            lb27.Text = "-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "42" Then
            lbTel6.Text = "43"
            lb14.Text = "-"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "43" Then
            lbTel6.Text = "44"
            lb17.Text = "-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "52" Then
            lbTel6.Text = "53"
            lb24.Text = "-"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "53" Then
            lbTel6.Text = "54"
            lb27.Text = "-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "82" Then
            lbTel6.Text = "83"
            lb14.Text = "-"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "83" Then
            lbTel6.Text = "84"
            lb17.Text = "-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "92" Then
            lbTel6.Text = "93"
            lb24.Text = "-"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "93" Then
            lbTel6.Text = "94"
            lb27.Text = "-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "122" Then
            lbTel6.Text = "123"
            lb14.Text = "-"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "123" Then
            lbTel6.Text = "124"
            lb17.Text = "-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "132" Then
            lbTel6.Text = "133"
            lb24.Text = "-"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "133" Then
            lbTel6.Text = "134"
            lb27.Text = "-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "162" Then
            lbTel6.Text = "163"
            lb14.Text = "-"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "163" Then
            lbTel6.Text = "164"
            lb17.Text = "-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "172" Then
            lbTel6.Text = "173"
            lb24.Text = "-"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "173" Then
            lbTel6.Text = "174"
            lb27.Text = "-"
            goed1b.Visible = True
            goedx.Visible = True

        Else
            ' Any other state counts as a wrong click, including lbTel5 values between the listed
            ' steps when lbTel6 also matches nothing. The error labels are shown and neither
            ' counter changes, so the next click is judged against the same step again. This
            ' handler never hides fout1b or foutx again.
            fout1b.Visible = True
            foutx.Visible = True

        End If
    End Sub
End Class
