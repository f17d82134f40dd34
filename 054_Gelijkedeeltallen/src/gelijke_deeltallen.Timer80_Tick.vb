' Moves keyboard focus to one marked input box on the form, using each box's background colour as
' the only marker it reads. On each tick the timer switches itself off, then runs six If/ElseIf
' chains: three searching the a, b and d box sets for LightYellow, then three searching the same
' sets for SkyBlue. Each chain focuses only the first matching box in its fixed row-by-row order
' and ignores later matches in that set. The chains run one after another, so the last Focus call
' that takes effect decides where focus ends up.
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        ' Switching the timer off first makes each enabling give exactly one focus move. If this
        ' line were removed, focus would be pulled back to the marked box on every tick, so the
        ' user could not move to another box.
        Timer80.Enabled = False
        ' The a set is searched in row order: the quotient and two factors of row 1, then divisor,
        ' quotient and two factors for rows 2 to 4. For example, if fac2a1 and deler3a are both
        ' LightYellow, only fac2a1 is focused. Row 1 has no divisor box in this order.
        If quot1a.BackColor = Color.LightYellow Then
            quot1a.Focus()
        ElseIf fac1a1.BackColor = Color.LightYellow Then
            fac1a1.Focus()
        ElseIf fac1a2.BackColor = Color.LightYellow Then
            fac1a2.Focus()
        ElseIf deler2a.BackColor = Color.LightYellow Then
            deler2a.Focus()
        ElseIf quot2a.BackColor = Color.LightYellow Then
            quot2a.Focus()
        ElseIf fac2a1.BackColor = Color.LightYellow Then
            fac2a1.Focus()
        ElseIf fac2a2.BackColor = Color.LightYellow Then
            fac2a2.Focus()
        ElseIf deler3a.BackColor = Color.LightYellow Then
            deler3a.Focus()
        ElseIf quot3a.BackColor = Color.LightYellow Then
            quot3a.Focus()
        ElseIf fac3a1.BackColor = Color.LightYellow Then
            fac3a1.Focus()
        ElseIf fac3a2.BackColor = Color.LightYellow Then
            fac3a2.Focus()
        ElseIf deler4a.BackColor = Color.LightYellow Then
            deler4a.Focus()
        ElseIf quot4a.BackColor = Color.LightYellow Then
            quot4a.Focus()
        ElseIf fac4a1.BackColor = Color.LightYellow Then
            fac4a1.Focus()
        ElseIf fac4a2.BackColor = Color.LightYellow Then
            fac4a2.Focus()
        End If
        ' This chain runs even if the a chain already focused a box. A LightYellow box in the b
        ' set therefore takes focus away from one in the a set.
        If quot1b.BackColor = Color.LightYellow Then
            quot1b.Focus()
        ElseIf fac1b1.BackColor = Color.LightYellow Then
            fac1b1.Focus()
        ElseIf fac1b2.BackColor = Color.LightYellow Then
            fac1b2.Focus()
        ElseIf deler2b.BackColor = Color.LightYellow Then
            deler2b.Focus()
        ElseIf quot2b.BackColor = Color.LightYellow Then
            quot2b.Focus()
        ElseIf fac2b1.BackColor = Color.LightYellow Then
            fac2b1.Focus()
        ElseIf fac2b2.BackColor = Color.LightYellow Then
            fac2b2.Focus()
        ElseIf deler3b.BackColor = Color.LightYellow Then
            deler3b.Focus()
        ElseIf quot3b.BackColor = Color.LightYellow Then
            quot3b.Focus()
        ElseIf fac3b1.BackColor = Color.LightYellow Then
            fac3b1.Focus()
        ElseIf fac3b2.BackColor = Color.LightYellow Then
            fac3b2.Focus()
        ElseIf deler4b.BackColor = Color.LightYellow Then
            deler4b.Focus()
        ElseIf quot4b.BackColor = Color.LightYellow Then
            quot4b.Focus()
        ElseIf fac4b1.BackColor = Color.LightYellow Then
            fac4b1.Focus()
        ElseIf fac4b2.BackColor = Color.LightYellow Then
            fac4b2.Focus()
        End If

        ' The d set follows a different pattern: the quotient alone for row 1, then dividend,
        ' divisor and quotient for rows 2 to 4. Because this chain runs after the a and b chains,
        ' a LightYellow d box wins over both.
        If quot1d.BackColor = Color.LightYellow Then
            quot1d.Focus()
        ElseIf deeltal2d.BackColor = Color.LightYellow Then
            deeltal2d.Focus()
        ElseIf deler2d.BackColor = Color.LightYellow Then
            deler2d.Focus()
        ElseIf quot2d.BackColor = Color.LightYellow Then
            quot2d.Focus()
        ElseIf deeltal3d.BackColor = Color.LightYellow Then
            deeltal3d.Focus()
        ElseIf deler3d.BackColor = Color.LightYellow Then
            deler3d.Focus()
        ElseIf quot3d.BackColor = Color.LightYellow Then
            quot3d.Focus()
        ElseIf deeltal4d.BackColor = Color.LightYellow Then
            deeltal4d.Focus()
        ElseIf deler4d.BackColor = Color.LightYellow Then
            deler4d.Focus()
        ElseIf quot4d.BackColor = Color.LightYellow Then
            quot4d.Focus()
        End If

        ' The SkyBlue pass comes after all the LightYellow chains, so any SkyBlue box that can
        ' take focus wins over a LightYellow one. For example, if fac2a1 is LightYellow and quot3b
        ' is SkyBlue, focus goes first to fac2a1 and then to quot3b, where it stays.
        If quot1a.BackColor = Color.SkyBlue Then
            quot1a.Focus()
        ElseIf fac1a1.BackColor = Color.SkyBlue Then
            fac1a1.Focus()
        ElseIf fac1a2.BackColor = Color.SkyBlue Then
            fac1a2.Focus()
        ElseIf deler2a.BackColor = Color.SkyBlue Then
            deler2a.Focus()
        ElseIf quot2a.BackColor = Color.SkyBlue Then
            quot2a.Focus()
        ElseIf fac2a1.BackColor = Color.SkyBlue Then
            fac2a1.Focus()
        ElseIf fac2a2.BackColor = Color.SkyBlue Then
            fac2a2.Focus()
        ElseIf deler3a.BackColor = Color.SkyBlue Then
            deler3a.Focus()
        ElseIf quot3a.BackColor = Color.SkyBlue Then
            quot3a.Focus()
        ElseIf fac3a1.BackColor = Color.SkyBlue Then
            fac3a1.Focus()
        ElseIf fac3a2.BackColor = Color.SkyBlue Then
            fac3a2.Focus()
        ElseIf deler4a.BackColor = Color.SkyBlue Then
            deler4a.Focus()
        ElseIf quot4a.BackColor = Color.SkyBlue Then
            quot4a.Focus()
        ElseIf fac4a1.BackColor = Color.SkyBlue Then
            fac4a1.Focus()
        ElseIf fac4a2.BackColor = Color.SkyBlue Then
            fac4a2.Focus()
        End If
        ' This chain uses the same b-set order as the LightYellow chain. A SkyBlue b box overrides
        ' a SkyBlue a box chosen just before.
        If quot1b.BackColor = Color.SkyBlue Then
            quot1b.Focus()
        ElseIf fac1b1.BackColor = Color.SkyBlue Then
            fac1b1.Focus()
        ElseIf fac1b2.BackColor = Color.SkyBlue Then
            fac1b2.Focus()
        ElseIf deler2b.BackColor = Color.SkyBlue Then
            deler2b.Focus()
        ElseIf quot2b.BackColor = Color.SkyBlue Then
            quot2b.Focus()
        ElseIf fac2b1.BackColor = Color.SkyBlue Then
            fac2b1.Focus()
        ElseIf fac2b2.BackColor = Color.SkyBlue Then
            fac2b2.Focus()
        ElseIf deler3b.BackColor = Color.SkyBlue Then
            deler3b.Focus()
        ElseIf quot3b.BackColor = Color.SkyBlue Then
            quot3b.Focus()
        ElseIf fac3b1.BackColor = Color.SkyBlue Then
            fac3b1.Focus()
        ElseIf fac3b2.BackColor = Color.SkyBlue Then
            fac3b2.Focus()
        ElseIf deler4b.BackColor = Color.SkyBlue Then
            deler4b.Focus()
        ElseIf quot4b.BackColor = Color.SkyBlue Then
            quot4b.Focus()
        ElseIf fac4b1.BackColor = Color.SkyBlue Then
            fac4b1.Focus()
        ElseIf fac4b2.BackColor = Color.SkyBlue Then
            fac4b2.Focus()
        End If

        ' This last chain runs after all the others. A SkyBlue d box, when present, therefore
        ' decides the final focus over every other match. If no box in any set has either colour,
        ' no Focus call runs at all and focus stays where it was.
        If quot1d.BackColor = Color.SkyBlue Then
            quot1d.Focus()
        ElseIf deeltal2d.BackColor = Color.SkyBlue Then
            deeltal2d.Focus()
        ElseIf deler2d.BackColor = Color.SkyBlue Then
            deler2d.Focus()
        ElseIf quot2d.BackColor = Color.SkyBlue Then
            quot2d.Focus()
        ElseIf deeltal3d.BackColor = Color.SkyBlue Then
            deeltal3d.Focus()
        ElseIf deler3d.BackColor = Color.SkyBlue Then
            deler3d.Focus()
        ElseIf quot3d.BackColor = Color.SkyBlue Then
            quot3d.Focus()
        ElseIf deeltal4d.BackColor = Color.SkyBlue Then
            deeltal4d.Focus()
        ElseIf deler4d.BackColor = Color.SkyBlue Then
            deler4d.Focus()
        ElseIf quot4d.BackColor = Color.SkyBlue Then
            quot4d.Focus()
        End If

    End Sub

End Class
