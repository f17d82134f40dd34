' Menu handlers that keep nine labels in a one-hot state: each of the items mn1 to mn9 writes "1+"
' into the label with the same number and "0" into the other eight, so after any of these clicks
' exactly one label reads "1+". The handlers share no state beyond the label texts, and because
' every one of them rewrites all nine labels, the display depends only on the last item clicked,
' not on earlier ones. Two further handlers, one on a menu item and one on a button, end the
' program.
Imports System.Data.SqlServerCe


Partial Public Class TE_min_TE_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of these handlers assigns all nine labels rather than only the one that changes, so the
    ''' previous "1+" is cleared without tracking which label held it; for example clicking mn1
    ''' after mn6 turns lbTel6 back to "0" while lbTel1 becomes "1+".
    ''' </summary>
    Private Sub mn1_Click(sender As System.Object, e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"


        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"


        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"

    End Sub

    Private Sub mn2_Click(sender As System.Object, e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"


        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"


        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"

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
        lbTel9.Text = "0"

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
        lbTel9.Text = "0"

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
        lbTel9.Text = "0"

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
        lbTel9.Text = "0"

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
        lbTel9.Text = "0"

    End Sub

    Private Sub mn8_Click(sender As System.Object, e As System.EventArgs) Handles mn8.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"


        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"


        lbTel7.Text = "0"
        lbTel8.Text = "1+"
        lbTel9.Text = "0"

    End Sub

    Private Sub mn9_Click(sender As System.Object, e As System.EventArgs) Handles mn9.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"


        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"


        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "1+"

    End Sub

    ''' <summary>
    ''' End terminates the program immediately, so pending Finally blocks elsewhere do not run.
    ''' </summary>
    Private Sub mnStop_Click(sender As System.Object, e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' Stops the program the same way as the menu item above, giving a second control for it.
    ''' </summary>
    Private Sub btStop_Click(sender As System.Object, e As System.EventArgs) Handles btStop.Click
        End
    End Sub


End Class
