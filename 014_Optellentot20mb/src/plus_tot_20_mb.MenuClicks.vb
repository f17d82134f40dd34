' Six labels, lbTel1 to lbTel6, act as a one-of-six marker that menu clicks set by writing "1+"
' into one label and "0" into the rest. mn7_Click also switches which panels are visible and
' clears every marker. Both mnStop and btStop end the program.
Imports System.Data.SqlServerCe


Partial Public Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of mn1 to mn6 writes "1+" into its own label and "0" into the other five, so after any
    ''' of them exactly one label reads "1+"; for example, mn3 marks only lbTel3.
    ''' </summary>
    Private Sub mn1_Click(sender As System.Object, e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"

    End Sub

    Private Sub mn2_Click(sender As System.Object, e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"

    End Sub

    Private Sub mn3_Click(sender As System.Object, e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"

    End Sub

    Private Sub mn4_Click(sender As System.Object, e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"

    End Sub

    Private Sub mn5_Click(sender As System.Object, e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"

    End Sub

    Private Sub mn6_Click(sender As System.Object, e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"

    End Sub

    ''' <summary>
    ''' Shows Panel03 with Panel3a and Panel3b1, hides Panel01, Panel0, Panel3a2 and Panel3a3, then
    ''' sets all six labels to "0" so none is marked.
    ''' </summary>
    Private Sub mn7_Click(sender As System.Object, e As System.EventArgs)
        Panel01.Visible = False
        Panel0.Visible = False
        Panel03.Visible = True
        Panel3a.Visible = True
        Panel3b1.Visible = True
        Panel3a2.Visible = False
        Panel3a3.Visible = False

        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"

    End Sub

    ''' <summary>
    ''' End stops the whole process at once rather than just closing this form.
    ''' </summary>
    Private Sub mnStop_Click(sender As System.Object, e As System.EventArgs) Handles mnStop.Click
        End

    End Sub


    Private Sub btStop_Click(sender As System.Object, e As System.EventArgs) Handles btStop.Click
        End

    End Sub

End Class
