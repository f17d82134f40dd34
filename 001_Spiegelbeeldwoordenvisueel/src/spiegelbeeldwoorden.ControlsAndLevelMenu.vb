' Declares the form's controls as WithEvents fields, so the class's methods can bind to their
' events through Handles clauses. It also handles eight numbered menu items and two stop commands.
' Each numbered menu handler rewrites all eight lbTel labels: the label with the same number as
' the clicked item reads "1+" and the other seven read "0". Because the handlers share no other
' state, the latest click alone decides which label reads "1+". Both stop handlers end the whole
' application at once.
Partial Public Class spiegelbeeldwoorden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend scope makes these controls reachable from any code in the same assembly, not only
    ''' from this class. WithEvents is what lets a Handles clause anywhere in the partial class
    ''' attach to their events.
    ''' </summary>
    Friend WithEvents puz1x As System.Windows.Forms.Label
    Friend WithEvents puz3a As System.Windows.Forms.Label
    Friend WithEvents puz4a As System.Windows.Forms.Label
    Friend WithEvents puz2 As System.Windows.Forms.Label
    Friend WithEvents puz3 As System.Windows.Forms.Label
    Friend WithEvents puz4 As System.Windows.Forms.Label
    Friend WithEvents puz1a As System.Windows.Forms.Label
    Friend WithEvents puz2a As System.Windows.Forms.Label
    Friend WithEvents puz1 As System.Windows.Forms.Label
    Friend WithEvents Panel1b As System.Windows.Forms.Panel
    Friend WithEvents puz3b As System.Windows.Forms.Label
    Friend WithEvents puz4b As System.Windows.Forms.Label
    Friend WithEvents puz1b As System.Windows.Forms.Label
    Friend WithEvents puz2b As System.Windows.Forms.Label
    Friend WithEvents Panel1c As System.Windows.Forms.Panel
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents btOef As System.Windows.Forms.Button
    ''' <summary>
    ''' AxWMPLib.AxWindowsMediaPlayer is the Windows Forms ActiveX wrapper around Windows Media
    ''' Player, so the player's COM component must be registered on the machine for this control to
    ''' be created.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents mnRapport As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Process component held WithEvents, so handlers can subscribe to its events such as Exited.
    ''' Exited only fires when EnableRaisingEvents is set on the component.
    ''' </summary>
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents evaluatiepanel As System.Windows.Forms.Panel
    Friend WithEvents picBlij As System.Windows.Forms.PictureBox
    Friend WithEvents picFier As System.Windows.Forms.PictureBox
    Friend WithEvents picSip As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbEv1 As System.Windows.Forms.Label
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    Friend WithEvents lbEv3 As System.Windows.Forms.Label
    Friend WithEvents fout1a As System.Windows.Forms.PictureBox
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A WebBrowser control, which hosts the Internet Explorer rendering engine inside the form.
    ''' </summary>
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents Panelx As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents Naam1 As System.Windows.Forms.Label
    Friend WithEvents Naam4 As System.Windows.Forms.Label
    Friend WithEvents Naam0 As System.Windows.Forms.Label
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Naam3 As System.Windows.Forms.Label
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents Naam5 As System.Windows.Forms.Label
    Friend WithEvents Naam2 As System.Windows.Forms.Label
    Friend WithEvents Panely As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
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
    ''' Each handler from mn1 to mn8 writes all eight labels, not just its own, because the
    ''' previously chosen label would otherwise keep "1+". For example, after mn3 and then mn1,
    ''' lbTel1 reads "1+" and lbTel3 has been reset to "0".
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
    End Sub

    ''' <summary>
    ''' Clicking mn2 leaves lbTel2 as the single "1+" label, and the other seven become "0" whatever
    ''' they held before.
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
    End Sub

    ''' <summary>
    ''' Clicking mn3 makes lbTel3 the only label reading "1+". Repeating the click changes nothing,
    ''' since the same values are written again.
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

    End Sub

    ''' <summary>
    ''' Clicking mn4 puts "1+" on lbTel4 and "0" on the rest.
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
    End Sub

    ''' <summary>
    ''' Clicking mn5 puts "1+" on lbTel5 and clears the other seven to "0".
    ''' </summary>
    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
        lbTel8.Text = "0"

    End Sub

    ''' <summary>
    ''' Clicking mn6 puts "1+" on lbTel6, following the same all-eight pattern.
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

    End Sub

    ''' <summary>
    ''' Clicking mn7 puts "1+" on lbTel7 and resets the others.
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

    End Sub

    ''' <summary>
    ''' Clicking mn8 puts "1+" on lbTel8, the last of the eight labels, and writes "0" to lbTel1
    ''' through lbTel7.
    ''' </summary>
    Private Sub mn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn8.Click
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
    ''' End stops the program immediately. It does not raise the forms' FormClosing or FormClosed
    ''' events and does not call Dispose, so any cleanup placed in those is skipped.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' The button ends the process in the same abrupt way as the mnStop menu item, with the same
    ''' skipped cleanup.
    ''' </summary>
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

End Class
