' Checks each answer typed into T1 against the value expected at the current step. The step is the
' text of lbTel3, or the text of lbTel6 when lbTel3 holds no listed value. A right answer moves
' that label on by one and shows the tick pictures. A wrong one turns the box blue, clears it and
' shows the cross pictures. The same labels drive groep_TextChanged_1 and T3_TextChanged_1 at
' later steps. The lbTel3 answers here are twice the group counts groep expects, and the lbTel6
' answers are ten times.
Partial Public Class maaltafels_1_2_9
    Inherits System.Windows.Forms.Form

    'fout
    Private Sub T1_TextChanged_1(sender As Object, e As EventArgs) Handles T1.TextChanged
        ' Each sum is a pair of branches keyed on the step label. An exact match of the answer
        ' moves the label on by one. Any other non-empty text that is not a single digit of the
        ' answer counts as wrong. Matching is plain string equality, so "010" or " 10" is wrong
        ' where "10" is right.
        If lbTel3.Text = "2" And T1.Text = "10" Then
            ' After this the label matches no lbTel3 branch. The correct text stays in the box,
            ' and the next edit is judged by whichever step is current then.
            lbTel3.Text = "3"
            ' A right answer replaces any blue background left by an earlier wrong answer in the
            ' same box.
            T1.BackColor = Color.LemonChiffon
            ' Pictures are only made visible here; nothing in this handler hides them again.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" And T1.Text <> "1" And T1.Text <> "0" And T1.Text <> "" Then
            ' For a two-digit answer, the wrong test lets either digit through on its own, so
            ' typing "1" on the way to "10" is not rejected. "0" typed first also passes, while
            ' "11" is rejected at once.
            T1.BackColor = Color.LightSkyBlue
            ' Clearing the box raises TextChanged again. With empty text every wrong branch is
            ' skipped and no right branch matches, so the nested call changes nothing.
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "12" And T1.Text = "12" Then
            ' 12 is twice the group count 6 that groep checks at step "15", just as 10 at step "2"
            ' pairs with group 5 at step "5".
            lbTel3.Text = "13"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" And T1.Text <> "1" And T1.Text <> "2" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "22" And T1.Text = "16" Then
            lbTel3.Text = "23"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" And T1.Text <> "1" And T1.Text <> "6" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "32" And T1.Text = "14" Then
            lbTel3.Text = "33"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" And T1.Text <> "1" And T1.Text <> "4" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "42" And T1.Text = "6" Then
            lbTel3.Text = "43"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" And T1.Text <> "6" And T1.Text <> "" Then
            ' A single-digit answer has no partial text to allow, so any other non-empty entry
            ' such as "5" is judged wrong on its first keystroke.
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "54" And T1.Text = "8" Then
            ' The step jumps from "42" to "54", twelve apart rather than ten, in step with groep's
            ' jump from "45" to "57". Here 8 pairs with group 4.
            lbTel3.Text = "55"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" And T1.Text <> "8" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "64" And T1.Text = "14" Then
            lbTel3.Text = "65"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" And T1.Text <> "1" And T1.Text <> "4" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "74" And T1.Text = "10" Then
            lbTel3.Text = "75"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" And T1.Text <> "1" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "84" And T1.Text = "16" Then
            ' This is the last lbTel3 step in this handler. Once lbTel3 reads "85", no lbTel3
            ' branch matches, so later edits reach the lbTel6 branches.
            lbTel3.Text = "85"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "84" And T1.Text <> "1" And T1.Text <> "6" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "2" And T1.Text = "30" Then
            ' lbTel6 answers are ten times the group count groep checks three steps later. For
            ' example, 30 here pairs with group 3 at lbTel6 step "5".
            lbTel6.Text = "3"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" And T1.Text <> "3" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel6.Text = "12" And T1.Text = "70" Then
            lbTel6.Text = "13"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" And T1.Text <> "7" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel6.Text = "22" And T1.Text = "40" Then
            lbTel6.Text = "23"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" And T1.Text <> "4" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel6.Text = "32" And T1.Text = "80" Then
            lbTel6.Text = "33"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "32" And T1.Text <> "8" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel6.Text = "44" And T1.Text = "80" Then
            ' lbTel6 jumps from "32" to "44", matching groep's jump from "35" to "47". 80 is
            ' expected both here and at step "32", each paired with group 8.
            lbTel6.Text = "45"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "44" And T1.Text <> "8" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel6.Text = "54" And T1.Text = "30" Then
            lbTel6.Text = "55"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "54" And T1.Text <> "3" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True


        ElseIf lbTel6.Text = "64" And T1.Text = "70" Then
            ' This is the last lbTel6 step here. Once the label reads "65", further T1 edits
            ' change nothing unless lbTel3 sits on one of its listed steps.
            lbTel6.Text = "65"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "64" And T1.Text <> "7" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
