' Moves keyboard focus to a highlighted text box once the timer fires. It checks three groups of
' twenty boxes in turn: tb1 to tb20 and tb1d to tb20d are marked by a LemonChiffon background, and
' tb1e to tb20e by PaleGoldenrod. Within each group only the first marked box in numeric order is
' focused. The groups run one after another, so a later Focus call replaces an earlier one, and
' the last group with a marked box ends up holding focus.
Partial Public Class enkel_dubbel_2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler switches its own timer off first, so each enabling of Timer80 gives one focus
    ''' move and not a repeat on every interval; to run it again the timer has to be enabled once
    ''' more.
    ''' </summary>
    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        Timer80.Enabled = False
        ' The first match in the ElseIf chain ends the search, so if tb4 and tb9 are both
        ' LemonChiffon, only tb4 receives focus; if no box in this group matches, the chain does
        ' nothing.
        If tb1.BackColor = Color.LemonChiffon Then
            tb1.Focus()
            'Bewegend mee naarfocus

        ElseIf tb2.BackColor = Color.LemonChiffon Then
            tb2.Focus()

        ElseIf tb3.BackColor = Color.LemonChiffon Then
            tb3.Focus()

        ElseIf tb4.BackColor = Color.LemonChiffon Then
            tb4.Focus()

        ElseIf tb5.BackColor = Color.LemonChiffon Then
            tb5.Focus()

        ElseIf tb6.BackColor = Color.LemonChiffon Then
            tb6.Focus()

        ElseIf tb7.BackColor = Color.LemonChiffon Then
            tb7.Focus()

        ElseIf tb8.BackColor = Color.LemonChiffon Then
            tb8.Focus()

        ElseIf tb9.BackColor = Color.LemonChiffon Then
            tb9.Focus()

        ElseIf tb10.BackColor = Color.LemonChiffon Then
            tb10.Focus()

        ElseIf tb11.BackColor = Color.LemonChiffon Then
            tb11.Focus()
        ElseIf tb12.BackColor = Color.LemonChiffon Then
            tb12.Focus()
        ElseIf tb13.BackColor = Color.LemonChiffon Then
            tb13.Focus()
        ElseIf tb14.BackColor = Color.LemonChiffon Then
            tb14.Focus()
        ElseIf tb15.BackColor = Color.LemonChiffon Then
            tb15.Focus()
        ElseIf tb16.BackColor = Color.LemonChiffon Then
            tb16.Focus()
        ElseIf tb17.BackColor = Color.LemonChiffon Then
            tb17.Focus()
        ElseIf tb18.BackColor = Color.LemonChiffon Then
            tb18.Focus()
        ElseIf tb19.BackColor = Color.LemonChiffon Then
            tb19.Focus()
        ElseIf tb20.BackColor = Color.LemonChiffon Then
            tb20.Focus()
        End If

        ' This chain tests the same LemonChiffon colour as the first one but runs after it, so a
        ' marked d box takes focus from a marked plain box; for example, tb3 and tb5d both
        ' LemonChiffon leave focus on tb5d.
        If tb1d.BackColor = Color.LemonChiffon Then
            tb1d.Focus()
            'Bewegend mee naarfocus

        ElseIf tb2d.BackColor = Color.LemonChiffon Then
            tb2d.Focus()

        ElseIf tb3d.BackColor = Color.LemonChiffon Then
            tb3d.Focus()

        ElseIf tb4d.BackColor = Color.LemonChiffon Then
            tb4d.Focus()

        ElseIf tb5d.BackColor = Color.LemonChiffon Then
            tb5d.Focus()

        ElseIf tb6d.BackColor = Color.LemonChiffon Then
            tb6d.Focus()

        ElseIf tb7d.BackColor = Color.LemonChiffon Then
            tb7d.Focus()

        ElseIf tb8d.BackColor = Color.LemonChiffon Then
            tb8d.Focus()

        ElseIf tb9d.BackColor = Color.LemonChiffon Then
            tb9d.Focus()

        ElseIf tb10d.BackColor = Color.LemonChiffon Then
            tb10d.Focus()

        ElseIf tb11d.BackColor = Color.LemonChiffon Then
            tb11d.Focus()
        ElseIf tb12d.BackColor = Color.LemonChiffon Then
            tb12d.Focus()
        ElseIf tb13d.BackColor = Color.LemonChiffon Then
            tb13d.Focus()
        ElseIf tb14d.BackColor = Color.LemonChiffon Then
            tb14d.Focus()
        ElseIf tb15d.BackColor = Color.LemonChiffon Then
            tb15d.Focus()
        ElseIf tb16d.BackColor = Color.LemonChiffon Then
            tb16d.Focus()
        ElseIf tb17d.BackColor = Color.LemonChiffon Then
            tb17d.Focus()
        ElseIf tb18d.BackColor = Color.LemonChiffon Then
            tb18d.Focus()
        ElseIf tb19d.BackColor = Color.LemonChiffon Then
            tb19d.Focus()
        ElseIf tb20d.BackColor = Color.LemonChiffon Then
            ' If no d box matches, focus stays wherever the first chain put it.
            tb20d.Focus()
        End If


        ' The e group is keyed on PaleGoldenrod, not LemonChiffon, so a LemonChiffon e box is not
        ' picked up here; since this chain runs last, a match here overrides both earlier groups.
        If tb1e.BackColor = Color.PaleGoldenrod Then
            tb1e.Focus()
            'Bewegend mee naarfocus

        ElseIf tb2e.BackColor = Color.PaleGoldenrod Then
            tb2e.Focus()

        ElseIf tb3e.BackColor = Color.PaleGoldenrod Then
            tb3e.Focus()

        ElseIf tb4e.BackColor = Color.PaleGoldenrod Then
            tb4e.Focus()

        ElseIf tb5e.BackColor = Color.PaleGoldenrod Then
            tb5e.Focus()

        ElseIf tb6e.BackColor = Color.PaleGoldenrod Then
            tb6e.Focus()

        ElseIf tb7e.BackColor = Color.PaleGoldenrod Then
            tb7e.Focus()

        ElseIf tb8e.BackColor = Color.PaleGoldenrod Then
            tb8e.Focus()

        ElseIf tb9e.BackColor = Color.PaleGoldenrod Then
            tb9e.Focus()

        ElseIf tb10e.BackColor = Color.PaleGoldenrod Then
            tb10e.Focus()

        ElseIf tb11e.BackColor = Color.PaleGoldenrod Then
            tb11e.Focus()
        ElseIf tb12e.BackColor = Color.PaleGoldenrod Then
            tb12e.Focus()
        ElseIf tb13e.BackColor = Color.PaleGoldenrod Then
            tb13e.Focus()
        ElseIf tb14e.BackColor = Color.PaleGoldenrod Then
            tb14e.Focus()
        ElseIf tb15e.BackColor = Color.PaleGoldenrod Then
            tb15e.Focus()
        ElseIf tb16e.BackColor = Color.PaleGoldenrod Then
            tb16e.Focus()
        ElseIf tb17e.BackColor = Color.PaleGoldenrod Then
            tb17e.Focus()
        ElseIf tb18e.BackColor = Color.PaleGoldenrod Then
            tb18e.Focus()
        ElseIf tb19e.BackColor = Color.PaleGoldenrod Then
            tb19e.Focus()
        ElseIf tb20e.BackColor = Color.PaleGoldenrod Then
            ' tb20e is the final candidate; when no e box is PaleGoldenrod, focus stays where the
            ' first two chains left it.
            tb20e.Focus()
        End If

    End Sub

End Class
