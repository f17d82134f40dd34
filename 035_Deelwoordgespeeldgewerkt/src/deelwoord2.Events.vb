' Sets keyboard focus after a timer delay, choosing a field by its background colour. The tick
' handler stops the timer, then runs four separate colour checks in turn: light yellow over the
' seven stam, uitgang, ge2 and pv1a fields, pale goldenrod over tb1 to tb10, then light sky blue
' over each of those two groups. Within a check, only the first matching field in the listed order
' gets Focus. Because every check runs, a later match calls Focus after an earlier one and so
' wins.
Partial Public Class deelwoord2
    Inherits System.Windows.Forms.Form

    Private Sub Timer80_Tick(sender As System.Object, e As System.EventArgs) Handles Timer80.Tick
        ' Disabling first makes each tick a single run, so focus is not pulled back over and over
        ' while the user types.
        Timer80.Enabled = False

        If stam1a.BackColor = Color.LightYellow Then
            stam1a.Focus()
        ElseIf stam2a.BackColor = Color.LightYellow Then
            stam2a.Focus()
        ElseIf uitgang1a.BackColor = Color.LightYellow Then
            uitgang1a.Focus()
        ElseIf ge2.BackColor = Color.LightYellow Then
            ge2.Focus()
        ElseIf stam3a.BackColor = Color.LightYellow Then
            stam3a.Focus()
        ElseIf uitgang2a.BackColor = Color.LightYellow Then
            uitgang2a.Focus()
        ElseIf pv1a.BackColor = Color.LightYellow Then
            pv1a.Focus()
        End If

        ' This runs even if a yellow field was focused above, so a goldenrod tb field, if there is
        ' one, takes focus over it.
        If tb1.BackColor = Color.PaleGoldenrod Then
            tb1.Focus()
        ElseIf tb2.BackColor = Color.PaleGoldenrod Then
            tb2.Focus()
        ElseIf tb3.BackColor = Color.PaleGoldenrod Then
            tb3.Focus()
        ElseIf tb4.BackColor = Color.PaleGoldenrod Then
            tb4.Focus()
        ElseIf tb5.BackColor = Color.PaleGoldenrod Then
            tb5.Focus()
        ElseIf tb6.BackColor = Color.PaleGoldenrod Then
            tb6.Focus()
        ElseIf tb7.BackColor = Color.PaleGoldenrod Then
            tb7.Focus()
        ElseIf tb8.BackColor = Color.PaleGoldenrod Then
            tb8.Focus()
        ElseIf tb9.BackColor = Color.PaleGoldenrod Then
            tb9.Focus()
        ElseIf tb10.BackColor = Color.PaleGoldenrod Then
            tb10.Focus()
        End If

        ' Sky blue is checked last for both groups, so a blue field overrides yellow or goldenrod.
        ' If no field has any of these colours, focus stays where it was.
        If stam1a.BackColor = Color.LightSkyBlue Then
            stam1a.Focus()
        ElseIf stam2a.BackColor = Color.LightSkyBlue Then
            stam2a.Focus()
        ElseIf uitgang1a.BackColor = Color.LightSkyBlue Then
            uitgang1a.Focus()
        ElseIf ge2.BackColor = Color.LightSkyBlue Then
            ge2.Focus()
        ElseIf stam3a.BackColor = Color.LightSkyBlue Then
            stam3a.Focus()
        ElseIf uitgang2a.BackColor = Color.LightSkyBlue Then
            uitgang2a.Focus()
        ElseIf pv1a.BackColor = Color.LightSkyBlue Then
            pv1a.Focus()
        End If

        ' This is checked after the blue stam group, so blue stam2a plus blue tb3 ends with tb3
        ' focused.
        If tb1.BackColor = Color.LightSkyBlue Then
            tb1.Focus()
        ElseIf tb2.BackColor = Color.LightSkyBlue Then
            tb2.Focus()
        ElseIf tb3.BackColor = Color.LightSkyBlue Then
            tb3.Focus()
        ElseIf tb4.BackColor = Color.LightSkyBlue Then
            tb4.Focus()
        ElseIf tb5.BackColor = Color.LightSkyBlue Then
            tb5.Focus()
        ElseIf tb6.BackColor = Color.LightSkyBlue Then
            tb6.Focus()
        ElseIf tb7.BackColor = Color.LightSkyBlue Then
            tb7.Focus()
        ElseIf tb8.BackColor = Color.LightSkyBlue Then
            tb8.Focus()
        ElseIf tb9.BackColor = Color.LightSkyBlue Then
            tb9.Focus()
        ElseIf tb10.BackColor = Color.LightSkyBlue Then
            tb10.Focus()
        End If

    End Sub

End Class
