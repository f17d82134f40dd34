' Menu handlers select one of seven exercise counters by setting its label to "1+" and every other
' label to "0", so the labels alone record the current choice. The stop menu item and stop button
' both end the program at once.
Option Strict Off
Option Explicit On

Imports System.Data.SqlServerCe

Partial Public Class TEplusEmb
    Inherits System.Windows.Forms.Form

    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
        lbTel7.Text = "0"
    End Sub

    ''' <summary>
    ''' Menu item N (1 to 5) marks counter N "1+" and zeroes the others, as mn6 does; Timer100 then
    ''' starts exercise N.
    ''' </summary>
    Private Sub mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click
        ' The trailing Nothing pads the array to seven so it lines up with tel; for the five
        ' handled items, slots 5 and 6 never match, so lbTel6 and lbTel7 always get "0".
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6, Nothing}
        Dim tel() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7}
        For i As Integer = 0 To 6
            ' Is compares references: a click on mn3 matches i = 2, giving lbTel3 "1+" and the
            ' other six "0".
            If menu(i) Is sender Then tel(i).Text = "1+" Else tel(i).Text = "0"
        Next
    End Sub

    Private Sub mn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "1+"
    End Sub

    ''' <summary>
    ''' End terminates the whole process immediately rather than closing this form.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' Same immediate exit as the stop menu item.
    ''' </summary>
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub
End Class
