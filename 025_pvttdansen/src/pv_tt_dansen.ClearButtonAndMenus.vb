' Event handlers for an exercise form that keep their state in the texts of four counter labels,
' lbTel1 to lbTel4: a menu choice sets one of them to "1+" and the rest to "0", and the clear
' button reads whichever holds a step number to decide which single answer box to empty. The other
' handlers show and hide overlay panels for author info, an explanation, a web page and name
' entry. They also check the names before a session starts, launch a report process and end the
' program. Several handlers re-enable Timer80.
Partial Public Class pv_tt_dansen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' lbTel4 is tested first, so while it holds a step from 1 to 20 only a tb box is cleared, and
    ''' the lbTel2/lbTel3 chain below is reached only otherwise. Steps n and n+10 share a box, e.g.
    ''' 13 clears tb3. Step 11 is matched as the text "11-", so a plain "11" clears nothing. The "0"
    ''' and "1+" values match no branch, so nothing is cleared.
    ''' </summary>
    Private Sub btWissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWissen.Click
        Timer80.Enabled = True
        If lbTel4.Text = "1" Then
            tb1.Text = ""
        ElseIf lbTel4.Text = "2" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "3" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "4" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "5" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "6" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "7" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "8" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "9" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "10" Then
            tb10.Text = ""
        ElseIf lbTel4.Text = "11-" Then
            tb1.Text = ""
        ElseIf lbTel4.Text = "12" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "13" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "14" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "15" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "16" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "17" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "18" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "19" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "20" Then
            tb10.Text = ""

        ElseIf lbTel2.Text = "1" Or lbTel3.Text = "1" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "2" Or lbTel3.Text = "2" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "3" Or lbTel3.Text = "3" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "4" Or lbTel3.Text = "4" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "5" Or lbTel3.Text = "5" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "6-" Or lbTel3.Text = "6-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "7" Or lbTel3.Text = "7" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "8" Or lbTel3.Text = "8" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "9" Or lbTel3.Text = "9" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "10" Or lbTel3.Text = "10" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "11-" Or lbTel3.Text = "11-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "12" Or lbTel3.Text = "12" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "13" Or lbTel3.Text = "13" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "14" Or lbTel3.Text = "14" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "15" Or lbTel3.Text = "15" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "16-" Or lbTel3.Text = "16-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "17" Or lbTel3.Text = "17" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "18" Or lbTel3.Text = "18" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "19" Or lbTel3.Text = "19" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "20" Or lbTel3.Text = "20" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "21-" Or lbTel3.Text = "21-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "22" Or lbTel3.Text = "22" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "23" Or lbTel3.Text = "23" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "24" Or lbTel3.Text = "24" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "25" Or lbTel3.Text = "25" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "26-" Or lbTel3.Text = "26-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "27" Or lbTel3.Text = "27" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "28" Or lbTel3.Text = "28" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "29" Or lbTel3.Text = "29" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "30" Or lbTel3.Text = "30" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "31-" Or lbTel3.Text = "31-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "32" Or lbTel3.Text = "32" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "33" Or lbTel3.Text = "33" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "34" Or lbTel3.Text = "34" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "35" Or lbTel3.Text = "35" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "36-" Or lbTel3.Text = "36-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "37" Or lbTel3.Text = "37" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "38" Or lbTel3.Text = "38" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "39" Or lbTel3.Text = "39" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "40" Or lbTel3.Text = "40" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "41-" Or lbTel3.Text = "41-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "42" Or lbTel3.Text = "42" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "43" Or lbTel3.Text = "43" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "44" Or lbTel3.Text = "44" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "45" Or lbTel3.Text = "45" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "46-" Or lbTel3.Text = "46-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "47" Or lbTel3.Text = "47" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "48" Or lbTel3.Text = "48" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "49" Or lbTel3.Text = "49" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "50" Or lbTel3.Text = "50" Then
            pv1a.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Both branches show the same three controls; they appear only while naampanel or Panel1 is
    ''' visible, otherwise the click does nothing.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        If naampanel.Visible = True Then

            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        ElseIf Panel1.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If
    End Sub
    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        ' This compares text, not numbers: "1+" and "12" both pass. Only text sorting below "1"
        ' other than exactly "0", such as an empty label, leaves the panels showing, since both
        ' branches hide the same controls.
        If lbTel1.Text >= "1" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        ElseIf lbTel1.Text = "0" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        End If

    End Sub
    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click

        ' tbNaam must be non-empty and differ from each spelling in the fixed word list, and tbFam
        ' must be non-empty. And evaluates every operand without short-circuiting.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then


            btSluit.Visible = False
            naampanel.Visible = False
            Panel0.Visible = False

            ' Accepting the names starts the same mode that mn1 sets and greets the user by first
            ' name in lbEv2.
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' On rejection the hint Raad and btOK appear; btOK_Click_1 hides them again.
            btOK.Visible = True
            Raad.Visible = True

        End If
    End Sub
    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the family-name box only when a first name was typed; an empty tbNaam
        ' leaves focus where it is.
        If tbNaam.Text <> "" Then
            tbFam.Focus()

        End If


    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click

        ' Navigates to whatever address tbCyrono holds. webstek_Click_1 does the same.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    ''' <summary>
    ''' Hides the panel opened by mnWebstek or webstek_Click_1; Cyrono is not told to stop, only
    ''' hidden.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True

    End Sub

    Private Sub webstek_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan and btUit mirror each other, so after either click exactly one of btAan/btUit and one
    ''' of aan/uit is visible.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click

        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        Timer80.Enabled = True
    End Sub
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click


        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Clicking any of the five answer boxes only re-enables Timer80.
    ''' </summary>
    Private Sub stam1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam1a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub uitgang1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uitgang1a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub stam2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam2a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub uitgang2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uitgang2a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub pv1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pv1a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub btUitleg_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        uitleg.Visible = True
        auteurspanel.Visible = True

    End Sub

    ''' <summary>
    ''' Undoes btUitleg_Click_1 by hiding both uitleg and auteurspanel.
    ''' </summary>
    Private Sub btgesloten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False

    End Sub
    ''' <summary>
    ''' ProcessRapport starts with whatever start settings it already holds; the handler does not
    ''' wait for it to exit.
    ''' </summary>
    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ProcessRapport.Start()

    End Sub
    ''' <summary>
    ''' Each mode item sets one lbTel label to "1+" and the rest to "0", so btWissen sees at most
    ''' one active counter. "1+" itself matches no btWissen branch, so clearing does nothing until
    ''' the counter moves on.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
    End Sub
    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
    End Sub
    ''' <summary>
    ''' End terminates the whole application at once, without raising form closing events; btStop
    ''' does the same.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

End Class
