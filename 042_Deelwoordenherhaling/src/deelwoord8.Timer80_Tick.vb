' Moves keyboard focus to a highlighted answer box one timer interval after the timer is switched
' on. On its single tick the handler switches the timer off again, then searches 32 text boxes in
' a fixed order: column a rows 1 to 10, then column b rows 1 to 10, then column c rows 1 to 10,
' then tb5d and tb8d. It gives focus to the first box with a PaleGoldenrod background, then runs
' the same search for LightSkyBlue. Because the second search runs unconditionally and calls Focus
' last, a LightSkyBlue box ends up focused whenever one exists.
Partial Public Class deelwoord8
    Inherits System.Windows.Forms.Form

    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        ' Switching the timer off first makes each enable produce exactly one tick; without it,
        ' focus would be pulled back to the highlighted box every interval.
        Timer80.Enabled = False
        ' Only the first match in search order gets focus; if no box is PaleGoldenrod, this chain
        ' does nothing. The = comparison on System.Drawing.Color checks the named-color state as
        ' well as the ARGB value, so only a BackColor assigned from Color.PaleGoldenrod matches;
        ' one built with Color.FromArgb from the same components would not.
        If tb1a.BackColor = Color.PaleGoldenrod Then
            tb1a.Focus()
        ElseIf tb2a.BackColor = Color.PaleGoldenrod Then
            tb2a.Focus()
        ElseIf tb3a.BackColor = Color.PaleGoldenrod Then
            tb3a.Focus()
        ElseIf tb4a.BackColor = Color.PaleGoldenrod Then
            tb4a.Focus()
        ElseIf tb5a.BackColor = Color.PaleGoldenrod Then
            tb5a.Focus()
        ElseIf tb6a.BackColor = Color.PaleGoldenrod Then
            tb6a.Focus()
        ElseIf tb7a.BackColor = Color.PaleGoldenrod Then
            tb7a.Focus()
        ElseIf tb8a.BackColor = Color.PaleGoldenrod Then
            tb8a.Focus()
        ElseIf tb9a.BackColor = Color.PaleGoldenrod Then
            tb9a.Focus()
        ElseIf tb10a.BackColor = Color.PaleGoldenrod Then
            tb10a.Focus()
        ElseIf tb1b.BackColor = Color.PaleGoldenrod Then
            tb1b.Focus()
        ElseIf tb2b.BackColor = Color.PaleGoldenrod Then
            tb2b.Focus()
        ElseIf tb3b.BackColor = Color.PaleGoldenrod Then
            tb3b.Focus()
        ElseIf tb4b.BackColor = Color.PaleGoldenrod Then
            tb4b.Focus()
        ElseIf tb5b.BackColor = Color.PaleGoldenrod Then
            tb5b.Focus()
        ElseIf tb6b.BackColor = Color.PaleGoldenrod Then
            tb6b.Focus()
        ElseIf tb7b.BackColor = Color.PaleGoldenrod Then
            tb7b.Focus()
        ElseIf tb8b.BackColor = Color.PaleGoldenrod Then
            tb8b.Focus()
        ElseIf tb9b.BackColor = Color.PaleGoldenrod Then
            tb9b.Focus()
        ElseIf tb10b.BackColor = Color.PaleGoldenrod Then
            tb10b.Focus()
        ElseIf tb1c.BackColor = Color.PaleGoldenrod Then
            tb1c.Focus()
        ElseIf tb2c.BackColor = Color.PaleGoldenrod Then
            tb2c.Focus()
        ElseIf tb3c.BackColor = Color.PaleGoldenrod Then
            tb3c.Focus()
        ElseIf tb4c.BackColor = Color.PaleGoldenrod Then
            tb4c.Focus()
        ElseIf tb5c.BackColor = Color.PaleGoldenrod Then
            tb5c.Focus()
        ElseIf tb6c.BackColor = Color.PaleGoldenrod Then
            tb6c.Focus()
        ElseIf tb7c.BackColor = Color.PaleGoldenrod Then
            tb7c.Focus()
        ElseIf tb8c.BackColor = Color.PaleGoldenrod Then
            tb8c.Focus()
        ElseIf tb9c.BackColor = Color.PaleGoldenrod Then
            tb9c.Focus()
        ElseIf tb10c.BackColor = Color.PaleGoldenrod Then
            tb10c.Focus()
        ElseIf tb5d.BackColor = Color.PaleGoldenrod Then
            tb5d.Focus()
        ElseIf tb8d.BackColor = Color.PaleGoldenrod Then
            tb8d.Focus()
        End If
        ' This second search is independent of the first, and a later Focus call replaces an
        ' earlier one. For example, with tb3a PaleGoldenrod and tb2b LightSkyBlue, tb3a is focused
        ' first and then tb2b, leaving focus on tb2b.
        If tb1a.BackColor = Color.LightSkyBlue Then
            tb1a.Focus()
        ElseIf tb2a.BackColor = Color.LightSkyBlue Then
            tb2a.Focus()
        ElseIf tb3a.BackColor = Color.LightSkyBlue Then
            tb3a.Focus()
        ElseIf tb4a.BackColor = Color.LightSkyBlue Then
            tb4a.Focus()
        ElseIf tb5a.BackColor = Color.LightSkyBlue Then
            tb5a.Focus()
        ElseIf tb6a.BackColor = Color.LightSkyBlue Then
            tb6a.Focus()
        ElseIf tb7a.BackColor = Color.LightSkyBlue Then
            tb7a.Focus()
        ElseIf tb8a.BackColor = Color.LightSkyBlue Then
            tb8a.Focus()
        ElseIf tb9a.BackColor = Color.LightSkyBlue Then
            tb9a.Focus()
        ElseIf tb10a.BackColor = Color.LightSkyBlue Then
            tb10a.Focus()
        ElseIf tb1b.BackColor = Color.LightSkyBlue Then
            tb1b.Focus()
        ElseIf tb2b.BackColor = Color.LightSkyBlue Then
            tb2b.Focus()
        ElseIf tb3b.BackColor = Color.LightSkyBlue Then
            tb3b.Focus()
        ElseIf tb4b.BackColor = Color.LightSkyBlue Then
            tb4b.Focus()
        ElseIf tb5b.BackColor = Color.LightSkyBlue Then
            tb5b.Focus()
        ElseIf tb6b.BackColor = Color.LightSkyBlue Then
            tb6b.Focus()
        ElseIf tb7b.BackColor = Color.LightSkyBlue Then
            tb7b.Focus()
        ElseIf tb8b.BackColor = Color.LightSkyBlue Then
            tb8b.Focus()
        ElseIf tb9b.BackColor = Color.LightSkyBlue Then
            tb9b.Focus()
        ElseIf tb10b.BackColor = Color.LightSkyBlue Then
            tb10b.Focus()
        ElseIf tb1c.BackColor = Color.LightSkyBlue Then
            tb1c.Focus()
        ElseIf tb2c.BackColor = Color.LightSkyBlue Then
            tb2c.Focus()
        ElseIf tb3c.BackColor = Color.LightSkyBlue Then
            tb3c.Focus()
        ElseIf tb4c.BackColor = Color.LightSkyBlue Then
            tb4c.Focus()
        ElseIf tb5c.BackColor = Color.LightSkyBlue Then
            tb5c.Focus()
        ElseIf tb6c.BackColor = Color.LightSkyBlue Then
            tb6c.Focus()
        ElseIf tb7c.BackColor = Color.LightSkyBlue Then
            tb7c.Focus()
        ElseIf tb8c.BackColor = Color.LightSkyBlue Then
            tb8c.Focus()
        ElseIf tb9c.BackColor = Color.LightSkyBlue Then
            tb9c.Focus()
        ElseIf tb10c.BackColor = Color.LightSkyBlue Then
            tb10c.Focus()
        ElseIf tb5d.BackColor = Color.LightSkyBlue Then
            ' If no box has either color, neither search calls Focus, and focus stays wherever it
            ' was before the tick.
            tb5d.Focus()
        ElseIf tb8d.BackColor = Color.LightSkyBlue Then
            tb8d.Focus()
        End If

    End Sub
End Class
