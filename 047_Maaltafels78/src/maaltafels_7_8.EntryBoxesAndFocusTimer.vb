' A one-shot timer moves keyboard focus to an entry box picked by its background colour. Each tick
' scans the boxes in a fixed order twice: first for a highlighted box, then for a LightSkyBlue
' one. When both scans find a box, the later match keeps focus.
Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer80 As System.Windows.Forms.Timer
    Friend WithEvents T4 As System.Windows.Forms.TextBox
    Friend WithEvents T3 As System.Windows.Forms.TextBox
    Friend WithEvents T1 As System.Windows.Forms.TextBox
    Friend WithEvents fac4 As System.Windows.Forms.TextBox
    Friend WithEvents fac3 As System.Windows.Forms.TextBox
    Friend WithEvents groep As System.Windows.Forms.TextBox
    Friend WithEvents teken As System.Windows.Forms.TextBox
    Friend WithEvents T2 As System.Windows.Forms.TextBox
    Friend WithEvents fac5 As System.Windows.Forms.TextBox

    Private Sub Timer80_Tick(sender As Object, e As EventArgs) Handles Timer80.Tick
        ' Disabling first makes each start cause one focus move, not a repeat every interval.
        Timer80.Enabled = False
        ' Only the first match in this order gets focus.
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
        ' This chain runs even after a first-chain match, so a LightSkyBlue box wins: fac3
        ' LightYellow plus T1 LightSkyBlue ends with focus on T1.
        If fac3.BackColor = Color.LightSkyBlue Then
            fac3.Focus()
            ' Only fac3 and fac5 are also emptied on this path.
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
