' Moves keyboard focus to a highlighted word box after a timer delay. The boxes sit in three rows
' of ten (plain, "a" and "b" suffixes), and the marker is a LightYellow or LightSkyBlue
' background. Every matching check calls Focus in turn, so the box focused last wins. The
' LightSkyBlue checks run after the LightYellow ones and so take precedence over them.
Partial Public Class dictee_dwergmuts
    Inherits System.Windows.Forms.Form

    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        ' Turning the timer off first makes each Tick a single pass; otherwise it would keep
        ' firing every interval and pull focus back from wherever the user moved it.
        Timer80.Enabled = False
        ' In an ElseIf chain only the lowest-numbered LightYellow box in the plain row gets Focus;
        ' the later rows can still override it.
        If woord1.BackColor = Color.LightYellow Then : woord1.Focus()
        ElseIf woord2.BackColor = Color.LightYellow Then : woord2.Focus()
        ElseIf woord3.BackColor = Color.LightYellow Then : woord3.Focus()
        ElseIf woord4.BackColor = Color.LightYellow Then : woord4.Focus()
        ElseIf woord5.BackColor = Color.LightYellow Then : woord5.Focus()
        ElseIf woord6.BackColor = Color.LightYellow Then : woord6.Focus()
        ElseIf woord7.BackColor = Color.LightYellow Then : woord7.Focus()
        ElseIf woord8.BackColor = Color.LightYellow Then : woord8.Focus()
        ElseIf woord9.BackColor = Color.LightYellow Then : woord9.Focus()
        ElseIf woord10.BackColor = Color.LightYellow Then : woord10.Focus()
        End If
        ' Runs even if the plain row matched, so a LightYellow "a" box replaces that focus; e.g.
        ' woord3 and woord2a both yellow end on woord2a.
        If woord1a.BackColor = Color.LightYellow Then : woord1a.Focus()
        ElseIf woord2a.BackColor = Color.LightYellow Then : woord2a.Focus()
        ElseIf woord3a.BackColor = Color.LightYellow Then : woord3a.Focus()
        ElseIf woord4a.BackColor = Color.LightYellow Then : woord4a.Focus()
        ElseIf woord5a.BackColor = Color.LightYellow Then : woord5a.Focus()
        ElseIf woord6a.BackColor = Color.LightYellow Then : woord6a.Focus()
        ElseIf woord7a.BackColor = Color.LightYellow Then : woord7a.Focus()
        ElseIf woord8a.BackColor = Color.LightYellow Then : woord8a.Focus()
        ElseIf woord9a.BackColor = Color.LightYellow Then : woord9a.Focus()
        ElseIf woord10a.BackColor = Color.LightYellow Then : woord10a.Focus()
        End If
        ' The "b" row uses separate If blocks instead of a chain, so each yellow "b" box is
        ' focused in turn and the highest-numbered one wins; e.g. woord4b and woord7b yellow end
        ' on woord7b.
        If woord1b.BackColor = Color.LightYellow Then : woord1b.Focus()
        End If
        If woord2b.BackColor = Color.LightYellow Then : woord2b.Focus()
        End If
        If woord3b.BackColor = Color.LightYellow Then : woord3b.Focus()
        End If
        If woord4b.BackColor = Color.LightYellow Then : woord4b.Focus()
        End If
        If woord5b.BackColor = Color.LightYellow Then : woord5b.Focus()
        End If
        If woord6b.BackColor = Color.LightYellow Then : woord6b.Focus()
        End If
        If woord7b.BackColor = Color.LightYellow Then : woord7b.Focus()
        End If
        If woord8b.BackColor = Color.LightYellow Then : woord8b.Focus()
        End If
        If woord9b.BackColor = Color.LightYellow Then : woord9b.Focus()
        End If
        If woord10b.BackColor = Color.LightYellow Then : woord10b.Focus()
        End If
        ' The LightSkyBlue checks follow all LightYellow checks, so any sky-blue box found here
        ' takes focus from a yellow one set above.
        If woord1.BackColor = Color.LightSkyBlue Then : woord1.Focus()
        ElseIf woord2.BackColor = Color.LightSkyBlue Then : woord2.Focus()
        ElseIf woord3.BackColor = Color.LightSkyBlue Then : woord3.Focus()
        ElseIf woord4.BackColor = Color.LightSkyBlue Then : woord4.Focus()
        ElseIf woord5.BackColor = Color.LightSkyBlue Then : woord5.Focus()
        ElseIf woord6.BackColor = Color.LightSkyBlue Then : woord6.Focus()
        ElseIf woord7.BackColor = Color.LightSkyBlue Then : woord7.Focus()
        ElseIf woord8.BackColor = Color.LightSkyBlue Then : woord8.Focus()
        ElseIf woord9.BackColor = Color.LightSkyBlue Then : woord9.Focus()
        ElseIf woord10.BackColor = Color.LightSkyBlue Then : woord10.Focus()
        End If
        ' A sky-blue "a" box overrides a sky-blue plain box, because this chain runs after the
        ' plain-row chain.
        If woord1a.BackColor = Color.LightSkyBlue Then : woord1a.Focus()
        ElseIf woord2a.BackColor = Color.LightSkyBlue Then : woord2a.Focus()
        ElseIf woord3a.BackColor = Color.LightSkyBlue Then : woord3a.Focus()
        ElseIf woord4a.BackColor = Color.LightSkyBlue Then : woord4a.Focus()
        ElseIf woord5a.BackColor = Color.LightSkyBlue Then : woord5a.Focus()
        ElseIf woord6a.BackColor = Color.LightSkyBlue Then : woord6a.Focus()
        ElseIf woord7a.BackColor = Color.LightSkyBlue Then : woord7a.Focus()
        ElseIf woord8a.BackColor = Color.LightSkyBlue Then : woord8a.Focus()
        ElseIf woord9a.BackColor = Color.LightSkyBlue Then : woord9a.Focus()
        ElseIf woord10a.BackColor = Color.LightSkyBlue Then : woord10a.Focus()
        End If
        ' Last step, so a sky-blue "b" box gives the final focus; within this chain the lowest
        ' number wins, unlike the yellow "b" checks.
        If woord1b.BackColor = Color.LightSkyBlue Then : woord1b.Focus()
        ElseIf woord2b.BackColor = Color.LightSkyBlue Then : woord2b.Focus()
        ElseIf woord3b.BackColor = Color.LightSkyBlue Then : woord3b.Focus()
        ElseIf woord4b.BackColor = Color.LightSkyBlue Then : woord4b.Focus()
        ElseIf woord5b.BackColor = Color.LightSkyBlue Then : woord5b.Focus()
        ElseIf woord6b.BackColor = Color.LightSkyBlue Then : woord6b.Focus()
        ElseIf woord7b.BackColor = Color.LightSkyBlue Then : woord7b.Focus()
        ElseIf woord8b.BackColor = Color.LightSkyBlue Then : woord8b.Focus()
        ElseIf woord9b.BackColor = Color.LightSkyBlue Then : woord9b.Focus()
        ElseIf woord10b.BackColor = Color.LightSkyBlue Then : woord10b.Focus()
        End If
    End Sub
End Class
