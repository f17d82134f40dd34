' Grades two kinds of input on the form, each against a step counter kept as label text: digits
' typed into tb8b, tb9b and tb10b are checked against lbTel9, and clicks on lb1a through lb14a are
' checked against lbTel3. Each handler tests the counter against the steps it owns. On a match it
' advances the counter, so the next expected input belongs to another control, and the order of
' play is fixed by these string literals. A right answer shows goedx with goed1a, goed2a or
' goed3a, and a wrong one shows fout1a and foutx. Typed answers also recolour their box and may
' write or clear digits in tiental and eenheid.
Partial Public Class twintigreeks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Owns lbTel9 steps 8, 18, 28 and 38 and expects the digits 0, 5, 1 and 5 for them. A match
    ''' moves the counter to the next odd step (for example 18 with "5" becomes 19), which hands
    ''' control to tb9b. At any other step this handler does nothing. The text must equal the digit
    ''' exactly, so " 5" or "05" is graded wrong.
    ''' </summary>
    Private Sub tb8b_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb8b.TextChanged
        If lbTel9.Text = "8" And tb8b.Text = "0" Then
            lbTel9.Text = "9"
            tb8b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "8" And tb8b.Text <> "0" And tb8b.Text <> "" Then
            tb8b.BackColor = Color.SkyBlue
            tb8b.Text = ""
            tiental.Text = "0"
            eenheid.Text = "9"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "18" And tb8b.Text = "5" Then
            lbTel9.Text = "19"
            tb8b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "18" And tb8b.Text <> "5" And tb8b.Text <> "" Then
            tb8b.BackColor = Color.SkyBlue
            tb8b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "5"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "28" And tb8b.Text = "1" Then
            lbTel9.Text = "29"
            tb8b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "28" And tb8b.Text <> "1" And tb8b.Text <> "" Then
            tb8b.BackColor = Color.SkyBlue
            tb8b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "6"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "38" And tb8b.Text = "5" Then
            lbTel9.Text = "39"
            tb8b.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "38" And tb8b.Text <> "5" And tb8b.Text <> "" Then
            tb8b.BackColor = Color.SkyBlue
            tb8b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "5"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Takes over once tb8b has moved lbTel9 to an odd step. At 9, 19, 29 and 39 it expects 1, 7, 1
    ''' and 4 and moves the counter to the next multiple of ten, which passes control to tb10b. A
    ''' right answer here shows goed1a, where tb8b shows goed2a.
    ''' </summary>
    Private Sub tb9b_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb9b.TextChanged
        If lbTel9.Text = "9" And tb9b.Text = "1" Then
            lbTel9.Text = "10"
            tb9b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "9" And tb9b.Text <> "1" And tb9b.Text <> "" Then
            tb9b.BackColor = Color.SkyBlue
            tb9b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "2"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "19" And tb9b.Text = "7" Then
            lbTel9.Text = "20"
            tb9b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "19" And tb9b.Text <> "7" And tb9b.Text <> "" Then
            tb9b.BackColor = Color.SkyBlue
            tb9b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "7"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "29" And tb9b.Text = "1" Then
            lbTel9.Text = "30"
            tb9b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "29" And tb9b.Text <> "1" And tb9b.Text <> "" Then
            tb9b.BackColor = Color.SkyBlue
            tb9b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "2"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "39" And tb9b.Text = "4" Then
            lbTel9.Text = "40"
            tb9b.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "39" And tb9b.Text <> "4" And tb9b.Text <> "" Then
            tb9b.BackColor = Color.SkyBlue
            tb9b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "4"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Closes each round: at lbTel9 10, 20, 30 and 40 it expects 0, 0, 1 and 8 and advances to 11,
    ''' 21, 31 and 100. No branch in these three handlers tests 11, 21, 31 or 100, so after a right
    ''' answer all three boxes ignore input until lbTel9 changes.
    ''' </summary>
    Private Sub tb10b_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb10b.TextChanged
        If lbTel9.Text = "10" And tb10b.Text = "0" Then
            lbTel9.Text = "11"
            tb10b.BackColor = Color.LemonChiffon
            ' Only the first two rounds empty tiental and eenheid on a right answer. The branches
            ' for steps 30 and 40 leave them holding whatever they last showed.
            tiental.Text = ""
            eenheid.Text = ""
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "10" And tb10b.Text <> "0" And tb10b.Text <> "" Then
            tb10b.BackColor = Color.SkyBlue
            tb10b.Text = ""
            tiental.Text = "0"
            eenheid.Text = "3"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "20" And tb10b.Text = "0" Then
            lbTel9.Text = "21"
            tb10b.BackColor = Color.LemonChiffon
            tiental.Text = ""
            eenheid.Text = ""
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "20" And tb10b.Text <> "0" And tb10b.Text <> "" Then
            tb10b.BackColor = Color.SkyBlue
            tb10b.Text = ""
            tiental.Text = "2"
            eenheid.Text = "0"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "30" And tb10b.Text = "1" Then
            lbTel9.Text = "31"
            tb10b.BackColor = Color.LemonChiffon
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "30" And tb10b.Text <> "1" And tb10b.Text <> "" Then
            tb10b.BackColor = Color.SkyBlue
            tb10b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "5"
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel9.Text = "40" And tb10b.Text = "8" Then
            ' Step 40 jumps straight to 100 instead of 41, a value none of these handlers accepts.
            lbTel9.Text = "100"
            tb10b.BackColor = Color.LemonChiffon
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "40" And tb10b.Text <> "8" And tb10b.Text <> "" Then
            tb10b.BackColor = Color.SkyBlue
            tb10b.Text = ""
            tiental.Text = "1"
            eenheid.Text = "8"
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Label clicks form a second sequence driven by lbTel3. Each label handler owns one to three
    ''' step values. Clicking the label at one of its steps advances lbTel3 by one, writes the
    ''' label's own number into its text and shows a goed marker. lb1a owns only step 39, the
    ''' highest value any of these handlers tests, and leaves lbTel3 at 40.
    ''' </summary>
    Private Sub lb1a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click
        If lbTel3.Text = "39" Then
            lbTel3.Text = "40"
            lb1a.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' A click at the wrong step is not always treated as an error. If any of lbTel1,
            ' lbTel2, lbTel4, lbTel5 or lbTel6 reads something other than "0", the click only
            ' moves focus to tbx. Only when all five read "0" are fout1a and foutx shown. On this
            ' path lbTel3 and the label text stay as they were.
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then
                tbx.Focus()
            Else
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Owns steps 16 and 30. Two clicks in a row do not advance twice: after 16 becomes 17, the
    ''' second click falls to the else branch, which either focuses tbx or shows the error marks.
    ''' </summary>
    Private Sub lb2a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2a.Click
        If lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            lb2a.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            lb2a.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then
                tbx.Focus()
            Else
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Owns steps 4 and 21. The marker depends on the step, not the label: goed2a at step 4 and
    ''' goed1a at step 21.
    ''' </summary>
    Private Sub lb3a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3a.Click
        If lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            lb3a.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            lb3a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then
                tbx.Focus()
            Else
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Owns three steps, 13, 27 and 36. For example, at lbTel3 = "27" a click sets it to "28",
    ''' after which lb12a is the only label whose handler accepts the next click.
    ''' </summary>
    Private Sub lb4a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4a.Click
        If lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            lb4a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            lb4a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "37"
            lb4a.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then
                tbx.Focus()
            Else
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Step 1 belongs to this label, so it is the lowest step any click accepts. No handler in this
    ''' file sets lbTel3 to "1", so it must already read "1" for this click to count.
    ''' </summary>
    Private Sub lb5a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5a.Click
        If lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            lb5a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33"
            lb5a.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then
                tbx.Focus()
            Else
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Owns steps 9 and 23. No label handler here accepts steps 6, 7, 8, 10, 12, 18, 19, 24, 26, 31
    ''' or 34, so at those values every click takes the else branch.
    ''' </summary>
    Private Sub lb6a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6a.Click
        If lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            lb6a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            lb6a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then
                tbx.Focus()
            Else
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Owns steps 3 and 35. At step 3 it follows lb9a, which owns step 2, and hands step 4 on to
    ''' lb3a.
    ''' </summary>
    Private Sub lb7a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7a.Click
        If lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            lb7a.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36"
            lb7a.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then
                tbx.Focus()
            Else
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Owns steps 15 and 25 and shows goed1a for both. Step 15 is reached from lb12a at 14, and the
    ''' next step, 16, belongs to lb2a.
    ''' </summary>
    Private Sub lb8a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8a.Click
        If lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            lb8a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            lb8a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then
                tbx.Focus()
            Else
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Owns steps 2 and 20 and shows goed2a for both. Step 2 is reached from lb5a at step 1.
    ''' </summary>
    Private Sub lb9a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9a.Click
        If lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            lb9a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            lb9a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then
                tbx.Focus()
            Else
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Owns steps 11 and 33. Step 33 follows lb5a at 32, and after it lbTel3 reads 34, a value no
    ''' label handler accepts.
    ''' </summary>
    Private Sub lb10a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10a.Click
        If lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            lb10a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            lb10a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Then
                tbx.Focus()
            Else
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' From lb11a on, the wrong-step test checks only lbTel1 and lbTel2. A non-"0" value in lbTel4,
    ''' lbTel5 or lbTel6 alone no longer sends the click to tbx, so the click is reported with
    ''' fout1a and foutx.
    ''' </summary>
    Private Sub lb11a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11a.Click
        If lbTel3.Text = "38" Then
            lbTel3.Text = "39"
            lb11a.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Then
                tbx.Focus()
            Else
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Owns steps 14 and 28 and shows goed2a for both. Each follows a click on lb4a, at 13 and at
    ''' 27.
    ''' </summary>
    Private Sub lb12a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12a.Click
        If lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            lb12a.Text = "12"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29"
            lb12a.Text = "12"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Then
                tbx.Focus()
            Else
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Owns steps 5 and 22. The marker differs between them: goed1a at 5 and goed2a at 22. After
    ''' step 5 lbTel3 reads 6, which no label handler accepts.
    ''' </summary>
    Private Sub lb13a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb13a.Click
        If lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            lb13a.Text = "13"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            lb13a.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Then
                tbx.Focus()
            Else
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Owns three steps, 17, 29 and 37, and shows goed1a for each. From 37 the chain ends with
    ''' lb11a at 38 and lb1a at 39.
    ''' </summary>
    Private Sub lb14a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14a.Click
        If lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            lb14a.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "30"
            lb14a.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38"
            lb14a.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Then
                tbx.Focus()
            Else
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

End Class
