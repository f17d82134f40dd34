' Handles the form's level menu and its stop controls. Each of the eight numbered menu items marks
' one of the eight labels lbTel1 to lbTel8 with "1+" and sets the other seven to "0", so right
' after any of these clicks exactly one label shows "1+". The stop menu item and the stop button
' both end the whole program at once.
Imports System.Media
Imports System.Data.SqlServerCe
Partial Public Class splitsingen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Item 1 puts "1+" on lbTel1, and the same pattern holds for items 2 to 8, where item n marks
    ''' lbTel n. Every handler writes all eight labels, so a mark left from an earlier choice is
    ''' cleared whatever order the items are clicked in.
    ''' </summary>
    Private Sub mn1_Click(sender As Object, e As EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    Private Sub mn2_Click(sender As Object, e As EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    Private Sub mn3_Click(sender As Object, e As EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    Private Sub mn4_Click(sender As Object, e As EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    Private Sub mn5_Click(sender As Object, e As EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    Private Sub mn6_Click(sender As Object, e As EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
    End Sub

    Private Sub mn7_Click(sender As Object, e As EventArgs) Handles mn7.Click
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
    ''' Item 8 marks lbTel8, the last of the eight labels.
    ''' </summary>
    Private Sub mn8_Click(sender As Object, e As EventArgs) Handles mn8.Click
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
    ''' The End statement halts the process immediately, so form closing events and Finally blocks
    ''' do not run.
    ''' </summary>
    Private Sub mnStop_Click(sender As Object, e As EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' The button ends the program the same way as the stop menu item.
    ''' </summary>
    Private Sub btStop_Click(sender As Object, e As EventArgs) Handles btStop.Click
        End
    End Sub

End Class
