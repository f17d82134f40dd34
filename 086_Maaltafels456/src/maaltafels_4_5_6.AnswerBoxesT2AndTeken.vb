' Marks a two-step exercise on the form: a two-digit answer typed into T2, then a sign typed into
' teken, each checked against the step that the label lbTel3 or lbTel6 shows as text. A correct
' answer raises the counter by one, which hands control from the T2 handler to the teken handler.
' A correct sign raises it once more and leaves both handlers idle until the counter holds another
' listed value. Wrong entries are cleared and leave the counter alone, so the same step is asked
' again. The two counter labels are the only state both handlers share; lbTel3 steps expect "+"
' and lbTel6 steps expect "-".
Partial Public Class maaltafels_4_5_6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hint label made visible by T2_TextChanged after a wrong answer on the first lbTel3 step;
    ''' neither handler here ever hides it again.
    ''' </summary>
    Friend WithEvents hulp As System.Windows.Forms.Label

#Region "maaltafels 3 - 4 - 6"
    ''' <summary>
    ''' Checks the two-digit intermediate answer against the step held in lbTel3 or lbTel6. The
    ''' counters are compared as text, so a counter holding "03" or " 3" matches no branch and input
    ''' is ignored. Counter values not listed here also leave the box untouched.
    ''' </summary>
    Private Sub T2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2.TextChanged
        ' The lbTel3 branches come before the lbTel6 ones. If both counters hold a listed value,
        ' the lbTel3 step wins and the lbTel6 step is not checked on that keystroke.
        If lbTel3.Text = "3" And T2.Text = "20" Then
            ' Raising the counter from "3" to "4" moves the exercise on. "4" matches no branch in
            ' this handler, so later edits to T2 are not checked, and it is the value
            ' teken_TextChanged waits for before it accepts "+".
            lbTel3.Text = "4"
            ' The colour is set here but never reset by these handlers, so a box that turned blue
            ' after a wrong try takes this colour once the right answer arrives.
            T2.BackColor = Color.LemonChiffon
            ' goed1a marks the answer box and goedx is shared with the sign box. These handlers
            ' only ever make pictures visible, so after a wrong first try the correct and error
            ' pictures can show together.
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" And T2.Text <> "2" And T2.Text <> "0" And T2.Text <> "" Then
            ' The wrong-answer test skips the two single digits of the expected answer, so typing
            ' "2" on the way to "20" is not marked wrong. Anything else counts as wrong: with the
            ' counter at "3", "7" is cleared at once, "2" then "5" gives "25", which is cleared,
            ' and so is "02" when the digits come in the wrong order.
            T2.BackColor = Color.LightSkyBlue
            ' Clearing the box raises TextChanged again. The empty text then matches no branch,
            ' because every wrong-answer test also requires a non-empty value, so the handler does
            ' not loop.
            T2.Text = ""
            ' fout1 is also shown by teken_TextChanged for a wrong sign, so this picture alone
            ' does not tell which box was wrong.
            fout1.Visible = True
            ' The hint label is shown only on this first step (counter "3"). Every later wrong
            ' answer shows just the two error pictures.
            hulp.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "13" And T2.Text = "30" Then
            ' lbTel3 answer steps climb by ten: 3, 13, 23, 33, 43. Apart from the following value,
            ' which the sign check uses, the counter values in between match no branch in either
            ' handler.
            lbTel3.Text = "14"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" And T2.Text <> "3" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "23" And T2.Text = "40" Then
            lbTel3.Text = "24"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" And T2.Text <> "4" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "33" And T2.Text = "35" Then
            ' The skipped partial inputs follow each step's answer. For "35" they are "3" and "5"
            ' rather than "2" and "0", so when an expected answer changes, both branches of its
            ' pair must be changed together.
            lbTel3.Text = "34"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" And T2.Text <> "3" And T2.Text <> "5" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "43" And T2.Text = "15" Then
            lbTel3.Text = "44"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" And T2.Text <> "1" And T2.Text <> "5" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "55" And T2.Text = "20" Then
            ' After step 43 the lbTel3 counter jumps to 55, not 53, so the second group runs 55,
            ' 65, 75, 85. The sign handler follows with 56, 66, 76, 86.
            lbTel3.Text = "56"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "55" And T2.Text <> "2" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "65" And T2.Text = "35" Then
            lbTel3.Text = "66"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" And T2.Text <> "3" And T2.Text <> "5" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "75" And T2.Text = "15" Then
            lbTel3.Text = "76"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "75" And T2.Text <> "1" And T2.Text <> "5" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "85" And T2.Text = "40" Then
            lbTel3.Text = "86"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "85" And T2.Text <> "4" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

            'teller 6
        ElseIf lbTel6.Text = "3" And T2.Text = "15" Then
            ' This branch is reached only when lbTel3 holds none of the values listed above. A
            ' lbTel6 step is therefore checked only while lbTel3 sits at an unlisted value.
            lbTel6.Text = "4"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" And T2.Text <> "1" And T2.Text <> "5" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "13" And T2.Text = "35" Then
            lbTel6.Text = "14"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" And T2.Text <> "3" And T2.Text <> "5" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "23" And T2.Text = "20" Then
            lbTel6.Text = "24"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" And T2.Text <> "2" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "33" And T2.Text = "40" Then
            lbTel6.Text = "34"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "33" And T2.Text <> "4" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "45" And T2.Text = "40" Then
            ' The lbTel6 counter jumps from 33 to 45, so its answer steps are 3, 13, 23, 33, 45,
            ' 55, 65. The matching sign checks wait on 4, 14, 24, 34, 46, 56, 66.
            lbTel6.Text = "46"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "45" And T2.Text <> "4" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "55" And T2.Text = "15" Then
            lbTel6.Text = "56"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "55" And T2.Text <> "1" And T2.Text <> "5" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "65" And T2.Text = "35" Then
            ' Step 65 is the last lbTel6 answer. Afterwards the counter holds "66", which only
            ' teken_TextChanged acts on.
            lbTel6.Text = "66"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "65" And T2.Text <> "3" And T2.Text <> "5" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Checks the sign typed after a correct intermediate answer. It acts only when the counter
    ''' holds the value that T2_TextChanged has just set, which is one higher than that handler's
    ''' step. So the answer must be right before the sign is checked.
    ''' </summary>
    Private Sub teken_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles teken.TextChanged
        '''''''''''''''''''''3/4/6'''''''''''''''''
        If lbTel3.Text = "4" And teken.Text = "+" Then
            ' A correct sign raises the counter once more, from "4" to "5". "5" matches no branch
            ' in either handler, so both boxes stop reacting for this step.
            lbTel3.Text = "5"
            teken.BackColor = Color.Khaki
            ' goed2a is the correct picture for the sign box, while goedx is the one shared with
            ' the answer box.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" And teken.Text <> "+" And teken.Text <> "" Then
            ' Any non-empty text other than "+" is wrong here. Clearing it raises TextChanged
            ' again, and the empty text matches no branch, so the handler stops there and the
            ' counter stays at "4" for another try.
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
            ' As in T2_TextChanged, the lbTel3 sign steps skip from 44 to 56, matching the counter
            ' jump from 43 to 55 there.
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
            ' This is the last lbTel3 sign check. "87" matches no branch in either handler, so
            ' both boxes go quiet.
            lbTel3.Text = "87"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "86" And teken.Text <> "+" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True

            'kolom 6
        ElseIf lbTel6.Text = "4" And teken.Text = "-" Then
            ' lbTel6 steps expect "-" where lbTel3 steps expect "+", so a "+" typed on a lbTel6
            ' step is cleared as wrong. As in the answer handler, these branches are reached only
            ' when lbTel3 holds none of its listed values.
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
            ' The jump from 34 to 46 mirrors the lbTel6 answer steps moving from 33 to 45.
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
            ' The last lbTel6 sign raises the counter to "67", a value neither handler lists. Both
            ' boxes then stay unchecked until the counter is set to another listed value.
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
#End Region

End Class
