' Declares the controls of the dictation form as WithEvents fields so their events can be bound
' with Handles clauses. It also holds the handlers for nine numbered menu items and for two stop
' commands. Each numbered menu handler rewrites the nine counter labels lbTel1 to lbTel9 so that
' only the label matching the chosen item reads "1+" and each other one reads "0". These handlers
' keep no state of their own, so the labels' text is the only record of the most recent menu
' choice. The stop menu item and the stop button both end the whole application at once.
Imports System.Data.SqlServerCe

Partial Public Class dictee_sneeuw
    Inherits System.Windows.Forms.Form


#Region " controls "
    ''' <summary>
    ''' ActiveX media player control, declared WithEvents so that player events can be handled
    ''' through Handles clauses in this class.
    ''' </summary>
    Friend WithEvents audio1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents btRapport As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Process component held as an event-raising field, so a process started through it can raise
    ''' its events back into this form.
    ''' </summary>
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    ''' <summary>
    ''' Windows Forms timer, whose Tick event runs on the UI thread, so its handler can touch the
    ''' form's controls directly without marshalling.
    ''' </summary>
    Friend WithEvents Timer80 As System.Windows.Forms.Timer
    Friend WithEvents btUitleg As System.Windows.Forms.Button
    Friend WithEvents btStop As System.Windows.Forms.Button
    Friend WithEvents tbx As System.Windows.Forms.TextBox
    Friend WithEvents btWissen As System.Windows.Forms.Button
    Friend WithEvents btVerbeter As System.Windows.Forms.Button
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents btOef As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents punten As System.Windows.Forms.Panel
    ''' <summary>
    ''' lbTel1 to lbTel9 are the labels that the numbered menu handlers below overwrite. lbTel10 is
    ''' declared alongside them, but none of those handlers changes its text.
    ''' </summary>
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    Friend WithEvents lbTel10 As System.Windows.Forms.Label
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
    Friend WithEvents Label6 As System.Windows.Forms.Label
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
#End Region


    '-------HIER DE CODE-------

    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        ' Each handler assigns all nine labels rather than only the chosen one, and that is what
        ' clears the previous choice. For example, after mn3 and then mn1, lbTel3 goes back from
        ' "1+" to "0" and only lbTel1 shows "1+". If any of these reset assignments were dropped,
        ' two labels could show the marker at the same time.
        lbTel1.Text = "1+" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0"
        lbTel6.Text = "0" : lbTel7.Text = "0" : lbTel8.Text = "0" : lbTel9.Text = "0"
    End Sub
    ''' <summary>
    ''' This follows the same pattern with the marker moved to lbTel2. The nine handlers differ only
    ''' in which label position receives "1+", so a new counter label would need an extra assignment
    ''' in every one of them.
    ''' </summary>
    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0" : lbTel2.Text = "1+" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0"
        lbTel6.Text = "0" : lbTel7.Text = "0" : lbTel8.Text = "0" : lbTel9.Text = "0"
    End Sub
    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "1+" : lbTel4.Text = "0" : lbTel5.Text = "0"
        lbTel6.Text = "0" : lbTel7.Text = "0" : lbTel8.Text = "0" : lbTel9.Text = "0"
    End Sub
    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "1+" : lbTel5.Text = "0"
        lbTel6.Text = "0" : lbTel7.Text = "0" : lbTel8.Text = "0" : lbTel9.Text = "0"
    End Sub
    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "1+"
        lbTel6.Text = "0" : lbTel7.Text = "0" : lbTel8.Text = "0" : lbTel9.Text = "0"
    End Sub
    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0"
        lbTel6.Text = "1+" : lbTel7.Text = "0" : lbTel8.Text = "0" : lbTel9.Text = "0"
    End Sub
    Private Sub mn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn7.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0"
        lbTel6.Text = "0" : lbTel7.Text = "1+" : lbTel8.Text = "0" : lbTel9.Text = "0"
    End Sub
    Private Sub mn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn8.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0"
        lbTel6.Text = "0" : lbTel7.Text = "0" : lbTel8.Text = "1+" : lbTel9.Text = "0"
    End Sub
    ''' <summary>
    ''' This is the last handler of the series: lbTel9 receives the marker and lbTel10 keeps
    ''' whatever text it already had.
    ''' </summary>
    Private Sub mn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn9.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0"
        lbTel6.Text = "0" : lbTel7.Text = "0" : lbTel8.Text = "0" : lbTel9.Text = "1+"
    End Sub
    ''' <summary>
    ''' The End statement stops the program at once. Form closing events are not raised, pending
    ''' Finally blocks do not run and objects are not disposed, so anything not yet written out is
    ''' lost.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' The button triggers the same immediate shutdown as the stop menu item. If the way the
    ''' program shuts down is changed, both handlers need the same change to stay consistent.
    ''' </summary>
    Private Sub btStop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

End Class
