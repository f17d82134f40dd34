' Splits a form's state among ten labels, lbTel1 to lbTel10, and lets the user pick one of them.
' Each of the ten mn Click handlers writes "1+" into one matching label and "0" into the other
' nine. The handlers keep no field of their own, so the label texts are the only shared state. Any
' order of calls gives the same result: the last handler clicked decides which single label shows
' "1+". Two further handlers, one for a menu item and one for a button, end the whole program.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Data.SqlServerCe

Partial Public Class structuurreeksen_lat
    Inherits System.Windows.Forms.Form

    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    Friend WithEvents evaluatiepanel As System.Windows.Forms.Panel
    Friend WithEvents picBlij As System.Windows.Forms.PictureBox
    Friend WithEvents picFier As System.Windows.Forms.PictureBox
    Friend WithEvents picSip As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbEv1 As System.Windows.Forms.Label
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    Friend WithEvents lbEv3 As System.Windows.Forms.Label
    Friend WithEvents punten As System.Windows.Forms.Panel
    ''' <summary>
    ''' lbTel1 to lbTel10 are the ten labels every mn handler rewrites in full; they are declared
    ''' out of numeric order here, but each handler sets them by name, so their order has no effect.
    ''' </summary>
    Friend WithEvents lbTel9 As System.Windows.Forms.Label
    Friend WithEvents lbTel10 As System.Windows.Forms.Label
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents lbTel6 As System.Windows.Forms.Label
    Friend WithEvents lbTel7 As System.Windows.Forms.Label
    Friend WithEvents lbTel4 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents lbOp As System.Windows.Forms.Label
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lbTel2 As System.Windows.Forms.Label
    Friend WithEvents lbTel3 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents lbTot As System.Windows.Forms.Label
    Friend WithEvents lbGoed As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lbFout As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label


    ''' <summary>
    ''' Makes lbTel1 the only label showing "1+". It writes all ten labels rather than only the one
    ''' that changes, so whatever an earlier handler set is cleared. For example, after mn7 then
    ''' mn1, lbTel7 goes back to "0" and lbTel1 reads "1+".
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"


    End Sub

    ''' <summary>
    ''' Same pattern for position 2: lbTel2 gets "1+" and the other nine labels are reset to "0".
    ''' </summary>
    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"


    End Sub

    ''' <summary>
    ''' Position 3: only lbTel3 keeps the "1+" marker after this runs.
    ''' </summary>
    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"


    End Sub

    ''' <summary>
    ''' Position 4: lbTel4 is set to "1+" and every other counter label to "0".
    ''' </summary>
    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"


    End Sub

    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"


    End Sub

    ''' <summary>
    ''' Position 6: a new handler for another position must write all ten labels like this one, or
    ''' an old "1+" could remain beside the new one.
    ''' </summary>
    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"


    End Sub

    ''' <summary>
    ''' Position 7: lbTel7 becomes the only label with "1+".
    ''' </summary>
    Private Sub mn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn7.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "1+"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"


    End Sub

    Private Sub mn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn8.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "1+"
        lbTel9.Text = "0"
        lbTel10.Text = "0"


    End Sub

    ''' <summary>
    ''' Position 9: lbTel9 gets "1+" and lbTel1 to lbTel8 and lbTel10 get "0".
    ''' </summary>
    Private Sub mn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn9.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "1+"
        lbTel10.Text = "0"


    End Sub

    ''' <summary>
    ''' Last position: only lbTel10 is left showing "1+".
    ''' </summary>
    Private Sub mn10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn10.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "1+"


    End Sub

    ''' <summary>
    ''' End stops the whole program at once rather than closing only this form, so no later handler
    ''' runs and the label values are not kept anywhere.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' The button does exactly what the mnStop menu handler does; both end the program abruptly.
    ''' </summary>
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

End Class
