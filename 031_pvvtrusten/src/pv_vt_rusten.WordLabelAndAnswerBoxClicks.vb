' Runs a twenty-step drill on this form, with lbTel1's text serving as a step counter that every
' handler here reads. Each position N from 1 to 10 has a word label lbN and an answer label lbNa,
' and each pair serves two steps: N in the first round and N+10 in the second. Clicking lbN on its
' step marks it and shows a question in raad4a and raad4b along with the fout markers, but leaves
' the counter alone. Clicking lbNa on its step advances the counter by one and shows the goed
' markers. The remaining handlers only switch Timer80 on.
Partial Public Class pv_vt_rusten
    Inherits System.Windows.Forms.Form

    'Verleden Tijd Rusten

    Private Sub lb1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' The counter is compared as exact text, so clicking lb1 at any step other than "1" or
        ' "11-" changes nothing. This handler never moves the counter, so the drill stays on this
        ' step and lb1a can still be clicked afterwards.
        If lbTel1.Text = "1" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Haastten"
            raad4b.Text = "de broertjes ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "11-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verplichtte"
            raad4b.Text = "de leraar ?"
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Follows the same pattern as lb1 for position 2: step "2" or "12" picks which question pair
    ''' is shown. lb2 stays LightSkyBlue until lb2a is clicked on the same step, which recolours it
    ''' LemonChiffon.
    ''' </summary>
    Private Sub lb2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Zuchtte"
            raad4b.Text = "ik ?"
            foutx.Visible = True


        ElseIf lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vergrootten"
            raad4b.Text = "wij ?"
            foutx.Visible = True


        End If

    End Sub

    Private Sub lb3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        ' Clicking lb3 on another step, for example with the counter at "2", does nothing, so only
        ' the word label for the current step responds.
        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Wachtte"
            raad4b.Text = "opa ?"
            foutx.Visible = True


        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Betichtte"
            raad4b.Text = "die vrouw ?"
            foutx.Visible = True


        End If

    End Sub

    Private Sub lb4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Rustten"
            raad4b.Text = "we ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Ontmoetten"
            raad4b.Text = "die tweelingen ?"
            foutx.Visible = True


        End If

    End Sub

    Private Sub lb5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Kostte"
            raad4b.Text = "dat cadeau ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verwachtte"
            raad4b.Text = "de kleuter ?"
            foutx.Visible = True


        End If

    End Sub

    Private Sub lb6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Landde"
            raad4b.Text = "het vliegtuig ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Antwoordde"
            raad4b.Text = "mijn vriendin ?"
            foutx.Visible = True


        End If

    End Sub

    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Kleedden"
            raad4b.Text = "jullie ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Aanvaardde"
            raad4b.Text = "je broer ?"
            foutx.Visible = True


        End If

    End Sub

    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Speldde"
            raad4b.Text = "hij ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Ontvreemdde"
            raad4b.Text = "die ?"
            foutx.Visible = True


        End If

    End Sub

    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Raadde"
            raad4b.Text = "mijn vriend ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vermoedden"
            raad4b.Text = "jullie ?"
            foutx.Visible = True


        End If

    End Sub

    Private Sub lb10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        ' Position 10 closes each round: "10" and "20" are the last steps on which a word label
        ' reacts in each pass.
        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Brandden"
            raad4b.Text = "onze kachels ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verspreidden"
            raad4b.Text = "die roddels ?"
            foutx.Visible = True


        End If

    End Sub

    ' Verleden Tijd Rusten


    Private Sub lb1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click
        ' Clicking an answer label moves the counter forward only when the counter sits exactly on
        ' this position's step, so positions must be answered in order. Example: with the counter
        ' at "1", this sets it to "2". After that, lb1a clicks match nothing, and lb2 and lb2a
        ' become the active pair.
        If lbTel1.Text = "1" Then   '1
            lbTel1.Text = "2"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then   '11
            lbTel1.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True


        End If

    End Sub

    Private Sub lb2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2a.Click
        If lbTel1.Text = "2" Then   '2
            lbTel1.Text = "3"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            ' Odd positions show goed1 and even positions show goed2, so the two markers alternate
            ' from step to step, while goedx is shown on every correct click.
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "12" Then   '12
            lbTel1.Text = "13"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True


        End If

    End Sub

    Private Sub lb3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3a.Click
        If lbTel1.Text = "3" Then   '3
            lbTel1.Text = "4"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "13" Then   '13
            lbTel1.Text = "14"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        End If

    End Sub

    Private Sub lb4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4a.Click
        If lbTel1.Text = "4" Then   '4
            lbTel1.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "14" Then   '14
            lbTel1.Text = "15"
            ' These two colour assignments come in the opposite order to the first branch. They
            ' set different controls, so the result is the same.
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True

        End If

    End Sub

    Private Sub lb5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5a.Click
        If lbTel1.Text = "5" Then   '5
            lbTel1.Text = "6"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then   '15
            lbTel1.Text = "16"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        End If

    End Sub

    Private Sub lb6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6a.Click
        If lbTel1.Text = "6" Then   '6
            lbTel1.Text = "7"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then   '16
            lbTel1.Text = "17"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True


        End If

    End Sub

    Private Sub lb7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7a.Click
        If lbTel1.Text = "7" Then   '7
            lbTel1.Text = "8"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then   '17
            lbTel1.Text = "18"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        End If
    End Sub

    Private Sub lb8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8a.Click
        If lbTel1.Text = "8" Then   '8
            lbTel1.Text = "9"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then   '18
            lbTel1.Text = "19"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        End If

    End Sub

    Private Sub lb9a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9a.Click
        ' Example for the second round: with the counter at "19", this sets "20", so lb10 and
        ' lb10a become the active pair for the final step.
        If lbTel1.Text = "9" Then   '9
            lbTel1.Text = "10"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then   '19
            lbTel1.Text = "20"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        End If

    End Sub

    Private Sub lb10a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10a.Click
        If lbTel1.Text = "10" Then   '10
            lbTel1.Text = "11"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then   '20
            lbTel1.Text = "21"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' This handler and the four below it do the same thing. Each switches Timer80 on and touches
    ''' neither the step counter nor any label, so it can be clicked at any step without affecting
    ''' the drill's progress.
    ''' </summary>
    Private Sub stam1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam1a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub uitgang1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uitgang1a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub stam2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam2a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub uitgang2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uitgang2a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub pv1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pv1a.Click
        Timer80.Enabled = True
    End Sub
End Class
