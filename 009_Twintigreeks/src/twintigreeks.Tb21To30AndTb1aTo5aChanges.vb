' Checks typed answers for two step-paced series of answer boxes. tb21–tb30 are paced by the step
' text in lbTel7, and tb1a–tb5a by the step text in lbTel8. Each TextChanged handler acts only
' while its counter label shows one of its steps. An exact correct answer colours the box
' LemonChiffon, writes the next step into the label and shows goedx plus goed1 or goed2. Any other
' non-empty text, except a lone digit of the expected answer, colours the box SkyBlue, clears it,
' puts the expected number in getal and shows fout1 and foutx. Because the label is the only
' shared state, answers must come in step order: a box cannot be answered before the step before
' it has been answered.
Partial Public Class twintigreeks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Step 21: only "15" counts as correct. Each tb2x handler has this shape, with its own step
    ''' and answer.
    ''' </summary>
    Private Sub tb21_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles tb21.TextChanged

        Dim kleur As System.Drawing.Color
        ' Both branches test lbTel7 first, so only the box for the current step reacts. A correct
        ' answer moves the label on, so editing an answered box again does nothing. The test
        ' compares exact text, so " 15" or "015" is not taken as correct.
        If lbTel7.Text = "21" And tb21.Text = "15" Then
            ' Writing "22" is what makes tb22_TextChanged_1 live. The counter's text is the only
            ' link between these handlers, so a step value typed differently elsewhere would stall
            ' the chain.
            lbTel7.Text = "22"
            ' These tb2x handlers never set LightYellow while typing. A box turned SkyBlue by a
            ' wrong answer keeps that colour until a correct answer replaces it.
            tb21.BackColor = Color.LemonChiffon
            ' goed1 appears on odd steps and goed2 on even ones, with goedx on every correct
            ' answer. No picture is hidden anywhere in this class, so once shown they stay
            ' visible.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "21" And tb21.Text <> "1" And tb21.Text <> "5" And tb21.Text <> "" Then
            ' Both digits of the answer are let through, so a two-keystroke entry can be
            ' completed. At step 21, typing "1" matches neither branch, and the next key gives
            ' "15", which is correct. Typing "2" or "51" lands here at once.
            tb21.BackColor = Color.SkyBlue
            ' Setting Text raises TextChanged again inside this call. The empty text then matches
            ' neither branch, so nothing runs twice.
            tb21.Text = ""
            ' The typed text is already gone, so getal shows the expected number rather than the
            ' wrong entry.
            getal.Text = "15"
            ' A later correct answer in these handlers does not hide fout1 or foutx.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 22 expects 16 and passes the counter to 23. A lone "1" or "6" waits for the next
    ''' keystroke.
    ''' </summary>
    Private Sub tb22_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles tb22.TextChanged

        Dim kleur As System.Drawing.Color
        If lbTel7.Text = "22" And tb22.Text = "16" Then
            lbTel7.Text = "23"
            tb22.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "22" And tb22.Text <> "1" And tb22.Text <> "6" And tb22.Text <> "" Then
            tb22.BackColor = Color.SkyBlue
            tb22.Text = ""
            getal.Text = "16"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 23 expects 17, so only "1" and "7" are held as partial entries.
    ''' </summary>
    Private Sub tb23_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles tb23.TextChanged

        Dim kleur As System.Drawing.Color
        If lbTel7.Text = "23" And tb23.Text = "17" Then
            lbTel7.Text = "24"
            tb23.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "23" And tb23.Text <> "1" And tb23.Text <> "7" And tb23.Text <> "" Then
            tb23.BackColor = Color.SkyBlue
            tb23.Text = ""
            getal.Text = "17"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 24 hands over to tb25 with the counter at 25.
    ''' </summary>
    Private Sub tb24_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles tb24.TextChanged

        Dim kleur As System.Drawing.Color
        ' The answer here is 16, the same as at step 22.
        If lbTel7.Text = "24" And tb24.Text = "16" Then
            lbTel7.Text = "25"
            tb24.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "24" And tb24.Text <> "1" And tb24.Text <> "6" And tb24.Text <> "" Then
            tb24.BackColor = Color.SkyBlue
            tb24.Text = ""
            getal.Text = "16"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 25 expects 18 and moves the counter to 26.
    ''' </summary>
    Private Sub tb25_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles tb25.TextChanged

        Dim kleur As System.Drawing.Color
        If lbTel7.Text = "25" And tb25.Text = "18" Then
            lbTel7.Text = "26"
            tb25.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "25" And tb25.Text <> "1" And tb25.Text <> "8" And tb25.Text <> "" Then
            tb25.BackColor = Color.SkyBlue
            tb25.Text = ""
            getal.Text = "18"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 26 expects 19. A lone "9" is held, and so is "1".
    ''' </summary>
    Private Sub tb26_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles tb26.TextChanged

        Dim kleur As System.Drawing.Color
        If lbTel7.Text = "26" And tb26.Text = "19" Then
            lbTel7.Text = "27"
            tb26.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "26" And tb26.Text <> "1" And tb26.Text <> "9" And tb26.Text <> "" Then
            tb26.BackColor = Color.SkyBlue
            tb26.Text = ""
            getal.Text = "19"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 27 expects 12, so "1" and "2" are the partial entries let through here.
    ''' </summary>
    Private Sub tb27_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles tb27.TextChanged

        Dim kleur As System.Drawing.Color
        If lbTel7.Text = "27" And tb27.Text = "12" Then
            lbTel7.Text = "28"
            tb27.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "27" And tb27.Text <> "1" And tb27.Text <> "2" And tb27.Text <> "" Then
            tb27.BackColor = Color.SkyBlue
            tb27.Text = ""
            getal.Text = "12"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 28 expects 13 and moves the counter to 29.
    ''' </summary>
    Private Sub tb28_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles tb28.TextChanged

        Dim kleur As System.Drawing.Color
        If lbTel7.Text = "28" And tb28.Text = "13" Then
            lbTel7.Text = "29"
            tb28.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "28" And tb28.Text <> "1" And tb28.Text <> "3" And tb28.Text <> "" Then
            tb28.BackColor = Color.SkyBlue
            tb28.Text = ""
            getal.Text = "13"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 29 expects 15, the same answer as step 21, with the same partial digits.
    ''' </summary>
    Private Sub tb29_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles tb29.TextChanged

        Dim kleur As System.Drawing.Color
        If lbTel7.Text = "29" And tb29.Text = "15" Then
            lbTel7.Text = "30"
            tb29.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "29" And tb29.Text <> "1" And tb29.Text <> "5" And tb29.Text <> "" Then
            tb29.BackColor = Color.SkyBlue
            tb29.Text = ""
            getal.Text = "15"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 30 is the last step of the tb21–tb30 chain.
    ''' </summary>
    Private Sub tb30_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles tb30.TextChanged

        Dim kleur As System.Drawing.Color
        If lbTel7.Text = "30" And tb30.Text = "16" Then
            ' No handler in this class checks for "100", so after this answer none of tb21–tb30
            ' react any more.
            lbTel7.Text = "100"
            tb30.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "30" And tb30.Text <> "1" And tb30.Text <> "6" And tb30.Text <> "" Then
            tb30.BackColor = Color.SkyBlue
            tb30.Text = ""
            getal.Text = "16"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The same five boxes serve several rounds, and lbTel8 picks the expected answer. At step 1
    ''' and step 31 the answer is 12; at steps 11 and 21 it is 19. Each correct answer moves lbTel8
    ''' on to the next box's step.
    ''' </summary>
    Private Sub tb1a_TextChanged(sender As System.Object, e As System.EventArgs) Handles tb1a.TextChanged
        ' Any edit that leaves text in the box first resets the colour. The correct branch then
        ' overrides it with LemonChiffon.
        If tb1a.Text <> "" Then tb1a.BackColor = Color.LightYellow
        Dim kleur As System.Drawing.Color
        ' Each branch pair tests a different lbTel8 value, so at most one pair can match a given
        ' counter. The order of the pairs does not change the result.
        If lbTel8.Text = "1" And tb1a.Text = "12" Then
            ' Step 2 belongs to tb2a_TextChanged, so the next answer is expected in that box.
            lbTel8.Text = "2"
            tb1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "1" And tb1a.Text <> "1" And tb1a.Text <> "2" And tb1a.Text <> "" Then
            tb1a.BackColor = Color.SkyBlue

            ' Clearing the box raises this handler again, but its first line skips the reset for an
            ' empty box. The SkyBlue set just above therefore stays visible.
            tb1a.Text = ""
            getal.Text = "12"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "11" And tb1a.Text = "19" Then
            ' 12 is the step tb2a_TextChanged waits for in the second round.
            lbTel8.Text = "12"
            tb1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "11" And tb1a.Text <> "1" And tb1a.Text <> "9" And tb1a.Text <> "" Then
            tb1a.BackColor = Color.SkyBlue

            tb1a.Text = ""
            getal.Text = "19"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "21" And tb1a.Text = "19" Then
            ' The third round runs tb1a, tb2a and tb3a at steps 21 to 23, then tb6a at step 24.
            lbTel8.Text = "22"
            tb1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "21" And tb1a.Text <> "1" And tb1a.Text <> "9" And tb1a.Text <> "" Then
            tb1a.BackColor = Color.SkyBlue

            tb1a.Text = ""
            getal.Text = "19"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "31" And tb1a.Text = "12" Then
            ' 32 hands the next answer to tb2a_TextChanged.
            lbTel8.Text = "32"
            tb1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "31" And tb1a.Text <> "1" And tb1a.Text <> "2" And tb1a.Text <> "" Then
            tb1a.BackColor = Color.SkyBlue

            tb1a.Text = ""
            getal.Text = "12"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' tb2a is live at steps 2, 12, 22 and 32 and expects 14, 17, 16 and 14. Each correct answer
    ''' hands over to tb3a.
    ''' </summary>
    Private Sub tb2a_TextChanged(sender As System.Object, e As System.EventArgs) Handles tb2a.TextChanged
        ' An empty box skips this reset, so the SkyBlue set before the box is cleared remains.
        If tb2a.Text <> "" Then tb2a.BackColor = Color.LightYellow
        Dim kleur As System.Drawing.Color
        If lbTel8.Text = "2" And tb2a.Text = "14" Then
            ' Step 3 is tb3a's first step.
            lbTel8.Text = "3"
            tb2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "2" And tb2a.Text <> "1" And tb2a.Text <> "4" And tb2a.Text <> "" Then
            tb2a.BackColor = Color.SkyBlue

            tb2a.Text = ""
            getal.Text = "14"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "12" And tb2a.Text = "17" Then
            lbTel8.Text = "13"
            tb2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "12" And tb2a.Text <> "1" And tb2a.Text <> "7" And tb2a.Text <> "" Then
            tb2a.BackColor = Color.SkyBlue

            tb2a.Text = ""
            getal.Text = "17"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "22" And tb2a.Text = "16" Then
            lbTel8.Text = "23"
            tb2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "22" And tb2a.Text <> "6" And tb2a.Text <> "1" And tb2a.Text <> "" Then
            tb2a.BackColor = Color.SkyBlue

            tb2a.Text = ""
            getal.Text = "16"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "32" And tb2a.Text = "14" Then
            lbTel8.Text = "33"
            tb2a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "32" And tb2a.Text <> "4" And tb2a.Text <> "1" And tb2a.Text <> "" Then
            tb2a.BackColor = Color.SkyBlue

            tb2a.Text = ""
            getal.Text = "14"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' tb3a is live at steps 3, 13, 23 and 33 and expects 16, 15, 13 and 18.
    ''' </summary>
    Private Sub tb3a_TextChanged(sender As System.Object, e As System.EventArgs) Handles tb3a.TextChanged
        If tb3a.Text <> "" Then tb3a.BackColor = Color.LightYellow
        Dim kleur As System.Drawing.Color
        ' At step 3, a correct 16 passes the counter to 4, which tb4a_TextChanged waits for.
        If lbTel8.Text = "3" And tb3a.Text = "16" Then
            lbTel8.Text = "4"
            tb3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "3" And tb3a.Text <> "6" And tb3a.Text <> "1" And tb3a.Text <> "" Then
            tb3a.BackColor = Color.SkyBlue

            tb3a.Text = ""
            getal.Text = "16"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "13" And tb3a.Text = "15" Then
            lbTel8.Text = "14"
            tb3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "13" And tb3a.Text <> "5" And tb3a.Text <> "1" And tb3a.Text <> "" Then
            tb3a.BackColor = Color.SkyBlue

            tb3a.Text = ""
            getal.Text = "15"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "23" And tb3a.Text = "13" Then
            lbTel8.Text = "24"
            tb3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "23" And tb3a.Text <> "3" And tb3a.Text <> "1" And tb3a.Text <> "" Then
            tb3a.BackColor = Color.SkyBlue

            tb3a.Text = ""
            getal.Text = "13"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "33" And tb3a.Text = "18" Then
            lbTel8.Text = "34"
            tb3a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "33" And tb3a.Text <> "8" And tb3a.Text <> "1" And tb3a.Text <> "" Then
            tb3a.BackColor = Color.SkyBlue

            tb3a.Text = ""
            getal.Text = "18"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' tb4a is live only at steps 4 and 14 and expects 18 and 13.
    ''' </summary>
    Private Sub tb4a_TextChanged(sender As System.Object, e As System.EventArgs) Handles tb4a.TextChanged
        If tb4a.Text <> "" Then tb4a.BackColor = Color.LightYellow
        Dim kleur As System.Drawing.Color
        ' A correct answer at step 4 moves the counter to 5, which tb6a_TextChanged checks next,
        ' so tb5a is skipped in the first round.
        If lbTel8.Text = "4" And tb4a.Text = "18" Then
            lbTel8.Text = "5"
            tb4a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "4" And tb4a.Text <> "8" And tb4a.Text <> "1" And tb4a.Text <> "" Then
            tb4a.BackColor = Color.SkyBlue

            tb4a.Text = ""
            getal.Text = "18"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "14" And tb4a.Text = "13" Then
            lbTel8.Text = "15"
            tb4a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14" And tb4a.Text <> "3" And tb4a.Text <> "1" And tb4a.Text <> "" Then
            tb4a.BackColor = Color.SkyBlue

            tb4a.Text = ""
            getal.Text = "13"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' tb5a is live only at step 15. A correct "11" moves lbTel8 to 16.
    ''' </summary>
    Private Sub tb5a_TextChanged(sender As System.Object, e As System.EventArgs) Handles tb5a.TextChanged
        If tb5a.Text <> "" Then tb5a.BackColor = Color.LightYellow
        Dim kleur As System.Drawing.Color
        ' Both digits of 11 are "1", so only a lone "1" is left without being taken as wrong.
        If lbTel8.Text = "15" And tb5a.Text = "11" Then
            ' 16 is the step tb6a_TextChanged checks next, for an answer of 18.
            lbTel8.Text = "16"
            tb5a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "15" And tb5a.Text <> "1" And tb5a.Text <> "1" And tb5a.Text <> "" Then
            tb5a.BackColor = Color.SkyBlue

            tb5a.Text = ""
            getal.Text = "11"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
