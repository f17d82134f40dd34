' Checks two answer boxes on the form, deler3d and quot3d, as the user types, against an expected
' digit picked by the exact text of the label lbTel9. Each handler runs a series of independent If
' blocks keyed on distinct lbTel9 strings, so at most one block can act on any event, and label
' texts not listed leave the box alone. A matching answer turns the box LemonChiffon and shows a
' goed marker plus goedx; any other non-empty answer turns it SkyBlue, empties it and shows fout1d
' plus foutx. Both handlers only make markers visible and never hide them or restore a box's
' colour.
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Comparison is by exact string, so only the bare digit counts: with lbTel9 at "6", typing "5"
    ''' is right, while "05" or " 5" falls into the wrong branch and is wiped. Because TextChanged
    ''' fires on every keystroke, the first character alone is judged, and a wrong first character
    ''' is cleared before a second can be typed.
    ''' </summary>
    Private Sub deler3d_TextChanged_1(sender As Object, e As EventArgs) Handles deler3d.TextChanged
        ' The operands of And are all evaluated, but none has side effects, so the result is the
        ' same as with AndAlso.
        If lbTel9.Text = "6" And deler3d.Text = "5" Then
            deler3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "6" And deler3d.Text <> "5" And deler3d.Text <> "" Then
            deler3d.BackColor = Color.SkyBlue 'nieuwe kleur
            ' Emptying the box lets the user retry at once; the SkyBlue set just above stays until
            ' a correct digit sets LemonChiffon.
            deler3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' Same pattern as the first block with expected divisor 5 for label "16"; the blocks for
        ' "26" and "36" repeat it with 5 as well.
        If lbTel9.Text = "16" And deler3d.Text = "5" Then
            deler3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "16" And deler3d.Text <> "5" And deler3d.Text <> "" Then
            deler3d.BackColor = Color.SkyBlue 'nieuwe kleur
            deler3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "26" And deler3d.Text = "5" Then
            deler3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "26" And deler3d.Text <> "5" And deler3d.Text <> "" Then
            deler3d.BackColor = Color.SkyBlue 'nieuwe kleur
            deler3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "36" And deler3d.Text = "5" Then
            deler3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "36" And deler3d.Text <> "5" And deler3d.Text <> "" Then
            deler3d.BackColor = Color.SkyBlue 'nieuwe kleur
            deler3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' From label "46" on, the expected divisor changes per label: 3 for "46", "56" and "66",
        ' then 4, 6, 3, 2, 3 and 4 for "76" through "126".
        If lbTel9.Text = "46" And deler3d.Text = "3" Then
            deler3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "46" And deler3d.Text <> "3" And deler3d.Text <> "" Then
            deler3d.BackColor = Color.SkyBlue 'nieuwe kleur
            deler3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "56" And deler3d.Text = "3" Then
            deler3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "56" And deler3d.Text <> "3" And deler3d.Text <> "" Then
            deler3d.BackColor = Color.SkyBlue 'nieuwe kleur
            deler3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If


        ' Two blank lines above are only spacing; this block follows the same right and wrong
        ' branches as every other one in this handler.
        If lbTel9.Text = "66" And deler3d.Text = "3" Then
            deler3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "66" And deler3d.Text <> "3" And deler3d.Text <> "" Then
            deler3d.BackColor = Color.SkyBlue 'nieuwe kleur
            deler3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "76" And deler3d.Text = "4" Then
            deler3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "76" And deler3d.Text <> "4" And deler3d.Text <> "" Then
            deler3d.BackColor = Color.SkyBlue 'nieuwe kleur
            deler3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' Label "86" is the only one here that expects 6, so typing 3 or 5 with this label clears
        ' the box and shows fout1d.
        If lbTel9.Text = "86" And deler3d.Text = "6" Then
            deler3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "86" And deler3d.Text <> "6" And deler3d.Text <> "" Then
            deler3d.BackColor = Color.SkyBlue 'nieuwe kleur
            deler3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "96" And deler3d.Text = "3" Then
            deler3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "96" And deler3d.Text <> "3" And deler3d.Text <> "" Then
            deler3d.BackColor = Color.SkyBlue 'nieuwe kleur
            deler3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' Label "106" expects 2; a correct answer still shows goed2d, the one success marker used
        ' by every block of the divisor handler.
        If lbTel9.Text = "106" And deler3d.Text = "2" Then
            deler3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "106" And deler3d.Text <> "2" And deler3d.Text <> "" Then
            deler3d.BackColor = Color.SkyBlue 'nieuwe kleur
            deler3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "116" And deler3d.Text = "3" Then
            deler3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "116" And deler3d.Text <> "3" And deler3d.Text <> "" Then
            deler3d.BackColor = Color.SkyBlue 'nieuwe kleur
            deler3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' Last divisor block; every label this handler knows ends in 6, so for any label ending in
        ' 7 or 0 typing in deler3d changes nothing at all.
        If lbTel9.Text = "126" And deler3d.Text = "4" Then
            deler3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "126" And deler3d.Text <> "4" And deler3d.Text <> "" Then
            deler3d.BackColor = Color.SkyBlue 'nieuwe kleur
            deler3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If



    End Sub

    ''' <summary>
    ''' Quotient check keyed on labels ending in 7, plus "80", "90", "100" and "110", none of which
    ''' overlap the divisor labels, so each label value drives at most one of the two boxes.
    ''' </summary>
    Private Sub quot3d_TextChanged_1(sender As Object, e As EventArgs) Handles quot3d.TextChanged
        ' Worked case: with lbTel9 at "7", typing "2" colours quot3d LemonChiffon and shows goed1d
        ' and goedx; typing "3" colours it SkyBlue, empties it and shows fout1d and foutx.
        If lbTel9.Text = "7" And quot3d.Text = "2" Then
            quot3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "7" And quot3d.Text <> "2" And quot3d.Text <> "" Then
            quot3d.BackColor = Color.SkyBlue 'nieuwe kleur
            quot3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' Expected quotients for labels "7" through "67" run 2, 4, 6, 8, 4, 6, 8, each checked as
        ' a single-character string.
        If lbTel9.Text = "17" And quot3d.Text = "4" Then
            quot3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "17" And quot3d.Text <> "4" And quot3d.Text <> "" Then
            quot3d.BackColor = Color.SkyBlue 'nieuwe kleur
            quot3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "27" And quot3d.Text = "6" Then
            quot3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "27" And quot3d.Text <> "6" And quot3d.Text <> "" Then
            quot3d.BackColor = Color.SkyBlue 'nieuwe kleur
            quot3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "37" And quot3d.Text = "8" Then
            quot3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "37" And quot3d.Text <> "8" And quot3d.Text <> "" Then
            quot3d.BackColor = Color.SkyBlue 'nieuwe kleur
            quot3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "47" And quot3d.Text = "4" Then
            quot3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "47" And quot3d.Text <> "4" And quot3d.Text <> "" Then
            quot3d.BackColor = Color.SkyBlue 'nieuwe kleur
            quot3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' The <> "" guard matters here as in the divisor handler: the clear on the next lines
        ' re-enters this handler with an empty box, which then matches neither branch.
        If lbTel9.Text = "57" And quot3d.Text = "6" Then
            quot3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "57" And quot3d.Text <> "6" And quot3d.Text <> "" Then
            quot3d.BackColor = Color.SkyBlue 'nieuwe kleur
            quot3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "67" And quot3d.Text = "8" Then
            quot3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "67" And quot3d.Text <> "8" And quot3d.Text <> "" Then
            quot3d.BackColor = Color.SkyBlue 'nieuwe kleur
            quot3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' Labels "80" through "110" show goed3d rather than goed1d on a correct quotient, while
        ' the wrong branch still shows fout1d.
        If lbTel9.Text = "80" And quot3d.Text = "4" Then
            quot3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "80" And quot3d.Text <> "4" And quot3d.Text <> "" Then
            quot3d.BackColor = Color.SkyBlue 'nieuwe kleur
            quot3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        If lbTel9.Text = "90" And quot3d.Text = "6" Then
            quot3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "90" And quot3d.Text <> "6" And quot3d.Text <> "" Then
            quot3d.BackColor = Color.SkyBlue 'nieuwe kleur
            quot3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' Label "100" expects 3 and label "110" expects 2; any longer entry such as "10" is judged
        ' on its first character only.
        If lbTel9.Text = "100" And quot3d.Text = "3" Then
            quot3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "100" And quot3d.Text <> "3" And quot3d.Text <> "" Then
            quot3d.BackColor = Color.SkyBlue 'nieuwe kleur
            quot3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If


        ' The blank lines above are only spacing; this block behaves like the other goed3d blocks
        ' for labels "80" to "100".
        If lbTel9.Text = "110" And quot3d.Text = "2" Then
            quot3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "110" And quot3d.Text <> "2" And quot3d.Text <> "" Then
            quot3d.BackColor = Color.SkyBlue 'nieuwe kleur
            quot3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If


        ' Labels "117" and "127" return to goed1d on a correct quotient, and both expect 2.
        If lbTel9.Text = "117" And quot3d.Text = "2" Then
            quot3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "117" And quot3d.Text <> "2" And quot3d.Text <> "" Then
            quot3d.BackColor = Color.SkyBlue 'nieuwe kleur
            quot3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' Last quotient block; a label text not covered by either handler, such as "8", leaves
        ' both boxes accepting any input with no colour change or marker.
        If lbTel9.Text = "127" And quot3d.Text = "2" Then
            quot3d.BackColor = Color.LemonChiffon 'nieuwe kleur
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "127" And quot3d.Text <> "2" And quot3d.Text <> "" Then
            quot3d.BackColor = Color.SkyBlue 'nieuwe kleur
            quot3d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

    End Sub

End Class
