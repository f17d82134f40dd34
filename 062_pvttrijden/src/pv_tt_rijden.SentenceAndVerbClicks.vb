' Drives a ten-sentence exercise in two passes, using the text of lbTel1 as a step counter that
' every handler here compares by exact string. Each sentence label lbN reacts only when the
' counter names its step: N on the first pass and 10+N on the second, except that step 11 is
' written as "11-". Clicking the sentence itself counts as a miss: it highlights the sentence,
' shows the fout0 and foutx indicators and puts a two-part question into raad4a and raad4b,
' without moving the counter. Clicking the matching lbNa label counts as a hit: it advances the
' counter by one, recolours the sentence, marks lbNa red and shows goed1 or goed2 together with
' goedx. The stam, uitgang and pv labels at the end only switch on Timer80.
Partial Class pv_tt_rijden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Miss handler for sentence 1. It acts only at step "1" or "11-" and leaves the counter
    ''' unchanged, so sentence 1 stays the active one and can still be solved through lb1a.
    ''' </summary>
    Private Sub lb1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' The comparison is on text, not numbers, so a counter of "11" (what lb10a writes) matches
        ' neither branch here.
        If lbTel1.Text = "1" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            ' raad4a holds the verb and raad4b the rest of the question. Each miss overwrites
            ' both, so only the latest prompt is shown.
            raad4a.Text = "Vind"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Braadt"
            raad4b.Text = "je zus ?"
            ' Nothing in this file hides fout0 or foutx again, so both stay visible after a later
            ' hit.
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as lb1 for steps "2" and "12". For example, with the counter at "12", clicking
    ''' lb2 shows "Word" and "ik ?" and the counter stays "12".
    ''' </summary>
    Private Sub lb2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Bereidt"
            raad4b.Text = "papa ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Word"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Rijden"
            raad4b.Text = "we ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Wordt"
            raad4b.Text = "mijn zus ?"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Steps "4" and "14". Both branches set the same colour and indicators and differ only in the
    ''' prompt text.
    ''' </summary>
    Private Sub lb4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Raad"
            raad4b.Text = "jij ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Verbiedt"
            raad4b.Text = "je vader ?"
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Steps "5" and "15". At any other counter value the click does nothing at all, not even the
    ''' colour change.
    ''' </summary>
    Private Sub lb5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Brandt"
            raad4b.Text = "het haardvuur ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Woeden"
            raad4b.Text = "stormen ?"
            foutx.Visible = True

        End If
    End Sub
    Private Sub lb6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Glijden"
            raad4b.Text = "de kinderen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Vermeldt"
            raad4b.Text = "deze brief ?"
            foutx.Visible = True

        End If
    End Sub
    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Lijdt"
            raad4b.Text = "mijn nichtje ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Vermoeden"
            raad4b.Text = "de agenten ?"
            foutx.Visible = True

        End If
    End Sub
    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Bied"
            raad4b.Text = "jij ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Verzenden"
            raad4b.Text = "je ouders ?"
            foutx.Visible = True

        End If
    End Sub
    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Snijdt"
            raad4b.Text = "broertje ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Antwoord"
            raad4b.Text = "jij ?"
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Last sentence, at steps "10" and "20". As with the others, a miss leaves the counter for
    ''' lb10a to advance.
    ''' </summary>
    Private Sub lb10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Bloedt"
            raad4b.Text = "zijn vinger ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Verwondt"
            raad4b.Text = "de gangster ?"
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Hit handler for sentence 1. Only at step "1" or "11-" does it advance the counter, so
    ''' clicking a verb label out of turn has no effect.
    ''' </summary>
    Private Sub lb1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click
        If lbTel1.Text = "1" Then
            ' Writing "2" is what makes the lb2 and lb2a handlers respond next; the whole step
            ' order is carried by this text.
            lbTel1.Text = "2"

            ' LemonChiffon replaces the LightSkyBlue that an earlier miss may have set, so a
            ' solved sentence no longer looks wrong.
            lb1.BackColor = Color.LemonChiffon

            ' The red fore colour set on the first pass is not reset by anything in this file
            ' before the second pass.
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            lbTel1.Text = "12"

            lb1.BackColor = Color.LemonChiffon

            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Even steps show goed2 and odd steps show goed1, so the two indicators alternate. Here step 2
    ''' uses goed2, and lb3a uses goed1 again.
    ''' </summary>
    Private Sub lb2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2a.Click
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            lb2.BackColor = Color.LemonChiffon

            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            lb2.BackColor = Color.LemonChiffon

            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3a.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            lb3.BackColor = Color.LemonChiffon

            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            lb3.BackColor = Color.LemonChiffon

            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Steps "4" and "14" advance to "5" and "15". The second branch sets ForeColor before
    ''' BackColor, which gives the same end state as the first branch.
    ''' </summary>
    Private Sub lb4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4a.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4.BackColor = Color.LemonChiffon

            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5a.Click
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            lb5.BackColor = Color.LemonChiffon

            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            lb5.BackColor = Color.LemonChiffon

            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6a.Click
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7a.Click
        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8a.Click
        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Step "19" advances to "20", the second-pass value that lb10 and lb10a accept.
    ''' </summary>
    Private Sub lb9a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9a.Click
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Final hit handler for each pass.
    ''' </summary>
    Private Sub lb10a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10a.Click
        If lbTel1.Text = "10" Then
            ' The first pass ends at "11", which no handler in this file accepts, so every
            ' sentence and verb click here is ignored while the counter holds that value.
            lbTel1.Text = "11"
            lb10.BackColor = Color.LemonChiffon

            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            ' No branch in this file matches "21", so all sentence and verb clicks are ignored
            ' while the counter holds it.
            lbTel1.Text = "21"
            lb10.BackColor = Color.LemonChiffon

            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' This click only enables Timer80. It neither checks nor changes lbTel1, so it has the same
    ''' effect at any step.
    ''' </summary>
    Private Sub stam1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam1a.Click
        Timer80.Enabled = True
    End Sub
    ''' <summary>
    ''' Same effect as stam1a: it enables Timer80 whatever the counter says.
    ''' </summary>
    Private Sub uitgang1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uitgang1a.Click

        Timer80.Enabled = True
    End Sub
    Private Sub stam2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam2a.Click
        Timer80.Enabled = True

    End Sub
    Private Sub uitgang2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uitgang2a.Click
        Timer80.Enabled = True

    End Sub

    ''' <summary>
    ''' pv1a enables the same Timer80 as the stam and uitgang labels, so all five labels share one
    ''' timer.
    ''' </summary>
    Private Sub pv1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pv1a.Click
        Timer80.Enabled = True

    End Sub



End Class
