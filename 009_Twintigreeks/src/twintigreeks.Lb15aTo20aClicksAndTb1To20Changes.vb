' Checks a learner's answers on the twintigreeks form: clicks on the labels lb15a to lb20a and
' typing in the boxes tb1 to tb20. Each check is compared against a step counter held as text in a
' label. Label clicks read and advance lbTel3, and each label is accepted at two fixed counter
' values. Box edits read and advance lbTel7, and box tbN is checked only while lbTel7 shows N, so
' the boxes must be filled in order from tb1 upward. A correct action moves its counter up one and
' shows goedx with a goed indicator. A wrong one shows foutx with a fout indicator and leaves the
' counter unchanged.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe

Partial Public Class twintigreeks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepted only when lbTel3 reads 7 or 34. Either way the counter moves up one, so a second
    ''' click at the same step falls through to the later branches. For example, at step 7 the click
    ''' makes lbTel3 read 8, sets the label's text to 15 and shows goed1a.
    ''' </summary>
    Private Sub lb15a_Click_1(sender As Object, e As EventArgs) Handles lb15a.Click
        If lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            lb15a.Text = "15"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            lb15a.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text <> "0" Or lbTel2.Text <> "0" Then
            ' A click that matches neither step is not marked wrong while lbTel1 or lbTel2 reads
            ' anything other than 0; focus just moves to tbx. The error indicators appear only
            ' when both read exactly 0.
            tbx.Focus()
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepted at steps 10 and 19. The indicator depends on the step: goed2a at 10 and goed1a at
    ''' 19. Step 19 is reached right after lb20a is accepted at 18.
    ''' </summary>
    Private Sub lb16a_Click_1(sender As Object, e As EventArgs) Handles lb16a.Click
        If lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            lb16a.Text = "16"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "20"
            lb16a.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "0" Or lbTel2.Text <> "0" Then
            tbx.Focus()
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepted at steps 6 and 40. At 40 it shows goed3a, the only handler here that uses that
    ''' indicator. Steps chain across labels: lb17a at 6 gives 7, lb15a at 7 gives 8, and lb19a at 8
    ''' gives 9.
    ''' </summary>
    Private Sub lb17a_Click_1(sender As Object, e As EventArgs) Handles lb17a.Click
        If lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            lb17a.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "40" Then
            lbTel3.Text = "41"
            lb17a.Text = "17"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "0" Or lbTel2.Text <> "0" Then
            tbx.Focus()
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepted at steps 12 and 26, both showing goed2a, so this label is correct twice in the
    ''' sequence.
    ''' </summary>
    Private Sub lb18a_Click_1(sender As Object, e As EventArgs) Handles lb18a.Click
        If lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            lb18a.Text = "18"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            lb18a.Text = "18"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "0" Or lbTel2.Text <> "0" Then
            tbx.Focus()
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepted at steps 8 and 24, continuing the chain that lb15a leaves at 8.
    ''' </summary>
    Private Sub lb19a_Click_1(sender As Object, e As EventArgs) Handles lb19a.Click
        If lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            lb19a.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            lb19a.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "0" Or lbTel2.Text <> "0" Then
            tbx.Focus()
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepted at steps 18 and 31; success at 18 sets up step 19, where lb16a is the expected
    ''' click.
    ''' </summary>
    Private Sub lb20a_Click_1(sender As Object, e As EventArgs) Handles lb20a.Click
        If lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            lb20a.Text = "20"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            lb20a.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "0" Or lbTel2.Text <> "0" Then
            tbx.Focus()
        Else
            ' With lbTel1 and lbTel2 both at 0, an out-of-step click counts as wrong. lbTel3 is
            ' not touched, so the same step can be retried.
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Box tb1 is checked only while lbTel7 reads 1; at any other step its edits are ignored
    ''' entirely. Typing 16 moves lbTel7 to 2, which makes tb2 the live box. The correct text stays
    ''' in tb1, but later edits to it do nothing because the counter has moved on.
    ''' </summary>
    Private Sub tb1_TextChanged_1(sender As Object, e As EventArgs) Handles tb1.TextChanged
        If lbTel7.Text = "1" And tb1.Text = "16" Then
            lbTel7.Text = "2"
            tb1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "1" And tb1.Text <> "1" And tb1.Text <> "6" And tb1.Text <> "" Then
            ' The single digits 1 and 6 are let through so the two-digit answer can be typed one
            ' key at a time. Anything else, such as 5 or 61, is wrong, and an empty box is
            ' skipped.
            tb1.BackColor = Color.SkyBlue
            ' Clearing the box raises TextChanged again. Empty text matches neither branch, so
            ' that re-entry does nothing.
            tb1.Text = ""
            ' getal receives the expected answer, 16 here. lbTel7 stays at 1, so the next attempt
            ' is again checked in tb1.
            getal.Text = "16"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern at step 2 with answer 18. Odd-numbered boxes show goed1 on success and
    ''' even-numbered ones show goed2.
    ''' </summary>
    Private Sub tb2_TextChanged_1(sender As Object, e As EventArgs) Handles tb2.TextChanged
        If lbTel7.Text = "2" And tb2.Text = "18" Then
            lbTel7.Text = "3"
            tb2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "2" And tb2.Text <> "1" And tb2.Text <> "8" And tb2.Text <> "" Then
            ' The tolerated partial inputs are 1 and 8, the two digits of 18.
            tb2.BackColor = Color.SkyBlue
            tb2.Text = ""
            getal.Text = "18"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Answer 18 again at step 3. Because the tolerated digits come from the answer, typing 8 first
    ''' passes, but the box is rejected once the second key makes it 81.
    ''' </summary>
    Private Sub tb3_TextChanged_1(sender As Object, e As EventArgs) Handles tb3.TextChanged
        If lbTel7.Text = "3" And tb3.Text = "18" Then
            lbTel7.Text = "4"
            tb3.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" And tb3.Text <> "1" And tb3.Text <> "8" And tb3.Text <> "" Then
            tb3.BackColor = Color.SkyBlue
            tb3.Text = ""
            getal.Text = "18"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 4, answer 15; single 1 or 5 is tolerated. Success moves lbTel7 to 5.
    ''' </summary>
    Private Sub tb4_TextChanged_1(sender As Object, e As EventArgs) Handles tb4.TextChanged
        If lbTel7.Text = "4" And tb4.Text = "15" Then
            lbTel7.Text = "5"
            tb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" And tb4.Text <> "1" And tb4.Text <> "5" And tb4.Text <> "" Then
            tb4.BackColor = Color.SkyBlue
            tb4.Text = ""
            getal.Text = "15"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 5, answer 17; single 1 or 7 is tolerated.
    ''' </summary>
    Private Sub tb5_TextChanged_1(sender As Object, e As EventArgs) Handles tb5.TextChanged
        If lbTel7.Text = "5" And tb5.Text = "17" Then
            lbTel7.Text = "6"
            tb5.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" And tb5.Text <> "1" And tb5.Text <> "7" And tb5.Text <> "" Then
            tb5.BackColor = Color.SkyBlue
            tb5.Text = ""
            getal.Text = "17"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 6, answer 16, the same answer as tb1 but checked only at its own step.
    ''' </summary>
    Private Sub tb6_TextChanged_1(sender As Object, e As EventArgs) Handles tb6.TextChanged
        If lbTel7.Text = "6" And tb6.Text = "16" Then
            lbTel7.Text = "7"
            tb6.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" And tb6.Text <> "1" And tb6.Text <> "6" And tb6.Text <> "" Then
            tb6.BackColor = Color.SkyBlue
            tb6.Text = ""
            getal.Text = "16"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 7, answer 17; success hands control to tb8.
    ''' </summary>
    Private Sub tb7_TextChanged_1(sender As Object, e As EventArgs) Handles tb7.TextChanged
        If lbTel7.Text = "7" And tb7.Text = "17" Then
            lbTel7.Text = "8"
            tb7.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" And tb7.Text <> "1" And tb7.Text <> "7" And tb7.Text <> "" Then
            tb7.BackColor = Color.SkyBlue
            tb7.Text = ""
            getal.Text = "17"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 8, answer 19; single 1 or 9 is tolerated.
    ''' </summary>
    Private Sub tb8_TextChanged_1(sender As Object, e As EventArgs) Handles tb8.TextChanged
        If lbTel7.Text = "8" And tb8.Text = "19" Then
            lbTel7.Text = "9"
            tb8.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8" And tb8.Text <> "1" And tb8.Text <> "9" And tb8.Text <> "" Then
            tb8.BackColor = Color.SkyBlue
            tb8.Text = ""
            getal.Text = "19"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' For answer 20 the tolerated partial entries are 2 and 0. A lone 0 typed first is not
    ''' flagged, but adding 2 after it gives 02, which is wrong.
    ''' </summary>
    Private Sub tb9_TextChanged_1(sender As Object, e As EventArgs) Handles tb9.TextChanged
        If lbTel7.Text = "9" And tb9.Text = "20" Then
            lbTel7.Text = "10"
            tb9.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9" And tb9.Text <> "2" And tb9.Text <> "0" And tb9.Text <> "" Then
            tb9.BackColor = Color.SkyBlue
            tb9.Text = ""
            getal.Text = "20"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The counter is compared as the two-character string 10, so it must hold plain digits with no
    ''' spaces or leading zeros. Success sets it to 11.
    ''' </summary>
    Private Sub tb10_TextChanged_1(sender As Object, e As EventArgs) Handles tb10.TextChanged
        If lbTel7.Text = "10" And tb10.Text = "20" Then
            lbTel7.Text = "11"
            tb10.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" And tb10.Text <> "2" And tb10.Text <> "0" And tb10.Text <> "" Then
            tb10.BackColor = Color.SkyBlue
            tb10.Text = ""
            getal.Text = "20"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 11, answer 18; single 1 or 8 is tolerated.
    ''' </summary>
    Private Sub tb11_TextChanged_1(sender As Object, e As EventArgs) Handles tb11.TextChanged
        If lbTel7.Text = "11" And tb11.Text = "18" Then
            lbTel7.Text = "12"
            tb11.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11" And tb11.Text <> "1" And tb11.Text <> "8" And tb11.Text <> "" Then
            tb11.BackColor = Color.SkyBlue
            tb11.Text = ""
            getal.Text = "18"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 12, answer 13; single 1 or 3 is tolerated.
    ''' </summary>
    Private Sub tb12_TextChanged_1(sender As Object, e As EventArgs) Handles tb12.TextChanged
        If lbTel7.Text = "12" And tb12.Text = "13" Then
            lbTel7.Text = "13"
            tb12.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" And tb12.Text <> "1" And tb12.Text <> "3" And tb12.Text <> "" Then
            tb12.BackColor = Color.SkyBlue
            tb12.Text = ""
            getal.Text = "13"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 13, answer 14; single 1 or 4 is tolerated.
    ''' </summary>
    Private Sub tb13_TextChanged_1(sender As Object, e As EventArgs) Handles tb13.TextChanged
        If lbTel7.Text = "13" And tb13.Text = "14" Then
            lbTel7.Text = "14"
            tb13.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" And tb13.Text <> "1" And tb13.Text <> "4" And tb13.Text <> "" Then
            tb13.BackColor = Color.SkyBlue
            tb13.Text = ""
            getal.Text = "14"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 14, answer 16; success moves lbTel7 to 15.
    ''' </summary>
    Private Sub tb14_TextChanged_1(sender As Object, e As EventArgs) Handles tb14.TextChanged
        If lbTel7.Text = "14" And tb14.Text = "16" Then
            lbTel7.Text = "15"
            tb14.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" And tb14.Text <> "1" And tb14.Text <> "6" And tb14.Text <> "" Then
            tb14.BackColor = Color.SkyBlue
            tb14.Text = ""
            getal.Text = "16"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Step 15, answer 17; single 1 or 7 is tolerated.
    ''' </summary>
    Private Sub tb15_TextChanged_1(sender As Object, e As EventArgs) Handles tb15.TextChanged
        If lbTel7.Text = "15" And tb15.Text = "17" Then
            lbTel7.Text = "16"
            tb15.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" And tb15.Text <> "1" And tb15.Text <> "7" And tb15.Text <> "" Then
            tb15.BackColor = Color.SkyBlue
            tb15.Text = ""
            getal.Text = "17"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 16, answer 17 again, so tb15 and tb16 accept the same text, each only at its own step.
    ''' </summary>
    Private Sub tb16_TextChanged_1(sender As Object, e As EventArgs) Handles tb16.TextChanged
        If lbTel7.Text = "16" And tb16.Text = "17" Then
            lbTel7.Text = "17"
            tb16.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" And tb16.Text <> "1" And tb16.Text <> "7" And tb16.Text <> "" Then
            tb16.BackColor = Color.SkyBlue
            tb16.Text = ""
            getal.Text = "17"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 17, answer 19; single 1 or 9 is tolerated.
    ''' </summary>
    Private Sub tb17_TextChanged_1(sender As Object, e As EventArgs) Handles tb17.TextChanged
        If lbTel7.Text = "17" And tb17.Text = "19" Then
            lbTel7.Text = "18"
            tb17.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" And tb17.Text <> "1" And tb17.Text <> "9" And tb17.Text <> "" Then
            tb17.BackColor = Color.SkyBlue
            tb17.Text = ""
            getal.Text = "19"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub tb18_TextChanged_1(sender As Object, e As EventArgs) Handles tb18.TextChanged
        ' Step 18, answer 14. A wrong entry puts 14 into getal and clears the box for another try.
        If lbTel7.Text = "18" And tb18.Text = "14" Then
            lbTel7.Text = "19"
            tb18.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" And tb18.Text <> "1" And tb18.Text <> "4" And tb18.Text <> "" Then
            tb18.BackColor = Color.SkyBlue
            tb18.Text = ""
            getal.Text = "14"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub tb19_TextChanged_1(sender As Object, e As EventArgs) Handles tb19.TextChanged
        ' Step 19, answer 15; single 1 or 5 is tolerated.
        If lbTel7.Text = "19" And tb19.Text = "15" Then
            lbTel7.Text = "20"
            tb19.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" And tb19.Text <> "1" And tb19.Text <> "5" And tb19.Text <> "" Then
            tb19.BackColor = Color.SkyBlue
            tb19.Text = ""
            getal.Text = "15"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Last box: success moves lbTel7 to 21, a value that no box handler here checks. After that,
    ''' edits to any of the twenty boxes are ignored.
    ''' </summary>
    Private Sub tb20_TextChanged_1(sender As Object, e As EventArgs) Handles tb20.TextChanged
        If lbTel7.Text = "20" And tb20.Text = "17" Then
            lbTel7.Text = "21"
            tb20.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" And tb20.Text <> "1" And tb20.Text <> "7" And tb20.Text <> "" Then
            tb20.BackColor = Color.SkyBlue
            tb20.Text = ""
            getal.Text = "17"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
