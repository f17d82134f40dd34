' Declares the form's control fields for its word-entry, web, evaluation, score, name, author,
' explanation and info panels, and handles a six-item menu plus two stop commands. Each menu
' handler writes "1+" into one of the labels lbTel1 to lbTel6 and "0" into the other five, so a
' later click fully overwrites the earlier one and leaves exactly one of those six marked. lbTel7
' and lbTel8 are never written here. The two stop handlers end the whole program rather than just
' closing the form.
Partial Public Class dictee_speelt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring the controls WithEvents is what lets the Handles clauses in this class attach to
    ''' their events. Assigning a different control instance to one of these fields moves the
    ''' handlers to that instance.
    ''' </summary>
    Friend WithEvents nr3 As System.Windows.Forms.Label
    Friend WithEvents woord2 As System.Windows.Forms.TextBox
    Friend WithEvents nr2 As System.Windows.Forms.Label
    Friend WithEvents btWoord As System.Windows.Forms.Button
    Friend WithEvents woord1 As System.Windows.Forms.TextBox
    Friend WithEvents woord As System.Windows.Forms.Label
    Friend WithEvents nr1 As System.Windows.Forms.Label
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
    ''' Only lbTel1 to lbTel6 are written by the menu handlers below. This label and lbTel7 keep
    ''' whatever text they have when a menu item is clicked.
    ''' </summary>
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
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents voldoende As System.Windows.Forms.Label
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents uitleg As System.Windows.Forms.Panel
    Friend WithEvents btgesloten As System.Windows.Forms.Button
    Friend WithEvents uit8 As System.Windows.Forms.Label
    Friend WithEvents uit7 As System.Windows.Forms.Label
    Friend WithEvents uit6 As System.Windows.Forms.Label
    Friend WithEvents uit4 As System.Windows.Forms.Label
    Friend WithEvents uit2 As System.Windows.Forms.Label
    Friend WithEvents uit3 As System.Windows.Forms.Label
    Friend WithEvents uit1 As System.Windows.Forms.Label
    Friend WithEvents uit5 As System.Windows.Forms.Label
    Friend WithEvents infopanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents lbInfo1 As System.Windows.Forms.Label
    Friend WithEvents lbInfo3 As System.Windows.Forms.Label
    Friend WithEvents lbInfo2 As System.Windows.Forms.Label
    Friend WithEvents lbInfo4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Marks the first of the six labels. Example: after mn3 then mn1, lbTel3 goes back to "0" and
    ''' lbTel1 shows "1+", because every handler rewrites all six labels.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click

        ' "1+" is display text, not a number, and Integer.Parse would reject it. Reading the
        ' labels numerically would need to handle this marker.
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    ''' <summary>
    ''' Same pattern as mn1_Click, with the marker on lbTel2. All six labels are set in every
    ''' handler, so the order of clicks never leaves two markers.
    ''' </summary>
    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click

        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    ''' <summary>
    ''' Marks lbTel3 and zeroes lbTel1, lbTel2 and lbTel4 to lbTel6.
    ''' </summary>
    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click

        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    ''' <summary>
    ''' Marks lbTel4 and zeroes the other five labels. Adding a seventh item would need every
    ''' existing handler changed too, since each one lists all the labels itself.
    ''' </summary>
    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click

        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    ''' <summary>
    ''' Marks lbTel5 and zeroes the other five labels.
    ''' </summary>
    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click

        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
    End Sub

    ''' <summary>
    ''' Marks lbTel6 and zeroes lbTel1 to lbTel5.
    ''' </summary>
    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click

        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the program at once. FormClosing and FormClosed are not raised, and objects are
    ''' not disposed first, so any save-on-close logic is skipped.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click

        End
    End Sub

    ''' <summary>
    ''' Does the same as mnStop_Click from a button, with the same abrupt shutdown and no closing
    ''' events.
    ''' </summary>
    Private Sub btStop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click

        End
    End Sub

End Class
