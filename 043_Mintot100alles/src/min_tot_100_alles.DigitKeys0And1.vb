' Handles the 0 and 1 keys using only the Text of the labels lbTel1 to lbTel10 as state. A click
' looks for the first label, in label order, whose text is a listed step. A bare number such as
' "9" gains a trailing "-" and the digit goes to t0. A number ending in "-" becomes the next
' number and the digit goes to e0, and lbTel10 simply moves up by one. A success makes goedx
' visible together with goed1a, goed2a or goed3a, a miss makes fout1a and foutx visible, and every
' Visible assignment here sets True. The 2 and 3 handlers share the same texts: a "-" step begun
' by one key is often finished by another, so a renamed text breaks its partner branch.
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe


Partial Public Class min_tot_100_alles
    Inherits System.Windows.Forms.Form

#Region "Controles bij elke keuze"

    'Beurt 1
    'Van 0 tot 10
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click

        ' Branches are tested top to bottom and only the first match runs, so one click advances
        ' exactly one exercise. lbTel1 wins over lbTel4, which wins over lbTel6, even when several
        ' are waiting for a units digit 0. Matching is on the exact text, so "7-" matches but "7"
        ' or "07-" does not. Example: lbTel1 at "7-" becomes "8" and e0 shows 0.
        If lbTel1.Text = "1-" Then
            ' Key 0 has no bare-number branch, so it can only finish a step that another key has
            ' already marked with "-". The new text is the number before the "-" plus one, so "1-"
            ' becomes "2".
            lbTel1.Text = "2"
            ' This handler leaves t0 as it is, so t0 still shows the tens digit from the most
            ' recent tens click while e0 now shows the units digit 0.
            e0.Text = "0"
            ' goed2a marks a correct units digit, while the key 1 handler uses goed1a for a
            ' correct tens digit; goedx accompanies both.
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "2-" Then
            lbTel1.Text = "3"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "3-" Then
            lbTel1.Text = "4"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "4-" Then
            lbTel1.Text = "5"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "5-" Then
            lbTel1.Text = "6"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "6-" Then
            lbTel1.Text = "7"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "7-" Then
            lbTel1.Text = "8"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "8-" Then
            lbTel1.Text = "9"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "9-" Then
            ' This is where the count moves from one digit to two. The string "10" is simply
            ' assigned, and any later branch must list "10" or "10-" exactly, as the key 3 handler
            ' does for lbTel1 "10".
            lbTel1.Text = "10"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "10-" Then
            lbTel1.Text = "11"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "11-" Then
            lbTel1.Text = "12"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "12-" Then
            lbTel1.Text = "13"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "13-" Then
            lbTel1.Text = "14"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "14-" Then
            lbTel1.Text = "15"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "15-" Then
            lbTel1.Text = "16"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "16-" Then
            lbTel1.Text = "17"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "17-" Then
            lbTel1.Text = "18"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "18-" Then
            lbTel1.Text = "19"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "19-" Then
            ' The result "20" is itself a tens step for key 1 on lbTel1, so this exercise can
            ' carry on from here.
            lbTel1.Text = "20"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "20-" Then
            lbTel1.Text = "21"
            e0.Text = "0"
            ' Only the "20-" step shows goed3a instead of goed2a. The step becomes "21", which no
            ' branch in either handler matches, so later clicks for this exercise fall through to
            ' other exercises or to the wrong branch.
            goed3a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "1-" Then
            ' Reached only when lbTel1 holds none of "1-" to "20-". If lbTel1 and lbTel4 both wait
            ' on a units 0, the first click finishes lbTel1 and a second click is needed for
            ' lbTel4.
            lbTel4.Text = "2"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2-" Then
            lbTel4.Text = "3"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "3-" Then
            lbTel4.Text = "4"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "4-" Then
            lbTel4.Text = "5"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "5-" Then
            lbTel4.Text = "6"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "6-" Then
            lbTel4.Text = "7"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "7-" Then
            lbTel4.Text = "8"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "8-" Then
            lbTel4.Text = "9"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "9-" Then
            lbTel4.Text = "10"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "10-" Then
            lbTel4.Text = "11"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "11-" Then
            lbTel4.Text = "12"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "12-" Then
            lbTel4.Text = "13"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "13-" Then
            lbTel4.Text = "14"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "14-" Then
            lbTel4.Text = "15"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "15-" Then
            lbTel4.Text = "16"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "16-" Then
            lbTel4.Text = "17"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "17-" Then
            lbTel4.Text = "18"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "18-" Then
            lbTel4.Text = "19"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "19-" Then
            lbTel4.Text = "20"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "20-" Then
            lbTel4.Text = "21"
            e0.Text = "0"
            ' Reaching "21" shows goed3a, the same picture the key 1 handler uses for its lbTel10
            ' steps.
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "1-" Then
            ' lbTel6 is checked last, so a waiting lbTel6 step is finished only when neither
            ' lbTel1 nor lbTel4 is waiting on a units 0.
            lbTel6.Text = "2"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "2-" Then
            lbTel6.Text = "3"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "3-" Then
            lbTel6.Text = "4"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "4-" Then
            lbTel6.Text = "5"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "5-" Then
            lbTel6.Text = "6"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "6-" Then
            lbTel6.Text = "7"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "7-" Then
            lbTel6.Text = "8"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "8-" Then
            lbTel6.Text = "9"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "9-" Then
            lbTel6.Text = "10"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "10-" Then
            lbTel6.Text = "11"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "11-" Then
            lbTel6.Text = "12"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "12-" Then
            lbTel6.Text = "13"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "13-" Then
            lbTel6.Text = "14"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "14-" Then
            lbTel6.Text = "15"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "15-" Then
            lbTel6.Text = "16"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "16-" Then
            lbTel6.Text = "17"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "17-" Then
            lbTel6.Text = "18"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "18-" Then
            lbTel6.Text = "19"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "19-" Then
            lbTel6.Text = "20"
            e0.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "20-" Then
            lbTel6.Text = "21"
            e0.Text = "0"
            goed3a.Visible = True
            goedx.Visible = True

        Else

            ' Reached when no exercise is waiting for a units digit 0. No label text changes, so
            ' the same step can be tried again.
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub
    'Van 10 tot 20
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click

        ' A 1 as tens digit turns a bare step such as "5" into "5-", so that exercise's next click
        ' must supply the units digit. Only the steps listed here accept 1 as tens; lbTel1 at "6",
        ' for example, falls through to the wrong branch.
        If lbTel1.Text = "5" Then
            ' Example: with lbTel1 at "5", key 1 gives "5-" and t0 "1", then key 0 gives "6" and
            ' e0 "0". e0 keeps its earlier value until that second click.
            lbTel1.Text = "5-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            lbTel1.Text = "8-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "9" Then
            ' Key 1 then key 0 walk lbTel1 from "9" to "9-" to "10".
            lbTel1.Text = "9-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            ' Key 1 then key 0 walk lbTel1 from "20" through "20-" to "21", the step that shows
            ' goed3a.
            lbTel1.Text = "20-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "5-" Then
            ' lbTel2 takes a units 1 only from "5-", giving "6". It is tested only after all four
            ' lbTel1 tens steps fail.
            lbTel2.Text = "6"
            e0.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "2-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "9-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11+" Then
            ' The "+" text is accepted as a starting step and replaced by "11-", after which only
            ' an exact "11-" branch can move it on.
            lbTel3.Text = "11-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "14-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "19-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "20-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "14-" Then
            ' Because lbTel3 "14" is handled above, two key 1 clicks walk lbTel3 from "14" to
            ' "14-" to "15", as long as no earlier label matches either click.
            lbTel3.Text = "15"
            e0.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "6-" Then
            ' lbTel5 gets no tens step from this key, only units completions such as "6-" to "7".
            lbTel5.Text = "7"
            e0.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "15-" Then
            lbTel5.Text = "16"
            e0.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "17-" Then
            lbTel5.Text = "18"
            e0.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "5" Then
            ' Key 1 then key 0 walk lbTel6 from "5" to "5-" to "6". Key 0 reaches lbTel6 only when
            ' lbTel1 and lbTel4 are not waiting on a units digit.
            lbTel6.Text = "5-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "10-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "5" Then
            ' Paired with the lbTel7 "5-" branch below, so two key 1 clicks give "5", then "5-",
            ' then "6" if no earlier label matches.
            lbTel7.Text = "5-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9" Then
            lbTel7.Text = "9-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "12-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" Then
            ' The "13-" left here is finished by the key 2 handler's lbTel7 "13-" branch, giving
            ' "14".
            lbTel7.Text = "13-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "5-" Then
            lbTel7.Text = "6"
            e0.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7-" Then
            ' Finishes the "7-" left by the key 3 handler's lbTel7 "7" branch, giving "8".
            lbTel7.Text = "8"
            e0.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10-" Then
            lbTel7.Text = "11"
            e0.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18-" Then
            ' Finishes the "18-" left by the key 2 handler's lbTel7 "18" branch, giving "19".
            lbTel7.Text = "19"
            e0.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "7" Then
            ' lbTel8 and lbTel9 get only tens steps from this key. Each ends in "-" and waits for
            ' a later units click.
            lbTel8.Text = "7-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "4" Then
            lbTel9.Text = "4-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "7" Then
            lbTel9.Text = "7-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "14" Then
            lbTel9.Text = "14-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "16" Then
            lbTel9.Text = "16-"
            t0.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "13" Then
            ' lbTel10 steps go straight from one number to the next with goed3a and never touch t0
            ' or e0. The key 2 handler's lbTel10 "12" branch leaves "13", so key 2 then key 1 walk
            ' lbTel10 from "12" to "13" to "14".
            lbTel10.Text = "14"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "33" Then
            ' lbTel10 is tested last, so "33" moves here only when no label above holds a listed
            ' step.
            lbTel10.Text = "34"
            goed3a.Visible = True
            goedx.Visible = True

        Else
            ' Same fallback as for 0: no exercise advances and only the wrong pictures appear.
            fout1a.Visible = True
            foutx.Visible = True

        End If

    End Sub

#End Region
End Class
