' Checks digits typed into two rows of text boxes against a fixed answer sequence, one box per
' step. Progress lives only in the text of two counter labels, lbTel7 for tb21 to tb30 and lbTel8
' for tb1a to tb10a, and each handler acts only when its label holds a step value it tests. A
' correct digit advances the counter, colours the box LemonChiffon and shows goed1 or goed2 with
' goedx. A wrong non-empty entry clears the box, colours it SkyBlue, puts the expected answer in
' getal and shows fout1 and foutx. The counter value 100 ends each run.
Imports System.Drawing.Color

Partial Public Class tienreeks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts only the digit 5, and only while the counter is at 21. The test is an exact string
    ''' match, so " 5" or "55" counts as wrong.
    ''' </summary>
    Private Sub tb21_TextChanged_1(sender As Object, e As EventArgs) Handles tb21.TextChanged
        ' The handler keeps no state of its own: lbTel7's text is the only record of progress, and
        ' it is compared as a string, so it must read exactly "21" for this box to respond.
        If lbTel7.Text = "21" And tb21.Text = "5" Then
            ' Moving the counter to 22 hands the turn to tb22. From then on this box ignores
            ' input, because its only branches test for 21.
            lbTel7.Text = "22"
            tb21.BackColor = LemonChiffon
            ' Correct answers alternate between goed1 and goed2 from box to box: tb21 uses goed1,
            ' tb22 uses goed2, and so on.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "21" And tb21.Text <> "5" And tb21.Text <> "" Then
            ' These handlers never reset the colour, so SkyBlue may be set before the box is
            ' cleared; the boxes tb1a to tb10a need the opposite order.
            tb21.BackColor = SkyBlue
            tb21.Text = ""
            ' getal shows the expected digit, so it must match the digit tested in the first
            ' branch.
            getal.Text = "5"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' This is the same pattern one step later. Across tb21 to tb30 the expected digits are 5, 6,
    ''' 7, 6, 8, 9, 2, 3, 5, 6, and each box hands the turn to the next box by number.
    ''' </summary>
    Private Sub tb22_TextChanged_1(sender As Object, e As EventArgs) Handles tb22.TextChanged
        If lbTel7.Text = "22" And tb22.Text = "6" Then
            lbTel7.Text = "23"
            tb22.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "22" And tb22.Text <> "6" And tb22.Text <> "" Then
            tb22.BackColor = SkyBlue
            tb22.Text = ""
            getal.Text = "6"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub tb23_TextChanged_1(sender As Object, e As EventArgs) Handles tb23.TextChanged
        If lbTel7.Text = "23" And tb23.Text = "7" Then
            lbTel7.Text = "24"
            tb23.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "23" And tb23.Text <> "7" And tb23.Text <> "" Then
            tb23.BackColor = SkyBlue
            tb23.Text = ""
            getal.Text = "7"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub tb24_TextChanged_1(sender As Object, e As EventArgs) Handles tb24.TextChanged
        ' tb24 expects the same 6 as tb22, so only the counter tells them apart: a 6 typed here
        ' while lbTel7 is 22 is ignored.
        If lbTel7.Text = "24" And tb24.Text = "6" Then
            lbTel7.Text = "25"
            tb24.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "24" And tb24.Text <> "6" And tb24.Text <> "" Then
            tb24.BackColor = SkyBlue
            tb24.Text = ""
            getal.Text = "6"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub tb25_TextChanged_1(sender As Object, e As EventArgs) Handles tb25.TextChanged
        If lbTel7.Text = "25" And tb25.Text = "8" Then
            lbTel7.Text = "26"
            tb25.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "25" And tb25.Text <> "8" And tb25.Text <> "" Then
            tb25.BackColor = SkyBlue
            tb25.Text = ""
            getal.Text = "8"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub tb26_TextChanged_1(sender As Object, e As EventArgs) Handles tb26.TextChanged
        If lbTel7.Text = "26" And tb26.Text = "9" Then
            lbTel7.Text = "27"
            tb26.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "26" And tb26.Text <> "9" And tb26.Text <> "" Then
            tb26.BackColor = SkyBlue
            tb26.Text = ""
            getal.Text = "9"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub tb27_TextChanged_1(sender As Object, e As EventArgs) Handles tb27.TextChanged
        ' A digit typed into a box before its turn stays there with its colour unchanged.
        ' TextChanged does not fire when the counter arrives, so the text is judged only after it
        ' changes again. For example, a 2 typed into tb27 at step 25 is checked only once it is
        ' retyped at step 27.
        If lbTel7.Text = "27" And tb27.Text = "2" Then
            lbTel7.Text = "28"
            tb27.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "27" And tb27.Text <> "2" And tb27.Text <> "" Then
            tb27.BackColor = SkyBlue
            tb27.Text = ""
            getal.Text = "2"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub tb28_TextChanged_1(sender As Object, e As EventArgs) Handles tb28.TextChanged
        If lbTel7.Text = "28" And tb28.Text = "3" Then
            lbTel7.Text = "29"
            tb28.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "28" And tb28.Text <> "3" And tb28.Text <> "" Then
            tb28.BackColor = SkyBlue
            tb28.Text = ""
            getal.Text = "3"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub tb29_TextChanged_1(sender As Object, e As EventArgs) Handles tb29.TextChanged
        If lbTel7.Text = "29" And tb29.Text = "5" Then
            lbTel7.Text = "30"
            tb29.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "29" And tb29.Text <> "5" And tb29.Text <> "" Then
            tb29.BackColor = SkyBlue
            tb29.Text = ""
            getal.Text = "5"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub tb30_TextChanged_1(sender As Object, e As EventArgs) Handles tb30.TextChanged
        If lbTel7.Text = "30" And tb30.Text = "6" Then
            ' No handler tests for 100, so after the last correct answer every box from tb21 to
            ' tb30 ignores further typing.
            lbTel7.Text = "100"
            tb30.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "30" And tb30.Text <> "6" And tb30.Text <> "" Then
            tb30.BackColor = SkyBlue
            tb30.Text = ""
            getal.Text = "6"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This box serves four rounds. Each pair of branches tests one counter value and its expected
    ''' digit. For example, at 11 it expects 9 and moves the counter to 12, and tb2a then expects 7.
    ''' </summary>
    Private Sub tb1a_TextChanged_1(sender As Object, e As EventArgs) Handles tb1a.TextChanged
        ' The colour is reset on every change, before any check. A box typed into out of turn
        ' therefore turns light yellow and keeps its text.
        tb1a.BackColor = LightYellow
        ' tb1a serves steps 1, 11, 21 and 31, expecting 2, 9, 9 and 2. Over tb1a to tb10a, lbTel8
        ' runs 1 to 9, 11 to 20, 21 to 25 and 31 to 36: thirty answers in four rounds, ending at
        ' 100.
        If lbTel8.Text = "1" And tb1a.Text = "2" Then
            lbTel8.Text = "2"
            tb1a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "1" And tb1a.Text <> "2" And tb1a.Text <> "" Then
            ' Clearing must come before the colour. Setting Text re-raises this handler, whose
            ' first line turns the box LightYellow and which then matches nothing for empty text.
            ' Setting SkyBlue afterwards makes the wrong-answer colour the one that stays; in the
            ' reverse order the box would end light yellow.
            tb1a.Text = ""
            tb1a.BackColor = SkyBlue
            getal.Text = "2"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "11" And tb1a.Text = "9" Then
            lbTel8.Text = "12"
            tb1a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "11" And tb1a.Text <> "9" And tb1a.Text <> "" Then
            tb1a.Text = ""
            tb1a.BackColor = SkyBlue
            getal.Text = "9"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "21" And tb1a.Text = "9" Then
            lbTel8.Text = "22"
            tb1a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "21" And tb1a.Text <> "9" And tb1a.Text <> "" Then
            tb1a.Text = ""
            tb1a.BackColor = SkyBlue
            getal.Text = "9"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "31" And tb1a.Text = "2" Then
            lbTel8.Text = "32"
            tb1a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "31" And tb1a.Text <> "2" And tb1a.Text <> "" Then
            tb1a.Text = ""
            tb1a.BackColor = SkyBlue
            getal.Text = "2"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub tb2a_TextChanged_1(sender As Object, e As EventArgs) Handles tb2a.TextChanged
        tb2a.BackColor = LightYellow
        ' tb2a serves steps 2, 12, 22 and 32, expecting 4, 7, 6 and 4; its praise picture is
        ' always goed2, fixed by the box rather than the step.
        If lbTel8.Text = "2" And tb2a.Text = "4" Then
            lbTel8.Text = "3"
            tb2a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "2" And tb2a.Text <> "4" And tb2a.Text <> "" Then
            tb2a.Text = ""
            tb2a.BackColor = SkyBlue
            getal.Text = "4"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "12" And tb2a.Text = "7" Then
            lbTel8.Text = "13"
            tb2a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "12" And tb2a.Text <> "7" And tb2a.Text <> "" Then
            tb2a.Text = ""
            tb2a.BackColor = SkyBlue
            getal.Text = "7"
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel8.Text = "22" And tb2a.Text = "6" Then
            lbTel8.Text = "23"
            tb2a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "22" And tb2a.Text <> "6" And tb2a.Text <> "" Then
            tb2a.Text = ""
            tb2a.BackColor = SkyBlue
            getal.Text = "6"
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel8.Text = "32" And tb2a.Text = "4" Then
            lbTel8.Text = "33"
            tb2a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "32" And tb2a.Text <> "4" And tb2a.Text <> "" Then
            tb2a.Text = ""
            tb2a.BackColor = SkyBlue
            getal.Text = "4"
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub
    Private Sub tb3a_TextChanged_1(sender As Object, e As EventArgs) Handles tb3a.TextChanged
        tb3a.BackColor = LightYellow
        ' tb3a serves steps 3, 13, 23 and 33, expecting 6, 5, 3 and 8.
        If lbTel8.Text = "3" And tb3a.Text = "6" Then
            lbTel8.Text = "4"
            tb3a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "3" And tb3a.Text <> "6" And tb3a.Text <> "" Then
            tb3a.Text = ""
            tb3a.BackColor = SkyBlue
            getal.Text = "6"
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel8.Text = "13" And tb3a.Text = "5" Then
            lbTel8.Text = "14"
            tb3a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "13" And tb3a.Text <> "5" And tb3a.Text <> "" Then
            tb3a.Text = ""
            tb3a.BackColor = SkyBlue
            getal.Text = "5"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "23" And tb3a.Text = "3" Then
            lbTel8.Text = "24"
            tb3a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "23" And tb3a.Text <> "3" And tb3a.Text <> "" Then
            tb3a.Text = ""
            tb3a.BackColor = SkyBlue
            getal.Text = "3"
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel8.Text = "33" And tb3a.Text = "8" Then
            lbTel8.Text = "34"
            tb3a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "33" And tb3a.Text <> "8" And tb3a.Text <> "" Then
            tb3a.Text = ""
            tb3a.BackColor = SkyBlue
            getal.Text = "8"
            fout1.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Used only at steps 4 and 14, unlike tb1a to tb3a, which also serve rounds 21 and 31.
    ''' </summary>
    Private Sub tb4a_TextChanged_1(sender As Object, e As EventArgs) Handles tb4a.TextChanged
        tb4a.BackColor = LightYellow
        If lbTel8.Text = "4" And tb4a.Text = "8" Then
            ' Step 5 belongs to tb6a, not tb5a, so tb5a is passed over in the first round, and
            ' tb4a and tb6a show goed2 twice in a row.
            lbTel8.Text = "5"
            tb4a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "4" And tb4a.Text <> "8" And tb4a.Text <> "" Then
            tb4a.Text = ""
            tb4a.BackColor = SkyBlue
            getal.Text = "8"
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel8.Text = "14" And tb4a.Text = "3" Then
            ' The next step, 15, is tb5a's only one, so the second round uses all ten boxes.
            lbTel8.Text = "15"
            tb4a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14" And tb4a.Text <> "3" And tb4a.Text <> "" Then
            tb4a.Text = ""
            tb4a.BackColor = SkyBlue
            getal.Text = "3"
            fout1.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Used only at step 15, where it expects 1 and leaves the counter at 16.
    ''' </summary>
    Private Sub tb5a_TextChanged_1(sender As Object, e As EventArgs) Handles tb5a.TextChanged
        tb5a.BackColor = LightYellow
        If lbTel8.Text = "15" And tb5a.Text = "1" Then
            lbTel8.Text = "16"
            tb5a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "15" And tb5a.Text <> "1" And tb5a.Text <> "" Then
            tb5a.Text = ""
            tb5a.BackColor = SkyBlue
            getal.Text = "1"
            fout1.Visible = True
            foutx.Visible = True
        End If

    End Sub
    Private Sub tb6a_TextChanged_1(sender As Object, e As EventArgs) Handles tb6a.TextChanged
        tb6a.BackColor = LightYellow
        ' tb6a serves steps 5, 16, 24 and 34, expecting 1, 8, 10 and 3; step 24 is the only
        ' two-character answer in these boxes.
        If lbTel8.Text = "5" And tb6a.Text = "1" Then
            lbTel8.Text = "6"
            tb6a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "5" And tb6a.Text <> "1" And tb6a.Text <> "" Then
            tb6a.Text = ""
            tb6a.BackColor = SkyBlue
            getal.Text = "1"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "16" And tb6a.Text = "8" Then
            lbTel8.Text = "17"
            tb6a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "16" And tb6a.Text <> "8" And tb6a.Text <> "" Then
            tb6a.Text = ""
            tb6a.BackColor = SkyBlue
            getal.Text = "8"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "24" And tb6a.Text = "10" Then
            lbTel8.Text = "25"
            tb6a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "24" And tb6a.Text <> "1" And tb6a.Text <> "0" And tb6a.Text <> "" Then
            tb6a.Text = ""
            tb6a.BackColor = SkyBlue
            getal.Text = "10"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "34" And tb6a.Text = "3" Then
            lbTel8.Text = "35"
            tb6a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "34" And tb6a.Text <> "3" And tb6a.Text <> "" Then
            tb6a.Text = ""
            tb6a.BackColor = SkyBlue
            getal.Text = "3"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub tb7a_TextChanged_1(sender As Object, e As EventArgs) Handles tb7a.TextChanged
        tb7a.BackColor = LightYellow
        ' tb7a serves steps 6, 17, 25 and 35, expecting 3, 6, 5 and 6.
        If lbTel8.Text = "6" And tb7a.Text = "3" Then
            lbTel8.Text = "7"
            tb7a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "6" And tb7a.Text <> "3" And tb7a.Text <> "" Then
            tb7a.Text = ""
            tb7a.BackColor = SkyBlue
            getal.Text = "3"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "17" And tb7a.Text = "6" Then
            lbTel8.Text = "18"
            tb7a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "17" And tb7a.Text <> "6" And tb7a.Text <> "" Then
            tb7a.Text = ""
            tb7a.BackColor = SkyBlue
            getal.Text = "6"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "25" And tb7a.Text = "5" Then
            ' The counter jumps here from 25 to 31. No box tests 26 to 30, so the third round ends
            ' after five answers (tb1a, tb2a, tb3a, tb6a, tb7a) and the fourth round starts again
            ' at tb1a.
            lbTel8.Text = "31"
            tb7a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "25" And tb7a.Text <> "5" And tb7a.Text <> "" Then
            tb7a.Text = ""
            tb7a.BackColor = SkyBlue
            getal.Text = "5"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "35" And tb7a.Text = "6" Then
            lbTel8.Text = "36"
            tb7a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "35" And tb7a.Text <> "6" And tb7a.Text <> "" Then
            tb7a.Text = ""
            tb7a.BackColor = SkyBlue
            getal.Text = "6"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub tb8a_TextChanged_1(sender As Object, e As EventArgs) Handles tb8a.TextChanged
        tb8a.BackColor = LightYellow
        ' tb8a serves steps 7, 18 and 36, expecting 5, 4 and 9; the third round skips it.
        If lbTel8.Text = "7" And tb8a.Text = "5" Then
            lbTel8.Text = "8"
            tb8a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "7" And tb8a.Text <> "5" And tb8a.Text <> "" Then
            tb8a.Text = ""
            tb8a.BackColor = SkyBlue
            getal.Text = "5"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "18" And tb8a.Text = "4" Then
            lbTel8.Text = "19"
            tb8a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "18" And tb8a.Text <> "4" And tb8a.Text <> "" Then
            tb8a.Text = ""
            tb8a.BackColor = SkyBlue
            getal.Text = "4"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "36" And tb8a.Text = "9" Then
            ' Step 36 is the last. No box tests 100, so from then on every box from tb1a to tb10a
            ' only resets its colour to LightYellow when typed into, and keeps its text.
            lbTel8.Text = "100"
            tb8a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "36" And tb8a.Text <> "9" And tb8a.Text <> "" Then
            tb8a.Text = ""
            tb8a.BackColor = SkyBlue
            getal.Text = "9"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub tb9a_TextChanged_1(sender As Object, e As EventArgs) Handles tb9a.TextChanged
        tb9a.BackColor = LightYellow
        ' tb9a serves steps 8 and 19, expecting 7 and 2; it is left out of the third and fourth
        ' rounds.
        If lbTel8.Text = "8" And tb9a.Text = "7" Then
            lbTel8.Text = "9"
            tb9a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "8" And tb9a.Text <> "7" And tb9a.Text <> "" Then
            tb9a.Text = ""
            tb9a.BackColor = SkyBlue
            getal.Text = "7"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "19" And tb9a.Text = "2" Then
            lbTel8.Text = "20"
            tb9a.BackColor = LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "19" And tb9a.Text <> "2" And tb9a.Text <> "" Then
            tb9a.Text = ""
            tb9a.BackColor = SkyBlue
            getal.Text = "2"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub tb10a_TextChanged_1(sender As Object, e As EventArgs) Handles tb10a.TextChanged
        tb10a.BackColor = LightYellow
        ' tb10a serves steps 9 and 20. At 9 the counter skips 10 and goes to 11, so a correct 9
        ' here sends the pupil back to tb1a for the second round; at 20 it goes to 21 for the
        ' third round.
        If lbTel8.Text = "9" And tb10a.Text = "9" Then
            lbTel8.Text = "11"
            tb10a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "9" And tb10a.Text <> "9" And tb10a.Text <> "" Then
            tb10a.Text = ""
            tb10a.BackColor = SkyBlue
            getal.Text = "9"
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel8.Text = "20" And tb10a.Text = "0" Then
            lbTel8.Text = "21"
            tb10a.BackColor = LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "20" And tb10a.Text <> "0" And tb10a.Text <> "" Then
            tb10a.Text = ""
            tb10a.BackColor = SkyBlue
            getal.Text = "0"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
