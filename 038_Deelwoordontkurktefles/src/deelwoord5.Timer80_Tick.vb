' Moves keyboard focus to a highlighted input box once a timer fires, so the caret lands on
' whichever field carries a marking background colour. The Timer80 tick handler runs six checks in
' a fixed order: the a-suffixed boxes for LightYellow and then LightSkyBlue, the b-suffixed boxes
' for the same two colours, and tb1 to tb10 for PaleGoldenrod and then LightSkyBlue. Within one
' check only the first matching box in its listed order is focused. Every check runs, so a
' successful Focus in a later check takes focus from an earlier one. Other code must set the
' colours and enable the timer before this handler has anything to do.
Partial Public Class deelwoord5
    Inherits System.Windows.Forms.Form

    Private Sub Timer80_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        ' Disabling first gives one pass per enabling; left running, the timer would keep firing
        ' at its interval and keep pulling focus back to the marked box while the user types
        ' elsewhere.
        Timer80.Enabled = False
        ' System.Drawing.Color equality compares the name and state as well as the ARGB value, so
        ' a box painted with Color.FromArgb of the same value does not match here. If no box in
        ' this check matches, nothing is focused and control falls through to the next check.
        If stam1a.BackColor = Color.LightYellow Then
            stam1a.Focus()
        ElseIf uitgang1a.BackColor = Color.LightYellow Then
            uitgang1a.Focus()
        ElseIf voor1.BackColor = Color.LightYellow Then
            voor1.Focus()
        ElseIf voor2.BackColor = Color.LightYellow Then
            voor2.Focus()
        ElseIf ge2.BackColor = Color.LightYellow Then
            ge2.Focus()
        ElseIf stam2a.BackColor = Color.LightYellow Then
            stam2a.Focus()
        ElseIf uitgang2a.BackColor = Color.LightYellow Then
            uitgang2a.Focus()
        ElseIf voor3.BackColor = Color.LightYellow Then
            voor3.Focus()
        ElseIf ge3.BackColor = Color.LightYellow Then
            ge3.Focus()
        ElseIf stam3a.BackColor = Color.LightYellow Then
            stam3a.Focus()
        ElseIf uitgang3a.BackColor = Color.LightYellow Then
            uitgang3a.Focus()
        ElseIf naamw3.BackColor = Color.LightYellow Then
            naamw3.Focus()
        ElseIf pv1a.BackColor = Color.LightYellow Then
            pv1a.Focus()
        End If

        ' This check runs whatever the one above found, so it overrides it: with voor2 LightYellow
        ' and ge3 LightSkyBlue, voor2 is focused first and then ge3 takes focus.
        If stam1a.BackColor = Color.LightSkyBlue Then
            stam1a.Focus()
        ElseIf uitgang1a.BackColor = Color.LightSkyBlue Then
            uitgang1a.Focus()
        ElseIf voor1.BackColor = Color.LightSkyBlue Then
            voor1.Focus()
        ElseIf voor2.BackColor = Color.LightSkyBlue Then
            voor2.Focus()
        ElseIf ge2.BackColor = Color.LightSkyBlue Then
            ge2.Focus()
        ElseIf stam2a.BackColor = Color.LightSkyBlue Then
            stam2a.Focus()
        ElseIf uitgang2a.BackColor = Color.LightSkyBlue Then
            uitgang2a.Focus()
        ElseIf voor3.BackColor = Color.LightSkyBlue Then
            voor3.Focus()
        ElseIf ge3.BackColor = Color.LightSkyBlue Then
            ge3.Focus()
        ElseIf stam3a.BackColor = Color.LightSkyBlue Then
            stam3a.Focus()
        ElseIf uitgang3a.BackColor = Color.LightSkyBlue Then
            uitgang3a.Focus()
        ElseIf naamw3.BackColor = Color.LightSkyBlue Then
            naamw3.Focus()
        ElseIf pv1a.BackColor = Color.LightSkyBlue Then
            pv1a.Focus()
        End If


        ' The b-suffixed boxes have no voor entries, so their order runs stam1b, uitgang1b and
        ' then jumps to ge2b.
        If stam1b.BackColor = Color.LightYellow Then
            stam1b.Focus()
        ElseIf uitgang1b.BackColor = Color.LightYellow Then
            uitgang1b.Focus()
        ElseIf ge2b.BackColor = Color.LightYellow Then
            ge2b.Focus()
        ElseIf stam2b.BackColor = Color.LightYellow Then
            stam2b.Focus()
        ElseIf uitgang2b.BackColor = Color.LightYellow Then
            uitgang2b.Focus()
        ElseIf ge3b.BackColor = Color.LightYellow Then
            ge3b.Focus()
        ElseIf stam3b.BackColor = Color.LightYellow Then
            stam3b.Focus()
        ElseIf uitgang3b.BackColor = Color.LightYellow Then
            uitgang3b.Focus()
        ElseIf naamw3b.BackColor = Color.LightYellow Then
            naamw3b.Focus()
        ElseIf pv1b.BackColor = Color.LightYellow Then
            pv1b.Focus()
        End If

        If stam1b.BackColor = Color.LightSkyBlue Then
            stam1b.Focus()
        ElseIf uitgang1b.BackColor = Color.LightSkyBlue Then
            uitgang1b.Focus()
        ElseIf ge2b.BackColor = Color.LightSkyBlue Then
            ge2b.Focus()
        ElseIf stam2b.BackColor = Color.LightSkyBlue Then
            stam2b.Focus()
        ElseIf uitgang2b.BackColor = Color.LightSkyBlue Then
            uitgang2b.Focus()
        ElseIf ge3b.BackColor = Color.LightSkyBlue Then
            ge3b.Focus()
        ElseIf stam3b.BackColor = Color.LightSkyBlue Then
            stam3b.Focus()
        ElseIf uitgang3b.BackColor = Color.LightSkyBlue Then
            uitgang3b.Focus()
        ElseIf naamw3b.BackColor = Color.LightSkyBlue Then
            naamw3b.Focus()
        ElseIf pv1b.BackColor = Color.LightSkyBlue Then
            pv1b.Focus()
        End If

        ' These boxes are tested for PaleGoldenrod rather than LightYellow, so a tb box coloured
        ' LightYellow is never focused by this handler.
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

        ' As the last check, a LightSkyBlue tb box wins over every earlier match; among tb1 to
        ' tb10 the lowest-numbered marked one is chosen, so tb4 beats tb7 when both are marked.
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
