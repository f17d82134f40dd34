' Handles the opening menu: each of the nine menu items marks one series by setting its counter
' label to "1+" and every other counter to "0", and both stop controls end the program. Nothing
' starts here directly; on its next tick Timer100_Tick finds the "1+" counter and calls Begin,
' which turns it into "1" so the series starts only once. Zeroing all nine labels in every handler
' keeps exactly one counter nonzero, which Ronde needs because it builds its step from the last
' nonzero counter.
Partial Public Class twintigreeks
    'openingsmenu

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Example: choosing series 1 while series 4 stands at "11" zeroes lbTel4; if it stayed, Ronde
    ''' would build stap "4/11" instead of "1/1" and series 1 would not show.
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
        lbTel9.Text = "0"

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
        lbTel9.Text = "0"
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
        lbTel9.Text = "0"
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
        lbTel9.Text = "0"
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
        lbTel9.Text = "0"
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
        lbTel9.Text = "0"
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
        lbTel9.Text = "0"
    End Sub

    Private Sub mn8_Click(sender As Object, e As EventArgs) Handles mn8.Click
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

    Private Sub mn9_Click(sender As Object, e As EventArgs) Handles mn9.Click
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
    ''' End stops the whole application at once, without raising the form's closing events.
    ''' </summary>
    Private Sub mnStop_Click(sender As Object, e As EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' Same immediate End as the menu Stop item, reached from the button instead.
    ''' </summary>
    Private Sub btStop_Click(sender As Object, e As EventArgs) Handles btStop.Click
        End
    End Sub

End Class
