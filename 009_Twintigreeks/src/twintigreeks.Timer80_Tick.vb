' Moves keyboard focus to a highlighted input box when Timer80 fires. The tick handler stops the
' timer, then runs six separate If/ElseIf chains over the tb1 to tb30, tb1a to tb10a and tb1b to
' tb10b groups. Each chain picks the lowest-numbered box in its group whose BackColor is
' LightYellow or SkyBlue. Because the chains run one after another and each can call Focus, the
' last chain that finds a match decides where focus ends up. The box colours act as shared state,
' so they must be set before the tick for this handler to see them.
Partial Public Class twintigreeks
    Inherits System.Windows.Forms.Form

    Private Sub Timer80_Tick(sender As System.Object, e As System.EventArgs) Handles Timer80.Tick
        ' Disabling first makes each enabling of the timer produce a single pass; without it the
        ' handler would fire again every interval and keep pulling focus back.
        Timer80.Enabled = False
        ' ElseIf stops at the first match, so only the lowest-numbered LightYellow box in tb1 to
        ' tb30 is focused: if tb4 and tb9 are both yellow, tb4 wins. Later chains may still move
        ' focus away.
        If tb1.BackColor = Color.LightYellow Then
            tb1.Focus()
            ' Only tb1 is emptied on this path; any other box in the group keeps its text when
            ' focused.
            tb1.Text = ""
        ElseIf tb2.BackColor = Color.LightYellow Then
            tb2.Focus()
        ElseIf tb3.BackColor = Color.LightYellow Then
            tb3.Focus()
        ElseIf tb4.BackColor = Color.LightYellow Then
            tb4.Focus()
        ElseIf tb5.BackColor = Color.LightYellow Then
            tb5.Focus()
        ElseIf tb6.BackColor = Color.LightYellow Then
            tb6.Focus()
        ElseIf tb7.BackColor = Color.LightYellow Then
            tb7.Focus()
        ElseIf tb8.BackColor = Color.LightYellow Then
            tb8.Focus()
        ElseIf tb9.BackColor = Color.LightYellow Then
            tb9.Focus()
        ElseIf tb10.BackColor = Color.LightYellow Then
            tb10.Focus()
        ElseIf tb11.BackColor = Color.LightYellow Then
            tb11.Focus()
        ElseIf tb12.BackColor = Color.LightYellow Then
            tb12.Focus()
        ElseIf tb13.BackColor = Color.LightYellow Then
            tb13.Focus()
        ElseIf tb14.BackColor = Color.LightYellow Then
            tb14.Focus()
        ElseIf tb15.BackColor = Color.LightYellow Then
            tb15.Focus()
        ElseIf tb16.BackColor = Color.LightYellow Then
            tb16.Focus()
        ElseIf tb17.BackColor = Color.LightYellow Then
            tb17.Focus()
        ElseIf tb18.BackColor = Color.LightYellow Then
            tb18.Focus()
        ElseIf tb19.BackColor = Color.LightYellow Then
            tb19.Focus()
        ElseIf tb20.BackColor = Color.LightYellow Then
            tb20.Focus()
        ElseIf tb21.BackColor = Color.LightYellow Then
            tb21.Focus()
        ElseIf tb22.BackColor = Color.LightYellow Then
            tb22.Focus()
        ElseIf tb23.BackColor = Color.LightYellow Then
            tb23.Focus()
        ElseIf tb24.BackColor = Color.LightYellow Then
            tb24.Focus()
        ElseIf tb25.BackColor = Color.LightYellow Then
            tb25.Focus()
        ElseIf tb26.BackColor = Color.LightYellow Then
            tb26.Focus()
        ElseIf tb27.BackColor = Color.LightYellow Then
            tb27.Focus()
        ElseIf tb28.BackColor = Color.LightYellow Then
            tb28.Focus()
        ElseIf tb29.BackColor = Color.LightYellow Then
            tb29.Focus()
        ElseIf tb30.BackColor = Color.LightYellow Then
            tb30.Focus()
        End If

        ' This chain is independent of the one above, so a yellow box in the a-group takes focus
        ' even when a box in tb1 to tb30 was just focused.
        If tb1a.BackColor = Color.LightYellow Then
            tb1a.Focus()
        ElseIf tb2a.BackColor = Color.LightYellow Then
            tb2a.Focus()
        ElseIf tb3a.BackColor = Color.LightYellow Then
            tb3a.Focus()
        ElseIf tb4a.BackColor = Color.LightYellow Then
            tb4a.Focus()
        ElseIf tb5a.BackColor = Color.LightYellow Then
            tb5a.Focus()
        ElseIf tb6a.BackColor = Color.LightYellow Then
            tb6a.Focus()
        ElseIf tb7a.BackColor = Color.LightYellow Then
            tb7a.Focus()
        ElseIf tb8a.BackColor = Color.LightYellow Then
            tb8a.Focus()
        ElseIf tb9a.BackColor = Color.LightYellow Then
            tb9a.Focus()
        ElseIf tb10a.BackColor = Color.LightYellow Then
            tb10a.Focus()
        End If

        ' Checks only tb1a, tb2a, tb3a, tb6a, tb7a and tb8a. When the first yellow box found above
        ' is one of these, focus is set on it again. If it was tb4a and tb6a is also yellow, focus
        ' shifts to tb6a.
        If tb1a.BackColor = Color.LightYellow Then
            tb1a.Focus()
        ElseIf tb2a.BackColor = Color.LightYellow Then
            tb2a.Focus()
        ElseIf tb3a.BackColor = Color.LightYellow Then
            tb3a.Focus()
        ElseIf tb6a.BackColor = Color.LightYellow Then
            tb6a.Focus()
        ElseIf tb7a.BackColor = Color.LightYellow Then
            tb7a.Focus()
        ElseIf tb8a.BackColor = Color.LightYellow Then
            tb8a.Focus()
        End If

        ' The b-group yellow check runs after both a-group checks, so a yellow b box takes focus
        ' over any yellow a box.
        If tb1b.BackColor = Color.LightYellow Then
            tb1b.Focus()
        ElseIf tb2b.BackColor = Color.LightYellow Then
            tb2b.Focus()
        ElseIf tb3b.BackColor = Color.LightYellow Then
            tb3b.Focus()
        ElseIf tb4b.BackColor = Color.LightYellow Then
            tb4b.Focus()
        ElseIf tb5b.BackColor = Color.LightYellow Then
            tb5b.Focus()
        ElseIf tb6b.BackColor = Color.LightYellow Then
            tb6b.Focus()
        ElseIf tb7b.BackColor = Color.LightYellow Then
            tb7b.Focus()
        ElseIf tb8b.BackColor = Color.LightYellow Then
            tb8b.Focus()
        ElseIf tb9b.BackColor = Color.LightYellow Then
            tb9b.Focus()
        ElseIf tb10b.BackColor = Color.LightYellow Then
            tb10b.Focus()
        End If
        ' SkyBlue checks run after every LightYellow check, so a SkyBlue box outranks a
        ' LightYellow one. For example, with tb5 LightYellow and tb12 SkyBlue, focus ends on tb12.
        If tb1.BackColor = Color.SkyBlue Then
            tb1.Focus()
            ' As in the yellow chain, tb1 is the only main box whose text is cleared.
            tb1.Text = ""
        ElseIf tb2.BackColor = Color.SkyBlue Then
            tb2.Focus()
        ElseIf tb3.BackColor = Color.SkyBlue Then
            tb3.Focus()
        ElseIf tb4.BackColor = Color.SkyBlue Then
            tb4.Focus()
        ElseIf tb5.BackColor = Color.SkyBlue Then
            tb5.Focus()
        ElseIf tb6.BackColor = Color.SkyBlue Then
            tb6.Focus()
        ElseIf tb7.BackColor = Color.SkyBlue Then
            tb7.Focus()
        ElseIf tb8.BackColor = Color.SkyBlue Then
            tb8.Focus()
        ElseIf tb9.BackColor = Color.SkyBlue Then
            tb9.Focus()
        ElseIf tb10.BackColor = Color.SkyBlue Then
            tb10.Focus()
        ElseIf tb11.BackColor = Color.SkyBlue Then
            tb11.Focus()
        ElseIf tb12.BackColor = Color.SkyBlue Then
            tb12.Focus()
        ElseIf tb13.BackColor = Color.SkyBlue Then
            tb13.Focus()
        ElseIf tb14.BackColor = Color.SkyBlue Then
            tb14.Focus()
        ElseIf tb15.BackColor = Color.SkyBlue Then
            tb15.Focus()
        ElseIf tb16.BackColor = Color.SkyBlue Then
            tb16.Focus()
        ElseIf tb17.BackColor = Color.SkyBlue Then
            tb17.Focus()
        ElseIf tb18.BackColor = Color.SkyBlue Then
            tb18.Focus()
        ElseIf tb19.BackColor = Color.SkyBlue Then
            tb19.Focus()
        ElseIf tb20.BackColor = Color.SkyBlue Then
            tb20.Focus()
        ElseIf tb21.BackColor = Color.SkyBlue Then
            tb21.Focus()
        ElseIf tb22.BackColor = Color.SkyBlue Then
            tb22.Focus()
        ElseIf tb23.BackColor = Color.SkyBlue Then
            tb23.Focus()
        ElseIf tb24.BackColor = Color.SkyBlue Then
            tb24.Focus()
        ElseIf tb25.BackColor = Color.SkyBlue Then
            tb25.Focus()
        ElseIf tb26.BackColor = Color.SkyBlue Then
            tb26.Focus()
        ElseIf tb27.BackColor = Color.SkyBlue Then
            tb27.Focus()
        ElseIf tb28.BackColor = Color.SkyBlue Then
            tb28.Focus()
        ElseIf tb29.BackColor = Color.SkyBlue Then
            tb29.Focus()
        ElseIf tb30.BackColor = Color.SkyBlue Then
            tb30.Focus()
        End If

        ' This is the last chain, so it has the final say. With tb12 and tb3b both SkyBlue, tb12
        ' gets focus first and then tb3b keeps it. If no box in any group has either colour, focus
        ' is not changed.
        If tb1b.BackColor = Color.SkyBlue Then
            tb1b.Focus()
            ' tb1b is cleared only when it is SkyBlue; a LightYellow tb1b is focused with its text
            ' kept.
            tb1b.Text = ""
        ElseIf tb2b.BackColor = Color.SkyBlue Then
            tb2b.Focus()
        ElseIf tb3b.BackColor = Color.SkyBlue Then
            tb3b.Focus()
        ElseIf tb4b.BackColor = Color.SkyBlue Then
            tb4b.Focus()
        ElseIf tb5b.BackColor = Color.SkyBlue Then
            tb5b.Focus()
        ElseIf tb6b.BackColor = Color.SkyBlue Then
            tb6b.Focus()
        ElseIf tb7b.BackColor = Color.SkyBlue Then
            tb7b.Focus()
        ElseIf tb8b.BackColor = Color.SkyBlue Then
            tb8b.Focus()
        ElseIf tb9b.BackColor = Color.SkyBlue Then
            tb9b.Focus()
        ElseIf tb10b.BackColor = Color.SkyBlue Then
            tb10b.Focus()
        End If
    End Sub

End Class
