' Handles the button that enters the digit 7 in a step-by-step exercise whose progress is kept as
' text in the counter labels lbTel1 to lbTel9. Each click checks those labels in a fixed order.
' The first label whose text matches a listed state moves on to its next state, "7" is written
' into the answer field tied to that state, and feedback controls are shown. If no label holds a
' listed state, every fout control is shown and the handler returns at once. A sound is played
' only after a match, and only when aan is visible.
Partial Public Class TE_plus_TE_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' States are compared by plain string equality on Text, so they must match exactly; "024" or "
    ''' 24" would fall through to the error path. The whole test is one If/ElseIf chain, so at most
    ''' one branch runs per click.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click

        ' lbTel1 is tested before every other label. While it holds one of its listed states,
        ' later labels are ignored even if they would match. For example, with lbTel1 at "2" and
        ' lbTel2 at "22", a click fills e1 from this branch and leaves lbTel2 at "22".
        If lbTel1.Text = "2" Then
            ' Each branch moves its counter on one state, so the same click cannot fire a branch
            ' twice; the next press of 7 is judged against "3".
            lbTel1.Text = "3" : e1.Text = "7" : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "8" Then
            lbTel1.Text = "9" : som1b.Text = "7" : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82" : t1.Text = "7" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25" : e2.Text = "7" : goed2a.Visible = True : goedx.Visible = True

            'NIEUW
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28" : som1a.Text = "7" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "29" Then
            lbTel1.Text = "30" : spl1.Text = "7" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "71" Then
            lbTel1.Text = "72" : som2a.Text = "7" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "75" : som3a.Text = "7" : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel1.Text = "107" Then
            lbTel1.Text = "108" : som1a.Text = "7" : goed1a.Visible = True : goedx.Visible = True


        ElseIf lbTel2.Text = "121" Then
            ' The lbTel2 branches run only when lbTel1 holds none of its listed states.
            lbTel2.Text = "122" : t1.Text = "7" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "141" Then
            lbTel2.Text = "142" : t1.Text = "7" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23" : e1.Text = "7" : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25" : e2.Text = "7" : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85" : e2.Text = "7" : goed2a.Visible = True : goedx.Visible = True

            'nieuw
        ElseIf lbTel2.Text = "27" Then
            ' "28" is itself a listed lbTel2 state. Two clicks in a row from "27" therefore fill
            ' som2a and then som2b, and the counter goes from "27" to "28" to "29", as long as
            ' lbTel1 matches nothing in between.
            lbTel2.Text = "28" : som2a.Text = "7" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29" : som2b.Text = "7" : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "108" Then
            lbTel2.Text = "109" : som2b.Text = "7" : goed2a.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32" : som3a.Text = "7" : goed1a.Visible = True : goedx.Visible = True

        ElseIf lbTel2.Text = "102" Then
            lbTel2.Text = "103" : e1.Text = "7" : goed2a.Visible = True : goedx.Visible = True

            'spl1 29
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4" : t3a.Text = "7" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "5" Then
            ' Unlike most branches, this one leaves goedx as it is and reveals only goed1b; the
            ' lbTel3 states "105", "125" and "26" do the same with their own goed control.
            lbTel3.Text = "6" : t1b.Text = "7" : goed1b.Visible = True

        ElseIf lbTel3.Text = "103" Then
            lbTel3.Text = "104" : t3a.Text = "7" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "123" Then
            lbTel3.Text = "124" : t3a.Text = "7" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25" : e3a.Text = "7" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65" : e3a.Text = "7" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "105" Then
            lbTel3.Text = "106" : t1b.Text = "7" : goed1b.Visible = True

        ElseIf lbTel3.Text = "125" Then
            lbTel3.Text = "126" : t1b.Text = "7" : goed1b.Visible = True

        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27" : e1b.Text = "7" : goed2b.Visible = True

        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "67" : e1b.Text = "7" : goed2b.Visible = True

        ElseIf lbTel3.Text = "87" Then
            lbTel3.Text = "88" : e2b.Text = "7" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29" : t3b.Text = "7" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "88" Then
            lbTel3.Text = "89" : t3b.Text = "7" : goed2b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31" : t1c.Text = "7" : goed2b.Visible = True

        ElseIf lbTel3.Text = "90" Then
            lbTel3.Text = "91" : t1c.Text = "7" : goed2b.Visible = True

        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34" : t3c.Text = "7" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "93" Then
            lbTel3.Text = "94" : t3c.Text = "7" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36" : t3d.Text = "7" : goed1b.Visible = True : goedx.Visible = True

        ElseIf lbTel3.Text = "95" Then
            lbTel3.Text = "96" : t3d.Text = "7" : goed1b.Visible = True : goedx.Visible = True
        Else
            ' The lbTel4 to lbTel9 tests sit inside this Else, so they continue the same chain.
            ' They are reached only when no state of lbTel1, lbTel2 or lbTel3 matched.
            If lbTel4.Text = "21" Then
                lbTel4.Text = "22" : t2a.Text = "7" : goed1b.Visible = True : goedx.Visible = True

            ElseIf lbTel4.Text = "63" Then
                lbTel4.Text = "64" : t3a.Text = "7" : goed1b.Visible = True : goedx.Visible = True

            ElseIf lbTel4.Text = "83" Then
                lbTel4.Text = "84" : t3a.Text = "7" : goed1b.Visible = True : goedx.Visible = True

            ElseIf lbTel4.Text = "24" Then
                lbTel4.Text = "25" : e3a.Text = "7" : goed2b.Visible = True : goedx.Visible = True

            ElseIf lbTel4.Text = "44" Then
                lbTel4.Text = "45" : e3a.Text = "7" : goed2b.Visible = True : goedx.Visible = True

            ElseIf lbTel4.Text = "124" Then
                lbTel4.Text = "125" : e3a.Text = "7" : goed2b.Visible = True : goedx.Visible = True

            ElseIf lbTel4.Text = "65" Then
                lbTel4.Text = "66" : t1b.Text = "7" : goed1b.Visible = True

            ElseIf lbTel4.Text = "85" Then
                lbTel4.Text = "86" : t1b.Text = "7" : goed1b.Visible = True

            ElseIf lbTel4.Text = "26" Then
                lbTel4.Text = "27" : e1b.Text = "7" : goed2b.Visible = True

            ElseIf lbTel4.Text = "46" Then
                lbTel4.Text = "47" : e1b.Text = "7" : goed2b.Visible = True

            ElseIf lbTel4.Text = "126" Then
                lbTel4.Text = "127" : e1b.Text = "7" : goed2b.Visible = True

            ElseIf lbTel4.Text = "68" Then
                lbTel4.Text = "69" : t3b.Text = "7" : goed2b.Visible = True : goedx.Visible = True

            ElseIf lbTel4.Text = "88" Then
                lbTel4.Text = "89" : t3b.Text = "7" : goed2b.Visible = True : goedx.Visible = True

            ElseIf lbTel4.Text = "189" Then
                lbTel4.Text = "190" : e3b.Text = "7" : goed1b.Visible = True : goedx.Visible = True

            ElseIf lbTel4.Text = "70" Then
                lbTel4.Text = "71" : t3d.Text = "7" : goed1b.Visible = True : goedx.Visible = True

            ElseIf lbTel4.Text = "90" Then
                lbTel4.Text = "91" : t3d.Text = "7" : goed2b.Visible = True : goedx.Visible = True

            ElseIf lbTel4.Text = "191" Then
                ' The counter jumps from "191" to "201" rather than to "192", and goed3b is shown
                ' instead of goed1b or goed2b. Neither "192" nor "201" is a state this handler
                ' tests for lbTel4.
                lbTel4.Text = "201" : e3d.Text = "7" : goed3b.Visible = True : goedx.Visible = True

                'lbtel5
            ElseIf lbTel5.Text = "2" Then
                ' The lbTel5 and lbTel6 branches fill the fase fields and show the goed controls
                ' ending in c. lbTel6 at "73" is the only one that writes fase1c.
                lbTel5.Text = "3" : fase2a.Text = "7" : goed2c.Visible = True : goedx.Visible = True

            ElseIf lbTel5.Text = "31" Then
                lbTel5.Text = "32" : fase1a.Text = "7" : goed1c.Visible = True : goedx.Visible = True

            ElseIf lbTel5.Text = "61" Then
                lbTel5.Text = "62" : fase1a.Text = "7" : goed1c.Visible = True : goedx.Visible = True

            ElseIf lbTel5.Text = "71" Then
                lbTel5.Text = "72" : fase1a.Text = "7" : goed1c.Visible = True : goedx.Visible = True

            ElseIf lbTel5.Text = "32" Then
                lbTel5.Text = "33" : fase2a.Text = "7" : goed2c.Visible = True : goedx.Visible = True

                'lbtel6
            ElseIf lbTel6.Text = "71" Then
                lbTel6.Text = "72" : fase1a.Text = "7" : goed1c.Visible = True : goedx.Visible = True

            ElseIf lbTel6.Text = "12" Then
                lbTel6.Text = "13" : fase2a.Text = "7" : goed2c.Visible = True : goedx.Visible = True

            ElseIf lbTel6.Text = "32" Then
                lbTel6.Text = "33" : fase2a.Text = "7" : goed2c.Visible = True : goedx.Visible = True

            ElseIf lbTel6.Text = "73" Then
                lbTel6.Text = "74" : fase1c.Text = "7" : goed1c.Visible = True : goedx.Visible = True

                'lbtel9

            ElseIf lbTel9.Text = "2" Then
                ' For lbTel9 the step is marked by appending "-" instead of counting up, so "2"
                ' becomes "2-". Since "2-" is not tested here, a second press of 7 in that state
                ' goes to the error path unless another label matches.
                lbTel9.Text = "2-" : tien.Text = "7" : goed1d.Visible = True : goedx.Visible = True

            ElseIf lbTel9.Text = "7" Then
                lbTel9.Text = "7-" : tien.Text = "7" : goed1d.Visible = True : goedx.Visible = True

            ElseIf lbTel9.Text = "8" Then
                lbTel9.Text = "8-" : tien.Text = "7" : goed1d.Visible = True : goedx.Visible = True

            ElseIf lbTel9.Text = "10" Then
                lbTel9.Text = "10-" : tien.Text = "7" : goed1d.Visible = True : goedx.Visible = True

            ElseIf lbTel9.Text = "14" Then
                lbTel9.Text = "14-" : tien.Text = "7" : goed1d.Visible = True : goedx.Visible = True

            ElseIf lbTel9.Text = "25" Then
                lbTel9.Text = "25-" : tien.Text = "7" : goed1d.Visible = True : goedx.Visible = True

            ElseIf lbTel9.Text = "37" Then
                lbTel9.Text = "37-" : tien.Text = "7" : goed1d.Visible = True : goedx.Visible = True

            ElseIf lbTel9.Text = "23-" Then
                ' This is the reverse case: the marked state "23-" is accepted and becomes the
                ' plain number "24", filling een instead of tien and showing goed2d.
                lbTel9.Text = "24" : een.Text = "7" : goed2d.Visible = True : goedx.Visible = True
            Else

                ' This path is reached when no label holds any listed state, and the press of 7 is
                ' then counted as wrong. All four fout controls and foutx are shown, whichever
                ' part of the exercise is active.
                fout1a.Visible = True
                fout1b.Visible = True
                fout1c.Visible = True
                fout1d.Visible = True
                foutx.Visible = True
                ' Leaving here skips the sound check below, so the sound plays only after a
                ' matched state. No counter or answer field is changed on this path.
                Exit Sub
            End If
        End If
        'begin controle **************************************************************************

        If aan.Visible = True Then
            ' This runs after the right paths only (a wrong answer leaves the Sub first), and the
            ' visibility of aan is its only condition. Assigning URL makes the Media Player control
            ' load this file and, with autoStart on, play it. The path is absolute, so the sound
            ' depends on the file being at exactly this location.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If


    End Sub

End Class
