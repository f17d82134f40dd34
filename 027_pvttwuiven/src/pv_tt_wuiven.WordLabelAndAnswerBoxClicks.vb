' Drives a stepwise word exercise on the form, with the label lbTel1 holding the current step as
' text rather than as a number. Each word label lb1 to lb10 and its partner answer label lb1a to
' lb10a belong to one step in a first pass ("1" to "10") and one step in a second pass ("11-",
' then "12" to "20"). Clicking a word label on its step shows the fout markers and puts a two-part
' prompt in raad4a and raad4b, but leaves the step unchanged. Clicking the matching answer label
' advances the step text by one, recolours the pair and shows a goed marker. The stam, uitgang and
' pv1a labels only start Timer80.
Partial Public Class pv_tt_wuiven
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reacts only while the step text is exactly "1" or "11-"; for any other text, such as "11",
    ''' the click does nothing.
    ''' </summary>
    Private Sub lb1_Click_1(sender As Object, e As EventArgs) Handles lb1.Click
        If lbTel1.Text = "1" Then
            ' Sky blue marks a word clicked on its own step; it stays until lb1a_Click repaints
            ' the label lemon chiffon.
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            ' The prompt is split across two labels, and every word handler overwrites both of
            ' them, so only the text from the latest matching click is shown.
            raad4a.Text = "Blijft"
            raad4b.Text = "mijn vriend ?"
            ' These handlers only ever make fout0 and foutx visible and never hide them, so once a
            ' matching word click has happened they stay shown.
            foutx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Reis"
            raad4b.Text = "jij ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as lb1_Click_1, keyed to "2" in the first pass and "12" in the second; the step
    ''' is not advanced, so this word can be clicked repeatedly on its step and shows the same
    ''' prompt each time.
    ''' </summary>
    Private Sub lb2_Click_1(sender As Object, e As EventArgs) Handles lb2.Click
        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Draven"
            raad4b.Text = "de paarden ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Bonst"
            raad4b.Text = "mijn hart ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb3_Click_1(sender As Object, e As EventArgs) Handles lb3.Click
        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Sterft"
            raad4b.Text = "iedereen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Vrezen"
            raad4b.Text = "die mannen ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Keyed to steps "4" and "14"; clicking lb4 on step "5" does nothing because each word label
    ''' reacts only to its own two step texts.
    ''' </summary>
    Private Sub lb4_Click_1(sender As Object, e As EventArgs) Handles lb4.Click
        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Leeft"
            raad4b.Text = "jouw hond ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Grazen"
            raad4b.Text = "dertig koeien ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb5_Click_1(sender As Object, e As EventArgs) Handles lb5.Click
        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Durf"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Nies"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Keyed to steps "6" and "16"; the two branches differ only in their prompt text.
    ''' </summary>
    Private Sub lb6_Click_1(sender As Object, e As EventArgs) Handles lb6.Click
        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Schrijven"
            raad4b.Text = "we ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Leest"
            raad4b.Text = "die ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb7_Click_1(sender As Object, e As EventArgs) Handles lb7.Click
        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Beleven"
            raad4b.Text = "de kinderen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Bevriezen"
            raad4b.Text = "mijn voeten ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Keyed to steps "8" and "18".
    ''' </summary>
    Private Sub lb8_Click_1(sender As Object, e As EventArgs) Handles lb8.Click
        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Berderf"
            raad4b.Text = "je ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Verbaast"
            raad4b.Text = "dat nieuws ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb9_Click_1(sender As Object, e As EventArgs) Handles lb9.Click
        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Geloven"
            raad4b.Text = "jullie ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Omhelst"
            raad4b.Text = "de kleuter ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Last word of each pass, keyed to "10" and "20".
    ''' </summary>
    Private Sub lb10_Click_1(sender As Object, e As EventArgs) Handles lb10.Click
        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Verdrijft"
            raad4b.Text = "die bengel ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True

            raad4a.Text = "Verlies"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Advances the step only from this label's own step, so the answer labels must be clicked in
    ''' order: with the text at "1" this writes "2", after which a second click on lb1a matches
    ''' neither branch and does nothing.
    ''' </summary>
    Private Sub lb1a_Click(sender As Object, e As EventArgs) Handles lb1a.Click
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            ' Repainting lb1 replaces any sky blue left by a click on lb1 earlier in the same
            ' step.
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            ' Answer steps alternate markers: lb1a, lb3a, lb5a, lb7a and lb9a show goed1, the
            ' even-numbered ones show goed2, and goedx is shown on every correct click.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            ' In the second pass the step moves from "11-" to the plain "12", the form that lb2
            ' and lb2a check from here on.
            lbTel1.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Example: with the text at "12", clicking lb2a writes "13", paints lb2 lemon chiffon, turns
    ''' lb2a red and shows goed2 and goedx.
    ''' </summary>
    Private Sub lb2a_Click(sender As Object, e As EventArgs) Handles lb2a.Click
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

    Private Sub lb3a_Click(sender As Object, e As EventArgs) Handles lb3a.Click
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

    Private Sub lb4a_Click(sender As Object, e As EventArgs) Handles lb4a.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            ' The colour assignments below come in the opposite order to the first branch, which
            ' has no effect because each line sets a separate property.
            lbTel1.Text = "15"

            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

    Private Sub lb5a_Click(sender As Object, e As EventArgs) Handles lb5a.Click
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

    Private Sub lb6a_Click(sender As Object, e As EventArgs) Handles lb6a.Click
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

    Private Sub lb7a_Click(sender As Object, e As EventArgs) Handles lb7a.Click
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

    ''' <summary>
    ''' Keyed to "8" and "18"; it advances the step to "9" or "19".
    ''' </summary>
    Private Sub lb8a_Click(sender As Object, e As EventArgs) Handles lb8a.Click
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

    Private Sub lb9a_Click(sender As Object, e As EventArgs) Handles lb9a.Click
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
    ''' Ends each pass: "10" becomes "11" and "20" becomes "21". No word or answer handler here
    ''' matches either value, so after this click those labels stop reacting until lbTel1 is set to
    ''' another value.
    ''' </summary>
    Private Sub lb10a_Click(sender As Object, e As EventArgs) Handles lb10a.Click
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
    ''' Each of the five labels below has only this action, so clicking any of them leads to the
    ''' same Timer80 behaviour.
    ''' </summary>
    Private Sub stam1a_Click(sender As Object, e As EventArgs) Handles stam1a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub uitgang1a_Click(sender As Object, e As EventArgs) Handles uitgang1a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub stam2a_Click(sender As Object, e As EventArgs) Handles stam2a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub uitgang2a_Click(sender As Object, e As EventArgs) Handles uitgang2a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Like the other timer triggers, this handler neither reads nor changes lbTel1, so it works at
    ''' any step.
    ''' </summary>
    Private Sub pv1a_Click(sender As Object, e As EventArgs) Handles pv1a.Click
        Timer80.Enabled = True
    End Sub

End Class
