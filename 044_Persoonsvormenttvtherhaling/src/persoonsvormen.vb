Partial Public Class persoonsvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves focus to the first box, in row order 1a through 10b, that has a marker colour. If no
    ''' box has either colour, focus stays where it is.
    ''' </summary>
    Private Sub Timer80_Tick(sender As System.Object, e As System.EventArgs) Handles Timer80.Tick
        ' Switched off before anything else so the search runs once per start of the timer, not
        ' again on every interval.
        Timer80.Enabled = False
        ' Color equality also compares the colour's name, so a box coloured with Color.FromArgb
        ' using the same values is not matched. Markers must be set through the named Color
        ' properties. A new box has to be added to both chains at the same place in the order.
        If tb1a.BackColor = Color.PaleGoldenrod Then
            tb1a.Focus()
        ElseIf tb1b.BackColor = Color.PaleGoldenrod Then
            tb1b.Focus()
        ElseIf tb2a.BackColor = Color.PaleGoldenrod Then
            tb2a.Focus()
        ElseIf tb2b.BackColor = Color.PaleGoldenrod Then
            tb2b.Focus()
        ElseIf tb2c.BackColor = Color.PaleGoldenrod Then
            tb2c.Focus()
        ElseIf tb3a.BackColor = Color.PaleGoldenrod Then
            tb3a.Focus()
        ElseIf tb3b.BackColor = Color.PaleGoldenrod Then
            tb3b.Focus()
        ElseIf tb3c.BackColor = Color.PaleGoldenrod Then
            tb3c.Focus()
        ElseIf tb4a.BackColor = Color.PaleGoldenrod Then
            tb4a.Focus()
        ElseIf tb4b.BackColor = Color.PaleGoldenrod Then
            tb4b.Focus()
        ElseIf tb4c.BackColor = Color.PaleGoldenrod Then
            tb4c.Focus()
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
        ElseIf tb7a.BackColor = Color.PaleGoldenrod Then
            tb7a.Focus()
        ElseIf tb7b.BackColor = Color.PaleGoldenrod Then
            tb7b.Focus()
        ElseIf tb8a.BackColor = Color.PaleGoldenrod Then
            tb8a.Focus()
        ElseIf tb8b.BackColor = Color.PaleGoldenrod Then
            tb8b.Focus()
        ElseIf tb9a.BackColor = Color.PaleGoldenrod Then
            tb9a.Focus()
        ElseIf tb9b.BackColor = Color.PaleGoldenrod Then
            tb9b.Focus()
        ElseIf tb10a.BackColor = Color.PaleGoldenrod Then
            tb10a.Focus()
        ElseIf tb10b.BackColor = Color.PaleGoldenrod Then
            tb10b.Focus()
        End If

        ' This chain runs even when the first one has already moved focus. So when any box is
        ' LightSkyBlue, it takes the cursor over every PaleGoldenrod box.
        If tb1a.BackColor = Color.LightSkyBlue Then
            tb1a.Focus()
        ElseIf tb1b.BackColor = Color.LightSkyBlue Then
            tb1b.Focus()
        ElseIf tb2a.BackColor = Color.LightSkyBlue Then
            tb2a.Focus()
        ElseIf tb2b.BackColor = Color.LightSkyBlue Then
            tb2b.Focus()
        ElseIf tb2c.BackColor = Color.LightSkyBlue Then
            tb2c.Focus()
        ElseIf tb3a.BackColor = Color.LightSkyBlue Then
            tb3a.Focus()
        ElseIf tb3b.BackColor = Color.LightSkyBlue Then
            tb3b.Focus()
        ElseIf tb3c.BackColor = Color.LightSkyBlue Then
            tb3c.Focus()
        ElseIf tb4a.BackColor = Color.LightSkyBlue Then
            tb4a.Focus()
        ElseIf tb4b.BackColor = Color.LightSkyBlue Then
            tb4b.Focus()
        ElseIf tb4c.BackColor = Color.LightSkyBlue Then
            tb4c.Focus()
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
        ElseIf tb7a.BackColor = Color.LightSkyBlue Then
            tb7a.Focus()
        ElseIf tb7b.BackColor = Color.LightSkyBlue Then
            tb7b.Focus()
        ElseIf tb8a.BackColor = Color.LightSkyBlue Then
            tb8a.Focus()
        ElseIf tb8b.BackColor = Color.LightSkyBlue Then
            tb8b.Focus()
        ElseIf tb9a.BackColor = Color.LightSkyBlue Then
            tb9a.Focus()
        ElseIf tb9b.BackColor = Color.LightSkyBlue Then
            tb9b.Focus()
        ElseIf tb10a.BackColor = Color.LightSkyBlue Then
            tb10a.Focus()
        ElseIf tb10b.BackColor = Color.LightSkyBlue Then
            tb10b.Focus()
        End If
    End Sub

End Class
