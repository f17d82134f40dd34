' Moves keyboard focus to a highlighted word box once Timer80 fires. The handler runs once per
' enabling of the timer. It scans the thirty boxes woord11 through woord56, first for a
' light-yellow background and then for a light-sky-blue one, and calls Focus on each match. Each
' later Focus replaces the earlier one, so the box that keeps focus is the last match: any
' sky-blue box beats every yellow box. This code only reads the colours and never changes them.
Imports System.Data.SqlServerCe
Partial Public Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        ' Disabling first makes the timer one-shot. Without it the scan would repeat every
        ' interval and keep pulling focus back to the highlighted box while the user types
        ' elsewhere.
        Timer80.Enabled = False
        ' The yellow pass goes in the order 11-16, 21-26, 31-36, 41-46, 51-56 with no exit after a
        ' match. Several yellow boxes all receive Focus in turn and only the last keeps it; for
        ' example, yellow woord13 and woord42 leave focus on woord42. Color equality matches only
        ' a colour assigned as the named Color.LightYellow. The same ARGB value built with
        ' Color.FromArgb compares unequal and is skipped.
        If woord11.BackColor = Color.LightYellow Then
            woord11.Focus()
        End If
        If woord12.BackColor = Color.LightYellow Then
            woord12.Focus()
        End If
        If woord13.BackColor = Color.LightYellow Then
            woord13.Focus()
        End If
        If woord14.BackColor = Color.LightYellow Then
            woord14.Focus()
        End If
        If woord15.BackColor = Color.LightYellow Then
            woord15.Focus()
        End If
        If woord16.BackColor = Color.LightYellow Then
            woord16.Focus()
        End If
        If woord21.BackColor = Color.LightYellow Then
            woord21.Focus()
        End If
        If woord22.BackColor = Color.LightYellow Then
            woord22.Focus()
        End If
        If woord23.BackColor = Color.LightYellow Then
            woord23.Focus()
        End If
        If woord24.BackColor = Color.LightYellow Then
            woord24.Focus()
        End If
        If woord25.BackColor = Color.LightYellow Then
            woord25.Focus()
        End If
        If woord26.BackColor = Color.LightYellow Then
            woord26.Focus()
        End If
        ' Middle row of the yellow pass. A yellow box here outranks yellow boxes in rows one and
        ' two but loses to any yellow box in rows four and five.
        If woord31.BackColor = Color.LightYellow Then
            woord31.Focus()
        End If
        If woord32.BackColor = Color.LightYellow Then
            woord32.Focus()
        End If
        If woord33.BackColor = Color.LightYellow Then
            woord33.Focus()
        End If
        If woord34.BackColor = Color.LightYellow Then
            woord34.Focus()
        End If
        If woord35.BackColor = Color.LightYellow Then
            woord35.Focus()
        End If
        If woord36.BackColor = Color.LightYellow Then
            woord36.Focus()
        End If
        If woord41.BackColor = Color.LightYellow Then
            woord41.Focus()
        End If
        If woord42.BackColor = Color.LightYellow Then
            woord42.Focus()
        End If
        If woord43.BackColor = Color.LightYellow Then
            woord43.Focus()
        End If
        If woord44.BackColor = Color.LightYellow Then
            woord44.Focus()
        End If
        If woord45.BackColor = Color.LightYellow Then
            woord45.Focus()
        End If
        If woord46.BackColor = Color.LightYellow Then
            woord46.Focus()
        End If
        ' Last row of the yellow pass. A yellow box here outranks yellow boxes in the rows above
        ' it, but not any sky-blue box, since the second pass runs afterwards.
        If woord51.BackColor = Color.LightYellow Then
            woord51.Focus()
        End If
        If woord52.BackColor = Color.LightYellow Then
            woord52.Focus()
        End If
        If woord53.BackColor = Color.LightYellow Then
            woord53.Focus()
        End If
        If woord54.BackColor = Color.LightYellow Then
            woord54.Focus()
        End If
        If woord55.BackColor = Color.LightYellow Then
            woord55.Focus()
        End If
        If woord56.BackColor = Color.LightYellow Then
            woord56.Focus()
        End If

        ' The sky-blue pass runs after the yellow pass, so a single sky-blue match overrides the
        ' yellow result. Yellow woord56 plus sky-blue woord11 ends with focus on woord11. If no
        ' box has either colour, focus stays wherever it was before the tick.
        If woord11.BackColor = Color.LightSkyBlue Then
            woord11.Focus()
        End If
        If woord12.BackColor = Color.LightSkyBlue Then
            woord12.Focus()
        End If
        If woord13.BackColor = Color.LightSkyBlue Then
            woord13.Focus()
        End If
        If woord14.BackColor = Color.LightSkyBlue Then
            woord14.Focus()
        End If
        If woord15.BackColor = Color.LightSkyBlue Then
            woord15.Focus()
        End If
        If woord16.BackColor = Color.LightSkyBlue Then
            woord16.Focus()
        End If
        If woord21.BackColor = Color.LightSkyBlue Then
            woord21.Focus()
        End If
        If woord22.BackColor = Color.LightSkyBlue Then
            woord22.Focus()
        End If
        If woord23.BackColor = Color.LightSkyBlue Then
            woord23.Focus()
        End If
        If woord24.BackColor = Color.LightSkyBlue Then
            woord24.Focus()
        End If
        If woord25.BackColor = Color.LightSkyBlue Then
            woord25.Focus()
        End If
        If woord26.BackColor = Color.LightSkyBlue Then
            woord26.Focus()
        End If
        ' Sky-blue boxes use the same row-by-row order, so a sky-blue woord31 takes focus from a
        ' sky-blue woord26 found earlier in this pass.
        If woord31.BackColor = Color.LightSkyBlue Then
            woord31.Focus()
        End If
        If woord32.BackColor = Color.LightSkyBlue Then
            woord32.Focus()
        End If
        If woord33.BackColor = Color.LightSkyBlue Then
            woord33.Focus()
        End If
        If woord34.BackColor = Color.LightSkyBlue Then
            woord34.Focus()
        End If
        If woord35.BackColor = Color.LightSkyBlue Then
            woord35.Focus()
        End If
        If woord36.BackColor = Color.LightSkyBlue Then
            woord36.Focus()
        End If
        If woord41.BackColor = Color.LightSkyBlue Then
            woord41.Focus()
        End If
        If woord42.BackColor = Color.LightSkyBlue Then
            woord42.Focus()
        End If
        If woord43.BackColor = Color.LightSkyBlue Then
            woord43.Focus()
        End If
        If woord44.BackColor = Color.LightSkyBlue Then
            woord44.Focus()
        End If
        If woord45.BackColor = Color.LightSkyBlue Then
            woord45.Focus()
        End If
        If woord46.BackColor = Color.LightSkyBlue Then
            woord46.Focus()
        End If
        If woord51.BackColor = Color.LightSkyBlue Then
            woord51.Focus()
        End If
        If woord52.BackColor = Color.LightSkyBlue Then
            woord52.Focus()
        End If
        If woord53.BackColor = Color.LightSkyBlue Then
            woord53.Focus()
        End If
        If woord54.BackColor = Color.LightSkyBlue Then
            woord54.Focus()
        End If
        If woord55.BackColor = Color.LightSkyBlue Then
            woord55.Focus()
        End If
        ' This is the last check in the handler, so a sky-blue woord56 ends up with focus whatever
        ' colour any other box has.
        If woord56.BackColor = Color.LightSkyBlue Then
            woord56.Focus()
        End If

    End Sub


End Class
