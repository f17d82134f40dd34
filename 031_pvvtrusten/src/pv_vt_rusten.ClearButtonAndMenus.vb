' Button and menu handlers for the exercise form: they clear one answer field, open and close the
' info, author, explanation and web panels, check the entered name before work starts, and switch
' modes. Four labels, lbTel1 to lbTel4, serve as shared state. Each mode menu puts "1+" in exactly
' one of them and "0" in the rest, and the clear button reads lbTel2 to lbTel4 to pick the text
' box to empty. Several handlers also switch on Timer80.
Partial Public Class pv_vt_rusten
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks the field to empty by exact string match on the counter labels. lbTel4 is tested
    ''' first, so the lbTel2/lbTel3 branches run only when lbTel4 matches none of its values. If
    ''' nothing matches, nothing is cleared, for example right after mn4 sets lbTel4 to "1+" and the
    ''' others to "0".
    ''' </summary>
    Private Sub btWissen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btWissen.Click
        ' Timer80 is switched on before the branches, so it runs even when no field is cleared.
        Timer80.Enabled = True
        ' Values 1 to 10 and 11 to 20 map in turn to tb1 to tb10, so "13" clears tb3. The eleventh
        ' value is matched as the literal "11-", so the bare text "11" is not caught by this
        ' branch.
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
    ''' The author view opens only while the name panel or Panel1 is showing. If neither is visible,
    ''' the click does nothing.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnAuteur.Click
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

    Private Sub btSluiten_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        ' This is a string comparison, so "1+" passes because it sorts above "1". "0" reaches the
        ' second branch, which hides the same controls. An empty label matches neither branch and
        ' leaves them visible.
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

    ''' <summary>
    ''' tbNaam must be non-empty and must differ from every word in a fixed list, compared exactly
    ''' and case-sensitively, and tbFam must be non-empty. And does not short-circuit, so every
    ''' comparison is evaluated.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSluit.Click
        ' wat is je naam?
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" _
           And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" _
           And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" And tbFam.Text <> "" Then
            ' On success the name panel closes, infopanel moves to a fixed spot, and the counters
            ' are set exactly as mn1 sets them, which starts the first mode.
            btSluit.Visible = False
            naampanel.Visible = False
            Panel0.Visible = False
            infopanel.Location = New Point(213, 81)
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' On rejection Raad and btOK appear, and the typed text is kept so the user can edit
            ' it.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to tbFam only when a name was typed. With an empty name, focus stays where
        ' it is.
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnWebstek.Click
        ' The address is whatever text tbCyrono holds. The webstek handler below must stay
        ' identical to this one.
        Cyrono.Navigate(tbCyrono.Text)
        ' The stop button and the web panel appear together, and btCyronoStop hides both again.
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub

    Private Sub webstek_Click(ByVal sender As Object, ByVal e As EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan and btUit swap visibility, and so do aan and uit, so after either click only one
    ''' control of each pair is showing.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        Timer80.Enabled = True
    End Sub

    Private Sub btUit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' btgesloten hides both controls, which also closes auteurspanel if the author view had opened
    ''' it.
    ''' </summary>
    Private Sub btUitleg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btUitleg.Click
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btgesloten_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub

    Private Sub mnRapport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnRapport.Click
        ' Launches whatever target the ProcessRapport component's start settings name. Start
        ' throws if that target cannot be run.
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' mn1 to mn4 each put "1+" in their own label and "0" in the other three, and btWissen and
    ''' btSluiten test that state.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the process at once, so form closing events do not run.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnStop.Click
        End
    End Sub

    Private Sub btStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btStop.Click
        End
    End Sub


End Class
