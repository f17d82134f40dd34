Partial Public Class enkel_dubbel_2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Menu items 1 to 8: the chosen exercise's counter gets "1+", which Timer100 builds; the others go back to "0".
    ''' </summary>
    Private Sub mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click, mn6.Click, mn7.Click, mn8.Click
        Dim mn() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6, mn7, mn8}
        Dim tel() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8}
        For i As Integer = 0 To 7
            tel(i).Text = If(sender Is mn(i), "1+", "0")
        Next
    End Sub

    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub

End Class
