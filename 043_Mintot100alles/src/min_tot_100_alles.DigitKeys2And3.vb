' Handles the 2 and 3 keys with the same label-text state as the 0 and 1 keys. Each click tries
' lbTel1 to lbTel11 in that order and changes only the first label whose text is a listed step. A
' bare number gains a trailing "-" and the digit goes to t0 with goed1a. A "-" text becomes the
' next number and the digit goes to e0 with goed2a, or with goed3a when the result is "21".
' lbTel10 and lbTel11 move up by one with no "-" stage. Many steps cross handlers, including those
' for the 0 and 1 keys, so a label text and its follow-up branch must be changed together.
Option Explicit On

Partial Public Class min_tot_100_alles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the add-two button. The labels are tested in a fixed order, lbTel1 through lbTel11,
    ''' and only the first branch whose whole text matches runs, so at most one label changes per
    ''' click. Texts are compared as strings and never parsed, so "04" or "4 " matches nothing.
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click
        'Controle tientallen met 2
        If lbTel1.Text = "4" Then
            ' The trailing "-" is the mark that a later branch of either handler looks for, so
            ' changing this suffix breaks the follow-up step.
            lbTel1.Text = "4-"
            ' t0 now shows 2, while e0 keeps the units digit of whichever step was finished last
            ' until the next completion overwrites it.
            t0.Text = "2"
            ' goed1a marks a correct tens digit and goed2a a correct units digit; goedx
            ' accompanies each success.
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            ' Key 2 then key 0 walk lbTel1 from "12" to "12-" to "13". Key 0 checks lbTel1 first,
            ' so no other label can take that second click.
            lbTel1.Text = "12-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "14-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "15-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "17-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "19-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11+" Then
            ' lbTel2 "11+" is turned into "11-" here, just as the key 1 handler does for lbTel3
            ' and the key 3 handler does for lbTel6.
            lbTel2.Text = "11-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "17-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13-" Then
            ' The only lbTel2 units steps for key 2 are "13-" and "20-"; the other lbTel2
            ' completions belong to keys 1 and 3.
            lbTel2.Text = "14"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20-" Then
            ' Shows goed3a instead of goed2a because the result is "21"; the key 0 handler does
            ' the same for its "20-" steps.
            lbTel2.Text = "21"
            e0.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "4-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "5-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            ' Together with the "8-" branch below, two add-two clicks walk lbTel3 from "8" to "8-"
            ' to "9".
            lbTel3.Text = "8-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "10-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "16-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "18-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7-" Then
            lbTel3.Text = "8"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8-" Then
            ' Reached only when neither lbTel1 nor lbTel2 holds one of its listed texts, because
            ' those labels are tested first.
            lbTel3.Text = "9"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            ' Key 2 then key 0 walk lbTel4 from "7" to "7-" to "8", but only if lbTel1 is not also
            ' waiting on a units 0, since key 0 tests lbTel1 first.
            lbTel4.Text = "7-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            ' The "7-" left here is finished by the key 3 handler's lbTel5 "7-" branch, giving
            ' "8".
            lbTel5.Text = "7-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            ' Paired with the "18-" branch below, so two add-two clicks take lbTel5 from "18" to
            ' "18-" to "19".
            lbTel5.Text = "18-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2-" Then
            lbTel5.Text = "3"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5-" Then
            lbTel5.Text = "6"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8-" Then
            lbTel5.Text = "9"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13-" Then
            lbTel5.Text = "14"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14-" Then
            lbTel5.Text = "15"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16-" Then
            ' lbTel5 has units completions in the key 1, 2 and 3 handlers and none in the key 0
            ' handler.
            lbTel5.Text = "17"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18-" Then
            lbTel5.Text = "19"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            ' Key 2 then key 0 take lbTel6 from "3" to "3-" to "4", provided lbTel1 and lbTel4 are
            ' not waiting on a units 0 at that second click.
            lbTel6.Text = "3-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "12-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "15-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" Then
            lbTel7.Text = "3-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" Then
            ' Paired with the lbTel7 "6-" branch below, so two key 2 clicks take lbTel7 from "6"
            ' to "6-" to "7" when no earlier label matches either click.
            lbTel7.Text = "6-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8" Then
            ' Same pairing: "8" becomes "8-" here, and the "8-" branch below then gives "9".
            lbTel7.Text = "8-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" Then
            ' The "17-" left here is turned into "18" by the next add-two click. The add-three
            ' handler does the same with a "17-" on lbTel2, not on lbTel7.
            lbTel7.Text = "17-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "18-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" Then
            ' The "19-" left here is finished by the key 3 handler's lbTel7 "19-" branch, giving
            ' "20".
            lbTel7.Text = "19-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "1-" Then
            lbTel7.Text = "2"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "6-" Then
            lbTel7.Text = "7"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8-" Then
            lbTel7.Text = "9"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11-" Then
            lbTel7.Text = "12"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13-" Then
            ' Finishes the "13-" left by the key 1 handler's lbTel7 "13" branch.
            lbTel7.Text = "14"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15-" Then
            lbTel7.Text = "16"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17-" Then
            lbTel7.Text = "18"
            e0.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20-" Then
            ' Finishes the "20-" left by the key 3 handler's lbTel7 "20" branch, and shows goed3a
            ' because the result is "21".
            lbTel7.Text = "21"
            e0.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "9" Then
            ' lbTel8 has only tens steps here. It is tested after every lbTel7 branch, so any
            ' listed lbTel7 text takes the click first.
            lbTel8.Text = "9-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "17" Then
            lbTel8.Text = "17-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "2" Then
            ' lbTel9 likewise gets only tens steps from this key, and each one leaves a "-" text
            ' for a later click.
            lbTel9.Text = "2-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "8" Then
            lbTel9.Text = "8-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "9" Then
            lbTel9.Text = "9-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "10" Then
            lbTel9.Text = "10-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "12" Then
            lbTel9.Text = "12-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "13" Then
            lbTel9.Text = "13-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "19" Then
            lbTel9.Text = "19-"
            t0.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "4" Then
            ' The lbTel10 and lbTel11 branches step straight to the next number with no "-" stage,
            ' and they leave t0 and e0 untouched. For example, "4" becomes "5".
            lbTel10.Text = "5"
            ' goed3a is the picture for every lbTel10 and lbTel11 step in these handlers, since
            ' those labels have no separate tens and units stage.
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "6" Then
            lbTel10.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "12" Then
            ' Key 2 then key 1 take lbTel10 from "12" to "13" to "14", one number per click.
            lbTel10.Text = "13"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "15" Then
            ' Key 2 then key 3 take lbTel10 from "15" to "16" to "17", and a further key 3 click
            ' gives "18".
            lbTel10.Text = "16"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "21+" Then
            ' "21+" needs the "+" to match, and it becomes "22". A plain "21" in lbTel10 matches
            ' nothing in this handler.
            lbTel10.Text = "22"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "23" Then
            ' Two key 2 clicks take lbTel10 from "23" through "24" to "25", because the "24"
            ' branch follows this one. Key 3 then turns "25" into "26".
            lbTel10.Text = "24"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "24" Then
            lbTel10.Text = "25"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "36" Then
            lbTel10.Text = "37"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel11.Text = "22" Then
            ' lbTel11 is tested only after every lbTel10 text fails. The key 3 handler turns "21+"
            ' into "22", so key 3 then key 2 give "22" and then "23".
            lbTel11.Text = "23"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel11.Text = "25" Then
            lbTel11.Text = "26"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel11.Text = "28" Then
            ' Key 3 turns lbTel11 "27" into "28", which this branch then turns into "29".
            lbTel11.Text = "29"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel11.Text = "33" Then
            lbTel11.Text = "34"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "36" Then
            lbTel11.Text = "37"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "39" Then
            ' Texts are compared whole, so only the exact string "39" matches. The result "40"
            ' matches no lbTel11 branch in these two handlers.
            lbTel11.Text = "40"
            goed3a.Visible = True
            goedx.Visible = True
        Else
            ' Reached only when no label holds any listed text. No text, t0 or e0 changes, so the
            ' same number can be tried again with the other button.
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the add-three button, using the same scheme as the add-two handler: same label
    ''' order, first match wins, one label per click. Some "-" texts left by one handler are
    ''' finished only by the other.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click
        'Controle tientallen met 3
        If lbTel1.Text = "6" Then
            ' Key 3 then key 0 take lbTel1 from "6" to "6-" to "7". Key 0 tests lbTel1 first, so
            ' no other label can take that second click.
            lbTel1.Text = "6-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "10" Then
            ' Likewise, "10" becomes "10-" here and key 0 then gives "11".
            lbTel1.Text = "10-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            ' Paired with the lbTel2 "8-" branch below, so two add-three clicks take lbTel2 from
            ' "8" to "8-" to "9".
            lbTel2.Text = "8-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            ' Only the add-two handler accepts the "20-" left here, turning it into "21".
            lbTel2.Text = "20-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2-" Then
            ' lbTel2 units completions are tried after its tens branches for "8" and "20". The
            ' texts all differ, so the order among lbTel2 branches does not change which one runs.
            lbTel2.Text = "3"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8-" Then
            lbTel2.Text = "9"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16-" Then
            lbTel2.Text = "17"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17-" Then
            ' Finishes the "17-" left by the add-two handler's lbTel2 "17" branch, giving "18".
            lbTel2.Text = "18"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "6-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "13-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "15-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10-" Then
            ' Finishes the "10-" left by the add-two handler's lbTel3 "10" branch, giving "11".
            lbTel3.Text = "11"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            ' Key 3 then key 0 take lbTel4 from "9" to "9-" to "10", if lbTel1 is not waiting on a
            ' units 0 at the second click.
            lbTel4.Text = "9-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            ' Same path for "14": key 0 then finishes "14-" as "15".
            lbTel4.Text = "14-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            ' The "16-" left here is finished by the key 2 handler's lbTel5 "16-" branch, giving
            ' "17".
            lbTel5.Text = "16-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1-" Then
            ' lbTel5 has seven units completions in this handler and no tens step except "16".
            lbTel5.Text = "2"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4-" Then
            lbTel5.Text = "5"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7-" Then
            lbTel5.Text = "8"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9-" Then
            lbTel5.Text = "10"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11-" Then
            lbTel5.Text = "12"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12-" Then
            lbTel5.Text = "13"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19-" Then
            lbTel5.Text = "20"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11+" Then
            ' Key 3 then key 0 take lbTel6 from "11+" to "11-" to "12", if lbTel1 and lbTel4 are
            ' not waiting on a units 0 at the second click.
            lbTel6.Text = "11-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            ' Key 0 finishes the "16-" left here, giving "17".
            lbTel6.Text = "16-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            ' Key 0 finishes the "20-" left here as "21" and shows goed3a.
            lbTel6.Text = "20-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" Then
            lbTel7.Text = "7-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" Then
            lbTel7.Text = "20-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "2-" Then
            lbTel7.Text = "3"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3-" Then
            ' Finishes the "3-" left by the add-two handler's lbTel7 "3" branch, giving "4".
            lbTel7.Text = "4"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9-" Then
            ' Finishes the "9-" left by the key 1 handler's lbTel7 "9" branch, giving "10".
            lbTel7.Text = "10"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16-" Then
            lbTel7.Text = "17"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19-" Then
            lbTel7.Text = "20"
            e0.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "8" Then
            lbTel8.Text = "8-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "13" Then
            lbTel8.Text = "13-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "1" Then
            lbTel9.Text = "1-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "5" Then
            lbTel9.Text = "5-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "6" Then
            lbTel9.Text = "6-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "15" Then
            lbTel9.Text = "15-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "20" Then
            lbTel9.Text = "20-"
            t0.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "1" Then
            ' As in the add-two handler, lbTel10 and lbTel11 go straight to the next number and
            ' leave t0 and e0 untouched. For example, "1" becomes "2".
            lbTel10.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "16" Then
            ' Two key 3 clicks take lbTel10 from "16" through "17" to "18", since the "17" branch
            ' follows this one.
            lbTel10.Text = "17"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "17" Then
            lbTel10.Text = "18"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "19" Then
            ' Likewise, two key 3 clicks take "19" to "20" and then to "21". This plain "21"
            ' differs from the "21+" text that the key 2 handler accepts.
            lbTel10.Text = "20"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "20" Then
            lbTel10.Text = "21"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "25" Then
            lbTel10.Text = "26"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "29" Then
            lbTel10.Text = "30"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "40" Then
            lbTel10.Text = "41"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "21+" Then
            ' The "21+" text is accepted on lbTel11 here, while the add-two handler accepts it on
            ' lbTel10. Either way it becomes "22".
            lbTel11.Text = "22"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "24" Then
            ' Key 2 then turns "25" into "26", so lbTel11 alternates between the two handlers: key
            ' 3 takes it from 24 to 25, and key 2 from 25 to 26.
            lbTel11.Text = "25"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "27" Then
            lbTel11.Text = "28"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "30" Then
            lbTel11.Text = "31"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "32" Then
            ' Key 3 takes lbTel11 from "32" to "33", and key 2 then takes it from "33" to "34".
            ' "35" and "36" pair up in the same way.
            lbTel11.Text = "33"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "35" Then
            lbTel11.Text = "36"
            goed3a.Visible = True
            goedx.Visible = True
        Else
            ' Reached only when no label holds any listed text. Nothing changes except the two
            ' pictures shown.
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
