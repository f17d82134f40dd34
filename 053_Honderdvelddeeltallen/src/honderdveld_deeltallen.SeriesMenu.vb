' Picking one of four menu items marks one of four labels with "1+" and resets the other three to
' "0", while a stop menu item and a stop button both end the program.
Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the four handlers sets all four labels, so whichever item was clicked last leaves
    ''' exactly one label showing "1+".
    ''' </summary>
    Private Sub mn1_Click(sender As Object, e As EventArgs) Handles mn1.Click

        Me.lbTel1.Text = "1+"
        Me.lbTel2.Text = "0"
        Me.lbTel3.Text = "0"
        Me.lbTel4.Text = "0"

    End Sub

    Private Sub mn2_Click(sender As Object, e As EventArgs) Handles mn2.Click

        Me.lbTel1.Text = "0"
        Me.lbTel2.Text = "1+"
        Me.lbTel3.Text = "0"
        Me.lbTel4.Text = "0"


    End Sub

    Private Sub mn3_Click(sender As Object, e As EventArgs) Handles mn3.Click

        Me.lbTel1.Text = "0"
        Me.lbTel2.Text = "0"
        Me.lbTel3.Text = "1+"
        Me.lbTel4.Text = "0"

    End Sub

    Private Sub mn4_Click(sender As Object, e As EventArgs) Handles mn4.Click

        Me.lbTel1.Text = "0"
        Me.lbTel2.Text = "0"
        Me.lbTel3.Text = "0"
        Me.lbTel4.Text = "1+"

    End Sub

    ''' <summary>
    ''' End stops the whole application at once, without raising the form's closing events.
    ''' </summary>
    Private Sub mnStop_Click(sender As Object, e As EventArgs) Handles mnStop.Click

        End

    End Sub

    ''' <summary>
    ''' Same immediate End as the stop menu item.
    ''' </summary>
    Private Sub btStop_Click_1(sender As Object, e As EventArgs) Handles btStop.Click

        End

    End Sub


End Class
