' Responds to menu clicks on the form: each of seven menu items writes "1+" into the label with
' the same number and "0" into the other six, so only one label is marked after any click. The
' labels hold no other state, so whichever item was clicked last decides the display. A stop menu
' item and a stop button both end the program.
Partial Public Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each numbered handler below repeats this pattern for its own label. Adding or removing a
    ''' label means editing every handler, or two labels could show "1+" at once.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"

    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click

        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"

    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click

        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"

    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click

        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"

    End Sub

    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click

        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
        lbTel7.Text = "0"

    End Sub

    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click

        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
        lbTel7.Text = "0"

    End Sub

    Private Sub mn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn7.Click

        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "1+"

    End Sub

    ''' <summary>
    ''' End stops the whole program at once, so form closing events do not run and any code placed
    ''' in them is skipped.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' Behaves exactly like the stop menu item.
    ''' </summary>
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

End Class
