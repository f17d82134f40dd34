' Handles clicks on two columns of answer labels in a Dutch participle drill, showing goed images
' for an accepted click and picx or fout images otherwise. The left-column handlers read lbTel1 as
' a step counter: a label is accepted only when the counter holds that label's expected value, and
' acceptance turns the label red and moves the counter on. This forces a fixed click order, once
' in a run from 82 to 100 and once in a run from 182 to 200. The right-column handlers read lbTel2
' first and then lbTel3 to choose which of four Dutch fragments to write into the clicked label,
' and a label already holding one of its fragments is left as is. Both columns share picx, goed1,
' goed2 and goedx, and nothing here hides a goed or fout image once shown.
Partial Public Class deelwoord8
    Inherits System.Windows.Forms.Form

#Region "Linker kolom"

    ''' <summary>
    ''' Accepts the click only when lbTel1 is at 82 in the first run or 182 in the second, advancing
    ''' it by one to 83 or 183 so that lb9c becomes the next accepted click. Any other counter value
    ''' below or above 100 swaps in picx. At exactly 100 no branch matches, because both inequality
    ''' tests are strict.
    ''' </summary>
    Private Sub lb9b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9b.Click

        If lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            lb9b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 82 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "182" Then
            lbTel1.Text = "183"
            lb9b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 182 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False

        End If

        ' Runs whether the click was accepted or not. A red lb9b shows picy and hides picx on any
        ' click, overriding the wrong-click picture set just above.
        If lb9b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Second step of each run: 83 becomes 91 and 183 becomes 191, a jump of eight rather than one,
    ''' after which only lb10a accepts the counter. It reports with goed1, where lb9b used goed2.
    ''' </summary>
    Private Sub lb9c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9c.Click

        If lbTel1.Text = "83" Then
            lbTel1.Text = "91"
            lb9c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 83 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "183" Then
            lbTel1.Text = "191"
            lb9c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 183 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False

        End If

        If lb9c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Unlike its neighbours, this handler has no wrong-click branch. With lbTel1 at anything but
    ''' 91 or 191, the counter and picx are left unchanged, and only the red check below can change
    ''' the pictures.
    ''' </summary>
    Private Sub lb10a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10a.Click

        If lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "191" Then
            lbTel1.Text = "192"
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If

        If lb10a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Moves 92 to 93 or 192 to 193. Any other value below or above 100 shows picx, exactly as in
    ''' lb9b.
    ''' </summary>
    Private Sub lb10b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10b.Click

        If lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            lb10b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 92 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "192" Then
            lbTel1.Text = "193"
            lb10b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 192 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False

        End If

        If lb10b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Last step of each run: 93 jumps to 100 and 193 to 200. At 100, every left-column handler
    ''' here finds no matching branch, so the first run ends with the counter parked there. At 200,
    ''' the greater-than-100 branches still treat a click on a label that is not red as wrong.
    ''' </summary>
    Private Sub lb10c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10c.Click

        If lbTel1.Text = "93" Then
            lbTel1.Text = "100"
            lb10c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 93 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "193" Then
            lbTel1.Text = "200"
            lb10c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 193 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False

        End If

        If lb10c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

#End Region

#Region "Rechter kolom"
    ''' <summary>
    ''' Fills lb1x with one of four fragments, chosen by lbTel2 at 1 or 3 or, failing that, by
    ''' lbTel3 at 1 or 4. Example: with lbTel2 at 3 and lbTel3 at 1, the lbTel2 branch wins and the
    ''' label reads al gietend. lbTel3 is consulted only when lbTel2 matches neither of this label's
    ''' two values.
    ''' </summary>
    Private Sub lb1x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1x.Click

        ' Guards against a repeat click. While the text holds one of the four fragments this
        ' handler writes, a click only shows picx and leaves the text, colours and goed images as
        ' they are.
        If lb1x.Text = "al tekenend" Or lb1x.Text = "al gietend" Or lb1x.Text = "Ik heb geglimlacht." Or lb1x.Text = "al glunderend" Then

            picx.Visible = True

        ElseIf lbTel2.Text = "1" Then

            lb1x.Text = "al tekenend"
            ' Bisque background with purple text marks a filled answer. Every branch sets these
            ' colours alongside the text, but the guard above tests only the text.
            lb1x.BackColor = Color.Bisque
            lb1x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then

            lb1x.Text = "al gietend"
            lb1x.BackColor = Color.Bisque
            lb1x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then

            lb1x.Text = "Ik heb geglimlacht."
            lb1x.BackColor = Color.Bisque
            lb1x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then

            lb1x.Text = "al glunderend"
            lb1x.BackColor = Color.Bisque
            lb1x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        Else

            ' Reached when neither counter holds a value this label answers, for example lbTel2 at
            ' 2 and lbTel3 at 3 for lb1x. The label itself is left untouched, so a later click can
            ' still fill it.
            fout0.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Same pattern as lb1x with other keys: lbTel2 at 2 or 4, then lbTel3 at 2 or 3. All keys are
    ''' matched as exact strings, so a value such as 02 falls through to the fout images.
    ''' </summary>
    Private Sub lb2x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2x.Click

        If lb2x.Text = "Ik ben verbrand." Or lb2x.Text = "Ik heb voorspeld." Or lb2x.Text = "al slippend" Or lb2x.Text = "Ik heb gegrepen." Then

            picx.Visible = True

        ElseIf lbTel2.Text = "2" Then

            lb2x.Text = "Ik ben verbrand."
            lb2x.BackColor = Color.Bisque
            lb2x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then

            lb2x.Text = "Ik heb voorspeld."
            lb2x.BackColor = Color.Bisque
            lb2x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then

            lb2x.Text = "al slippend"
            lb2x.BackColor = Color.Bisque
            lb2x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then

            lb2x.Text = "Ik heb gegrepen."
            lb2x.BackColor = Color.Bisque
            lb2x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        Else

            fout0.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Answers lbTel2 at 2 or 3 and lbTel3 at 1 or 4. It reports success with goed2 in all four
    ''' branches, where lb1x and lb2x use goed1.
    ''' </summary>
    Private Sub lb3x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3x.Click

        If lb3x.Text = "Ik heb uitgekeken." Or lb3x.Text = "al lachend" Or lb3x.Text = "Ik heb verteld." Or lb3x.Text = "al doorstappend" Then

            picx.Visible = True


        ElseIf lbTel2.Text = "2" Then

            lb3x.Text = "Ik heb uitgekeken."
            lb3x.BackColor = Color.Bisque
            lb3x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then

            lb3x.Text = "al lachend"
            lb3x.BackColor = Color.Bisque
            lb3x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then

            lb3x.Text = "Ik heb verteld."
            lb3x.BackColor = Color.Bisque
            lb3x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then

            lb3x.Text = "al doorstappend"
            lb3x.BackColor = Color.Bisque
            lb3x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        Else

            fout0.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Answers lbTel2 at 1 or 4 and lbTel3 at 2 or 3, each with goed2.
    ''' </summary>
    Private Sub lb4x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4x.Click

        If lb4x.Text = "al wachtend" Or lb4x.Text = "Ik ben aangehouden." Or lb4x.Text = "al neerdwarrelend" Or lb4x.Text = "Ik ben begonnen." Then

            picx.Visible = True


        ElseIf lbTel2.Text = "1" Then

            lb4x.Text = "al wachtend"
            lb4x.BackColor = Color.Bisque
            lb4x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then

            lb4x.Text = "Ik ben aangehouden."
            lb4x.BackColor = Color.Bisque
            lb4x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then

            lb4x.Text = "al neerdwarrelend"
            lb4x.BackColor = Color.Bisque
            lb4x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then

            lb4x.Text = "Ik ben begonnen."
            lb4x.BackColor = Color.Bisque
            lb4x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        Else

            fout0.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Answers lbTel2 at 1 or 3 and lbTel3 at 1 or 3, each with goed1. With lbTel2 at 1 the result
    ''' is al verliezend whatever lbTel3 holds, because lbTel2 is tested first.
    ''' </summary>
    Private Sub lb5x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5x.Click

        If lb5x.Text = "al verliezend" Or lb5x.Text = "al stralend" Or lb5x.Text = "Ik heb verwelkomd." Or lb5x.Text = "Ik heb gebakken." Then

            picx.Visible = True


        ElseIf lbTel2.Text = "1" Then

            lb5x.Text = "al verliezend"
            lb5x.BackColor = Color.Bisque
            lb5x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then

            lb5x.Text = "al stralend"
            lb5x.BackColor = Color.Bisque
            lb5x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then

            lb5x.Text = "Ik heb verwelkomd."
            lb5x.BackColor = Color.Bisque
            lb5x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then

            lb5x.Text = "Ik heb gebakken."
            lb5x.BackColor = Color.Bisque
            lb5x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        Else

            fout0.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Answers lbTel2 at 2 or 3 and lbTel3 at 2 or 3, and picks the goed image per branch: goed1
    ''' for the value 2 of either counter, goed2 for the value 3.
    ''' </summary>
    Private Sub lb6x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6x.Click

        If lb6x.Text = "Ik heb verloren." Or lb6x.Text = "al oplettend" Or lb6x.Text = "al zwetend" Or lb6x.Text = "Ik heb gezwommen." Then

            picx.Visible = True


        ElseIf lbTel2.Text = "2" Then

            lb6x.Text = "Ik heb verloren."
            lb6x.BackColor = Color.Bisque
            lb6x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then

            lb6x.Text = "al oplettend"
            lb6x.BackColor = Color.Bisque
            lb6x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then

            lb6x.Text = "al zwetend"
            lb6x.BackColor = Color.Bisque
            lb6x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then

            lb6x.Text = "Ik heb gezwommen."
            lb6x.BackColor = Color.Bisque
            lb6x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        Else

            fout0.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Answers lbTel2 at 2 or 4 and lbTel3 at 1 or 3. The goed image depends on the branch: goed2
    ''' for lbTel2 at 2 and for lbTel3 at 1, goed1 for the other two.
    ''' </summary>
    Private Sub lb7x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7x.Click

        If lb7x.Text = "Ik ben toegelopen." Or lb7x.Text = "Ik heb gebotst." Or lb7x.Text = "Ik heb gezien." Or lb7x.Text = "Ik ben neergestort." Then

            picx.Visible = True

        ElseIf lbTel2.Text = "2" Then

            lb7x.Text = "Ik ben toegelopen."
            lb7x.BackColor = Color.Bisque
            lb7x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then

            lb7x.Text = "Ik heb gebotst."
            lb7x.BackColor = Color.Bisque
            lb7x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then

            lb7x.Text = "Ik heb gezien."
            lb7x.BackColor = Color.Bisque
            lb7x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then

            lb7x.Text = "Ik ben neergestort."
            lb7x.BackColor = Color.Bisque
            lb7x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        Else

            fout0.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Answers lbTel2 at 2 or 3 and lbTel3 at 2 or 4. Only the lbTel3 at 2 branch reports with
    ''' goed2, and the other three use goed1.
    ''' </summary>
    Private Sub lb8x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8x.Click

        If lb8x.Text = "Ik heb beschadigd." Or lb8x.Text = "al schaatsend" Or lb8x.Text = "al krakend" Or lb8x.Text = "al slapend" Then

            picx.Visible = True


        ElseIf lbTel2.Text = "2" Then

            lb8x.Text = "Ik heb beschadigd."
            lb8x.BackColor = Color.Bisque
            lb8x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then

            lb8x.Text = "al schaatsend"
            lb8x.BackColor = Color.Bisque
            lb8x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then

            lb8x.Text = "al krakend"
            lb8x.BackColor = Color.Bisque
            lb8x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then

            lb8x.Text = "al slapend"
            lb8x.BackColor = Color.Bisque
            lb8x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        Else

            fout0.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Answers lbTel2 at 1 or 4 and lbTel3 at 2 or 3. Only the lbTel3 at 2 branch uses goed1, and
    ''' the rest use goed2.
    ''' </summary>
    Private Sub lb9x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9x.Click

        If lb9x.Text = "al beslissend" Or lb9x.Text = "Ik heb geslapen." Or lb9x.Text = "al flitsend" Or lb9x.Text = "Ik heb gezongen." Then

            picx.Visible = True


        ElseIf lbTel2.Text = "1" Then

            lb9x.Text = "al beslissend"
            lb9x.BackColor = Color.Bisque
            lb9x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then

            lb9x.Text = "Ik heb geslapen."
            lb9x.BackColor = Color.Bisque
            lb9x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then

            lb9x.Text = "al flitsend"
            lb9x.BackColor = Color.Bisque
            lb9x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then

            lb9x.Text = "Ik heb gezongen."
            lb9x.BackColor = Color.Bisque
            lb9x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        Else

            fout0.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Answers lbTel2 at 1 or 4 and lbTel3 at 1 or 3, each branch reporting with goed1.
    ''' </summary>
    Private Sub lb10x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10x.Click

        If lb10x.Text = "al blaffend" Or lb10x.Text = "Ik ben gezwollen." Or lb10x.Text = "Ik heb gekeken." Or lb10x.Text = "Ik ben overleden." Then

            picx.Visible = True


        ElseIf lbTel2.Text = "1" Then

            lb10x.Text = "al blaffend"
            lb10x.BackColor = Color.Bisque
            lb10x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then

            lb10x.Text = "Ik ben gezwollen."
            lb10x.BackColor = Color.Bisque
            lb10x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then

            lb10x.Text = "Ik heb gekeken."
            lb10x.BackColor = Color.Bisque
            lb10x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then

            lb10x.Text = "Ik ben overleden."
            lb10x.BackColor = Color.Bisque
            lb10x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        Else

            fout0.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Answers lbTel2 at 1 or 3 and lbTel3 at 1 or 3, each branch reporting with goed2. Like every
    ''' right-column handler, it only sets Visible to True and never hides a control.
    ''' </summary>
    Private Sub lb11x_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11x.Click

        If lb11x.Text = "al kwispelend" Or lb11x.Text = "al snurkend" Or lb11x.Text = "Ik heb geroepen." Or lb11x.Text = "Ik heb geparkeerd." Then

            picx.Visible = True


        ElseIf lbTel2.Text = "1" Then

            lb11x.Text = "al kwispelend"
            lb11x.BackColor = Color.Bisque
            lb11x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then

            lb11x.Text = "al snurkend"
            lb11x.BackColor = Color.Bisque
            lb11x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then

            lb11x.Text = "Ik heb geroepen."
            lb11x.BackColor = Color.Bisque
            lb11x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then

            lb11x.Text = "Ik heb geparkeerd."
            lb11x.BackColor = Color.Bisque
            lb11x.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        Else

            fout0.Visible = True
            foutx.Visible = True

        End If

    End Sub
#End Region

End Class
