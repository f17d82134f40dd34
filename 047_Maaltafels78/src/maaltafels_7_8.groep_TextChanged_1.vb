' Checks each answer typed into groep against the expected value for the step that lbTel3, lbTel4
' or lbTel5 holds, with the three labels serving as progress counters kept between calls. A match
' moves the matching label on by one, colors groep LemonChiffon and shows goed1a and goedx. A
' non-empty mismatch colors groep LightSkyBlue, empties the box and shows fout1 and foutx. The
' empty text that follows is ignored. Label values outside the tested steps leave everything
' unchanged, and so does an empty box. Two-digit answers occur only under lbTel5, where either
' digit of the answer typed alone is waited on rather than rejected.
Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Judges the text in groep against whichever step label lbTel3, lbTel4 or lbTel5 currently
    ''' shows. Each label step has its own expected answer. This runs on every change of groep.Text,
    ''' including the change this handler makes itself, so single-digit answers are judged on the
    ''' first key pressed.
    ''' </summary>
    Private Sub groep_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles groep.TextChanged
        ' The ElseIf chain stops at the first match. lbTel4 is only checked when lbTel3 holds none
        ' of its step values, and lbTel5 only when neither of the others does, so reordering the
        ' blocks changes which step is answered.
        If lbTel3.Text = "5" And groep.Text = "7" Then
            ' Moving the label one past its step value takes it out of every branch, so the same
            ' step cannot be accepted twice. For example, "5" becomes "6".
            lbTel3.Text = "6"
            ' No branch resets BackColor to a default, so the box stays LemonChiffon until a later
            ' wrong answer turns it LightSkyBlue.
            groep.BackColor = Color.LemonChiffon
            ' This handler only makes pictures visible and never hides one. After a wrong try
            ' followed by a right one, fout1, foutx, goed1a and goedx all show at once.
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" And Not groep.Text = "7" And Not groep.Text = "" Then
            ' The condition above reads as Not (groep.Text = "7"), because comparison operators
            ' bind tighter than Not in Visual Basic.
            groep.BackColor = Color.LightSkyBlue
            ' Clearing the text raises this handler again with "". Because the color is set first,
            ' that pass matches no branch and leaves the color and pictures as they are.
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "15" And groep.Text = "7" Then
            lbTel3.Text = "16"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" And Not groep.Text = "7" And Not groep.Text = "" Then
            ' Comparisons are exact string matches, so " 7" or "07" is marked wrong as soon as it
            ' differs from "7" and is not empty.
            groep.BackColor = Color.LightSkyBlue
            ' A wrong answer leaves lbTel3 at "15", so the same step is asked again and the next
            ' non-empty text is judged against "7" once more.
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "25" And groep.Text = "8" Then
            ' From step "25" the expected answer becomes "8". Typing "8" moves lbTel3 from "25" to
            ' "26", while typing "7" is now wrong and clears the box.
            lbTel3.Text = "26"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" And Not groep.Text = "8" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "35" And groep.Text = "8" Then
            lbTel3.Text = "36"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" And Not groep.Text = "8" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "47" And groep.Text = "7" Then
            ' The tested values jump from "35" to "47". lbTel3 values such as "36" or "40" match
            ' none of its branches, and control falls through to the lbTel4 tests.
            lbTel3.Text = "48"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" And Not groep.Text = "7" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "57" And groep.Text = "7" Then
            lbTel3.Text = "58"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "57" And Not groep.Text = "7" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "67" And groep.Text = "8" Then
            lbTel3.Text = "68"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "67" And Not groep.Text = "8" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "77" And groep.Text = "8" Then
            lbTel3.Text = "78"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "77" And Not groep.Text = "8" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" And groep.Text = "7" Then
            ' lbTel4 repeats the step values and answers of lbTel3: "7" at steps 5, 15, 47 and 57,
            ' and "8" at steps 25, 35, 67 and 77.
            lbTel4.Text = "6"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And Not groep.Text = "7" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "15" And groep.Text = "7" Then
            lbTel4.Text = "16"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" And Not groep.Text = "7" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "25" And groep.Text = "8" Then
            lbTel4.Text = "26"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" And Not groep.Text = "8" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "35" And groep.Text = "8" Then
            lbTel4.Text = "36"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "35" And Not groep.Text = "8" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "47" And groep.Text = "7" Then
            lbTel4.Text = "48"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "47" And Not groep.Text = "7" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "57" And groep.Text = "7" Then
            lbTel4.Text = "58"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "57" And Not groep.Text = "7" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "67" And groep.Text = "8" Then
            lbTel4.Text = "68"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "67" And Not groep.Text = "8" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "77" And groep.Text = "8" Then
            lbTel4.Text = "78"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "77" And Not groep.Text = "8" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "5" And groep.Text = "14" Then
            ' This is the first two-digit answer. Typing "1" gives "1", which matches neither this
            ' branch nor the wrong one below, so the box keeps it. Adding "4" gives "14", which is
            ' accepted, and lbTel5 moves from "5" to "6".
            lbTel5.Text = "6"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" And Not groep.Text = "1" And Not groep.Text = "4" And Not groep.Text = "" Then
            ' The wrong test spares "1" and "4" because either one could be the first keystroke of
            ' a right answer. Typing "4" then "1" still ends as "41", which is cleared as wrong,
            ' and so is "11".
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "15" And groep.Text = "16" Then
            ' At this step the answer is "16", so the wrong test below spares "1" and "6" instead.
            ' For example, "61" is cleared.
            lbTel5.Text = "16"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" And Not groep.Text = "1" And Not groep.Text = "6" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "25" And groep.Text = "16" Then
            ' Step "25" uses the same answer "16" and moves lbTel5 to "26".
            lbTel5.Text = "26"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "25" And Not groep.Text = "1" And Not groep.Text = "6" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "35" And groep.Text = "14" Then
            ' Step "35" goes back to the answer "14", with the spared single digits "1" and "4"
            ' again.
            lbTel5.Text = "36"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" And Not groep.Text = "1" And Not groep.Text = "4" And Not groep.Text = "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "47" And groep.Text = "14" Then
            ' lbTel5 is tested at only five step values, against eight for lbTel3 and lbTel4. Once
            ' lbTel5 reaches "48", changes to groep only react through lbTel3 or lbTel4.
            lbTel5.Text = "48"
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "47" And Not groep.Text = "1" And Not groep.Text = "4" And Not groep.Text = "" Then
            ' As at step "5", a lone "4" waits for another keystroke. A second keystroke after it
            ' always gives a two-digit text other than "14", which this branch clears.
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub
End Class
