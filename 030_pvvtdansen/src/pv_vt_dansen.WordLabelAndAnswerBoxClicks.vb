' Runs a step-by-step exercise whose progress is held as text in lbTel1, a counter string that
' these click handlers read and write. Steps "1" to "10" form a first round, and "11-" then "12"
' to "20" form a second round over the same ten word labels, lb1 to lb10. Clicking lbN at its own
' step shows a wrong-choice state with a two-line prompt in raad4a and raad4b. Clicking the
' matching lbNa moves the counter on by one and shows a correct-choice state. The stam, uitgang
' and pv1a labels only switch Timer80 on.
Partial Public Class pv_vt_dansen
    Inherits System.Windows.Forms.Form

#Region "------oefening leren------"
    ''' <summary>
    ''' Wrong-choice handler for the first word label. It reacts only at step "1" or "11-", so
    ''' clicks at any other step do nothing. It never changes lbTel1, which leaves the learner on
    ''' the same step to try again through lb1a.
    ''' </summary>
    Private Sub lb1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click

        ' The comparison is an exact string match, so a counter of "01" or " 1" would match
        ' neither branch.
        If lbTel1.Text = "1" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            ' raad4a and raad4b are overwritten, not appended to, on each wrong click, so only the
            ' prompt for the current step is shown.
            raad4a.Text = "Raakten"
            raad4b.Text = "twee mensen ?"
            ' Nothing in these handlers hides fout0 or foutx again, so they stay visible after a
            ' later correct click.
            foutx.Visible = True

        ElseIf lbTel1.Text = "11-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Ontdekte"
            raad4b.Text = "Columbus ?"
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' This follows the same pattern as lb1_Click_1 and is keyed on steps "2" and "12". The prompt
    ''' pair is the only thing that differs per step.
    ''' </summary>
    Private Sub lb2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click

        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Snapte"
            raad4b.Text = "ik ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vergiste"
            raad4b.Text = "u ?"
            foutx.Visible = True
        End If

    End Sub
    Private Sub lb3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click

        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Misten"
            raad4b.Text = "wij ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Mislukten"
            raad4b.Text = "zijn proeven ?"
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' This is keyed on "4" and "14". From step 2 onward every wrong handler matches the
    ''' first-round step N and its second-round twin N+10.
    ''' </summary>
    Private Sub lb4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click

        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Werkte"
            raad4b.Text = "mijn zus ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verwittigde"
            raad4b.Text = "iemand ?"
            foutx.Visible = True
        End If

    End Sub
    Private Sub lb5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click

        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Smaakte"
            raad4b.Text = "de soep ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bedoelden"
            raad4b.Text = "jullie ?"
            foutx.Visible = True
        End If

    End Sub
    Private Sub lb6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click

        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Deelde"
            raad4b.Text = "broertje ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bedreigden"
            raad4b.Text = "de gangsters ?"
            foutx.Visible = True
        End If

    End Sub
    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click

        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Droomde"
            raad4b.Text = "jij ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Stofzuigde"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        End If

    End Sub
    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click

        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Schrobde"
            raad4b.Text = "moeder ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vergaderde"
            raad4b.Text = "je vader ?"
            foutx.Visible = True
        End If

    End Sub
    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click

        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Schreeuwden"
            raad4b.Text = "de kinderen ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verhuisden"
            raad4b.Text = "wij ?"
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' The last word label is keyed on "10" and "20", the final step of each round.
    ''' </summary>
    Private Sub lb10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click

        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Luisterden"
            raad4b.Text = "jullie ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Beloofden"
            raad4b.Text = "de vormelingen ?"
            foutx.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Correct-choice handler for lb1. At "1" it sets the counter to "2", and at "11-" it sets it
    ''' to "12", which arms lb2 and lb2a for the next step. Clicking lb1a again afterwards does
    ''' nothing because the counter no longer matches.
    ''' </summary>
    Private Sub lb1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click

        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            ' LemonChiffon replaces any LightSkyBlue left on lb1 by an earlier wrong click, so the
            ' word's final colour shows it was solved.
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            ' goed1 and goed2 alternate: odd steps (1, 3, 5, 7, 9 and their second-round twins)
            ' show goed1, and even steps show goed2. Neither is hidden here, so after steps 1 and
            ' 2 both are visible.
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
    ''' <summary>
    ''' Trace at step "3": clicking lb2a does nothing and clicking lb3 shows its prompt. Clicking
    ''' lb3a moves the counter to "4" and shows goed1.
    ''' </summary>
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
    ''' Advances "4" to "5" or "14" to "15" and shows goed2, as an even step.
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
            ' The two colour assignments are in the opposite order from the first branch. The end
            ' state is the same because they set properties on different controls.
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
    ''' Closes each round: "10" becomes "11" and "20" becomes "21". "21" matches no handler in this
    ''' class, so after step 20 the word and answer labels stop reacting.
    ''' </summary>
    Private Sub lb10a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10a.Click

        If lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' The stam and uitgang labels ignore lbTel1 and only enable Timer80, so they act at every
    ''' step. Enabling an already running timer leaves it running.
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
#End Region


    ''' <summary>
    ''' pv1a does the same as the stam and uitgang handlers and shares Timer80 with them, even
    ''' though it sits outside the region.
    ''' </summary>
    Private Sub pv1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pv1a.Click
        Timer80.Enabled = True
    End Sub
End Class
