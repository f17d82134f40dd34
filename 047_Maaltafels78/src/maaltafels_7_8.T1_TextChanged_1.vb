' Checks T1 against the expected text for whichever of lbTel3, lbTel4 and lbTel5 holds an awaited
' value, tested in that order through one ElseIf chain. Each awaited value has a right branch and
' a wrong branch. The right branch moves that counter on by one and colours T1. The wrong branch
' colours T1, clears it and shows fout1 and foutx. The counters are shared with the T3 and T4
' handlers, but none of the values this handler leaves behind (3, 13, 23, 33, 45 and so on) is one
' those handlers test.
Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of T1, so it sees each keystroke and not only a finished answer.
    ''' lbTel3, lbTel4 and lbTel5 act as step counters. A check applies only while a counter holds
    ''' one of the listed values, which all end in 2 or 4. Each of those values has exactly one
    ''' right two-character answer.
    ''' </summary>
    Private Sub T1_TextChanged_1(sender As Object, e As EventArgs) Handles T1.TextChanged
        ' The whole text must equal the answer exactly, so " 14" or "014" is never taken as right.
        If lbTel3.Text = "2" And T1.Text = "14" Then
            ' Moving the counter off a checked value, here from "2" to "3", means the answer still
            ' in the box matches no branch on the next change and is not scored twice.
            lbTel3.Text = "3"
            ' LemonChiffon marks a right answer and LightSkyBlue a wrong one. Nothing in this
            ' handler resets the colour, so T1 keeps showing the last verdict until another branch
            ' sets it.
            T1.BackColor = Color.LemonChiffon
            ' This method only ever makes the approval and error pictures visible. It never hides
            ' them.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" And T1.Text <> "1" And T1.Text <> "4" And T1.Text <> "" Then
            ' Worked example with lbTel3 at "2": typing "1" matches neither branch because it is
            ' one character of "14", so the box waits for more. Typing "7" is neither character,
            ' so it is wrong at once. "41" has two characters but is not "14", so it is wrong too.
            T1.BackColor = Color.LightSkyBlue
            ' Clearing the box raises TextChanged again with "". Every wrong branch excludes ""
            ' and no right branch matches it, so the second pass does nothing and the colour set
            ' just above stays.
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "12" And T1.Text = "35" Then
            ' Every right branch moves its counter from a value ending in 2 to one ending in 3, or
            ' from 4 to 5, here 12 to 13. None of those new values is tested anywhere in this
            ' chain.
            lbTel3.Text = "13"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" And T1.Text <> "3" And T1.Text <> "5" And T1.Text <> "" Then
            ' With lbTel3 at "12", "3" or "5" typed alone waits. "53" or "6" is cleared as wrong.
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
        ElseIf lbTel3.Text = "32" And T1.Text = "40" Then
            lbTel3.Text = "33"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" And T1.Text <> "4" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "44" And T1.Text = "14" Then
            lbTel3.Text = "45"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" And T1.Text <> "1" And T1.Text <> "4" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "54" And T1.Text = "35" Then
            lbTel3.Text = "55"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" And T1.Text <> "3" And T1.Text <> "5" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "64" And T1.Text = "16" Then
            lbTel3.Text = "65"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" And T1.Text <> "1" And T1.Text <> "6" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            ' The colour is set before the box is emptied, so an empty LightSkyBlue box shows that
            ' the last try was wrong while the next answer is typed from its first character.
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "74" And T1.Text = "40" Then
            lbTel3.Text = "75"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" And T1.Text <> "4" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" And T1.Text = "35" Then
            lbTel4.Text = "3"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And T1.Text <> "3" And T1.Text <> "5" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "12" And T1.Text = "70" Then
            lbTel4.Text = "13"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" And T1.Text <> "7" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "22" And T1.Text = "40" Then
            lbTel4.Text = "23"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" And T1.Text <> "4" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "32" And T1.Text = "80" Then
            lbTel4.Text = "33"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" And T1.Text <> "8" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "44" And T1.Text = "35" Then
            lbTel4.Text = "45"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "44" And T1.Text <> "3" And T1.Text <> "5" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "54" And T1.Text = "70" Then
            lbTel4.Text = "55"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "54" And T1.Text <> "7" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "64" And T1.Text = "40" Then
            lbTel4.Text = "65"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "64" And T1.Text <> "4" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "74" And T1.Text = "80" Then
            lbTel4.Text = "75"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "74" And T1.Text <> "8" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "2" And T1.Text = "35" Then
            lbTel5.Text = "3"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" And T1.Text <> "3" And T1.Text <> "5" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "12" And T1.Text = "40" Then
            lbTel5.Text = "13"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" And T1.Text <> "4" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "22" And T1.Text = "80" Then
            lbTel5.Text = "23"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" And T1.Text <> "8" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "32" And T1.Text = "70" Then
            lbTel5.Text = "33"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "32" And T1.Text <> "7" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "44" And T1.Text = "70" Then
            ' After 44 becomes 45, lbTel5 holds no value this chain tests, so T1 is no longer
            ' checked against it.
            lbTel5.Text = "45"
            T1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "44" And T1.Text <> "7" And T1.Text <> "0" And T1.Text <> "" Then
            T1.BackColor = Color.LightSkyBlue
            T1.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If

    End Sub

End Class
