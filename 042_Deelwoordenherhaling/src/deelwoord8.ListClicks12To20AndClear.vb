' Handles clicks on the answer labels lb12x to lb20x, the btWissen button, the mnAuteur menu item
' and the btSluiten button. Each label handler reads the shared counter labels lbTel2 and lbTel3
' to pick one of four fixed Dutch sentences for that label, writes it in and shows a matching
' indicator. When neither counter holds a value the label reacts to, it shows the fout indicators
' instead. Once a label holds one of its four sentences, further clicks only reveal picx. btWissen
' uses lbTel4 to pick a single text box to empty, and both buttons switch Timer80 on.
Imports System.Data.SqlServerCe

Partial Public Class deelwoord8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every label handler below has the same shape. A guard on the label's own text comes first,
    ''' then a chain on lbTel2 followed by lbTel3. lbTel3 is read only when lbTel2 holds neither of
    ''' the two values this label reacts to.
    ''' </summary>
    Private Sub lb12x_Click(sender As System.Object, e As System.EventArgs) Handles lb12x.Click
        ' The four texts tested here are exactly the four the branches below can write. A filled
        ' label is therefore never rewritten: the click just shows picx, whatever the counters now
        ' hold. Or does not short-circuit, so all four comparisons always run.
        If lb12x.Text = "Ik heb teruggevonden." Or lb12x.Text = "Ik heb gespeeld." Or lb12x.Text = "Ik heb gelezen." Or lb12x.Text = "al vermoeiend" Then
            picx.Visible = True
            Exit Sub
        End If

        ' Worked case: with lbTel2 = "4" the first test fails and the second matches. The label
        ' becomes "Ik heb gespeeld." and goed2 is shown. lbTel3 is not read at all, even if it
        ' holds "1".
        If lbTel2.Text = "2" Then
            lb12x.Text = "Ik heb teruggevonden."
            ' Every success branch in these handlers applies the same Bisque background and purple
            ' text, which marks a label as filled.
            lb12x.BackColor = Color.Bisque
            lb12x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then
            lb12x.Text = "Ik heb gespeeld."
            lb12x.BackColor = Color.Bisque
            lb12x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then
            lb12x.Text = "Ik heb gelezen."
            lb12x.BackColor = Color.Bisque
            lb12x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then
            lb12x.Text = "al vermoeiend"
            lb12x.BackColor = Color.Bisque
            lb12x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout0.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Reacts to lbTel2 "2" or "4" and to lbTel3 "2" or "4". Only the lbTel3 = "2" branch shows
    ''' goed2; the other three show goed1.
    ''' </summary>
    Private Sub lb13x_Click(sender As System.Object, e As System.EventArgs) Handles lb13x.Click
        If lb13x.Text = "Ik ben verhuisd." Or lb13x.Text = "Ik ben gevallen." Or lb13x.Text = "al hijgend" Or lb13x.Text = "al glimlachend" Then
            picx.Visible = True
            Exit Sub
        End If

        If lbTel2.Text = "2" Then
            lb13x.Text = "Ik ben verhuisd."
            lb13x.BackColor = Color.Bisque
            lb13x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then
            lb13x.Text = "Ik ben gevallen."
            lb13x.BackColor = Color.Bisque
            lb13x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then
            lb13x.Text = "al hijgend"
            lb13x.BackColor = Color.Bisque
            lb13x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then
            lb13x.Text = "al glimlachend"
            lb13x.BackColor = Color.Bisque
            lb13x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout0.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Reacts to lbTel2 "1" or "4" and to lbTel3 "1" or "4". Unlike lb12x, an lbTel2 of "2" falls
    ''' through to the lbTel3 tests here.
    ''' </summary>
    Private Sub lb14x_Click(sender As System.Object, e As System.EventArgs) Handles lb14x.Click
        If lb14x.Text = "al glimmend" Or lb14x.Text = "Ik heb toegejuicht." Or lb14x.Text = "Ik heb uitgesteld." Or lb14x.Text = "al terugkerend" Then
            picx.Visible = True
            Exit Sub
        End If

        If lbTel2.Text = "1" Then
            lb14x.Text = "al glimmend"
            lb14x.BackColor = Color.Bisque
            lb14x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then
            lb14x.Text = "Ik heb toegejuicht."
            lb14x.BackColor = Color.Bisque
            lb14x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then
            lb14x.Text = "Ik heb uitgesteld."
            lb14x.BackColor = Color.Bisque
            lb14x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then
            lb14x.Text = "al terugkerend"
            lb14x.BackColor = Color.Bisque
            lb14x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout0.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Reacts to lbTel2 "2" or "3" and to lbTel3 "2" or "3". Every success branch except the first
    ''' shows goed1 rather than goed2.
    ''' </summary>
    Private Sub lb15x_Click(sender As System.Object, e As System.EventArgs) Handles lb15x.Click
        If lb15x.Text = "Ik heb bewonderd." Or lb15x.Text = "al troostend" Or lb15x.Text = "al joelend" Or lb15x.Text = "Ik heb stukgegooid." Then
            picx.Visible = True
            Exit Sub
        End If

        If lbTel2.Text = "2" Then
            lb15x.Text = "Ik heb bewonderd."
            lb15x.BackColor = Color.Bisque
            lb15x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            lb15x.Text = "al troostend"
            lb15x.BackColor = Color.Bisque
            lb15x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then
            lb15x.Text = "al joelend"
            lb15x.BackColor = Color.Bisque
            lb15x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then
            lb15x.Text = "Ik heb stukgegooid."
            lb15x.BackColor = Color.Bisque
            lb15x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout0.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Reacts to lbTel2 "1" or "4" and to lbTel3 "2" or "4". The indicator alternates: goed2,
    ''' goed1, goed2, goed1 in branch order.
    ''' </summary>
    Private Sub lb16x_Click(sender As System.Object, e As System.EventArgs) Handles lb16x.Click
        If lb16x.Text = "al zingend" Or lb16x.Text = "Ik heb gehoord." Or lb16x.Text = "al zoenend" Or lb16x.Text = "al genietend" Then
            picx.Visible = True
            Exit Sub

        End If

        If lbTel2.Text = "1" Then
            lb16x.Text = "al zingend"
            lb16x.BackColor = Color.Bisque
            lb16x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then
            lb16x.Text = "Ik heb gehoord."
            lb16x.BackColor = Color.Bisque
            lb16x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then
            lb16x.Text = "al zoenend"
            lb16x.BackColor = Color.Bisque
            lb16x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then
            lb16x.Text = "al genietend"
            lb16x.BackColor = Color.Bisque
            lb16x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout0.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Reacts to lbTel2 "2" or "3" and to lbTel3 "1" or "4". Any other combination reaches the fout
    ''' branch.
    ''' </summary>
    Private Sub lb17x_Click(sender As System.Object, e As System.EventArgs) Handles lb17x.Click
        If lb17x.Text = "Ik heb berispt." Or lb17x.Text = "al stelend" Or lb17x.Text = "Ik heb uitgebrand." Or lb17x.Text = "al huilend" Then
            picx.Visible = True
            Exit Sub

        End If

        If lbTel2.Text = "2" Then
            lb17x.Text = "Ik heb berispt."
            lb17x.BackColor = Color.Bisque
            lb17x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            lb17x.Text = "al stelend"
            lb17x.BackColor = Color.Bisque
            lb17x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then
            lb17x.Text = "Ik heb uitgebrand."
            lb17x.BackColor = Color.Bisque
            lb17x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then
            lb17x.Text = "al huilend"
            lb17x.BackColor = Color.Bisque
            lb17x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout0.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Reacts to lbTel2 "2" or "3" and to lbTel3 "2" or "4". Only the first branch shows goed2.
    ''' </summary>
    Private Sub lb18x_Click(sender As System.Object, e As System.EventArgs) Handles lb18x.Click
        If lb18x.Text = "Ik ben doorweekt." Or lb18x.Text = "al voetballend" Or lb18x.Text = "al blazend" Or lb18x.Text = "al bibberend" Then
            picx.Visible = True
            Exit Sub

        End If

        If lbTel2.Text = "2" Then
            lb18x.Text = "Ik ben doorweekt."
            lb18x.BackColor = Color.Bisque
            lb18x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            lb18x.Text = "al voetballend"
            lb18x.BackColor = Color.Bisque
            lb18x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then
            lb18x.Text = "al blazend"
            lb18x.BackColor = Color.Bisque
            lb18x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then
            lb18x.Text = "al bibberend"
            lb18x.BackColor = Color.Bisque
            lb18x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout0.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Reacts to lbTel2 "1" or "4" and to lbTel3 "2" or "4". Only the first branch shows goed1.
    ''' </summary>
    Private Sub lb19x_Click(sender As System.Object, e As System.EventArgs) Handles lb19x.Click
        If lb19x.Text = "al bruisend" Or lb19x.Text = "Ik heb gerust." Or lb19x.Text = "al luisterend" Or lb19x.Text = "al huppelend" Then
            picx.Visible = True
            Exit Sub

        End If

        If lbTel2.Text = "1" Then
            lb19x.Text = "al bruisend"
            lb19x.BackColor = Color.Bisque
            lb19x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then
            lb19x.Text = "Ik heb gerust."
            lb19x.BackColor = Color.Bisque
            lb19x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then
            lb19x.Text = "al luisterend"
            lb19x.BackColor = Color.Bisque
            lb19x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then
            lb19x.Text = "al huppelend"
            lb19x.BackColor = Color.Bisque
            lb19x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout0.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Reacts to lbTel2 "1" or "3" and to lbTel3 "1" or "3". All four success branches show goed2.
    ''' </summary>
    Private Sub lb20x_Click(sender As System.Object, e As System.EventArgs) Handles lb20x.Click
        If lb20x.Text = "al vechtend" Or lb20x.Text = "al bewonderend" Or lb20x.Text = "Ik heb gebraden." Or lb20x.Text = "Ik heb overhandigd." Then
            picx.Visible = True
            Exit Sub

        End If

        If lbTel2.Text = "1" Then
            lb20x.Text = "al vechtend"
            lb20x.BackColor = Color.Bisque
            lb20x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            lb20x.Text = "al bewonderend"
            lb20x.BackColor = Color.Bisque
            lb20x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then
            lb20x.Text = "Ik heb gebraden."
            lb20x.BackColor = Color.Bisque
            lb20x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then
            lb20x.Text = "Ik heb overhandigd."
            lb20x.BackColor = Color.Bisque
            lb20x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout0.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Empties exactly one text box, chosen by lbTel4. The first branch whose test matches wins and
    ''' ends the chain, so a code that matches no branch clears nothing.
    ''' </summary>
    Private Sub btWissen_Click(sender As System.Object, e As System.EventArgs) Handles btWissen.Click
        ' Timer80 is switched on before the lookup, so it starts even when lbTel4 matches no
        ' branch.
        Timer80.Enabled = True
        ' Most boxes accept a one- or two-digit code and the same code plus 100. The tens digit is
        ' the box number minus one, and the units digit picks the letter (1 = a, 2 = b, 3 = c).
        ' Example: "42" or "142" gives tens 4 → box 5 and units 2 → b, so tb5b is cleared.
        If lbTel4.Text = "1" Or lbTel4.Text = "101" Then
            tb1a.Text = ""

        ElseIf lbTel4.Text = "2" Or lbTel4.Text = "102" Then
            tb1b.Text = ""

        ElseIf lbTel4.Text = "3" Or lbTel4.Text = "103" Then
            tb1c.Text = ""

        ElseIf lbTel4.Text = "11" Or lbTel4.Text = "111" Then
            tb2a.Text = ""

        ElseIf lbTel4.Text = "12" Or lbTel4.Text = "112" Then
            tb2b.Text = ""

        ElseIf lbTel4.Text = "" Or lbTel4.Text = "113" Then
            tb2c.Text = ""

        ElseIf lbTel4.Text = "21" Or lbTel4.Text = "121" Then
            tb3a.Text = ""

        ElseIf lbTel4.Text = "22" Or lbTel4.Text = "122" Then
            tb3b.Text = ""

        ElseIf lbTel4.Text = "23" Or lbTel4.Text = "123" Then
            tb3c.Text = ""

        ElseIf lbTel4.Text = "31" Or lbTel4.Text = "131" Then
            tb4a.Text = ""

        ElseIf lbTel4.Text = "32" Or lbTel4.Text = "132" Then
            tb4b.Text = ""

        ElseIf lbTel4.Text = "33" Or lbTel4.Text = "133" Then
            tb4c.Text = ""

        ElseIf lbTel4.Text = "41" Or lbTel4.Text = "141" Then
            tb5a.Text = ""

        ElseIf lbTel4.Text = "42" Or lbTel4.Text = "142" Then
            tb5b.Text = ""

        ElseIf lbTel4.Text = "43" Or lbTel4.Text = "143" Then
            tb5c.Text = ""

        ElseIf lbTel4.Text = "" Or lbTel4.Text = "144" Then
            tb5d.Text = ""

        ElseIf lbTel4.Text = "51" Or lbTel4.Text = "151" Then
            tb6a.Text = ""

        ElseIf lbTel4.Text = "52" Or lbTel4.Text = "152" Then
            tb6b.Text = ""

        ElseIf lbTel4.Text = "53" Or lbTel4.Text = "153" Then
            tb6c.Text = ""

        ElseIf lbTel4.Text = "61" Or lbTel4.Text = "161" Then
            tb7a.Text = ""

        ElseIf lbTel4.Text = "62" Or lbTel4.Text = "162" Then
            tb7b.Text = ""

        ElseIf lbTel4.Text = "63" Or lbTel4.Text = "163" Then
            tb7c.Text = ""

        ElseIf lbTel4.Text = "71" Or lbTel4.Text = "171" Then
            tb8a.Text = ""

        ElseIf lbTel4.Text = "72" Or lbTel4.Text = "172" Then
            tb8b.Text = ""

        ElseIf lbTel4.Text = "" Or lbTel4.Text = "173" Then
            tb8c.Text = ""

        ElseIf lbTel4.Text = "" Or lbTel4.Text = "174" Then
            tb8d.Text = ""

        ElseIf lbTel4.Text = "81" Or lbTel4.Text = "181" Then
            tb9a.Text = ""

        ElseIf lbTel4.Text = "82" Or lbTel4.Text = "182" Then
            tb9b.Text = ""

        ElseIf lbTel4.Text = "83" Or lbTel4.Text = "183" Then
            tb9c.Text = ""

        ElseIf lbTel4.Text = "91" Or lbTel4.Text = "191" Then
            tb10a.Text = ""

        ElseIf lbTel4.Text = "92" Or lbTel4.Text = "192" Then
            tb10b.Text = ""

        ElseIf lbTel4.Text = "93" Or lbTel4.Text = "193" Then
            tb10c.Text = ""


        End If
    End Sub


    ''' <summary>
    ''' Shows btSluiten, infopanel and auteurspanel only while naampanel or Panel1 is visible.
    ''' naampanel is checked first; when neither is visible, the click changes nothing.
    ''' </summary>
    Private Sub mnAuteur_Click(sender As System.Object, e As System.EventArgs) Handles mnAuteur.Click
        If naampanel.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        Else
            If Panel1.Visible = True Then
                btSluiten.Visible = True
                infopanel.Visible = True
                auteurspanel.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the three controls that mnAuteur_Click shows. Timer80 is switched on first, whatever
    ''' lbTel1 holds.
    ''' </summary>
    Private Sub btSluiten_Click(sender As System.Object, e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True

        ' This comparison is between strings, not numbers, so it follows character order. "1", "2"
        ' and "10" all pass, while "0" sorts below "1" and falls through to the next test.
        If lbTel1.Text >= "1" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
            Exit Sub
        End If
        ' Hides the same three controls as the branch above. Any lbTel1 text that sorts below "1"
        ' and is not "0" leaves them visible.
        If lbTel1.Text = "0" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False

        End If


    End Sub

End Class
