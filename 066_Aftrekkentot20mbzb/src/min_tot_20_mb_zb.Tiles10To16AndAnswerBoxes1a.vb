Partial Public Class min_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A tile click checks the counters in the order of the branches, and only the first match
    ''' advances. If two counters held matching values at once, only the earlier one would move on.
    ''' A click that matches no step shows the wrong pictures and leaves every counter unchanged, so
    ''' the pupil can try again.
    ''' </summary>
    Private Sub lb10_Click(sender As Object, e As EventArgs) Handles lb10.Click

        If lbTel1.Text = "1" Then 'juiste antwoord
            lbTel1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "9" Then 'juiste antwoord
            lbTel1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "19" Then 'juiste antwoord
            lbTel2.Text = "20"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then 'juiste antwoord
            lbTel3.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "16" Then 'juiste antwoord
            lbTel3.Text = "17"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            'geen goed antwoord in tel1..., dan fout antwoord
        End If 'checken goede antwoorden

    End Sub

    Private Sub lb11_Click(sender As Object, e As EventArgs) Handles lb11.Click

        If lbTel2.Text = "1" Then 'juiste antwoord
            lbTel2.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "15" Then 'juiste antwoord
            lbTel2.Text = "16"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "5" Then 'juiste antwoord
            lbTel3.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "3" Then 'juiste antwoord
            ' A trailing "-" marks a half step: this tile has been used and its text is cleared,
            ' and the counter waits here. For example, "3" becomes "3-" on this click, and "3-"
            ' becomes "4" only on a later click once lb6 is empty as well.
            lbTel6.Text = "3-"
            lb11.Text = ""
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "3-" And lb6.Text = "" Then 'juiste antwoord
            lbTel6.Text = "4"
            lb11.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "10" Then 'juiste antwoord
            lbTel6.Text = "10-"
            lb11.Text = ""
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "10-" And lb5.Text = "" Then 'juiste antwoord
            lbTel6.Text = "11"
            lb11.Text = ""
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            'geen goed antwoord in tel1..., dan fout antwoord
        End If 'checken goede antwoorden

    End Sub

    Private Sub lb12_Click(sender As Object, e As EventArgs) Handles lb12.Click

        If lbTel5.Text = "1" Then 'juiste antwoord
            lbTel5.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "11-" Then 'juiste antwoord
            lbTel5.Text = "12"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "4" Then 'juiste antwoord
            lbTel6.Text = "4-"
            lb12.Text = ""
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "4-" And lb3.Text = "" Then 'juiste antwoord
            lbTel6.Text = "5"
            lb12.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "7" Then 'juiste antwoord
            lbTel6.Text = "7-"
            lb12.Text = ""
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "7-" And lb6.Text = "" Then 'juiste antwoord
            lbTel6.Text = "8"
            lb12.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "13" Then 'juiste antwoord
            lbTel6.Text = "13-"
            lb12.Text = ""
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "13-" And lb4.Text = "" Then 'juiste antwoord
            lbTel6.Text = "14"
            lb12.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            'geen goed antwoord in tel1..., dan fout antwoord
        End If 'checken goede antwoorden

    End Sub

    Private Sub lb13_Click(sender As Object, e As EventArgs) Handles lb13.Click

        If lbTel2.Text = "12" Then 'juiste antwoord
            lbTel2.Text = "13"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "7" Then 'juiste antwoord
            lbTel3.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "12" Then 'juiste antwoord
            lbTel3.Text = "13"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "4" Then 'juiste antwoord
            lbTel5.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "10" Then 'juiste antwoord
            lbTel5.Text = "11"
            ' This step shows goed3 rather than goed1 or goed2, so the picture tells which step of
            ' the sum was just completed.
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "2" Then 'juiste antwoord
            lbTel6.Text = "2-"
            lb13.Text = ""
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "2-" And lb4.Text = "" Then 'juiste antwoord
            lbTel6.Text = "3"
            lb13.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            'geen goed antwoord in tel1..., dan fout antwoord
        End If 'checken goede antwoorden

    End Sub

    Private Sub lb14_Click(sender As Object, e As EventArgs) Handles lb14.Click

        If lbTel2.Text = "4" Then 'juiste antwoord
            lbTel2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "16" Then 'juiste antwoord
            lbTel2.Text = "17"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "7" Then 'juiste antwoord
            lbTel5.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "12" Then 'juiste antwoord
            lbTel6.Text = "12-"
            lb14.Text = ""
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "12-" And lb2.Text = "" Then 'juiste antwoord
            lbTel6.Text = "13"
            lb14.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "19" Then 'juiste antwoord
            lbTel6.Text = "19-"
            lb14.Text = ""
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "19-" And lb1.Text = "" Then 'juiste antwoord
            lbTel6.Text = "20"
            lb14.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            'geen goed antwoord in tel1..., dan fout antwoord
        End If 'checken goede antwoorden

    End Sub

    Private Sub lb15_Click(sender As Object, e As EventArgs) Handles lb15.Click

        If lbTel2.Text = "10" Then 'juiste antwoord
            lbTel2.Text = "11"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "13" Then 'juiste antwoord
            lbTel2.Text = "14"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "5" Then 'juiste antwoord
            lbTel5.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "5" Then 'juiste antwoord
            lbTel6.Text = "5-"
            lb15.Text = ""
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "5-" And lb5.Text = "" Then 'juiste antwoord
            lbTel6.Text = "6"
            lb15.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            'geen goed antwoord in tel1..., dan fout antwoord
        End If 'checken goede antwoorden

    End Sub

    Private Sub lb16_Click(sender As Object, e As EventArgs) Handles lb16.Click

        If lbTel2.Text = "5" Then 'juiste antwoord
            lbTel2.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "11-" Then 'juiste antwoord
            lbTel2.Text = "12"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "17" Then 'juiste antwoord
            lbTel3.Text = "18"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "16" Then 'juiste antwoord
            lbTel5.Text = "17"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "9" Then 'juiste antwoord
            lbTel6.Text = "9-"
            lb16.Text = ""
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "9-" And lb1.Text = "" Then 'juiste antwoord
            lbTel6.Text = "10"
            lb16.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "16" Then 'juiste antwoord
            lbTel6.Text = "16-"
            lb16.Text = ""
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "16-" And lb3.Text = "" Then 'juiste antwoord
            lbTel6.Text = "17"
            lb16.Text = ""
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            'geen goed antwoord in tel1..., dan fout antwoord
        End If 'checken goede antwoorden

    End Sub

    ''' <summary>
    ''' TextChanged fires on every keystroke and also when the code clears the box, so each answer
    ''' is judged as soon as it is typed. Clearing after a wrong answer raises the event again with
    ''' empty text. The tests for "" in this handler keep that second event from counting as another
    ''' mistake.
    ''' </summary>
    Private Sub tb1a1_TextChanged(sender As Object, e As EventArgs) Handles tb1a1.TextChanged

        ' lbTel4 runs in blocks of twenty. The values 1, 21, 41, 61 and 81 start an exercise, and
        ' the three boxes then step it on in turn. For example, at "1", typing 5 here gives "2",
        ' then 3 in tb1a2 gives "3", then 2 in tb1a3 gives "4".
        If lbTel4.Text = "1" And tb1a1.Text = "5" Then 'lbTel4.Text=1 and tb1a1.Text=5
            lbTel4.Text = "2"
            tb1a1.BackColor = Color.LemonChiffon
            ' goed1a and fout1a belong to the answer boxes. goedx and foutx are shown for every
            ' right or wrong answer on the form.
            goed1a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1a1.Text <> "5" And tb1a1.Text <> "" Then 'lbTel4.Text=1 and tb1a1.Text<>5
            'waarde juiste antwoord
            vb.Text = "5"
            'fout antwoord
            tb1a1.Text = ""
            ' On a wrong answer, vb shows the correct value and the box is emptied for another
            ' try. lbTel4 does not advance, so the same step is judged again.
            tb1a1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        ElseIf lbTel4.Text = "21" And tb1a1.Text = "9" Then 'lbTel4.Text=21 and tb1a1.Text=9
            lbTel4.Text = "22"
            tb1a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" And tb1a1.Text <> "9" And tb1a1.Text <> "" Then 'lbTel4.Text=21 and tb1a1.Text<>9
            'waarde juiste antwoord
            vb.Text = "9"
            'fout antwoord
            tb1a1.Text = ""
            tb1a1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        ElseIf lbTel4.Text = "41" And tb1a1.Text = "10" Then 'lbTel4.Text=41 and tb1a1.Text=10
            lbTel4.Text = "42"
            tb1a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" And tb1a1.Text <> "1" And tb1a1.Text <> "" Then 'lbTel4.Text=41 and tb1a1.Text<>1
            'waarde juiste antwoord
            vb.Text = "10"
            'fout antwoord
            tb1a1.Text = ""
            ' The answer at this step is 10, which takes two keystrokes. The branch above tests
            ' for "1" rather than "10", so the first digit is not judged a mistake before the 0
            ' arrives.
            tb1a1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        ElseIf lbTel4.Text = "61" And tb1a1.Text = "8" Then 'lbTel4.Text=61 and tb1a1.Text=8
            lbTel4.Text = "62"
            tb1a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "61" And tb1a1.Text <> "8" And tb1a1.Text <> "" Then 'lbTel4.Text=61 and tb1a1.Text<>8
            'waarde juiste antwoord
            vb.Text = "8"
            'fout antwoord
            tb1a1.Text = ""
            tb1a1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        ElseIf lbTel4.Text = "81" And tb1a1.Text = "10" Then 'lbTel4.Text=81 and tb1a1.Text=10
            lbTel4.Text = "82"
            tb1a1.BackColor = Color.LemonChiffon
            goed1a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "81" And tb1a1.Text <> "1" And tb1a1.Text <> "" Then 'lbTel4.Text=81 and tb1a1.Text<>1
            'waarde juiste antwoord
            vb.Text = "10"
            'fout antwoord
            tb1a1.Text = ""
            ' As at step 41, the answer is 10, and a first digit "1" is let through without a
            ' mistake.
            tb1a1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        End If

    End Sub

    Private Sub tb1a2_TextChanged(sender As Object, e As EventArgs) Handles tb1a2.TextChanged

        ' tb1a2 reacts only once tb1a1 has moved lbTel4 to 2, 22, 42, 62 or 82. At any other
        ' counter value, typing here changes nothing.
        If lbTel4.Text = "2" And tb1a2.Text = "3" Then 'lbTel4.Text=2 and tb1a2.Text=3
            lbTel4.Text = "3"
            tb1a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And tb1a2.Text <> "3" Then 'lbTel4.Text=2 and tb1a2.Text<>3
            'waarde juiste antwoord
            vb.Text = "3"
            'fout antwoord
            tb1a2.Text = ""
            tb1a2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        ElseIf lbTel4.Text = "22" And tb1a2.Text = "7" Then 'lbTel4.Text=22 and tb1a2.Text=7
            lbTel4.Text = "23"
            tb1a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" And tb1a2.Text <> "7" Then 'lbTel4.Text=22 and tb1a2.Text<>7
            'waarde juiste antwoord
            vb.Text = "7"
            'fout antwoord
            tb1a2.Text = ""
            tb1a2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        ElseIf lbTel4.Text = "42" And tb1a2.Text = "4" Then 'lbTel4.Text=42 and tb1a2.Text=4
            lbTel4.Text = "43"
            tb1a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "42" And tb1a2.Text <> "4" Then 'lbTel4.Text=42 and tb1a2.Text<>4
            'waarde juiste antwoord
            vb.Text = "4"
            'fout antwoord
            tb1a2.Text = ""
            tb1a2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        ElseIf lbTel4.Text = "62" And tb1a2.Text = "5" Then 'lbTel4.Text=62 and tb1a2.Text=5
            lbTel4.Text = "63"
            tb1a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "62" And tb1a2.Text <> "5" Then 'lbTel4.Text=62 and tb1a2.Text<>5
            'waarde juiste antwoord
            vb.Text = "5"
            'fout antwoord
            tb1a2.Text = ""
            tb1a2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        ElseIf lbTel4.Text = "82" And tb1a2.Text = "3" Then 'lbTel4.Text=82 and tb1a2.Text=3
            lbTel4.Text = "83"
            tb1a2.BackColor = Color.LemonChiffon
            goed2a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "82" And tb1a2.Text <> "3" Then 'lbTel4.Text=82 and tb1a2.Text<>3
            'waarde juiste antwoord
            vb.Text = "3"
            'fout antwoord
            tb1a2.Text = ""
            tb1a2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        End If

    End Sub

    Private Sub tb1a3_TextChanged(sender As Object, e As EventArgs) Handles tb1a3.TextChanged

        ' A right answer here moves lbTel4 to 4, 24, 44, 64 or 84. None of the three boxes tests
        ' those values, so they stop reacting until lbTel4 holds another start value.
        If lbTel4.Text = "3" And tb1a3.Text = "2" Then 'lbTel4.Text=3 and tb1a3.Text=2
            lbTel4.Text = "4"
            tb1a3.BackColor = Color.LemonChiffon
            goed1a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And tb1a3.Text <> "2" Then 'lbTel4.Text=3 and tb1a3.Text<>2
            'waarde juiste antwoord
            vb.Text = "2"
            'fout antwoord
            tb1a3.Text = ""
            tb1a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        ElseIf lbTel4.Text = "23" And tb1a3.Text = "2" Then 'lbTel4.Text=23 and tb1a3.Text=2
            lbTel4.Text = "24"
            tb1a3.BackColor = Color.LemonChiffon
            goed1a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" And tb1a3.Text <> "2" Then 'lbTel4.Text=23 and tb1a3.Text<>2
            'waarde juiste antwoord
            vb.Text = "2"
            'fout antwoord
            tb1a3.Text = ""
            tb1a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        ElseIf lbTel4.Text = "43" And tb1a3.Text = "6" Then 'lbTel4.Text=43 and tb1a3.Text=6
            lbTel4.Text = "44"
            tb1a3.BackColor = Color.LemonChiffon
            goed1a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "43" And tb1a3.Text <> "6" Then 'lbTel4.Text=43 and tb1a3.Text<>6
            'waarde juiste antwoord
            vb.Text = "6"
            'fout antwoord
            tb1a3.Text = ""
            tb1a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        ElseIf lbTel4.Text = "63" And tb1a3.Text = "3" Then 'lbTel4.Text=63 and tb1a3.Text=3
            lbTel4.Text = "64"
            tb1a3.BackColor = Color.LemonChiffon
            goed1a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "63" And tb1a3.Text <> "3" Then 'lbTel4.Text=63 and tb1a3.Text<>3
            'waarde juiste antwoord
            vb.Text = "3"
            'fout antwoord
            tb1a3.Text = ""
            tb1a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        ElseIf lbTel4.Text = "83" And tb1a3.Text = "7" Then 'lbTel4.Text=83 and tb1a3.Text=7
            lbTel4.Text = "84"
            tb1a3.BackColor = Color.LemonChiffon
            goed1a.Visible = True 'goed plaatje
            goedx.Visible = True
        ElseIf lbTel4.Text = "83" And tb1a3.Text <> "7" Then 'lbTel4.Text=83 and tb1a3.Text<>7
            'waarde juiste antwoord
            vb.Text = "7"
            'fout antwoord
            tb1a3.Text = ""
            tb1a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True 'fout plaatje
            foutx.Visible = True
        End If

    End Sub

End Class
