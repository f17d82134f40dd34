' Checks typed answers in the text boxes deeltal4d, deler4d and quot4d against fixed strings that
' depend on the current text of lbTel9, and lets a long run of other boxes switch Timer80 on when
' clicked. Each TextChanged handler compares lbTel9.Text with a list of values. On a match with
' the right answer it paints the box LemonChiffon and shows a right-answer mark (goed2d, goed1d or
' goed3d, plus goedx). On a wrong entry it paints the box SkyBlue, empties it and shows fout1d and
' foutx. The handlers only read lbTel9 and never change it, so whatever sets that label decides
' which answer each box expects, and the marks are only ever made visible here, never hidden
' again.
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses nine independent If blocks, one per accepted lbTel9 value; since lbTel9 holds one text
    ''' at a time, at most one block can act on a given change. For two-digit answers the
    ''' wrong-answer test lets certain single characters stand as partial input, and for those, as
    ''' for any lbTel9 value not listed, the box is left untouched with no mark shown.
    ''' </summary>
    Private Sub deeltal4d_TextChanged_1(sender As Object, e As EventArgs) Handles deeltal4d.TextChanged
        ' When lbTel9 reads 8 the answer is 10. Typing "1" raises TextChanged with text "1", which
        ' is neither the answer nor a wrong entry because "1" is excluded, so it stays; typing "0"
        ' next gives "10" and this branch fires. A lone "0" is also left alone.
        If lbTel9.Text = "8" And deeltal4d.Text = "10" Then
            ' Once correct the box keeps its text, but a further keystroke such as "100" fails
            ' this test and passes the one below, so the box turns SkyBlue and is emptied.
            Me.deeltal4d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "8" And deeltal4d.Text <> "1" And deeltal4d.Text <> "0" And deeltal4d.Text <> "" Then
            Me.deeltal4d.BackColor = Color.SkyBlue
            ' Setting Text raises TextChanged again inside this call; with an empty box neither
            ' branch of any block matches, so the nested call does nothing and the SkyBlue colour
            ' set just before stays.
            Me.deeltal4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' lbTel9 18 expects 20 and lets "2" and "0" stand as partial input; 28 expects 30 and 38
        ' expects 40 in exactly the same way.
        If lbTel9.Text = "18" And deeltal4d.Text = "20" Then
            Me.deeltal4d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "18" And deeltal4d.Text <> "2" And deeltal4d.Text <> "0" And deeltal4d.Text <> "" Then
            Me.deeltal4d.BackColor = Color.SkyBlue
            Me.deeltal4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "28" And deeltal4d.Text = "30" Then
            Me.deeltal4d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "28" And deeltal4d.Text <> "3" And deeltal4d.Text <> "0" And deeltal4d.Text <> "" Then
            Me.deeltal4d.BackColor = Color.SkyBlue
            Me.deeltal4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "38" And deeltal4d.Text = "40" Then
            Me.deeltal4d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "38" And deeltal4d.Text <> "4" And deeltal4d.Text <> "0" And deeltal4d.Text <> "" Then
            Me.deeltal4d.BackColor = Color.SkyBlue
            Me.deeltal4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' From 48 on, the tolerated characters are the two digits of the answer: 48 expects 12 and
        ' leaves "1" or "2" alone, so a lone "2" also stays in the box without any mark.
        If lbTel9.Text = "48" And deeltal4d.Text = "12" Then
            Me.deeltal4d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "48" And deeltal4d.Text <> "1" And deeltal4d.Text <> "2" And deeltal4d.Text <> "" Then
            Me.deeltal4d.BackColor = Color.SkyBlue
            Me.deeltal4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' 58 expects 18, tolerating "1" and "8"; 68 below expects 24, tolerating "2" and "4".
        If lbTel9.Text = "58" And deeltal4d.Text = "18" Then
            Me.deeltal4d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "58" And deeltal4d.Text <> "1" And deeltal4d.Text <> "8" And deeltal4d.Text <> "" Then
            Me.deeltal4d.BackColor = Color.SkyBlue
            Me.deeltal4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "68" And deeltal4d.Text = "24" Then
            Me.deeltal4d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "68" And deeltal4d.Text <> "2" And deeltal4d.Text <> "4" And deeltal4d.Text <> "" Then
            Me.deeltal4d.BackColor = Color.SkyBlue
            Me.deeltal4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' A single-digit answer needs no partial input: with lbTel9 at 118 anything non-empty
        ' other than "6" is wrong on the first keystroke, so for example "5" is cleared at once.
        If lbTel9.Text = "118" And deeltal4d.Text = "6" Then
            Me.deeltal4d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "118" And deeltal4d.Text <> "6" And deeltal4d.Text <> "" Then
            Me.deeltal4d.BackColor = Color.SkyBlue
            Me.deeltal4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' 128 expects 8 under the same single-digit rule; comparisons are plain string equality,
        ' so "08" or " 8" count as wrong.
        If lbTel9.Text = "128" And deeltal4d.Text = "8" Then
            Me.deeltal4d.BackColor = Color.LemonChiffon
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "128" And deeltal4d.Text <> "8" And deeltal4d.Text <> "" Then
            Me.deeltal4d.BackColor = Color.SkyBlue
            Me.deeltal4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If


    End Sub

    ''' <summary>
    ''' Same scheme as the deeltal4d handler, but every expected answer is one digit, so the
    ''' wrong-answer test excludes only the answer itself and the empty string and the first
    ''' keystroke decides. A right answer shows goed1d rather than goed2d, while a wrong one shows
    ''' the same fout1d and foutx as the other boxes.
    ''' </summary>
    Private Sub deler4d_TextChanged_1(sender As Object, e As EventArgs) Handles deler4d.TextChanged
        ' The lbTel9 values here sit one above those in the deeltal4d handler and one below those
        ' in the quot4d handler, and the three expected answers line up as a division: at 8, 9 and
        ' 10 they are 10, 2 and 5, and 10 ÷ 2 = 5; at 48, 49 and 50 they are 12, 4 and 3.
        If lbTel9.Text = "9" And deler4d.Text = "2" Then
            Me.deler4d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "9" And deler4d.Text <> "2" And deler4d.Text <> "" Then
            Me.deler4d.BackColor = Color.SkyBlue
            Me.deler4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "19" And deler4d.Text = "4" Then
            Me.deler4d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "19" And deler4d.Text <> "4" And deler4d.Text <> "" Then
            Me.deler4d.BackColor = Color.SkyBlue
            Me.deler4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "29" And deler4d.Text = "6" Then
            Me.deler4d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "29" And deler4d.Text <> "6" And deler4d.Text <> "" Then
            Me.deler4d.BackColor = Color.SkyBlue
            Me.deler4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "39" And deler4d.Text = "8" Then
            Me.deler4d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "39" And deler4d.Text <> "8" And deler4d.Text <> "" Then
            Me.deler4d.BackColor = Color.SkyBlue
            Me.deler4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' 49 expects 4, the same answer as 19; only the lbTel9 value differs, and the matching set
        ' is 12 ÷ 4 = 3.
        If lbTel9.Text = "49" And deler4d.Text = "4" Then
            Me.deler4d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "49" And deler4d.Text <> "4" And deler4d.Text <> "" Then
            Me.deler4d.BackColor = Color.SkyBlue
            Me.deler4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "59" And deler4d.Text = "6" Then
            Me.deler4d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "59" And deler4d.Text <> "6" And deler4d.Text <> "" Then
            Me.deler4d.BackColor = Color.SkyBlue
            Me.deler4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "69" And deler4d.Text = "8" Then
            Me.deler4d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "69" And deler4d.Text <> "8" And deler4d.Text <> "" Then
            Me.deler4d.BackColor = Color.SkyBlue
            Me.deler4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' 119 and 129 both expect 2, fitting 6 ÷ 2 = 3 and 8 ÷ 2 = 4 with the deeltal4d and quot4d
        ' answers at 118/120 and 128/130.
        If lbTel9.Text = "119" And deler4d.Text = "2" Then
            Me.deler4d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "119" And deler4d.Text <> "2" And deler4d.Text <> "" Then
            Me.deler4d.BackColor = Color.SkyBlue
            Me.deler4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "129" And deler4d.Text = "2" Then
            Me.deler4d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "129" And deler4d.Text <> "2" And deler4d.Text <> "" Then
            Me.deler4d.BackColor = Color.SkyBlue
            Me.deler4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Checks quot4d for lbTel9 values 10 to 70 in steps of ten, then 120 and 130, and shows goed3d
    ''' on a right answer. All answers are one digit, so as with deler4d a single wrong keystroke
    ''' clears the box.
    ''' </summary>
    Private Sub quot4d_TextChanged_1(sender As Object, e As EventArgs) Handles quot4d.TextChanged
        ' 10, 20, 30 and 40 all expect 5, the quotient of 10 ÷ 2, 20 ÷ 4, 30 ÷ 6 and 40 ÷ 8 from
        ' the other two boxes.
        If lbTel9.Text = "10" And quot4d.Text = "5" Then
            Me.quot4d.BackColor = Color.LemonChiffon
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "10" And quot4d.Text <> "5" And quot4d.Text <> "" Then
            Me.quot4d.BackColor = Color.SkyBlue
            Me.quot4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "20" And quot4d.Text = "5" Then
            Me.quot4d.BackColor = Color.LemonChiffon
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "20" And quot4d.Text <> "5" And quot4d.Text <> "" Then
            Me.quot4d.BackColor = Color.SkyBlue
            Me.quot4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "30" And quot4d.Text = "5" Then
            Me.quot4d.BackColor = Color.LemonChiffon
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "30" And quot4d.Text <> "5" And quot4d.Text <> "" Then
            Me.quot4d.BackColor = Color.SkyBlue
            Me.quot4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "40" And quot4d.Text = "5" Then
            Me.quot4d.BackColor = Color.LemonChiffon
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "40" And quot4d.Text <> "5" And quot4d.Text <> "" Then
            Me.quot4d.BackColor = Color.SkyBlue
            Me.quot4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' 50, 60 and 70 expect 3, from 12 ÷ 4, 18 ÷ 6 and 24 ÷ 8.
        If lbTel9.Text = "50" And quot4d.Text = "3" Then
            Me.quot4d.BackColor = Color.LemonChiffon
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "50" And quot4d.Text <> "3" And quot4d.Text <> "" Then
            Me.quot4d.BackColor = Color.SkyBlue
            Me.quot4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "60" And quot4d.Text = "3" Then
            Me.quot4d.BackColor = Color.LemonChiffon
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "60" And quot4d.Text <> "3" And quot4d.Text <> "" Then
            Me.quot4d.BackColor = Color.SkyBlue
            Me.quot4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "70" And quot4d.Text = "3" Then
            Me.quot4d.BackColor = Color.LemonChiffon
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "70" And quot4d.Text <> "3" And quot4d.Text <> "" Then
            Me.quot4d.BackColor = Color.SkyBlue
            Me.quot4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' 120 also expects 3, from 6 ÷ 2; 130 below expects 4, from 8 ÷ 2.
        If lbTel9.Text = "120" And quot4d.Text = "3" Then
            Me.quot4d.BackColor = Color.LemonChiffon
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "120" And quot4d.Text <> "3" And quot4d.Text <> "" Then
            Me.quot4d.BackColor = Color.SkyBlue
            Me.quot4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "130" And quot4d.Text = "4" Then
            Me.quot4d.BackColor = Color.LemonChiffon
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "130" And quot4d.Text <> "4" And quot4d.Text <> "" Then
            Me.quot4d.BackColor = Color.SkyBlue
            Me.quot4d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Each Click handler from here to the end does one thing: it sets Timer80.Enabled to True. A
    ''' click changes neither the box's text nor its colour and does not raise TextChanged, so no
    ''' answer check runs.
    ''' </summary>
    Private Sub deeltal1d_Click(sender As Object, e As EventArgs) Handles deeltal1d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deler1d_Click(sender As Object, e As EventArgs) Handles deler1d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deler1b_Click(sender As Object, e As EventArgs) Handles deler1b.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' deeltal1b, prod1b and the other b-named boxes that follow behave the same way: a click only
    ''' switches Timer80 on.
    ''' </summary>
    Private Sub deeltal1b_Click(sender As Object, e As EventArgs) Handles deeltal1b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub prod1b_Click(sender As Object, e As EventArgs) Handles prod1b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deeltal2b_Click(sender As Object, e As EventArgs) Handles deeltal2b.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' prod02b is spelled with a zero, unlike prod1b, prod3b and prod4b; its Handles clause must
    ''' keep that exact control name for the click to reach this method.
    ''' </summary>
    Private Sub prod02b_Click(sender As Object, e As EventArgs) Handles prod02b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deeltal3b_Click(sender As Object, e As EventArgs) Handles deeltal3b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub prod3b_Click(sender As Object, e As EventArgs) Handles prod3b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deeltal4b_Click(sender As Object, e As EventArgs) Handles deeltal4b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub prod4b_Click(sender As Object, e As EventArgs) Handles prod4b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub quot1a_Click(sender As Object, e As EventArgs) Handles quot1a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' fac1a1 and fac1a2, like every fac box below, only enable Timer80 when clicked.
    ''' </summary>
    Private Sub fac1a1_Click(sender As Object, e As EventArgs) Handles fac1a1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac1a2_Click(sender As Object, e As EventArgs) Handles fac1a2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deler2a_Click(sender As Object, e As EventArgs) Handles deler2a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub quot2a_Click(sender As Object, e As EventArgs) Handles quot2a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac2a1_Click(sender As Object, e As EventArgs) Handles fac2a1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac2a2_Click(sender As Object, e As EventArgs) Handles fac2a2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deler3a_Click(sender As Object, e As EventArgs) Handles deler3a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub quot3a_Click(sender As Object, e As EventArgs) Handles quot3a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac3a1_Click(sender As Object, e As EventArgs) Handles fac3a1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac3a2_Click(sender As Object, e As EventArgs) Handles fac3a2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deler4a_Click(sender As Object, e As EventArgs) Handles deler4a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub quot4a_Click(sender As Object, e As EventArgs) Handles quot4a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac4a1_Click(sender As Object, e As EventArgs) Handles fac4a1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac4a2_Click(sender As Object, e As EventArgs) Handles fac4a2.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' From quot1b onward the same single assignment repeats for the remaining boxes; giving
    ''' another box this behaviour means adding one more handler of the same shape with its own
    ''' Handles clause.
    ''' </summary>
    Private Sub quot1b_Click(sender As Object, e As EventArgs) Handles quot1b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac1b1_Click(sender As Object, e As EventArgs) Handles fac1b1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac1b2_Click(sender As Object, e As EventArgs) Handles fac1b2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deler2b_Click(sender As Object, e As EventArgs) Handles deler2b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub quot2b_Click(sender As Object, e As EventArgs) Handles quot2b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac2b1_Click(sender As Object, e As EventArgs) Handles fac2b1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac2b2_Click(sender As Object, e As EventArgs) Handles fac2b2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deler3b_Click(sender As Object, e As EventArgs) Handles deler3b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub quot3b_Click(sender As Object, e As EventArgs) Handles quot3b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac3b1_Click(sender As Object, e As EventArgs) Handles fac3b1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac3b2_Click(sender As Object, e As EventArgs) Handles fac3b2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deler4b_Click(sender As Object, e As EventArgs) Handles deler4b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub quot4b_Click(sender As Object, e As EventArgs) Handles quot4b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac4b1_Click(sender As Object, e As EventArgs) Handles fac4b1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac4b2_Click(sender As Object, e As EventArgs) Handles fac4b2.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' quot1d to quot4d also switch Timer80 on; of the d-named boxes, only deeltal4d, deler4d and
    ''' quot4d are checked by the TextChanged handlers above.
    ''' </summary>
    Private Sub quot1d_Click(sender As Object, e As EventArgs) Handles quot1d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deeltal2d_Click(sender As Object, e As EventArgs) Handles deeltal2d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deler2d_Click(sender As Object, e As EventArgs) Handles deler2d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub quot2d_Click(sender As Object, e As EventArgs) Handles quot2d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deeltal3d_Click(sender As Object, e As EventArgs) Handles deeltal3d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deler3d_Click(sender As Object, e As EventArgs) Handles deler3d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub quot3d_Click(sender As Object, e As EventArgs) Handles quot3d.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' deeltal4d has both this Click handler and the answer check above; clicking it only enables
    ''' Timer80, and the check runs only when its text changes.
    ''' </summary>
    Private Sub deeltal4d_Click(sender As Object, e As EventArgs) Handles deeltal4d.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Same for deler4d: clicking enables Timer80 without re-validating the text already in the
    ''' box.
    ''' </summary>
    Private Sub deler4d_Click(sender As Object, e As EventArgs) Handles deler4d.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' quot4d likewise; an already-correct or empty box is not checked again by a click.
    ''' </summary>
    Private Sub quot4d_Click(sender As Object, e As EventArgs) Handles quot4d.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deeltal1a_Click(sender As Object, e As EventArgs) Handles deeltal1a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deeltal2a_Click(sender As Object, e As EventArgs) Handles deeltal2a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub deeltal3a_Click(sender As Object, e As EventArgs) Handles deeltal3a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' deeltal1a to deeltal4a enable Timer80 on a click in the same way as the boxes above.
    ''' </summary>
    Private Sub deeltal4a_Click(sender As Object, e As EventArgs) Handles deeltal4a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub prod1a_Click(sender As Object, e As EventArgs) Handles prod1a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' The last handler matches the rest: clicking prod2a only sets Timer80.Enabled to True.
    ''' </summary>
    Private Sub prod2a_Click(sender As Object, e As EventArgs) Handles prod2a.Click
        Timer80.Enabled = True
    End Sub

End Class
