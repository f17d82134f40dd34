' A one-shot timer tick moves keyboard focus to whichever control is highlighted by its background
' colour, checking four colour groups in a fixed order.
Partial Public Class pv_tt_herhaling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the four If chains can call Focus, and a later call takes focus from an earlier one,
    ''' so LightSkyBlue tb boxes beat LightSkyBlue stam1a/uitgang1a/pv1a, which beat PaleGoldenrod
    ''' tb boxes, which beat LightYellow ones; within one chain the first match wins, e.g. tb2 over
    ''' tb7.
    ''' </summary>
    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick
        ' Disabling first makes this handler run once per enable, so whatever enables Timer80 must
        ' enable it again for another focus move.
        Timer80.Enabled = False
        ' If no checked control carries any of these colours, focus stays where it was.
        If stam1a.BackColor = Color.LightYellow Then
            stam1a.Focus()
        ElseIf uitgang1a.BackColor = Color.LightYellow Then
            uitgang1a.Focus()
        ElseIf pv1a.BackColor = Color.LightYellow Then
            pv1a.Focus()
        End If
        If tb1.BackColor = Color.PaleGoldenrod Then
            tb1.Focus()
        ElseIf tb2.BackColor = Color.PaleGoldenrod Then
            tb2.Focus()
        ElseIf tb3.BackColor = Color.PaleGoldenrod Then
            tb3.Focus()
        ElseIf tb4.BackColor = Color.PaleGoldenrod Then
            tb4.Focus()
        ElseIf tb5.BackColor = Color.PaleGoldenrod Then
            tb5.Focus()
        ElseIf tb6.BackColor = Color.PaleGoldenrod Then
            tb6.Focus()
        ElseIf tb7.BackColor = Color.PaleGoldenrod Then
            tb7.Focus()
        ElseIf tb8.BackColor = Color.PaleGoldenrod Then
            tb8.Focus()
        ElseIf tb9.BackColor = Color.PaleGoldenrod Then
            tb9.Focus()
        ElseIf tb10.BackColor = Color.PaleGoldenrod Then
            tb10.Focus()
        End If
        If stam1a.BackColor = Color.LightSkyBlue Then
            stam1a.Focus()
        ElseIf uitgang1a.BackColor = Color.LightSkyBlue Then
            uitgang1a.Focus()
        ElseIf pv1a.BackColor = Color.LightSkyBlue Then
            pv1a.Focus()
        End If
        If tb1.BackColor = Color.LightSkyBlue Then
            tb1.Focus()
        ElseIf tb2.BackColor = Color.LightSkyBlue Then
            tb2.Focus()
        ElseIf tb3.BackColor = Color.LightSkyBlue Then
            tb3.Focus()
        ElseIf tb4.BackColor = Color.LightSkyBlue Then
            tb4.Focus()
        ElseIf tb5.BackColor = Color.LightSkyBlue Then
            tb5.Focus()
        ElseIf tb6.BackColor = Color.LightSkyBlue Then
            tb6.Focus()
        ElseIf tb7.BackColor = Color.LightSkyBlue Then
            tb7.Focus()
        ElseIf tb8.BackColor = Color.LightSkyBlue Then
            tb8.Focus()
        ElseIf tb9.BackColor = Color.LightSkyBlue Then
            tb9.Focus()
        ElseIf tb10.BackColor = Color.LightSkyBlue Then
            tb10.Focus()
        End If
    End Sub
End Class
