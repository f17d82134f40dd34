' Checks the operation sign a pupil types into the teken box against the step counters lbTel3,
' lbTel4 and lbTel5, which are labels whose text names the step being worked on. Each change of
' the box runs one handler, which looks for the first counter holding a value that waits for a
' sign. A right sign moves that counter one step on, turns the box Khaki and shows goed2a and
' goedx. A wrong, non-empty sign turns the box LightSkyBlue, empties it and shows fout1 and foutx.
' The handler only reads and advances the counters and never sets one to a waiting value, so a
' counter must already hold such a value before a sign can be judged.
Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the sign typed in teken against whichever step label is waiting for one. Only the
    ''' first matching branch runs, so lbTel3 is tested before lbTel4, and lbTel4 before lbTel5. If
    ''' two labels hold a waiting value at the same time, only the earlier one is checked. An empty
    ''' box matches no branch, so deleting the sign changes nothing.
    ''' </summary>
    Private Sub teken_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles teken.TextChanged
        ' A step waits while its label holds one of the listed values. A right sign moves the
        ' label on by one, e.g. "14" becomes "15", so this branch no longer matches. The sign
        ' stays in the box, and the next change to the box is checked only against labels that are
        ' still waiting.
        If lbTel3.Text = "4" And teken.Text = "+" Then                                                                                          'Controleer of de antwoorden juist zijn
            ' Within this handler, only this assignment takes lbTel3 off its waiting value. lbTel3
            ' is a label, so setting it does not raise teken.TextChanged again, and the handler
            ' runs once for this sign.
            lbTel3.Text = "5"
            ' Khaki marks a right sign. It replaces the LightSkyBlue left by an earlier wrong try
            ' at this step, so the box shows the last judgement made here.
            teken.BackColor = Color.Khaki
            ' Pictures are only ever shown here, never hidden. An error picture from an earlier
            ' wrong try stays visible next to the success pictures.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" And teken.Text <> "+" And teken.Text <> "" Then
            ' Any non-empty text other than exactly "+" lands here. A "-", an "x" or a "+"
            ' followed by a space all count as wrong.
            teken.BackColor = Color.LightSkyBlue
            ' This is cleared after the colour is set, so the box keeps the error colour. The
            ' nested TextChanged call this raises matches no branch, because the box is then
            ' empty.
            teken.Text = ""
            ' Each wrong try shows the same two pictures again, so a second wrong try at one step
            ' looks the same as the first. Nothing here counts the tries.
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
        ElseIf lbTel3.Text = "46" And teken.Text = "+" Then
            lbTel3.Text = "47"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" And teken.Text <> "+" And teken.Text <> "" Then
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
            lbTel3.Text = "87"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "86" And teken.Text <> "+" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "4" And teken.Text = "-" Then
            lbTel4.Text = "5"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" And teken.Text = "-" Then
            lbTel4.Text = "15"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "24" And teken.Text = "-" Then
            lbTel4.Text = "25"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "34" And teken.Text = "-" Then
            lbTel4.Text = "35"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "34" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "46" And teken.Text = "-" Then
            lbTel4.Text = "47"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "56" And teken.Text = "-" Then
            lbTel4.Text = "57"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "56" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "66" And teken.Text = "-" Then
            lbTel4.Text = "67"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "66" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "76" And teken.Text = "-" Then
            lbTel4.Text = "77"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "76" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "86" And teken.Text = "-" Then
            lbTel4.Text = "87"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "86" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "4" And teken.Text = "+" Then
            lbTel5.Text = "5"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" And teken.Text <> "+" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" And teken.Text = "+" Then
            lbTel5.Text = "15"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" And teken.Text <> "+" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "24" And teken.Text = "-" Then
            lbTel5.Text = "25"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "24" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "34" And teken.Text = "-" Then
            lbTel5.Text = "35"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "34" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "46" And teken.Text = "-" Then
            lbTel5.Text = "47"
            teken.BackColor = Color.Khaki
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "46" And teken.Text <> "-" And teken.Text <> "" Then
            teken.BackColor = Color.LightSkyBlue
            teken.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
