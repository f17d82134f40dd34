' Declares three answer text boxes and a timer whose tick handler runs once, then moves keyboard
' focus to whichever input is marked by its background colour.
Partial Public Class maaltafels_4_5_6
    Inherits System.Windows.Forms.Form

    Friend WithEvents T1 As System.Windows.Forms.TextBox
    Friend WithEvents T3 As System.Windows.Forms.TextBox
    Friend WithEvents T4 As System.Windows.Forms.TextBox
    Friend WithEvents Timer80 As System.Windows.Forms.Timer

    Private Sub Timer80_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer80.Tick

        ' Stopping the timer first means each start gives one tick, so focus moves only once.
        Timer80.Enabled = False

        ' Branch order sets priority: only the first yellow control gets focus (Gold for teken),
        ' e.g. if fac4 and T1 are both yellow, fac4 wins.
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


        ' This second chain always runs after the first, so a LightSkyBlue control takes focus
        ' last and overrides any yellow one; only fac3 and fac5 also have their text cleared.
        If fac3.BackColor = Color.LightSkyBlue Then
            fac3.Focus()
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
