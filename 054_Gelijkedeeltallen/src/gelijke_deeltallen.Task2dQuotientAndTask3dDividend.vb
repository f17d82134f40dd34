' Two TextChanged handlers grade a pupil's typed answers against a fixed answer string for each
' exercise value held in lbTel9's text. A matching entry turns its box LemonChiffon and shows the
' box's own label (goed2d or goed1d) together with goedx, which both handlers share. A wrong
' non-empty entry turns the box SkyBlue, clears it and shows fout1d and foutx, which both handlers
' also share. lbTel9 must hold the exercise value before the pupil types, and the two handlers
' never read each other's box. For two-digit answers, the deeltal3d handler leaves a one-character
' partial entry alone, so grading waits for the second keystroke.
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the one-digit answer against the exercise chosen by lbTel9. The comparison is on
    ''' text, so "01" or " 1" counts as wrong. Only lbTel9 values 4, 14, 24 up to 124 are handled;
    ''' any other value leaves the entry alone.
    ''' </summary>
    Private Sub quot2d_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles quot2d.TextChanged
        'stap 2' _ opgave 2d
        If lbTel9.Text = "4" And quot2d.Text = "1" Then
            ' Only the exact text "1" scores here. Because the handler runs on every keystroke,
            ' typing on after a correct "1" (giving "12") fails the test and is cleared.
            quot2d.BackColor = Color.LemonChiffon
            ' goed2d belongs to this box, while goedx is also shown by the deeltal3d handler.
            ' Neither handler hides these labels again.
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "4" And quot2d.Text <> "1" And quot2d.Text <> "" Then
            ' Any other non-empty text ends up here, for example "7", or "11" when a second digit
            ' follows the correct one.
            quot2d.BackColor = Color.SkyBlue
            ' Clearing lets the pupil try again. The blue colour stays until a correct entry sets
            ' the box yellow.
            quot2d.Text = ""
            ' The quotient box reports errors through fout1d, the same label the deeltal3d handler
            ' uses, so one error label serves both boxes.
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' The blocks are separate Ifs rather than one chain. Since lbTel9.Text can equal only one
        ' tested value, at most one block acts per event. Once an earlier block clears the box,
        ' the blocks after it see empty text and do nothing.
        If lbTel9.Text = "14" And quot2d.Text = "2" Then
            quot2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "14" And quot2d.Text <> "2" And quot2d.Text <> "" Then
            quot2d.BackColor = Color.SkyBlue
            quot2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' Worked case: lbTel9 "24" expects "3". Typing "3" turns the box yellow, while typing "8"
        ' turns it blue and empties it.
        If lbTel9.Text = "24" And quot2d.Text = "3" Then
            quot2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "24" And quot2d.Text <> "3" And quot2d.Text <> "" Then
            quot2d.BackColor = Color.SkyBlue
            quot2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "34" And quot2d.Text = "4" Then
            quot2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "34" And quot2d.Text <> "4" And quot2d.Text <> "" Then
            quot2d.BackColor = Color.SkyBlue
            quot2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' The expected answers do not follow lbTel9 in any steady way: from "44" on, the table
        ' reads 2, 2, 4, 2, 9, 1, 1, 1. Each answer lives only in its own If/ElseIf pair, and both
        ' lines must be edited together.
        If lbTel9.Text = "44" And quot2d.Text = "2" Then
            quot2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "44" And quot2d.Text <> "2" And quot2d.Text <> "" Then
            quot2d.BackColor = Color.SkyBlue
            quot2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "54" And quot2d.Text = "2" Then
            quot2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "54" And quot2d.Text <> "2" And quot2d.Text <> "" Then
            quot2d.BackColor = Color.SkyBlue
            quot2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "64" And quot2d.Text = "4" Then
            quot2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "64" And quot2d.Text <> "4" And quot2d.Text <> "" Then
            quot2d.BackColor = Color.SkyBlue
            quot2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "74" And quot2d.Text = "2" Then
            quot2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "74" And quot2d.Text <> "2" And quot2d.Text <> "" Then
            quot2d.BackColor = Color.SkyBlue
            quot2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' "84" is the only value here whose expected answer is "9".
        If lbTel9.Text = "84" And quot2d.Text = "9" Then
            quot2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "84" And quot2d.Text <> "9" And quot2d.Text <> "" Then
            quot2d.BackColor = Color.SkyBlue
            quot2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "94" And quot2d.Text = "1" Then
            quot2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "94" And quot2d.Text <> "1" And quot2d.Text <> "" Then
            quot2d.BackColor = Color.SkyBlue
            quot2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "104" And quot2d.Text = "1" Then
            quot2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "104" And quot2d.Text <> "1" And quot2d.Text <> "" Then
            quot2d.BackColor = Color.SkyBlue
            quot2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "114" And quot2d.Text = "1" Then
            quot2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "114" And quot2d.Text <> "1" And quot2d.Text <> "" Then
            quot2d.BackColor = Color.SkyBlue
            quot2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' "124" is the last value tested. An lbTel9 value outside the list, for example "130",
        ' matches no block, so the typed text stays with its current colour.
        If lbTel9.Text = "124" And quot2d.Text = "1" Then
            quot2d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "124" And quot2d.Text <> "1" And quot2d.Text <> "" Then
            quot2d.BackColor = Color.SkyBlue
            quot2d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as the quotient box, but for lbTel9 values 5, 15, 25 up to 125, where most
    ''' answers have two digits.
    ''' </summary>
    Private Sub deeltal3d_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deeltal3d.TextChanged
        'stap 3' _ opgave 1d
        If lbTel9.Text = "5" And deeltal3d.Text = "10" Then
            ' A two-digit answer is accepted only when both characters are present, here exactly
            ' "10".
            deeltal3d.BackColor = Color.LemonChiffon
            ' goed1d belongs to this box, and goedx is the label shared with the quotient handler.
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "5" And deeltal3d.Text <> "1" And deeltal3d.Text <> "0" And deeltal3d.Text <> "" Then
            ' The wrong branch exempts the two single characters "1" and "0". Trace: "1" is left
            ' uncoloured, then "10" scores while "11" or "15" is rejected. A lone "0" also waits,
            ' and "01" is then rejected.
            deeltal3d.BackColor = Color.SkyBlue
            ' Clearing raises TextChanged again with empty text, which the non-empty test ignores.
            deeltal3d.Text = ""
            ' As in the quotient handler, fout1d and foutx report the mistake. Neither handler
            ' hides them after a later correct answer.
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' "15" expects "20", so "2" or "0" on its own waits for a second character.
        If lbTel9.Text = "15" And deeltal3d.Text = "20" Then
            deeltal3d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "15" And deeltal3d.Text <> "2" And deeltal3d.Text <> "0" And deeltal3d.Text <> "" Then
            deeltal3d.BackColor = Color.SkyBlue
            deeltal3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "25" And deeltal3d.Text = "30" Then
            deeltal3d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "25" And deeltal3d.Text <> "3" And deeltal3d.Text <> "0" And deeltal3d.Text <> "" Then
            deeltal3d.BackColor = Color.SkyBlue
            deeltal3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "35" And deeltal3d.Text = "40" Then
            deeltal3d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "35" And deeltal3d.Text <> "4" And deeltal3d.Text <> "0" And deeltal3d.Text <> "" Then
            deeltal3d.BackColor = Color.SkyBlue
            deeltal3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' For "45" the exempt characters are "1" and "2", the digits of "12". So "2" alone also
        ' waits, and "21" is then rejected rather than accepted.
        If lbTel9.Text = "45" And deeltal3d.Text = "12" Then
            deeltal3d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "45" And deeltal3d.Text <> "1" And deeltal3d.Text <> "2" And deeltal3d.Text <> "" Then
            deeltal3d.BackColor = Color.SkyBlue
            deeltal3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' "55" expects "18", so "8" typed first waits and "81" is rejected.
        If lbTel9.Text = "55" And deeltal3d.Text = "18" Then
            deeltal3d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "55" And deeltal3d.Text <> "1" And deeltal3d.Text <> "8" And deeltal3d.Text <> "" Then
            deeltal3d.BackColor = Color.SkyBlue
            deeltal3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' "65" expects "24". Here "4" alone waits, and "42" is then rejected.
        If lbTel9.Text = "65" And deeltal3d.Text = "24" Then
            deeltal3d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "65" And deeltal3d.Text <> "2" And deeltal3d.Text <> "4" And deeltal3d.Text <> "" Then
            deeltal3d.BackColor = Color.SkyBlue
            deeltal3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' "75" expects "16". "1" or "6" typed alone stays in the box uncoloured.
        If lbTel9.Text = "75" And deeltal3d.Text = "16" Then
            deeltal3d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "75" And deeltal3d.Text <> "1" And deeltal3d.Text <> "6" And deeltal3d.Text <> "" Then
            deeltal3d.BackColor = Color.SkyBlue
            deeltal3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' "85" expects "36", the last two-digit case; "3" or "6" alone waits for the other digit.
        If lbTel9.Text = "85" And deeltal3d.Text = "36" Then
            deeltal3d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "85" And deeltal3d.Text <> "3" And deeltal3d.Text <> "6" And deeltal3d.Text <> "" Then
            deeltal3d.BackColor = Color.SkyBlue
            deeltal3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' From here on the answers have one digit, so any other non-empty entry is rejected at
        ' once.
        If lbTel9.Text = "95" And deeltal3d.Text = "9" Then
            ' With "95" only "9" scores. Any other single character, such as "3", is rejected on
            ' the first keystroke because no partial entry is exempt.
            deeltal3d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "95" And deeltal3d.Text <> "9" And deeltal3d.Text <> "" Then
            deeltal3d.BackColor = Color.SkyBlue
            deeltal3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' "105" expects "4", and "14" is rejected as soon as its first character "1" arrives.
        If lbTel9.Text = "105" And deeltal3d.Text = "4" Then
            deeltal3d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "105" And deeltal3d.Text <> "4" And deeltal3d.Text <> "" Then
            deeltal3d.BackColor = Color.SkyBlue
            deeltal3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' "115" expects "6"; a first keystroke other than "6" is cleared at once.
        If lbTel9.Text = "115" And deeltal3d.Text = "6" Then
            deeltal3d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "115" And deeltal3d.Text <> "6" And deeltal3d.Text <> "" Then
            deeltal3d.BackColor = Color.SkyBlue
            deeltal3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' "125" is the last value tested and expects "8". Any lbTel9 value outside 5, 15 … 125
        ' leaves this box ungraded.
        If lbTel9.Text = "125" And deeltal3d.Text = "8" Then
            deeltal3d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "125" And deeltal3d.Text <> "8" And deeltal3d.Text <> "" Then
            deeltal3d.BackColor = Color.SkyBlue
            deeltal3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
