' Partial Windows Forms class holding the control fields of a drill form, declared WithEvents so
' handlers can bind to them with Handles clauses, together with the menu and stop handlers. The
' mnN_Click handlers share one pattern: each rewrites all nine labels lbTel1 to lbTel9 so that
' exactly the label matching its number reads "1+" and the other eight read "0". No handler keeps
' a separate record of the choice; the label texts themselves are the only shared state they
' change, and lbTel10 and lbTel11 are never touched here. mnStop and btStop both end the whole
' application.
Partial Public Class deeltafels_7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Klik0 to Klik6 labels are WithEvents fields, so their events can be handled by methods
    ''' with Handles clauses; nothing in this part of the class reads or writes them.
    ''' </summary>
    Friend WithEvents Klik6 As System.Windows.Forms.Label
    Friend WithEvents Klik5 As System.Windows.Forms.Label
    Friend WithEvents Klik4 As System.Windows.Forms.Label
    Friend WithEvents Klik3 As System.Windows.Forms.Label
    Friend WithEvents Klik2 As System.Windows.Forms.Label
    Friend WithEvents Klik1 As System.Windows.Forms.Label
    Friend WithEvents Klik0 As System.Windows.Forms.Label
    Friend WithEvents lbKlik As System.Windows.Forms.Label
    Friend WithEvents punten As System.Windows.Forms.Panel
    ''' <summary>
    ''' Of the lbTel labels, only lbTel1 to lbTel9 are rewritten by the menu handlers below; lbTel10
    ''' and lbTel11 keep whatever text they had.
    ''' </summary>
    Friend WithEvents lbTel11 As System.Windows.Forms.Label
    Friend WithEvents lbTel10 As System.Windows.Forms.Label
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    Friend WithEvents lbTel9 As System.Windows.Forms.Label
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
    ''' <summary>
    ''' btStop is bound by btStop_Click at the end of the class, which ends the program.
    ''' </summary>
    Friend WithEvents btStop As System.Windows.Forms.Button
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
    Friend WithEvents goed3a As System.Windows.Forms.PictureBox
    Friend WithEvents fout1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox

    '----------------------- Menu Click events

    Private Sub mn1_Click(sender As Object, e As EventArgs) Handles mn1.Click
        ' Every label is assigned, not just the newly chosen one, so no record of the previous
        ' choice is needed: after mn3 then mn1, lbTel3 drops back to "0" and lbTel1 becomes "1+".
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
    ''' Same pattern with lbTel2 marked; running this after any other menu handler leaves exactly
    ''' one "1+" among the nine labels.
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

    ''' <summary>
    ''' Marks lbTel3 and resets the other eight to "0".
    ''' </summary>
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

    ''' <summary>
    ''' Marks lbTel4; the order of the assignments does not matter because each label is written
    ''' exactly once.
    ''' </summary>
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

    ''' <summary>
    ''' Marks lbTel5 and resets the others.
    ''' </summary>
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

    ''' <summary>
    ''' Marks lbTel6 and resets the others.
    ''' </summary>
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

    ''' <summary>
    ''' Marks lbTel7 and resets the others.
    ''' </summary>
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

    ''' <summary>
    ''' Marks lbTel8 and resets the others.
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
        lbTel9.Text = "0"
    End Sub

    ''' <summary>
    ''' Same pattern with lbTel9 as the marked label; the texts are plain strings, so any code that
    ''' reads them back must compare against "1+" and "0" exactly.
    ''' </summary>
    Private Sub mn9_Click(sender As Object, e As EventArgs)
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
    ''' End stops the whole application at once instead of closing only this form, so nothing after
    ''' this handler runs.
    ''' </summary>
    Private Sub mnStop_Click(sender As Object, e As EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' Does the same as the stop menu item, so the button and the menu give identical behaviour.
    ''' </summary>
    Private Sub btStop_Click(sender As Object, e As EventArgs) Handles btStop.Click
        End
    End Sub

End Class
