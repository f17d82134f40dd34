' Checks each answer typed into T2 against a step counter held in the Text of lbTel3, lbTel4 or
' lbTel5, which this handler shares with the rest of the form. Each counter value selects an
' expected two-character answer. A match moves the counter up by one, colours T2 LemonChiffon and
' shows goed1a and goedx. A single character equal to either digit of the expected answer, or
' empty text, is left alone so the second digit can be typed; any other text clears T2, colours it
' LightSkyBlue and shows fout1 and foutx. The branches are tried in order lbTel3, lbTel4, lbTel5
' and the first whose condition holds wins.
Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shown by this handler only after a wrong answer at counter value "3" of any of the three
    ''' labels; nothing here hides it again.
    ''' </summary>
    Friend WithEvents hulp As System.Windows.Forms.Label

    ''' <summary>
    ''' Fires on every change to T2, including the change this handler makes when it clears a wrong
    ''' answer. With T2 empty no branch matches, because the accepting branches need a specific
    ''' two-character text and the rejecting ones need non-empty text, so that re-entry does
    ''' nothing.
    ''' </summary>
    Private Sub T2_TextChanged_1(sender As Object, e As EventArgs) Handles T2.TextChanged
        ' Worked case: with lbTel3 at "3", typing "1" matches neither lbTel3 branch and is kept,
        ' then "4" makes "14" and lbTel3 becomes "4". No branch tests "4", so later edits are no
        ' longer judged against lbTel3 until other code changes it.
        If lbTel3.Text = "3" And T2.Text = "14" Then
            lbTel3.Text = "4"
            ' The text "14" stays in the box, so the next change to T2 is judged against whichever
            ' counter branch then matches.
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" And T2.Text <> "1" And T2.Text <> "4" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            ' Clearing lets the next attempt start from the first digit; the colour and
            ' fout1/foutx stay as set here until other code changes them.
            T2.Text = ""
            fout1.Visible = True
            hulp.Visible = True
            foutx.Visible = True


        ElseIf lbTel3.Text = "13" And T2.Text = "35" Then
            lbTel3.Text = "14"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "13" And T2.Text <> "3" And T2.Text <> "5" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "23" And T2.Text = "16" Then
            lbTel3.Text = "24"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "23" And T2.Text <> "1" And T2.Text <> "6" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "33" And T2.Text = "40" Then
            lbTel3.Text = "34"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "33" And T2.Text <> "4" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "45" And T2.Text = "14" Then
            lbTel3.Text = "46"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "45" And T2.Text <> "1" And T2.Text <> "4" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "55" And T2.Text = "35" Then
            lbTel3.Text = "56"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "55" And T2.Text <> "3" And T2.Text <> "5" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "65" And T2.Text = "16" Then
            lbTel3.Text = "66"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "65" And T2.Text <> "1" And T2.Text <> "6" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "75" And T2.Text = "40" Then
            ' The last lbTel3 step leaves the counter at "76".
            lbTel3.Text = "76"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "75" And T2.Text <> "4" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "3" And T2.Text = "35" Then
            lbTel4.Text = "4"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "3" And T2.Text <> "3" And T2.Text <> "5" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            hulp.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "13" And T2.Text = "70" Then
            lbTel4.Text = "14"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "13" And T2.Text <> "7" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "23" And T2.Text = "40" Then
            lbTel4.Text = "24"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "23" And T2.Text <> "4" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "33" And T2.Text = "80" Then
            lbTel4.Text = "34"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "33" And T2.Text <> "8" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "45" And T2.Text = "35" Then
            lbTel4.Text = "46"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "45" And T2.Text <> "3" And T2.Text <> "5" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "55" And T2.Text = "70" Then
            lbTel4.Text = "56"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "55" And T2.Text <> "7" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "65" And T2.Text = "40" Then
            lbTel4.Text = "66"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "65" And T2.Text <> "4" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "75" And T2.Text = "80" Then
            lbTel4.Text = "76"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "75" And T2.Text <> "8" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "3" And T2.Text = "35" Then
            lbTel5.Text = "4"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "3" And T2.Text <> "3" And T2.Text <> "5" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            hulp.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "13" And T2.Text = "40" Then
            lbTel5.Text = "14"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "13" And T2.Text <> "4" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "23" And T2.Text = "80" Then
            lbTel5.Text = "24"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "23" And T2.Text <> "8" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "33" And T2.Text = "70" Then
            lbTel5.Text = "34"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "33" And T2.Text <> "7" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "45" And T2.Text = "70" Then
            ' The final lbTel5 step leaves the counter at "46".
            lbTel5.Text = "46"
            T2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "45" And T2.Text <> "7" And T2.Text <> "0" And T2.Text <> "" Then
            T2.BackColor = Color.LightSkyBlue
            T2.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub


End Class
