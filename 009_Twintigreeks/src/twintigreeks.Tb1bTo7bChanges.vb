' Runs a digit-entry exercise on seven text boxes, tb1b to tb7b, that all share the step counter
' held as text in lbTel9. Each box accepts input only when lbTel9 holds one of its four steps: the
' box's own number plus 0, 10, 20 or 30. A correct digit moves the counter up by one, which hands
' control to the next box. A wrong digit leaves the counter where it is, clears the box and writes
' a digit pair into tiental and eenheid. Every comparison is an exact string match, so "01", " 1"
' or two typed characters count as wrong. After tb7b the counter reads 8, 18, 28 or 38, and none
' of these seven handlers acts on those values.
Partial Public Class twintigreeks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles steps 1, 11, 21 and 31, where the expected digits are 1, 9, 1 and 7. For any other
    ''' lbTel9 value no branch matches, so typing in this box has no effect.
    ''' </summary>
    Private Sub tb1b_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb1b.TextChanged
        ' On a correct answer the counter advances, here from "1" to "2". From then on this
        ' handler no longer matches, so further edits to tb1b are ignored until the counter
        ' reaches "11".
        If lbTel9.Text = "1" And tb1b.Text = "1" Then 'nieuw
            lbTel9.Text = "2"
            tb1b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "1" And tb1b.Text <> "1" And tb1b.Text <> "" Then 'nieuw
            tb1b.BackColor = Color.SkyBlue
            ' Setting Text to "" re-enters this handler. There the empty text fails both the
            ' correct and the wrong test, so the nested call does nothing, and lbTel9 stays at "1"
            ' so the learner retries in this same box.
            tb1b.Text = ""
            ' Each wrong branch writes its own fixed pair of digits. For example, a wrong entry at
            ' step 1 shows 1 in tiental and 3 in eenheid, while a wrong entry at step 11 shows 1
            ' and 9.
            tiental.Text = "1"
            eenheid.Text = "3"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "11" And tb1b.Text = "9" Then 'nieuw
            lbTel9.Text = "12"
            tb1b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "11" And tb1b.Text <> "9" And tb1b.Text <> "" Then 'nieuw
            tb1b.BackColor = Color.SkyBlue
            tb1b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "9"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "21" And tb1b.Text = "1" Then 'nieuw
            lbTel9.Text = "22"
            tb1b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "21" And tb1b.Text <> "1" And tb1b.Text <> "" Then 'nieuw
            tb1b.BackColor = Color.SkyBlue
            tb1b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "8"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "31" And tb1b.Text = "7" Then 'nieuw
            lbTel9.Text = "32"
            tb1b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "31" And tb1b.Text <> "7" And tb1b.Text <> "" Then 'nieuw
            tb1b.BackColor = Color.SkyBlue
            tb1b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "7"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles steps 2, 12, 22 and 32, where the expected digits are 0, 6, 1 and 2. Unlike tb1b, a
    ''' correct answer here shows goed2a. The wrong branches still show fout1a and foutx.
    ''' </summary>
    Private Sub tb2b_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb2b.TextChanged
        If lbTel9.Text = "2" And tb2b.Text = "0" Then
            lbTel9.Text = "3"
            tb2b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "2" And tb2b.Text <> "0" And tb2b.Text <> "" Then
            tb2b.BackColor = Color.SkyBlue
            tb2b.Text = ""
            tiental.Text = "0"
            eenheid.Text = "7"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "12" And tb2b.Text = "6" Then 'nieuw
            lbTel9.Text = "13"
            tb2b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "12" And tb2b.Text <> "6" And tb2b.Text <> "" Then 'nieuw
            tb2b.BackColor = Color.SkyBlue
            tb2b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "6"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "22" And tb2b.Text = "1" Then 'nieuw
            lbTel9.Text = "23"
            tb2b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "22" And tb2b.Text <> "1" And tb2b.Text <> "" Then 'nieuw
            tb2b.BackColor = Color.SkyBlue
            tb2b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "3"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "32" And tb2b.Text = "2" Then 'nieuw
            lbTel9.Text = "33"
            tb2b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "32" And tb2b.Text <> "2" And tb2b.Text <> "" Then 'nieuw
            tb2b.BackColor = Color.SkyBlue
            tb2b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "2"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles steps 3, 13, 23 and 33, where the expected digits are 2, 6, 2 and 0. A correct
    ''' answer shows goed1a, as in the odd-numbered boxes tb1b, tb5b and tb7b.
    ''' </summary>
    Private Sub tb3b_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb3b.TextChanged
        If lbTel9.Text = "3" And tb3b.Text = "2" Then 'nieuw
            lbTel9.Text = "4"
            tb3b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "3" And tb3b.Text <> "2" And tb3b.Text <> "" Then 'nieuw
            tb3b.BackColor = Color.SkyBlue
            ' As in every wrong branch, clearing re-enters this handler with "", and the
            ' empty-text test keeps that second call from doing anything.
            tb3b.Text = ""
            tiental.Text = "2"
            eenheid.Text = "0"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "13" And tb3b.Text = "6" Then 'nieuw
            lbTel9.Text = "14"
            tb3b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "13" And tb3b.Text <> "6" And tb3b.Text <> "" Then 'nieuw
            tb3b.BackColor = Color.SkyBlue
            tb3b.Text = ""
            tiental.Text = "0"
            eenheid.Text = "6"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "23" And tb3b.Text = "2" Then 'nieuw
            lbTel9.Text = "24"
            tb3b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "23" And tb3b.Text <> "2" And tb3b.Text <> "" Then 'nieuw
            tb3b.BackColor = Color.SkyBlue
            tb3b.Text = ""
            tiental.Text = "2"
            eenheid.Text = "0"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "33" And tb3b.Text = "0" Then 'nieuw
            lbTel9.Text = "34"
            tb3b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "33" And tb3b.Text <> "0" And tb3b.Text <> "" Then 'nieuw
            tb3b.BackColor = Color.SkyBlue
            tb3b.Text = ""
            tiental.Text = "2"
            eenheid.Text = "0"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles steps 4, 14, 24 and 34, where the expected digits are 1, 0, 1 and 6, and shows
    ''' goed2a on success.
    ''' </summary>
    Private Sub tb4b_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb4b.TextChanged
        If lbTel9.Text = "4" And tb4b.Text = "1" Then 'nieuw
            lbTel9.Text = "5"
            tb4b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "4" And tb4b.Text <> "1" And tb4b.Text <> "" Then 'nieuw
            tb4b.BackColor = Color.SkyBlue
            tb4b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "7"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "14" And tb4b.Text = "0" Then 'nieuw
            lbTel9.Text = "15"
            tb4b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "14" And tb4b.Text <> "0" And tb4b.Text <> "" Then 'nieuw
            tb4b.BackColor = Color.SkyBlue
            tb4b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "0"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "24" And tb4b.Text = "1" Then 'nieuw
            lbTel9.Text = "25"
            tb4b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "24" And tb4b.Text <> "1" And tb4b.Text <> "" Then 'nieuw
            tb4b.BackColor = Color.SkyBlue
            tb4b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "7"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "34" And tb4b.Text = "6" Then 'nieuw
            lbTel9.Text = "35"
            tb4b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "34" And tb4b.Text <> "6" And tb4b.Text <> "" Then 'nieuw
            tb4b.BackColor = Color.SkyBlue
            tb4b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "6"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles steps 5, 15, 25 and 35, where the expected digits are 0, 3, 1 and 3, and shows
    ''' goed1a on success.
    ''' </summary>
    Private Sub tb5b_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb5b.TextChanged
        If lbTel9.Text = "5" And tb5b.Text = "0" Then 'nieuw
            lbTel9.Text = "6"
            tb5b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "5" And tb5b.Text <> "0" And tb5b.Text <> "" Then 'nieuw
            tb5b.BackColor = Color.SkyBlue
            tb5b.Text = ""
            tiental.Text = "0"
            eenheid.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "15" And tb5b.Text = "3" Then 'nieuw
            lbTel9.Text = "16"
            tb5b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "15" And tb5b.Text <> "3" And tb5b.Text <> "" Then 'nieuw
            tb5b.BackColor = Color.SkyBlue
            tb5b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "3"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "25" And tb5b.Text = "1" Then 'nieuw
            lbTel9.Text = "26"
            tb5b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "25" And tb5b.Text <> "1" And tb5b.Text <> "" Then 'nieuw
            tb5b.BackColor = Color.SkyBlue
            tb5b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "35" And tb5b.Text = "3" Then 'nieuw
            lbTel9.Text = "36"
            tb5b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "35" And tb5b.Text <> "3" And tb5b.Text <> "" Then 'nieuw
            tb5b.BackColor = Color.SkyBlue
            tb5b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "3"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles steps 6, 16, 26 and 36, where the expected digits are 1, 9, 1 and 9, and shows
    ''' goed2a on success.
    ''' </summary>
    Private Sub tb6b_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb6b.TextChanged
        If lbTel9.Text = "6" And tb6b.Text = "1" Then 'nieuw
            lbTel9.Text = "7"
            tb6b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "6" And tb6b.Text <> "1" And tb6b.Text <> "" Then 'nieuw
            tb6b.BackColor = Color.SkyBlue
            tb6b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "9"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "16" And tb6b.Text = "9" Then 'nieuw
            lbTel9.Text = "17"
            tb6b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "16" And tb6b.Text <> "9" And tb6b.Text <> "" Then 'nieuw
            ' A wrong answer at step 16 writes 0 and 9, while a wrong answer at steps 6, 26 and 36
            ' writes 1 and 9.
            tb6b.BackColor = Color.SkyBlue
            tb6b.Text = ""
            tiental.Text = "0"
            eenheid.Text = "9"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "26" And tb6b.Text = "1" Then 'nieuw
            lbTel9.Text = "27"
            tb6b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "26" And tb6b.Text <> "1" And tb6b.Text <> "" Then 'nieuw
            tb6b.BackColor = Color.SkyBlue
            tb6b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "9"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "36" And tb6b.Text = "9" Then 'nieuw
            lbTel9.Text = "37"
            tb6b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "36" And tb6b.Text <> "9" And tb6b.Text <> "" Then 'nieuw
            tb6b.BackColor = Color.SkyBlue
            tb6b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "9"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles steps 7, 17, 27 and 37, where the expected digits are 1, 5, 1 and 0. This is the
    ''' last box in each round of seven.
    ''' </summary>
    Private Sub tb7b_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb7b.TextChanged
        If lbTel9.Text = "7" And tb7b.Text = "1" Then 'nieuw
            ' After this the counter reads "8", and the same happens for "18", "28" and "38" in
            ' the branches below. None of the seven handlers here tests for those values, so
            ' typing in any of these boxes is ignored while the counter holds them.
            lbTel9.Text = "8"
            tb7b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "7" And tb7b.Text <> "1" And tb7b.Text <> "" Then 'nieuw
            tb7b.BackColor = Color.SkyBlue
            tb7b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "0"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "17" And tb7b.Text = "5" Then 'nieuw
            lbTel9.Text = "18"
            tb7b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "17" And tb7b.Text <> "5" And tb7b.Text <> "" Then 'nieuw
            ' Example: at step 17, typing "4" shows 0 and 5 in tiental and eenheid, then clears
            ' the box, and lbTel9 stays "17".
            tb7b.BackColor = Color.SkyBlue
            tb7b.Text = ""
            tiental.Text = "0"
            eenheid.Text = "5"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "27" And tb7b.Text = "1" Then 'nieuw
            lbTel9.Text = "28"
            tb7b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "27" And tb7b.Text <> "1" And tb7b.Text <> "" Then 'nieuw
            tb7b.BackColor = Color.SkyBlue
            tb7b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "0"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "37" And tb7b.Text = "0" Then 'nieuw
            ' Completes the fourth round of this handler's steps. No handler shown here matches
            ' "38", so none of the seven boxes reacts at this counter value.
            lbTel9.Text = "38"
            tb7b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "37" And tb7b.Text <> "0" And tb7b.Text <> "" Then 'nieuw
            tb7b.BackColor = Color.SkyBlue
            tb7b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "0"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
