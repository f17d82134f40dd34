' Plays a worked addition demo one step per timer tick, using the text of lbTel5 as the step
' counter. Each tick matches the current code, advances it to the next one and fills one answer
' cell, so the cells show 6 + 1 = 7 and then 11 + 6 = 17. Step 509 clears the cells and switches
' the hint buttons. Step 511 hides the hints and shows the help controls.
Partial Public Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' Text that matches no branch falls through, so the tick changes nothing. This includes
        ' "1", left after the final step, and stays so until lbTel5 is set to "500" again.
        If lbTel5.Text = "500" Then
            lbTel5.Text = "502"
            'start van de opgave :
            btHier.Visible = True
            btHier1.Visible = True
            raad0.Visible = True
            raad0b.Visible = True
            raad0.Text = "Klik           om te zien hoe het moet."
            raad0b.Text = "Als je al weet hoe het moet, klik dan         ."
            term3a1.Text = "6"
            ' goedx is made visible again on every step.
            goedx.Visible = True
        ElseIf lbTel5.Text = "502" Then
            lbTel5.Text = "503"
            term3a2.Text = "1"
            goedx.Visible = True
        ElseIf lbTel5.Text = "503" Then
            lbTel5.Text = "504"
            som3a1.Text = "7"
            goedx.Visible = True
        ElseIf lbTel5.Text = "504" Then
            lbTel5.Text = "505"
            termT3a1.Text = "1"
            goedx.Visible = True
        ElseIf lbTel5.Text = "505" Then
            lbTel5.Text = "506"
            termE3a1.Text = "1"
            goedx.Visible = True
        ElseIf lbTel5.Text = "506" Then
            lbTel5.Text = "507"
            termE3a2.Text = "6"
            goedx.Visible = True
        ElseIf lbTel5.Text = "507" Then
            lbTel5.Text = "508"
            somT3a1.Text = "1"
            goedx.Visible = True
        ElseIf lbTel5.Text = "508" Then
            lbTel5.Text = "509"
            somE3a1.Text = "7"
            ' v1 gets the result that the tens and units cells spell out together.
            v1.Text = "17"
            goedx.Visible = True
        ElseIf lbTel5.Text = "509" Then  'einde van de opgave met klik op Klik
            ' The first term gets "?" and every other cell is emptied, ready for the pupil's own
            ' attempt.
            lbTel5.Text = "510"
            term3a1.Text = "?"
            termT3a1.Text = ""
            termE3a1.Text = ""
            term3a2.Text = ""
            termT3a2.Text = ""
            termE3a2.Text = ""
            som3a1.Text = ""
            somT3a1.Text = ""
            somE3a1.Text = ""
            btHier.Visible = False
            btHier1.Visible = False
            btHier2.Visible = True
            raad0b.Visible = True
            raad0.Text = "Nu mag je het zelf doen.  Wacht even !"
            raad0b.Text = "Als je het nog eens wil zien, klik dan         ."
        ElseIf lbTel5.Text = "510" Then
            ' This is an empty step, which holds the "wait" message for one more tick.
            lbTel5.Text = "511"
        ElseIf lbTel5.Text = "511" Then
            ' Setting "1" takes the counter out of this chain and ends the demo.
            lbTel5.Text = "1"
            'einde van de opgave met klik op het rondje
            btHier.Visible = False
            btHier1.Visible = False
            btHier2.Visible = False
            raad0.Visible = False
            raad0b.Visible = False
            info1.Visible = True
            hulp1.Visible = True
            hulp2.Visible = True
            hulp3.Visible = True
            hulp4.Visible = True
            v1.Text = ""
        End If
    End Sub
End Class
