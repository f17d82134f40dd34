' Eight menu handlers each write "1+" into the lbTel label whose number matches the menu item and
' "0" into the other seven, so after any of them exactly one of the eight labels shows "1+". The
' handlers share no state besides these labels and can run in any order; each overwrites all
' eight, so only the last click decides the display. A stop menu item and a stop button both end
' the program at once.
Partial Public Class delen_tot_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All eight labels are set each time, not just the new one, because the label holding "1+"
    ''' from an earlier click is not tracked; for example, after mn3 then mn1, lbTel3 goes back to
    ''' "0".
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"

    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"

    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"

    End Sub

    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"

    End Sub

    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
        lbTel7.Text = "0"
        lbTel8.Text = "0"

    End Sub

    Private Sub mn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn7.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "1+"
        lbTel8.Text = "0"

    End Sub

    Private Sub mn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn8.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "1+"

    End Sub

    ''' <summary>
    ''' End terminates the whole application immediately instead of closing just this form; btStop
    ''' below does the same, so both controls behave identically.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub
End Class
