' A one-shot timer handler moves keyboard focus to the first text box, in a fixed order, with a
' light yellow background and then to the first with a light sky blue background, clearing tb1a1
' when it is the one chosen.
Partial Public Class min_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler reads only BackColor values, so colours set elsewhere decide which box gets
    ''' focus; if no box has either colour, focus is not moved at all.
    ''' </summary>
    Private Sub Timer80_Tick(sender As System.Object, e As System.EventArgs) Handles Timer80.Tick
        ' Disabling the timer first makes each tick act once; Timer80 must be enabled again for
        ' the focus step to repeat.
        Timer80.Enabled = False
        ' Boxes are checked in the order of the a group, then the b group, then the c group; only
        ' the first light yellow match gets focus, and only tb1a1 also has its text emptied.
        If tb1a1.BackColor = Color.LightYellow Then : tb1a1.Focus() : tb1a1.Text = ""
        ElseIf tb1a2.BackColor = Color.LightYellow Then : tb1a2.Focus()
        ElseIf tb1a3.BackColor = Color.LightYellow Then : tb1a3.Focus()
        ElseIf tb2a3.BackColor = Color.LightYellow Then : tb2a3.Focus()

        ElseIf tb1b1.BackColor = Color.LightYellow Then : tb1b1.Focus()
        ElseIf tb1b2.BackColor = Color.LightYellow Then : tb1b2.Focus()
        ElseIf tb1b3.BackColor = Color.LightYellow Then : tb1b3.Focus()
        ElseIf tb2b1.BackColor = Color.LightYellow Then : tb2b1.Focus()
        ElseIf tb2b2.BackColor = Color.LightYellow Then : tb2b2.Focus()
        ElseIf tb2b3.BackColor = Color.LightYellow Then : tb2b3.Focus()
        ElseIf tb3b3.BackColor = Color.LightYellow Then : tb3b3.Focus()

        ElseIf tb1c1.BackColor = Color.LightYellow Then : tb1c1.Focus()
        ElseIf tb1c2.BackColor = Color.LightYellow Then : tb1c2.Focus()
        ElseIf tb1c3.BackColor = Color.LightYellow Then : tb1c3.Focus()
        ElseIf tb2c1.BackColor = Color.LightYellow Then : tb2c1.Focus()
        ElseIf tb2c2.BackColor = Color.LightYellow Then : tb2c2.Focus()
        ElseIf tb2c3.BackColor = Color.LightYellow Then : tb2c3.Focus()
        ElseIf tb3c3.BackColor = Color.LightYellow Then : tb3c3.Focus()
        End If

        ' This pass runs after the yellow pass whatever its outcome, so when both colours are
        ' present the light sky blue box takes focus last and keeps it; for example, tb1b2 yellow
        ' and tb2c1 sky blue leaves focus on tb2c1.
        If tb1a1.BackColor = Color.LightSkyBlue Then : tb1a1.Focus() : tb1a1.Text = ""
        ElseIf tb1a2.BackColor = Color.LightSkyBlue Then : tb1a2.Focus()
        ElseIf tb1a3.BackColor = Color.LightSkyBlue Then : tb1a3.Focus()
        ElseIf tb2a3.BackColor = Color.LightSkyBlue Then : tb2a3.Focus()

        ElseIf tb1b1.BackColor = Color.LightSkyBlue Then : tb1b1.Focus()
        ElseIf tb1b2.BackColor = Color.LightSkyBlue Then : tb1b2.Focus()
        ElseIf tb1b3.BackColor = Color.LightSkyBlue Then : tb1b3.Focus()
        ElseIf tb2b1.BackColor = Color.LightSkyBlue Then : tb2b1.Focus()
        ElseIf tb2b2.BackColor = Color.LightSkyBlue Then : tb2b2.Focus()
        ElseIf tb2b3.BackColor = Color.LightSkyBlue Then : tb2b3.Focus()
        ElseIf tb3b3.BackColor = Color.LightSkyBlue Then : tb3b3.Focus()

        ElseIf tb1c1.BackColor = Color.LightSkyBlue Then : tb1c1.Focus()
        ElseIf tb1c2.BackColor = Color.LightSkyBlue Then : tb1c2.Focus()
        ElseIf tb1c3.BackColor = Color.LightSkyBlue Then : tb1c3.Focus()
        ElseIf tb2c1.BackColor = Color.LightSkyBlue Then : tb2c1.Focus()
        ElseIf tb2c2.BackColor = Color.LightSkyBlue Then : tb2c2.Focus()
        ElseIf tb2c3.BackColor = Color.LightSkyBlue Then : tb2c3.Focus()
        ElseIf tb3c3.BackColor = Color.LightSkyBlue Then : tb3c3.Focus()
        End If
    End Sub
End Class
