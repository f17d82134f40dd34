' Checks typed answers in five text boxes against expected values chosen by a shared step counter,
' the text of lbTel4. Each TextChanged handler compares the counter with its own box's text. A
' right answer moves the counter on by one, tints the box LemonChiffon and shows goedx with goed1a
' or goed2a. A wrong answer writes the expected answer to vb, empties the box, tints it
' LightSkyBlue and shows fout1a and foutx. Each handler acts only at its own counter values, so
' the boxes take turns: a round runs from a value ending in 4 to the next one ending in 9, rounds
' start at 4, 24, 44, 64 and 84, and tb2b2 reads the value accepted in tb2b1.
Partial Public Class plus_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This checks the first answer box, and only at steps ending in 4. At any other step typing
    ''' here changes nothing, so the boxes must be answered in handler order: tb2a3, tb1b3, tb1b4,
    ''' tb2b1, tb2b2.
    ''' </summary>
    Private Sub tb2a3_TextChanged(sender As Object, e As EventArgs) Handles tb2a3.TextChanged
        ' The check runs on every keystroke. A two-digit answer is therefore judged as soon as its
        ' second digit arrives.
        If lbTel4.Text = "4" And tb2a3.Text = "18" Then
            ' Moving the counter from 4 to 5 hands control to tb1b3. At step 5 none of this
            ' handler's branches match, so further typing in tb2a3 leaves its text and color as
            ' they are.
            lbTel4.Text = "5"
            tb2a3.BackColor = Color.LemonChiffon
            ' The first, third and fifth boxes show goed2a and the second and fourth show goed1a,
            ' while goedx appears for every right answer.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" And tb2a3.Text <> "1" And tb2a3.Text <> "8" Then
            ' vb shows the expected answer after a mistake.
            vb.Text = "18"
            ' Clearing the box raises TextChanged again. With empty text and the step unchanged,
            ' this same branch runs again and sets the same values.
            tb2a3.Text = ""
            ' This branch lets a lone digit of the answer wait, so at step 4 the text "1" or "8"
            ' waits for a second key. Empty text, "2", "11" or "81" all land here, so erasing the
            ' box with Backspace also counts as a mistake.
            tb2a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            ' None of these handlers hide fout1a, foutx, goedx or the goed labels again, so once
            ' shown they stay visible through later answers.
            foutx.Visible = True
        ElseIf lbTel4.Text = "24" And tb2a3.Text = "19" Then
            ' The rounds at steps 24, 44, 64 and 84 repeat the step-4 logic with the expected
            ' values 19, 20, 18 and 20.
            lbTel4.Text = "25"
            tb2a3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" And tb2a3.Text <> "1" And tb2a3.Text <> "9" Then
            vb.Text = "19"
            tb2a3.Text = ""
            tb2a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "44" And tb2a3.Text = "20" Then
            lbTel4.Text = "45"
            tb2a3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "44" And tb2a3.Text <> "2" And tb2a3.Text <> "0" Then
            ' For 20 the waiting single characters are "2" and "0". Typing "0" first and then "2"
            ' gives "02", which is judged wrong.
            vb.Text = "20"
            tb2a3.Text = ""
            tb2a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "64" And tb2a3.Text = "18" Then
            lbTel4.Text = "65"
            tb2a3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "64" And tb2a3.Text <> "1" And tb2a3.Text <> "8" Then
            vb.Text = "18"
            tb2a3.Text = ""
            tb2a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "84" And tb2a3.Text = "20" Then
            lbTel4.Text = "85"
            tb2a3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "84" And tb2a3.Text <> "2" And tb2a3.Text <> "0" Then
            vb.Text = "20"
            tb2a3.Text = ""
            tb2a3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The second box is checked only at steps ending in 5, after tb2a3 has advanced the step. It
    ''' uses the same two-digit rule as tb2a3.
    ''' </summary>
    Private Sub tb1b3_TextChanged(sender As Object, e As EventArgs) Handles tb1b3.TextChanged
        ' Within this class only tb2a3's step-4 branch sets the counter to 5, so this box does
        ' nothing until tb2a3 has been answered in that round.
        If lbTel4.Text = "5" And tb1b3.Text = "16" Then
            lbTel4.Text = "6"
            tb1b3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And tb1b3.Text <> "1" And tb1b3.Text <> "6" Then
            ' At step 5 a first key of "1" or "6" waits. Any other single key, such as "2", puts
            ' 16 in vb and empties the box straight away.
            vb.Text = "16"
            tb1b3.Text = ""
            tb1b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "25" And tb1b3.Text = "14" Then
            lbTel4.Text = "26"
            tb1b3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" And tb1b3.Text <> "1" And tb1b3.Text <> "4" Then
            vb.Text = "14"
            tb1b3.Text = ""
            tb1b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "45" And tb1b3.Text = "15" Then
            lbTel4.Text = "46"
            tb1b3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "45" And tb1b3.Text <> "1" And tb1b3.Text <> "5" Then
            vb.Text = "15"
            tb1b3.Text = ""
            tb1b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "65" And tb1b3.Text = "12" Then
            ' Step 65 expects 12. A reply of "21" is wrong, even though each of its digits would
            ' wait on its own.
            lbTel4.Text = "66"
            tb1b3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "65" And tb1b3.Text <> "1" And tb1b3.Text <> "2" Then
            vb.Text = "12"
            tb1b3.Text = ""
            tb1b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "85" And tb1b3.Text = "15" Then
            lbTel4.Text = "86"
            tb1b3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "85" And tb1b3.Text <> "1" And tb1b3.Text <> "5" Then
            vb.Text = "15"
            tb1b3.Text = ""
            tb1b3.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The answers here are single digits, so any other text, including empty text, is wrong at
    ''' once.
    ''' </summary>
    Private Sub tb1b4_TextChanged(sender As Object, e As EventArgs) Handles tb1b4.TextChanged
        ' After "3" is accepted the counter is already 7, so a further keystroke such as "5"
        ' leaves "35" in the box, still LemonChiffon, with no check.
        If lbTel4.Text = "6" And tb1b4.Text = "3" Then
            lbTel4.Text = "7"
            tb1b4.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" And tb1b4.Text <> "3" Then
            vb.Text = "3"
            tb1b4.Text = ""
            tb1b4.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "26" And tb1b4.Text = "3" Then
            lbTel4.Text = "27"
            tb1b4.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" And tb1b4.Text <> "3" Then
            ' Steps 6 and 26 both expect 3. The branches differ only in the counter values they
            ' read and write.
            vb.Text = "3"
            tb1b4.Text = ""
            tb1b4.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "46" And tb1b4.Text = "2" Then
            lbTel4.Text = "47"
            tb1b4.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" And tb1b4.Text <> "2" Then
            vb.Text = "2"
            tb1b4.Text = ""
            tb1b4.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "66" And tb1b4.Text = "4" Then
            lbTel4.Text = "67"
            tb1b4.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "66" And tb1b4.Text <> "4" Then
            vb.Text = "4"
            tb1b4.Text = ""
            tb1b4.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "86" And tb1b4.Text = "5" Then
            ' Step 86 accepts 5 and moves to 87, where tb2b1 also has only one accepted value.
            lbTel4.Text = "87"
            tb1b4.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "86" And tb1b4.Text <> "5" Then
            vb.Text = "5"
            tb1b4.Text = ""
            tb1b4.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The first part may be either of two numbers. At step 87 only 5 is accepted.
    ''' </summary>
    Private Sub tb2b1_TextChanged(sender As Object, e As EventArgs) Handles tb2b1.TextChanged
        ' And binds tighter than Or in Visual Basic, so this reads as (step 7 And "6") Or (step 7
        ' And "3").
        If lbTel4.Text = "7" And tb2b1.Text = "6" Or lbTel4.Text = "7" And tb2b1.Text = "3" Then
            ' Either accepted value moves the counter to 8. tb2b2 then reads the text of tb2b1 to
            ' choose which partner value it expects.
            lbTel4.Text = "8"
            tb2b1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" And tb2b1.Text <> "6" Or lbTel4.Text = "7" And tb2b1.Text <> "3" Then
            ' vb lists both accepted values.
            vb.Text = "6  of  3"
            ' Once the first branch has failed, this condition is true for any text at step 7, so
            ' a partial key or empty text is wrong at once. For example, "5" fails the first test,
            ' then passes 5 <> 6 and gets the hint "6  of  3".
            tb2b1.Text = ""
            tb2b1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "27" And tb2b1.Text = "3" Or lbTel4.Text = "27" And tb2b1.Text = "4" Then
            lbTel4.Text = "28"
            tb2b1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "27" And tb2b1.Text <> "3" Or lbTel4.Text = "27" And tb2b1.Text <> "4" Then
            vb.Text = "3  of  4"
            tb2b1.Text = ""
            tb2b1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "47" And tb2b1.Text = "2" Or lbTel4.Text = "47" And tb2b1.Text = "5" Then
            lbTel4.Text = "48"
            tb2b1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "47" And tb2b1.Text <> "2" Or lbTel4.Text = "47" And tb2b1.Text <> "5" Then
            vb.Text = "2  of  5"
            tb2b1.Text = ""
            tb2b1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "67" And tb2b1.Text = "4" Or lbTel4.Text = "67" And tb2b1.Text = "2" Then
            ' At step 67 both 4 and 2 move the counter to 68, whatever order the hint shows them
            ' in.
            lbTel4.Text = "68"
            tb2b1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "67" And tb2b1.Text <> "4" Or lbTel4.Text = "67" And tb2b1.Text <> "2" Then
            vb.Text = "4  of  2"
            tb2b1.Text = ""
            tb2b1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "87" And tb2b1.Text = "5" Then
            ' The last round has one accepted value, so its error branch needs only one clause and
            ' its hint shows just 5.
            lbTel4.Text = "88"
            tb2b1.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "87" And tb2b1.Text <> "5" Then
            vb.Text = "5"
            tb2b1.Text = ""
            tb2b1.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The second part must be the number left over from tb2b1. So 6 in tb2b1 needs 3 here, and 3
    ''' needs 6.
    ''' </summary>
    Private Sub tb2b2_TextChanged(sender As Object, e As EventArgs) Handles tb2b2.TextChanged
        ' tb2b1 still holds its accepted value, because step 8 is only reached through a correct
        ' tb2b1. Changing tb2b1 afterwards to any other value makes neither branch match at this
        ' step.
        If lbTel4.Text = "8" And tb2b1.Text = "6" And tb2b2.Text = "3" Or lbTel4.Text = "8" And tb2b1.Text = "3" And tb2b2.Text = "6" Then
            ' Example: at step 8 with tb2b1 holding "3", typing "6" matches the second clause and
            ' moves the counter to 9, which ends the round that began at 4.
            lbTel4.Text = "9"
            tb2b2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" And tb2b1.Text = "6" And tb2b2.Text <> "3" Or lbTel4.Text = "8" And tb2b1.Text = "3" And tb2b2.Text <> "6" Then
            vb.Text = "6 + 3 of 3 + 6"
            ' The hint is the same whichever accepted value tb2b1 holds, so it lists both orders
            ' of the pair.
            tb2b2.Text = ""
            tb2b2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "28" And tb2b1.Text = "3" And tb2b2.Text = "4" Or lbTel4.Text = "28" And tb2b1.Text = "4" And tb2b2.Text = "3" Then
            lbTel4.Text = "29"
            tb2b2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "28" And tb2b1.Text = "3" And tb2b2.Text <> "4" Or lbTel4.Text = "28" And tb2b1.Text = "4" And tb2b2.Text <> "3" Then
            vb.Text = "3 + 4 of 4 + 3"
            tb2b2.Text = ""
            tb2b2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "48" And tb2b1.Text = "2" And tb2b2.Text = "5" Or lbTel4.Text = "48" And tb2b1.Text = "5" And tb2b2.Text = "2" Then
            ' Step 48 accepts 2 then 5, or 5 then 2. The value held in tb2b1 decides which single
            ' digit is right here.
            lbTel4.Text = "49"
            tb2b2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "48" And tb2b1.Text = "2" And tb2b2.Text <> "5" Or lbTel4.Text = "48" And tb2b1.Text = "5" And tb2b2.Text <> "2" Then
            vb.Text = "2 + 5 of 5 + 2"
            tb2b2.Text = ""
            tb2b2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "68" And tb2b1.Text = "4" And tb2b2.Text = "2" Or lbTel4.Text = "68" And tb2b1.Text = "2" And tb2b2.Text = "4" Then
            lbTel4.Text = "69"
            tb2b2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "68" And tb2b1.Text = "4" And tb2b2.Text <> "2" Or lbTel4.Text = "68" And tb2b1.Text = "2" And tb2b2.Text <> "4" Then
            vb.Text = "4 + 2 of 2 + 4"
            tb2b2.Text = ""
            tb2b2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "88" And tb2b2.Text = "5" Then
            ' Unlike the earlier rounds, step 88 does not look at tb2b1, so 5 here moves the
            ' counter to 89 whatever tb2b1 now shows.
            lbTel4.Text = "89"
            tb2b2.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "88" And tb2b2.Text <> "5" Then
            vb.Text = "5"
            ' At step 88 any text other than 5 is wrong at once, empty text included, because no
            ' digit waits for a second key.
            tb2b2.Text = ""
            tb2b2.BackColor = Color.LightSkyBlue
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
