' Judges the answer typed into T1 during the typed-input exercises by comparing it with the
' expected value for the current code in lbTel3, or otherwise lbTel6. A right answer moves the
' code on by one, colours T1 LemonChiffon and shows goed2a and goedx. A wrong answer colours T1
' LightSkyBlue, clears it and shows fout1 and foutx. Timer100_Tick reads these flags on its next
' tick: it hides goedx or foutx after updating the score labels, and uses fout1 with the same code
' to choose the raad3 text and the hulp hint.
Imports System.Data.SqlServerCe


Partial Public Class maaltafels_4_5_6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the typed answer on every keystroke. The current step is read from the text of
    ''' lbTel3, then lbTel6. All comparisons are plain string equality, so "020" or " 20" count as
    ''' wrong. This method only ever sets the pictures visible and never hides them again.
    ''' </summary>
    Private Sub T1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1.TextChanged
        ' lbTel3 is tested before lbTel6, so the lbTel6 steps are only reached while lbTel3 holds
        ' none of its checked values.
        If lbTel3.Text = "2" And T1.Text = "20" Then
            ' Moving the counter one past the step (2 to 3) means the same answer cannot score
            ' twice. "3" matches no branch, so further typing is ignored until the counter holds
            ' another checked value.
            lbTel3.Text = "3"
            T1.BackColor = Color.LemonChiffon
            ' goed2a stays shown until a wrong answer or the step reset in Timer100_Tick hides it.
            ' Until then, that timer shows raad2, hides hulp and enables Timer1500 on every tick.
            goed2a.Visible = True
            ' goedx is read once: on its next tick Timer100_Tick hides it, hides fout1 as well and
            ' updates lbGoed, lbTot and lbOp.
            goedx.Visible = True
        ElseIf ((lbTel3.Text = "2" And T1.Text <> "2" And T1.Text <> "0" And T1.Text <> "")) Then
            ' Each wrong test lets through the single digits of the expected answer, so a first
            ' keystroke is never judged. For code "2" (answer 20), typing "2" is skipped and "20"
            ' then hits the right branch, while typing "3" is wrong at once. A leading "0" is also
            ' let through, but "02" is then judged wrong.
            T1.BackColor = Color.LightSkyBlue
            ' Clearing the box raises TextChanged again. Empty text is excluded from every wrong
            ' branch, so that second call changes nothing.
            T1.Text = ""
            ' fout1 stays shown while the code stays the same, so Timer100_Tick keeps placing and
            ' filling the hulp hint for this code on every tick. It is hidden only when a right
            ' answer's goedx is handled or a step starts again.
            fout1.Visible = True
            ' foutx is the one-shot flag that makes Timer100_Tick count one wrong answer and show
            ' raad3.
            foutx.Visible = True
        ElseIf lbTel3.Text = "12" And T1.Text = "30" Then
            ' Each expected value matches the hint Timer100_Tick shows for the same code. For
            ' example, code "12" gets the hint "5 x 6 = 6 x 5 = 30", and 30 is what this branch
            ' needs.
            lbTel3.Text = "13"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf ((lbTel3.Text = "12" And T1.Text <> "3" And T1.Text <> "0" And T1.Text <> "")) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "22" And T1.Text = "40" Then
            lbTel3.Text = "23"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (((lbTel3.Text = "22" And T1.Text <> "4" And T1.Text <> "0" And T1.Text <> ""))) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "32" And T1.Text = "35" Then
            lbTel3.Text = "33"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (((lbTel3.Text = "32" And T1.Text <> "3" And T1.Text <> "5" And T1.Text <> ""))) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "42" And T1.Text = "15" Then
            lbTel3.Text = "43"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (((lbTel3.Text = "42" And T1.Text <> "1" And T1.Text <> "5" And T1.Text <> ""))) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "54" And T1.Text = "20" Then
            ' The lbTel3 codes checked are 2, 12, 22, 32 and 42, then 54 to 84 in steps of ten.
            ' While lbTel3 holds any other value, T1 is judged only if lbTel6 holds a checked
            ' code.
            lbTel3.Text = "55"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (((lbTel3.Text = "54" And T1.Text <> "2" And T1.Text <> "0" And T1.Text <> ""))) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "64" And T1.Text = "35" Then
            lbTel3.Text = "65"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (((lbTel3.Text = "64" And T1.Text <> "3" And T1.Text <> "5" And T1.Text <> ""))) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "74" And T1.Text = "15" Then
            lbTel3.Text = "75"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (((lbTel3.Text = "74" And T1.Text <> "1" And T1.Text <> "5" And T1.Text <> ""))) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "84" And T1.Text = "40" Then
            lbTel3.Text = "85"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (((lbTel3.Text = "84" And T1.Text <> "4" And T1.Text <> "0" And T1.Text <> ""))) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "2" And T1.Text = "15" Then
            ' lbTel6 follows the same scheme. Code "2" expects 15, which matches the hint "5 x 3 =
            ' 3 x 5 = 15" that Timer100_Tick shows for it.
            lbTel6.Text = "3"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (((lbTel6.Text = "2" And T1.Text <> "1" And T1.Text <> "5" And T1.Text <> ""))) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "12" And T1.Text = "35" Then
            lbTel6.Text = "13"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (((lbTel6.Text = "12" And T1.Text <> "3" And T1.Text <> "5" And T1.Text <> ""))) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "22" And T1.Text = "20" Then
            lbTel6.Text = "23"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (((lbTel6.Text = "22" And T1.Text <> "2" And T1.Text <> "0" And T1.Text <> ""))) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "32" And T1.Text = "40" Then
            lbTel6.Text = "33"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (((lbTel6.Text = "32" And T1.Text <> "4" And T1.Text <> "0" And T1.Text <> ""))) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "44" And T1.Text = "40" Then
            ' This step uses code "44", not "42". The hint chain in Timer100_Tick also pairs
            ' lbTel6 "44" with 5 x 8 = 40.
            lbTel6.Text = "45"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (((lbTel6.Text = "44" And T1.Text <> "4" And T1.Text <> "0" And T1.Text <> ""))) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "54" And T1.Text = "15" Then
            lbTel6.Text = "55"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (((lbTel6.Text = "54" And T1.Text <> "1" And T1.Text <> "5" And T1.Text <> ""))) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "64" And T1.Text = "35" Then
            ' After this answer lbTel6 reads "65", which no branch checks. Further typing in T1
            ' then does nothing unless lbTel3 holds a checked code.
            lbTel6.Text = "65"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (((lbTel6.Text = "64" And T1.Text <> "3" And T1.Text <> "5" And T1.Text <> ""))) Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
