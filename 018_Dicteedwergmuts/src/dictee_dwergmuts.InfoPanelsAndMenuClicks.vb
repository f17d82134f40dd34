' Handles the menu items that pick one of nine choices and the two controls that quit the program,
' and declares further form controls with WithEvents. Each of mn1 to mn9 writes the same nine
' labels lbTel1 to lbTel9: the label whose number matches the menu item gets "1+" and the other
' eight get "0", so after any of these clicks exactly one label reads "1+". These handlers share
' no state except those label texts. Each one rewrites all nine, so clicks may come in any order
' and the last one wins. mnStop and btStop both end the whole program.
Partial Public Class dictee_dwergmuts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents on these control fields lets Handles clauses in this class bind to their events,
    ''' and assigning a new control to a field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents uitleg As System.Windows.Forms.Panel
    Friend WithEvents btgesloten As System.Windows.Forms.Button
    Friend WithEvents uit8 As System.Windows.Forms.Label
    Friend WithEvents uit4 As System.Windows.Forms.Label
    Friend WithEvents uit2 As System.Windows.Forms.Label
    Friend WithEvents uit3 As System.Windows.Forms.Label
    Friend WithEvents uit1 As System.Windows.Forms.Label
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label
    Friend WithEvents uit7 As System.Windows.Forms.Label
    Friend WithEvents uit6 As System.Windows.Forms.Label
    Friend WithEvents uit5 As System.Windows.Forms.Label

    ''' <summary>
    ''' Sets lbTel1 to "1+" and clears the other eight. For example, if mn4 had left lbTel4 at "1+",
    ''' clicking mn1 resets lbTel4 to "0", so only lbTel1 is marked.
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

    ''' <summary>
    ''' Follows the same pattern as mn1 with the mark moved to lbTel2. A new menu item in this set
    ''' must likewise write all nine labels, or a "1+" from an earlier click can stay.
    ''' </summary>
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
    ''' The End statement stops the program at once without raising the form's closing events, so no
    ''' shutdown code in those handlers runs.
    ''' </summary>
    Private Sub mnStop_Click(sender As Object, e As EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' Gives the button the same immediate exit as mnStop.
    ''' </summary>
    Private Sub btStop_Click_1(sender As Object, e As EventArgs) Handles btStop.Click
        End
    End Sub

End Class
