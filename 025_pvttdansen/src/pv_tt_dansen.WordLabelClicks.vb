' Handles clicks on the word labels of a ten-row question exercise that runs in two rounds, with
' the text of lbTel1 naming the current row. Each row has a pair of labels checked against the
' same counter value: lbN is the word that should not be picked and lbNa the word that should. A
' click on lbN colours it and shows a two-part hint in raad4a and raad4b, and leaves the counter
' unchanged. A click on lbNa colours the row, turns lbNa red, shows goed1 or goed2 with goedx, and
' moves lbTel1 on by one so the next row's pair takes over. Round one uses "1" to "10"; round two
' uses "11-" for row one and "12" to "20" after that.
Partial Public Class pv_tt_dansen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wrong-answer handler for row one. It only reacts while row one is the current question in
    ''' either round, so a click on an earlier or later row does nothing. It never changes lbTel1,
    ''' so the learner stays on the same question until lb1a is clicked.
    ''' </summary>
    Private Sub lb1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' lbTel1 is compared as text, so only the exact string "1" selects this branch; a value
        ' such as " 1" or "01" matches neither branch and the click does nothing.
        If lbTel1.Text = "1" Then
            ' LightSkyBlue marks a wrong pick on this row. If lb1a is clicked later while the
            ' counter still reads "1", lb1a_Click repaints lb1 LemonChiffon, so the wrong mark
            ' lasts only until the row is answered.
            lb1.BackColor = Color.LightSkyBlue
            ' No handler in this file hides fout0 or foutx again, so after one wrong click they
            ' stay visible next to the goed1 or goed2 images that later right answers show.
            fout0.Visible = True
            ' The hint turns the sentence into a yes/no question. In Dutch the finite verb moves
            ' to the front of such a question, so the word that comes first is the one to pick, as
            ' in "Werkt vader ?".
            raad4a.Text = "Werkt"
            ' Each wrong click overwrites both hint labels instead of adding to them. Repeated
            ' wrong clicks on one row write the same two words again, and a wrong click on a later
            ' row replaces this hint with that row's own.
            raad4b.Text = "vader ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            ' Round two of row one waits for "11-", not the "11" that lb10a_Click writes when
            ' round one ends. While lbTel1 reads "11", neither branch of any handler in this file
            ' matches and every click is ignored.
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Openen"
            raad4b.Text = "wij ?"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Rows two to ten repeat this pattern. Each first-round branch checks "N" and the matching
    ''' second-round branch checks "N+10". Only the hint words differ.
    ''' </summary>
    Private Sub lb2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        ' The guard has the same shape as row one's: "2" for round one here, and "12" below for
        ' round two.
        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Leren"
            raad4b.Text = "de leerlingen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            ' "12" is the value lb1a_Click writes after the round-two answer for row one, so this
            ' branch follows row one directly in the second round.
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Rekenen"
            raad4b.Text = "jullie ?"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click

        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            ' The hint verb here has no ending, as in "Krijg ik ?" for row four; btVerbeter_Click
            ' accepts the ending "/" for these verbs.
            raad4a.Text = "Denk"
            raad4b.Text = "jij ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Babbelt"
            raad4b.Text = "die ?"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Krijg"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Wandel"
            ' Both rounds of row four end the hint with "ik ?". Only raad4a changes between
            ' rounds, from "Krijg" to "Wandel".
            raad4b.Text = "ik ?"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Juichen"
            raad4b.Text = "die mensen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Regent"
            raad4b.Text = "het ?"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Huilt"
            raad4b.Text = "de kleuter ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            ' "Vertrekken" has the same doubled k as the finite verb btVerbeter_Click expects for
            ' this verb in its pv1a and tb6 checks.
            raad4a.Text = "Vertrekken"
            raad4b.Text = "jullie ?"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Zingt"
            raad4b.Text = "dat meisje ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Begin"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Kletst"
            raad4b.Text = "mijn zus ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verzamel"
            raad4b.Text = "jij ?"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Sneeuwt"
            raad4b.Text = "het ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bewondert"
            raad4b.Text = "oom ?"
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        ' Round one uses "1" to "10" and round two uses "11-" and "12" to "20", so the two ranges
        ' never share a value. Each counter value therefore selects at most one branch, in the
        ' handlers of only one row.
        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Luistert"
            raad4b.Text = "je broertje ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            ' "Vergezellen" doubles the l, the same form btVerbeter_Click expects as the finite
            ' verb of this sentence.
            raad4a.Text = "Vergezellen"
            raad4b.Text = "mijn vrienden ?"
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Right-answer handler for row one. Its guard is the same as the wrong-answer handler for this
    ''' row, so an answered row ignores further clicks. After this runs, the LemonChiffon colour is
    ''' never reset to LightSkyBlue.
    ''' </summary>
    Private Sub lb1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click
        If lbTel1.Text = "1" Then
            ' Advancing lbTel1 is what makes the next row accept clicks and makes this row stop
            ' responding. If it is left out, the exercise stays stuck on row one.
            lbTel1.Text = "2"
            lb1.BackColor = Color.LemonChiffon
            ' The red ForeColor on lb1a and the LemonChiffon on lb1 stay after the counter moves
            ' on, so answered rows remain marked while the later rows are played.
            lb1a.ForeColor = Color.Red
            ' Odd-numbered rows show goed1 and even-numbered rows show goed2, so the two images
            ' take turns from one question to the next.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            lbTel1.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            ' Row one is odd in both rounds, so its right answer shows goed1 in round one and in
            ' round two.
            goed1.Visible = True
            goedx.Visible = True
        End If

    End Sub
    Private Sub lb2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2a.Click
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            ' Row two is even, so it shows goed2. No handler in this file hides either image, so
            ' once rows one and two are answered, goed1 and goed2 have both been made visible.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3a.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub

    Private Sub lb4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4a.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            ' Here ForeColor is set before BackColor, the reverse of the other branches. The two
            ' properties are independent, so the result is the same.
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

    Private Sub lb5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5a.Click
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6a.Click
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7a.Click
        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8a.Click
        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    Private Sub lb9a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9a.Click
        If lbTel1.Text = "9" Then
            ' Row nine writes the plain value "10", which lb10 and lb10a check directly; only
            ' round two's first row waits for a dashed value.
            lbTel1.Text = "10"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Row ten is the last row of both rounds, so this is the handler where each round's counter
    ''' leaves the range the row handlers accept.
    ''' </summary>
    Private Sub lb10a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10a.Click
        If lbTel1.Text = "10" Then
            ' After the tenth right answer of round one, lbTel1 reads "11".
            lbTel1.Text = "11"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            ' "21" matches no handler, so once round two is finished every row ignores clicks.
            lbTel1.Text = "21"
            ' Round two's last answer repaints lb10 and reddens lb10a in the same way as round
            ' one, so these two labels look the same after either round.
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If

    End Sub


End Class
