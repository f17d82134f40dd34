' Moves keyboard focus to a textbox picked by its background color when a timer fires, and the
' timer switches itself off. The handler runs four chains in order: the first LightYellow box
' among tb1 to tb30, the first among tb1a to tb10a, a second pass over tb1a, tb2a, tb3a, tb6a,
' tb7a and tb8a, and the first SkyBlue box among tb1 to tb30. Each chain stops at its first match,
' but every chain runs, so the focus left at the end comes from the last chain that found a box.
Partial Public Class tienreeks
    Inherits System.Windows.Forms.Form

    Private Sub Timer80_Tick(sender As System.Object, e As System.EventArgs) Handles Timer80.Tick
        ' EXERCISE 01b and 01c
        ' korrektie voor Exercise 01b OK
        ' Exercise 01a IS GEEN OEFENING OM TE CONTROLEREN OK
        Timer80.Enabled = False
        ' Boxes are checked in numeric order and ElseIf stops at the first LightYellow one, so
        ' with tb4 and tb9 both yellow only tb4 gets focus in this chain.
        If tb1.BackColor = Color.LightYellow Then
            tb1.Focus()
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

        ' This chain runs even when the one above found a box, so a yellow box in the tb1a to
        ' tb10a set takes focus away from it; with tb3 and tb2a both yellow, tb2a ends up focused.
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
            ' If none of tb1a to tb10a is LightYellow, this chain does nothing and the focus set
            ' by the first chain stays.
            tb10a.Focus()
        End If


        ' NUOWE ZOEKER VOOR DE TEKSTBOX.TEXT (EXERCISE 02)
        If tb1a.BackColor = Color.LightYellow Then
            ' This pass checks only tb1a, tb2a, tb3a, tb6a, tb7a and tb8a, so it changes the
            ' outcome only when the previous chain picked tb4a or tb5a and a higher-numbered box
            ' here is also yellow; with tb4a and tb7a yellow, tb7a is left focused.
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

        ' SkyBlue boxes are searched last, so any SkyBlue box among tb1 to tb30 overrides every
        ' LightYellow choice made above.
        If tb1.BackColor = Color.SkyBlue Then
            tb1.Focus()
            ' Only tb1 has its text emptied when it is the SkyBlue box chosen; the other SkyBlue
            ' branches keep their text and only take focus.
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

    End Sub

End Class
