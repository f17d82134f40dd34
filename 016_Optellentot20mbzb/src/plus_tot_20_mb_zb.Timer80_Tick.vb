' On each tick, Timer80 switches itself off and moves keyboard focus to a text box picked by
' background colour. It searches a fixed order of boxes for the first light yellow one, then
' searches again for the first light sky blue one. Background colour therefore acts as the shared
' marker telling this handler which box to focus.
Partial Public Class plus_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    Private Sub Timer80_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        ' Disabling the timer first makes each start of Timer80 produce a single focus move
        ' instead of repeating it every interval.
        Timer80.Enabled = False
        ' Checks run top to bottom and stop at the first match: if tb1a3 and tb2b1 are both light
        ' yellow, only tb1a3 gets focus.
        If tb1a1.BackColor = Color.LightYellow Then
            tb1a1.Focus()
            ' Only tb1a1 has its text emptied when focused; every other box keeps its contents.
            tb1a1.Text = ""
        ElseIf tb1a2.BackColor = Color.LightYellow Then
            tb1a2.Focus()
        ElseIf tb1a3.BackColor = Color.LightYellow Then
            tb1a3.Focus()
        ElseIf tb1a2.BackColor = Color.LightYellow Then
            tb1a2.Focus()
        ElseIf tb2a3.BackColor = Color.LightYellow Then
            tb2a3.Focus()
        ElseIf tb1b3.BackColor = Color.LightYellow Then
            tb1b3.Focus()
        ElseIf tb1b4.BackColor = Color.LightYellow Then
            tb1b4.Focus()
        ElseIf tb2b1.BackColor = Color.LightYellow Then
            tb2b1.Focus()
        ElseIf tb2b2.BackColor = Color.LightYellow Then
            tb2b2.Focus()
        ElseIf tb2b3.BackColor = Color.LightYellow Then
            tb2b3.Focus()
        ElseIf tb3b3.BackColor = Color.LightYellow Then
            tb3b3.Focus()
        ElseIf tb1c2.BackColor = Color.LightYellow Then
            tb1c2.Focus()
        ElseIf tb1c3.BackColor = Color.LightYellow Then
            tb1c3.Focus()
        ElseIf tb2c1.BackColor = Color.LightYellow Then
            tb2c1.Focus()
        ElseIf tb2c2.BackColor = Color.LightYellow Then
            tb2c2.Focus()
        ElseIf tb2c3.BackColor = Color.LightYellow Then
            tb2c3.Focus()
        ElseIf tb3c3.BackColor = Color.LightYellow Then
            tb3c3.Focus()
        End If
        ' This chain runs whether or not the first one matched, so a light sky blue box takes
        ' focus away from a yellow box focused just above.
        If tb1a1.BackColor = Color.LightSkyBlue Then
            tb1a1.Focus()
            tb1a1.Text = ""
        ElseIf tb1a2.BackColor = Color.LightSkyBlue Then
            tb1a2.Focus()
        ElseIf tb1a3.BackColor = Color.LightSkyBlue Then
            tb1a3.Focus()
        ElseIf tb2a3.BackColor = Color.LightSkyBlue Then
            tb2a3.Focus()
        ElseIf tb1b3.BackColor = Color.LightSkyBlue Then
            tb1b3.Focus()
        ElseIf tb1b4.BackColor = Color.LightSkyBlue Then
            tb1b4.Focus()
        ElseIf tb2b1.BackColor = Color.LightSkyBlue Then
            tb2b1.Focus()
        ElseIf tb2b2.BackColor = Color.LightSkyBlue Then
            tb2b2.Focus()
        ElseIf tb2b3.BackColor = Color.LightSkyBlue Then
            tb2b3.Focus()
        ElseIf tb3b3.BackColor = Color.LightSkyBlue Then
            tb3b3.Focus()
        ElseIf tb1c1.BackColor = Color.LightSkyBlue Then
            tb1c1.Focus()
        ElseIf tb1c2.BackColor = Color.LightSkyBlue Then
            tb1c2.Focus()
        ElseIf tb1c3.BackColor = Color.LightSkyBlue Then
            tb1c3.Focus()
        ElseIf tb2c1.BackColor = Color.LightSkyBlue Then
            tb2c1.Focus()
        ElseIf tb2c2.BackColor = Color.LightSkyBlue Then
            tb2c2.Focus()
        ElseIf tb2c3.BackColor = Color.LightSkyBlue Then
            tb2c3.Focus()
        ElseIf tb3c3.BackColor = Color.LightSkyBlue Then
            tb3c3.Focus()
        End If
    End Sub

End Class
