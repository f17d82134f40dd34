Partial Public Class deelwoord1
    Inherits System.Windows.Forms.Form

    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        ' Disabled first so the tick acts only once until something re-enables the timer.
        Timer80.Enabled = False

        ' The four blocks below are separate, not one chain, so every block that finds a match
        ' calls Focus and the last match wins. Priority therefore rises downward: a LightSkyBlue
        ' tb field beats a LightSkyBlue word-part field, which beats PaleGoldenrod, which beats
        ' LightYellow. If nothing matches, focus stays where it was.
        If stam1a.BackColor = Color.LightYellow Then
            stam1a.Focus()
        ElseIf stam2a.BackColor = Color.LightYellow Then
            stam2a.Focus()
        ElseIf uitgang1a.BackColor = Color.LightYellow Then
            uitgang1a.Focus()
        ElseIf stam3a.BackColor = Color.LightYellow Then
            stam3a.Focus()
        ElseIf uitgang2a.BackColor = Color.LightYellow Then
            uitgang2a.Focus()
        ElseIf pv1a.BackColor = Color.LightYellow Then
            pv1a.Focus()
        End If

        ' Within one chain only the first match in the listed order gets focus; if tb3 and tb7 are
        ' both PaleGoldenrod, tb3 wins.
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


        If stam1a.BackColor = Color.LightSkyBlue Then
            stam1a.Focus()
        ElseIf stam2a.BackColor = Color.LightSkyBlue Then
            stam2a.Focus()
        ElseIf uitgang1a.BackColor = Color.LightSkyBlue Then
            uitgang1a.Focus()
        ElseIf stam3a.BackColor = Color.LightSkyBlue Then
            stam3a.Focus()
        ElseIf uitgang2a.BackColor = Color.LightSkyBlue Then
            uitgang2a.Focus()
        ElseIf pv1a.BackColor = Color.LightSkyBlue Then
            pv1a.Focus()
        End If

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
