' Puts keyboard focus on one entry box, picked by its background colour, each time Timer80 ticks.
' A first chain looks for LightYellow (Gold for teken) in a fixed order. A second chain then looks
' for LightSkyBlue and can take focus away from the first result.
Partial Public Class maaltafels_1_2_9
    Inherits System.Windows.Forms.Form

    Friend WithEvents groep As System.Windows.Forms.TextBox
    Friend WithEvents teken As System.Windows.Forms.TextBox
    Friend WithEvents T2 As System.Windows.Forms.TextBox
    Friend WithEvents fac5 As System.Windows.Forms.TextBox

    Private Sub Timer80_Tick(sender As Object, e As EventArgs) Handles Timer80.Tick
        ' The timer switches itself off here, so each enabling gives exactly one tick.
        Timer80.Enabled = False

        ' Only the first matching box in this order gets focus.
        If fac3.BackColor = Color.LightYellow Then
            fac3.Focus()
        ElseIf fac4.BackColor = Color.LightYellow Then
            fac4.Focus()
        ElseIf fac5.BackColor = Color.LightYellow Then
            fac5.Focus()
        ElseIf T1.BackColor = Color.LightYellow Then
            T1.Focus()
        ElseIf T2.BackColor = Color.LightYellow Then
            T2.Focus()
        ElseIf teken.BackColor = Color.Gold Then
            teken.Focus()
        ElseIf groep.BackColor = Color.LightYellow Then
            groep.Focus()
        ElseIf T3.BackColor = Color.LightYellow Then
            T3.Focus()
        ElseIf T4.BackColor = Color.LightYellow Then
            T4.Focus()

        End If

        ' This chain runs after the first one in every tick. For example, if fac3 is LightYellow
        ' and fac4 is LightSkyBlue, focus ends in fac4.
        If fac3.BackColor = Color.LightSkyBlue Then
            fac3.Focus()
            ' Only fac3 and fac5 are also emptied when they get focus.
            fac3.Text = ""
        ElseIf fac4.BackColor = Color.LightSkyBlue Then
            fac4.Focus()
        ElseIf fac5.BackColor = Color.LightSkyBlue Then
            fac5.Focus()
            fac5.Text = ""
        ElseIf T1.BackColor = Color.LightSkyBlue Then
            T1.Focus()
        ElseIf T2.BackColor = Color.LightSkyBlue Then
            T2.Focus()
        ElseIf teken.BackColor = Color.LightSkyBlue Then
            teken.Focus()
        ElseIf groep.BackColor = Color.LightSkyBlue Then
            groep.Focus()
        ElseIf T3.BackColor = Color.LightSkyBlue Then
            T3.Focus()
        ElseIf T4.BackColor = Color.LightSkyBlue Then
            T4.Focus()
        End If
    End Sub
End Class
