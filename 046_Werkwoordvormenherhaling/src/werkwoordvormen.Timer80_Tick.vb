' Moves keyboard focus to a highlighted answer box once, after a timer delay. When Timer80 fires,
' the handler stops the timer and walks the text boxes in row order. It first looks for a box
' whose background is PaleGoldenrod, then for one whose background is LightSkyBlue, and focuses
' the first match of each search. Because the second search runs after the first, a light-blue box
' ends up with focus over a pale-goldenrod one when both exist. The handler only reads the box
' colors and never changes them.
Partial Public Class werkwoordvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sender and event arguments are ignored; the result depends only on the BackColor values
    ''' the boxes have at the moment the tick arrives.
    ''' </summary>
    Private Sub Timer80_Tick(sender As System.Object, e As System.EventArgs) Handles Timer80.Tick
        ' Stopping the timer first makes each enabling of Timer80 produce exactly one focus jump.
        ' If it kept running, focus would be pulled back to the highlighted box on every interval,
        ' taking the caret away from any box the user moves to.
        Timer80.Enabled = False

        'oranje
        If tb1a.BackColor = Color.PaleGoldenrod Then
            ' The order of this ElseIf chain is the priority: rows 1 to 10, letters a to d within
            ' a row. For example, if tb1c and tb5a are both pale goldenrod, tb1c gets focus and
            ' the chain stops before ever testing tb5a.
            tb1a.Focus()
        ElseIf tb1b.BackColor = Color.PaleGoldenrod Then
            ' The test uses System.Drawing.Color equality, which also compares whether a color is
            ' a named color. A box colored with an ARGB value that merely equals PaleGoldenrod's
            ' does not match and is skipped.
            tb1b.Focus()
        ElseIf tb1c.BackColor = Color.PaleGoldenrod Then
            tb1c.Focus()
        ElseIf tb1d.BackColor = Color.PaleGoldenrod Then
            tb1d.Focus()
        ElseIf tb2a.BackColor = Color.PaleGoldenrod Then
            tb2a.Focus()
        ElseIf tb2b.BackColor = Color.PaleGoldenrod Then
            tb2b.Focus()
        ElseIf tb2c.BackColor = Color.PaleGoldenrod Then
            tb2c.Focus()
        ElseIf tb2d.BackColor = Color.PaleGoldenrod Then
            tb2d.Focus()
        ElseIf tb3a.BackColor = Color.PaleGoldenrod Then
            tb3a.Focus()
        ElseIf tb3b.BackColor = Color.PaleGoldenrod Then
            tb3b.Focus()
        ElseIf tb3c.BackColor = Color.PaleGoldenrod Then
            tb3c.Focus()
        ElseIf tb3d.BackColor = Color.PaleGoldenrod Then
            tb3d.Focus()
        ElseIf tb4a.BackColor = Color.PaleGoldenrod Then
            tb4a.Focus()
        ElseIf tb4b.BackColor = Color.PaleGoldenrod Then
            tb4b.Focus()
        ElseIf tb4c.BackColor = Color.PaleGoldenrod Then
            tb4c.Focus()
        ElseIf tb4d.BackColor = Color.PaleGoldenrod Then
            tb4d.Focus()
        ElseIf tb4e.BackColor = Color.PaleGoldenrod Then
            ' Rows 4 and 9 have a fifth box, e, tested after d. That makes forty-two boxes in each
            ' color search.
            tb4e.Focus()
        ElseIf tb5a.BackColor = Color.PaleGoldenrod Then
            tb5a.Focus()
        ElseIf tb5b.BackColor = Color.PaleGoldenrod Then
            tb5b.Focus()
        ElseIf tb5c.BackColor = Color.PaleGoldenrod Then
            tb5c.Focus()
        ElseIf tb5d.BackColor = Color.PaleGoldenrod Then
            tb5d.Focus()
        ElseIf tb6a.BackColor = Color.PaleGoldenrod Then
            tb6a.Focus()
        ElseIf tb6b.BackColor = Color.PaleGoldenrod Then
            tb6b.Focus()
        ElseIf tb6c.BackColor = Color.PaleGoldenrod Then
            tb6c.Focus()
        ElseIf tb6d.BackColor = Color.PaleGoldenrod Then
            tb6d.Focus()
        ElseIf tb7a.BackColor = Color.PaleGoldenrod Then
            tb7a.Focus()
        ElseIf tb7b.BackColor = Color.PaleGoldenrod Then
            tb7b.Focus()
        ElseIf tb7c.BackColor = Color.PaleGoldenrod Then
            tb7c.Focus()
        ElseIf tb7d.BackColor = Color.PaleGoldenrod Then
            tb7d.Focus()
        ElseIf tb8a.BackColor = Color.PaleGoldenrod Then
            tb8a.Focus()
        ElseIf tb8b.BackColor = Color.PaleGoldenrod Then
            tb8b.Focus()
        ElseIf tb8c.BackColor = Color.PaleGoldenrod Then
            tb8c.Focus()
        ElseIf tb8d.BackColor = Color.PaleGoldenrod Then
            tb8d.Focus()
        ElseIf tb9a.BackColor = Color.PaleGoldenrod Then
            tb9a.Focus()
        ElseIf tb9b.BackColor = Color.PaleGoldenrod Then
            tb9b.Focus()
        ElseIf tb9c.BackColor = Color.PaleGoldenrod Then
            tb9c.Focus()
        ElseIf tb9d.BackColor = Color.PaleGoldenrod Then
            tb9d.Focus()
        ElseIf tb9e.BackColor = Color.PaleGoldenrod Then
            tb9e.Focus()
        ElseIf tb10a.BackColor = Color.PaleGoldenrod Then
            tb10a.Focus()
        ElseIf tb10b.BackColor = Color.PaleGoldenrod Then
            tb10b.Focus()
        ElseIf tb10c.BackColor = Color.PaleGoldenrod Then
            tb10c.Focus()
        ElseIf tb10d.BackColor = Color.PaleGoldenrod Then
            ' If no box has this color, nothing in this block calls Focus, and focus stays where
            ' it was until the blue search below.
            tb10d.Focus()
        End If

        '--------------------------------------------------------

        'blauw
        If tb1a.BackColor = Color.LightSkyBlue Then
            ' This is a separate If chain, not a continuation of the one above, so it always runs.
            ' A match here calls Focus after any pale-goldenrod match has already done so, which
            ' means the light-blue box is the one left focused.
            tb1a.Focus()
        ElseIf tb1b.BackColor = Color.LightSkyBlue Then
            tb1b.Focus()
        ElseIf tb1c.BackColor = Color.LightSkyBlue Then
            tb1c.Focus()
        ElseIf tb1d.BackColor = Color.LightSkyBlue Then
            tb1d.Focus()
        ElseIf tb2a.BackColor = Color.LightSkyBlue Then
            tb2a.Focus()
        ElseIf tb2b.BackColor = Color.LightSkyBlue Then
            tb2b.Focus()
        ElseIf tb2c.BackColor = Color.LightSkyBlue Then
            tb2c.Focus()
        ElseIf tb2d.BackColor = Color.LightSkyBlue Then
            tb2d.Focus()
        ElseIf tb3a.BackColor = Color.LightSkyBlue Then
            tb3a.Focus()
        ElseIf tb3b.BackColor = Color.LightSkyBlue Then
            tb3b.Focus()
        ElseIf tb3c.BackColor = Color.LightSkyBlue Then
            tb3c.Focus()
        ElseIf tb3d.BackColor = Color.LightSkyBlue Then
            tb3d.Focus()
        ElseIf tb4a.BackColor = Color.LightSkyBlue Then
            tb4a.Focus()
        ElseIf tb4b.BackColor = Color.LightSkyBlue Then
            tb4b.Focus()
        ElseIf tb4c.BackColor = Color.LightSkyBlue Then
            tb4c.Focus()
        ElseIf tb4d.BackColor = Color.LightSkyBlue Then
            tb4d.Focus()
        ElseIf tb4e.BackColor = Color.LightSkyBlue Then
            tb4e.Focus()
        ElseIf tb5a.BackColor = Color.LightSkyBlue Then
            tb5a.Focus()
        ElseIf tb5b.BackColor = Color.LightSkyBlue Then
            tb5b.Focus()
        ElseIf tb5c.BackColor = Color.LightSkyBlue Then
            tb5c.Focus()
        ElseIf tb5d.BackColor = Color.LightSkyBlue Then
            tb5d.Focus()
        ElseIf tb6a.BackColor = Color.LightSkyBlue Then
            tb6a.Focus()
        ElseIf tb6b.BackColor = Color.LightSkyBlue Then
            tb6b.Focus()
        ElseIf tb6c.BackColor = Color.LightSkyBlue Then
            tb6c.Focus()
        ElseIf tb6d.BackColor = Color.LightSkyBlue Then
            tb6d.Focus()
        ElseIf tb7a.BackColor = Color.LightSkyBlue Then
            tb7a.Focus()
        ElseIf tb7b.BackColor = Color.LightSkyBlue Then
            tb7b.Focus()
        ElseIf tb7c.BackColor = Color.LightSkyBlue Then
            tb7c.Focus()
        ElseIf tb7d.BackColor = Color.LightSkyBlue Then
            tb7d.Focus()
        ElseIf tb8a.BackColor = Color.LightSkyBlue Then
            tb8a.Focus()
        ElseIf tb8b.BackColor = Color.LightSkyBlue Then
            tb8b.Focus()
        ElseIf tb8c.BackColor = Color.LightSkyBlue Then
            tb8c.Focus()
        ElseIf tb8d.BackColor = Color.LightSkyBlue Then
            tb8d.Focus()
        ElseIf tb9a.BackColor = Color.LightSkyBlue Then
            tb9a.Focus()
        ElseIf tb9b.BackColor = Color.LightSkyBlue Then
            tb9b.Focus()
        ElseIf tb9c.BackColor = Color.LightSkyBlue Then
            tb9c.Focus()
        ElseIf tb9d.BackColor = Color.LightSkyBlue Then
            tb9d.Focus()
        ElseIf tb9e.BackColor = Color.LightSkyBlue Then
            tb9e.Focus()
        ElseIf tb10a.BackColor = Color.LightSkyBlue Then
            tb10a.Focus()
        ElseIf tb10b.BackColor = Color.LightSkyBlue Then
            tb10b.Focus()
        ElseIf tb10c.BackColor = Color.LightSkyBlue Then
            tb10c.Focus()
        ElseIf tb10d.BackColor = Color.LightSkyBlue Then
            ' Focus returns False and does nothing when the box cannot take focus, for example
            ' when it is disabled or hidden. The return value is not checked, so no later box of
            ' the same color is tried in that case.
            tb10d.Focus()
        End If
    End Sub
End Class
