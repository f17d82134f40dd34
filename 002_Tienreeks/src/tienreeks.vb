Partial Public Class tienreeks
    Inherits System.Windows.Forms.Form

    '== Event Handlers ========================================================
    Private Sub mn1_Click(sender As System.Object, e As System.EventArgs) Handles mn1.Click
        ' Each menu handler writes all eight counters, not just its own, so the "1+" left by any
        ' earlier choice is cleared. Afterwards exactly one counter reads "1+" and the other seven
        ' read "0". These are label texts, so code reading them back must allow for the
        ' non-numeric "1+".
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    ''' <summary>
    ''' This follows the same pattern as mn1 with the mark on lbTel2. Dropping any of the "0"
    ''' assignments would leave an earlier mark standing.
    ''' </summary>
    Private Sub mn2_Click(sender As System.Object, e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    Private Sub mn3_Click(sender As System.Object, e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    Private Sub mn4_Click(sender As System.Object, e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    Private Sub mn5_Click(sender As System.Object, e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    Private Sub mn6_Click(sender As System.Object, e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    Private Sub mn7_Click(sender As System.Object, e As System.EventArgs) Handles mn7.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "1+"
        lbTel8.Text = "0"
    End Sub

    ''' <summary>
    ''' The last counter uses the same rule. Adding a ninth counter means adding its "0" to every
    ''' handler as well.
    ''' </summary>
    Private Sub mn8_Click(sender As System.Object, e As System.EventArgs) Handles mn8.Click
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
    ''' End stops the process at once, so FormClosing and FormClosed are not raised and Dispose is
    ''' not called. No shutdown step may rely on them.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' This is the same immediate exit as the stop menu item. If one of them gains cleanup work,
    ''' both need it.
    ''' </summary>
    Private Sub btStop_Click_1(sender As System.Object, e As System.EventArgs) Handles btStop.Click
        End
    End Sub

End Class
