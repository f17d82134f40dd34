' Partial form class that declares the form's labels, picture boxes, panels, buttons, text boxes,
' a Windows Media Player control and a web browser as WithEvents fields, and handles the exercise
' menu and stop commands. Each numbered menu handler marks one of nine counter labels, lbTel1 to
' lbTel9, with "1+" and resets the other eight to "0". Because every handler rewrites all nine
' labels, only the most recent choice stays marked, whatever the order of clicks. The stop menu
' item and the stop button both end the whole application at once.
Imports System.Media
Imports System.Data.SqlServerCe
Imports System.Data.Common
Imports WMPLib
Imports System.Math

Partial Public Class deeltafels_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring controls WithEvents lets any method in this partial class subscribe to their
    ''' events through a Handles clause, and Friend makes them reachable from other code in the same
    ''' assembly.
    ''' </summary>
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb17 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents fout1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed3a As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Panel fields such as hulp, webpanel, evaluatiepanel, naampanel, Panelx, Panely, auteurspanel
    ''' and infopanel each group a set of controls, so a whole section can be shown or hidden
    ''' through one control.
    ''' </summary>
    Friend WithEvents hulp As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' ActiveX wrapper for the Windows Media Player control; WMPLib, imported above, supplies the
    ''' player's interop types.
    ''' </summary>
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Embedded WebBrowser control; its field is declared next to btCyronoStop and tbCyrono.
    ''' </summary>
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    Friend WithEvents evaluatiepanel As System.Windows.Forms.Panel
    Friend WithEvents picBlij As System.Windows.Forms.PictureBox
    Friend WithEvents picFier As System.Windows.Forms.PictureBox
    Friend WithEvents picSip As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbEv1 As System.Windows.Forms.Label
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    Friend WithEvents lbEv3 As System.Windows.Forms.Label
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents tijd As System.Windows.Forms.Label
    Friend WithEvents tempo As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Marks counter 1. For example, after mn4 was chosen earlier, lbTel4 shows "1+"; clicking mn1
    ''' sets lbTel1 to "1+" and lbTel4 back to "0", so exactly one label carries the mark.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0"
        lbTel6.Text = "0" : lbTel7.Text = "0" : lbTel8.Text = "0" : lbTel9.Text = "0"
    End Sub

    ''' <summary>
    ''' Marks counter 2 and resets the other eight labels to "0". The text "1+" is written as a
    ''' literal string, so the labels act as text markers and nothing numeric is computed here.
    ''' </summary>
    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0" : lbTel2.Text = "1+" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0"
        lbTel6.Text = "0" : lbTel7.Text = "0" : lbTel8.Text = "0" : lbTel9.Text = "0"
    End Sub

    ''' <summary>
    ''' Marks counter 3; it follows the same write-all-nine pattern, so adding a tenth counter would
    ''' require editing every one of these handlers.
    ''' </summary>
    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "1+" : lbTel4.Text = "0" : lbTel5.Text = "0"
        lbTel6.Text = "0" : lbTel7.Text = "0" : lbTel8.Text = "0" : lbTel9.Text = "0"
    End Sub

    ''' <summary>
    ''' Marks counter 4 and clears lbTel1 to lbTel3 and lbTel5 to lbTel9.
    ''' </summary>
    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "1+" : lbTel5.Text = "0"
        lbTel6.Text = "0" : lbTel7.Text = "0" : lbTel8.Text = "0" : lbTel9.Text = "0"
    End Sub

    ''' <summary>
    ''' Marks counter 5; the labels are written left to right, and the order does not matter because
    ''' each label gets exactly one assignment.
    ''' </summary>
    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "1+"
        lbTel6.Text = "0" : lbTel7.Text = "0" : lbTel8.Text = "0" : lbTel9.Text = "0"
    End Sub

    ''' <summary>
    ''' Marks counter 6 and sets every other counter label to "0".
    ''' </summary>
    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0"
        lbTel6.Text = "1+" : lbTel7.Text = "0" : lbTel8.Text = "0" : lbTel9.Text = "0"
    End Sub

    ''' <summary>
    ''' Marks counter 7 and resets the remaining eight labels.
    ''' </summary>
    Private Sub mn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn7.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0"
        lbTel6.Text = "0" : lbTel7.Text = "1+" : lbTel8.Text = "0" : lbTel9.Text = "0"
    End Sub

    ''' <summary>
    ''' Marks counter 8 and sets lbTel9 and lbTel1 to lbTel7 to "0".
    ''' </summary>
    Private Sub mn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn8.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0"
        lbTel6.Text = "0" : lbTel7.Text = "0" : lbTel8.Text = "1+" : lbTel9.Text = "0"
    End Sub

    ''' <summary>
    ''' Marks counter 9 with the same pattern: lbTel9 becomes "1+" and lbTel1 to lbTel8 become "0".
    ''' </summary>
    Private Sub mn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0"
        lbTel6.Text = "0" : lbTel7.Text = "0" : lbTel8.Text = "0" : lbTel9.Text = "1+"
    End Sub

    ''' <summary>
    ''' The End statement terminates the process immediately, so form closing handlers and pending
    ''' Finally blocks do not run, and any state not already saved is lost.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' Does the same as the stop menu item by calling End, so the button and the menu give two
    ''' routes to the same immediate shutdown.
    ''' </summary>
    Private Sub btStop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

End Class
