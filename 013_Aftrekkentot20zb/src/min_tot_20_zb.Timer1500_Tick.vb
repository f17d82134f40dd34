' Runs a worked subtraction example one step per tick of Timer1500, using the text of lbTel6 as a
' step counter from "500" to "511". On each tick the current text picks one branch, and that
' branch writes the next value. Digits of 17 − 5 = 12 appear one at a time, then the fields are
' cleared for the user's own attempt. The last step sets the counter to "1" and shows the info1
' and hulp controls.
Partial Public Class min_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The ElseIf chain lets only one branch run per tick, and any counter text outside "500" to
    ''' "511" changes nothing.
    ''' </summary>
    Private Sub Timer1500_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1500.Tick
        If lbTel6.Text = "500" Then
            lbTel6.Text = "502"
            btHier.Visible = True
            btHier1.Visible = True
            ' From "500" to "508", each tick fills one digit: first the ones column 7 − 5 = 2,
            ' then the full numbers 17 and 5 and the answer 1 and 2, with "12" put in v1.
            aftrektal1b.text = "7"
            raad0.Visible = True
            raad0b.Visible = True
            raad0.text = "Klik         om te zien hoe het moet."
            raad0b.text = "Als je al weet hoe het moet, klik dan          ."
            goedx.Visible = True
        ElseIf lbTel6.Text = "502" Then
            lbTel6.Text = "503"
            aftrekker1b.text = "5"
            goedx.Visible = True
        ElseIf lbTel6.Text = "503" Then
            lbTel6.Text = "504"
            verschil1b.text = "2"
            goedx.Visible = True
        ElseIf lbTel6.Text = "504" Then
            lbTel6.Text = "505"
            aftrektalT2b.text = "1"
            goedx.Visible = True
        ElseIf lbTel6.Text = "505" Then
            lbTel6.Text = "506"
            aftrektalE2b.text = "7"
            goedx.Visible = True
        ElseIf lbTel6.Text = "506" Then
            lbTel6.Text = "507"
            aftrekkerE2b.text = "5"
            goedx.Visible = True
        ElseIf lbTel6.Text = "507" Then
            lbTel6.Text = "508"
            verschilT2b.text = "1"
            goedx.Visible = True

        ElseIf lbTel6.Text = "508" Then
            lbTel6.Text = "509"
            verschilE2b.text = "2"
            v1.Text = "12"
            goedx.Visible = True

        ElseIf lbTel6.Text = "509" Then
            lbTel6.Text = "510"

            ' Putting "?" back and emptying every digit field resets the example so the user can
            ' answer it.
            aftrektal1b.text = "?"
            aftrektalT2b.text = ""
            aftrektalE2b.text = ""
            aftrekker1b.text = ""
            aftrekkerT2b.text = ""
            aftrekkerE2b.text = ""
            verschil1b.text = ""
            verschilT2b.text = ""
            verschilE2b.text = ""
            btHier.Visible = False
            btHier1.Visible = False
            btHier2.Visible = True
            raad0b.Visible = True
            raad0.text = "Nu mag je het zelf doen.  Wacht even !"
            raad0b.text = "Als je het nog eens wil zien, klik dan          ."

        ElseIf lbTel6.Text = "510" Then
            ' This step only advances the counter, which adds one tick of wait before the controls
            ' change.
            lbTel6.Text = "511"
        ElseIf lbTel6.Text = "511" Then
            ' Setting "1" leaves the 500 range, so later ticks match no branch unless the counter
            ' is set back into it.
            lbTel6.Text = "1"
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
            v1.text = ""

        End If
    End Sub
End Class
