' Checks the number box T2 and the sign box teken against a step counter kept as text in lbTel3 or
' lbTel6. A right number and then a right sign each move the counter on by one, so every step
' needs the number first and the sign second. For example, with lbTel3 at "3", typing "10" in T2
' sets it to "4", and typing "+" in teken then sets it to "5". A wrong entry turns its box light
' blue, clears it and shows fout1 and foutx. A right entry tints the box and shows goedx, together
' with goed1a for a number or goed2a for a sign.
Partial Public Class maaltafels_1_2_9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the first matching branch runs. lbTel3 is tested first, so an lbTel6 step is checked
    ''' only while lbTel3 holds none of the values listed here. Both counters share this one box.
    ''' </summary>
    Private Sub T2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2.TextChanged
        ' Whole strings are compared, so spaces or a leading zero make an entry wrong. With lbTel3
        ' at "3", " 10" or "010" is not "1", "0" or empty, so the next branch clears it.
        If lbTel3.Text = "3" And T2.Text = "10" Then
            ' On success the counter moves on to a value that only the sign handler reacts to. T2
            ' keeps its text. Neither handler ever hides a mark.
            lbTel3.Text = "4"
            ' LemonChiffon marks a right number in T2, and teken_TextChanged_1 uses Khaki for a
            ' right sign, so the color shows which half of a step was accepted.
            T2.BackColor = Color.LemonChiffon
            ' goed1a is the number box's right-answer mark and goed2a is the sign box's; goedx is
            ' shown for both.
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" And T2.Text <> "1" And T2.Text <> "0" And T2.Text <> "" Then
            ' The single digits of the expected answer are left in the box without an error, so a
            ' two-digit answer can be typed one key at a time. Any other non-empty text is cleared
            ' at once. Example: for 10, typing "1" shows nothing, "10" succeeds and "5" is
            ' cleared.
            T2.BackColor = Color.LightSkyBlue
            ' Clearing the box raises TextChanged again. Every wrong-answer branch requires
            ' non-empty text, and no correct answer is empty, so that second pass changes nothing.
            T2.Text = ""
            ' fout1 and foutx are the error marks that every wrong-answer branch in both handlers
            ' shows, whichever box was wrong.
            fout1.Visible = True
            ' Only this wrong-answer branch shows hulp. The other steps show just the error marks.
            hulp.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "13" And T2.Text = "12" Then
            ' Step 13 expects 12, so "1" and "2" are the spared single digits, and a right answer
            ' moves lbTel3 to 14 for the sign.
            lbTel3.Text = "14"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "13" And T2.Text <> "1" And T2.Text <> "2" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "23" And T2.Text = "16" Then
            ' Step 23 expects 16 and moves lbTel3 to 24.
            lbTel3.Text = "24"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "23" And T2.Text <> "1" And T2.Text <> "6" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "33" And T2.Text = "14" Then
            ' Step 33 expects 14, sparing "1" and "4".
            lbTel3.Text = "34"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "33" And T2.Text <> "1" And T2.Text <> "4" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "43" And T2.Text = "6" Then
            ' Step 43 expects 6 and moves lbTel3 to 44, after which teken_TextChanged_1 moves it
            ' to 45.
            lbTel3.Text = "44"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "43" And T2.Text <> "6" And T2.Text <> "" Then
            ' The answer here is a single digit, so no partial input is spared and anything but
            ' "6" is cleared. Step 55 works the same way with "8".
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "55" And T2.Text = "8" Then
            ' No branch in this handler tests lbTel3 values from 45 to 54, so after the sign for
            ' step 43 no lbTel3 branch here reacts to T2 until lbTel3 holds 55. Step 55 expects 8
            ' and moves the counter to 56.
            lbTel3.Text = "56"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "55" And T2.Text <> "8" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "65" And T2.Text = "14" Then
            ' Step 65 expects 14, the same answer as step 33.
            lbTel3.Text = "66"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "65" And T2.Text <> "1" And T2.Text <> "4" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "75" And T2.Text = "10" Then
            ' Step 75 expects 10, the same answer as step 3.
            lbTel3.Text = "76"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "75" And T2.Text <> "1" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "85" And T2.Text = "16" Then
            ' Step 85 expects 16 and is the last lbTel3 step here; after its sign lbTel3 holds 87,
            ' which no branch in this file tests.
            lbTel3.Text = "86"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "85" And T2.Text <> "1" And T2.Text <> "6" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel6.Text = "3" And T2.Text = "30" Then
            ' These lbTel6 answers are all multiples of ten. The wrong-answer test spares the tens
            ' digit and "0", so 30 can be typed as "3" and then "30".
            lbTel6.Text = "4"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "3" And T2.Text <> "3" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "13" And T2.Text = "70" Then
            ' Step 13 of lbTel6 expects 70, sparing "7" and "0".
            lbTel6.Text = "14"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "13" And T2.Text <> "7" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "23" And T2.Text = "40" Then
            ' Step 23 of lbTel6 expects 40.
            lbTel6.Text = "24"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "23" And T2.Text <> "4" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "33" And T2.Text = "80" Then
            lbTel6.Text = "34"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "33" And T2.Text <> "8" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "45" And T2.Text = "80" Then
            ' After the sign for step 33, lbTel6 holds 35, and no branch here tests 35 to 44, so
            ' the next lbTel6 number step is 45. It expects 80, the same answer as step 33.
            lbTel6.Text = "46"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "45" And T2.Text <> "8" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "55" And T2.Text = "30" Then
            ' Step 55 of lbTel6 expects 30, the same answer as its step 3.
            lbTel6.Text = "56"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "55" And T2.Text <> "3" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "65" And T2.Text = "70" Then
            ' Step 65 expects 70 and is the last lbTel6 number step; its sign then moves lbTel6 to
            ' 67.
            lbTel6.Text = "66"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "65" And T2.Text <> "7" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        End If
      End Sub

    ''' <summary>
    ''' lbTel3 steps expect "+" and lbTel6 steps expect "-". Any other non-empty text is cleared
    ''' immediately, so the sign must be the box's whole text. A correct sign turns the box Khaki
    ''' and moves the counter to a value no branch here handles, so later edits to teken are ignored
    ''' for that step.
    ''' </summary>
    Private Sub teken_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles teken.TextChanged
        ' While lbTel3 still holds a number step such as 3, no lbTel3 branch here matches. A sign
        ' typed before the number is then neither accepted nor cleared, unless an lbTel6 branch
        ' matches.
        If lbTel3.Text = "4" And teken.Text = "+" Then
            lbTel3.Text = "5"
            ' Khaki, not LemonChiffon, marks a right sign.
            teken.BackColor = Color.Khaki
            ' goed2a is the sign box's own right-answer mark.
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" And teken.Text <> "+" And teken.Text <> "" Then
            ' Clearing raises TextChanged again. Empty text matches no branch, so the repeat pass
            ' does nothing.
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "14" And teken.Text = "+" Then
            lbTel3.Text = "15"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "14" And teken.Text <> "+" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "24" And teken.Text = "+" Then
            lbTel3.Text = "25"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "24" And teken.Text <> "+" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "34" And teken.Text = "+" Then
            lbTel3.Text = "35"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "34" And teken.Text <> "+" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "44" And teken.Text = "+" Then
            ' Step 44 moves lbTel3 to 45. The number handler has no lbTel3 branch for 45 to 54,
            ' and its next lbTel3 step is 55.
            lbTel3.Text = "45"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "44" And teken.Text <> "+" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "56" And teken.Text = "+" Then
            lbTel3.Text = "57"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "56" And teken.Text <> "+" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "66" And teken.Text = "+" Then
            lbTel3.Text = "67"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "66" And teken.Text <> "+" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "76" And teken.Text = "+" Then
            lbTel3.Text = "77"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "76" And teken.Text <> "+" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "86" And teken.Text = "+" Then
            ' The last "+" step moves lbTel3 from 86 to 87.
            lbTel3.Text = "87"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "86" And teken.Text <> "+" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "4" And teken.Text = "-" Then
            lbTel6.Text = "5"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "4" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "14" And teken.Text = "-" Then
            lbTel6.Text = "15"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "14" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "24" And teken.Text = "-" Then
            lbTel6.Text = "25"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "24" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "34" And teken.Text = "-" Then
            lbTel6.Text = "35"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "34" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel6.Text = "46" And teken.Text = "-" Then
            ' Step 46 follows number step 45 and moves lbTel6 to 47.
            lbTel6.Text = "47"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "46" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "56" And teken.Text = "-" Then
            lbTel6.Text = "57"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "56" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "66" And teken.Text = "-" Then
            ' The last "-" step moves lbTel6 from 66 to 67.
            lbTel6.Text = "67"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "66" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True


        End If
     End Sub


End Class
