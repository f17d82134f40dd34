' Checks answers typed into the T4 box of a times-table practice form, and handles the form's
' menus and small panels. T4_TextChanged compares the typed text with the step held in lbTel3 or
' lbTel6, and a right answer moves that label on. The mn1 to mn10 menu items choose which of the
' ten lbTel labels holds "1+" and set the others to "0". These label texts are the state the
' handlers share: any text other than a waiting value makes T4_TextChanged do nothing. The fac,
' keer, T, teken and groep clicks only enable Timer80, and only closing the author panel disables
' it.
Partial Public Class maaltafels_4_5_6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shown by btAan and hidden by btUit; aan is always toggled the opposite way.
    ''' </summary>
    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    ''' <summary>
    ''' Started by the Rapport click with whatever StartInfo it was given; nothing here sets its
    ''' file name or arguments.
    ''' </summary>
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    ''' <summary>
    ''' Shown and hidden together with btCyronoStop, and it holds the Cyrono browser that the web
    ''' menu items point at tbCyrono's address.
    ''' </summary>
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    ''' <summary>
    ''' Holds the address that both web handlers pass to Cyrono.Navigate, read fresh on each click.
    ''' </summary>
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds the name entry boxes; it is hidden only when btSluit accepts a name.
    ''' </summary>
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    ''' <summary>
    ''' The hint shown with btOK when btSluit refuses a name, and hidden again by btOK.
    ''' </summary>
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button

    ''' <summary>
    ''' Runs on every change of T4, so it sees each keystroke and also the change it makes itself
    ''' when it clears a wrong answer. lbTel3 and lbTel6 hold the step that is waiting for an
    ''' answer. A right answer moves that counter from a value ending in 7 or 9 to the next multiple
    ''' of ten. For example, "7" with "24" becomes "10", and after that the pair no longer matches.
    ''' </summary>
    Private Sub T4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T4.TextChanged

        ' Branches are tried in order and only the first match runs, so the lbTel6 checks are
        ' reached only when no lbTel3 branch matched. Answers are compared as exact strings, so
        ' "024" or " 24" does not count as right.
        If (lbTel3.Text = "7" And T4.Text = "24") Then
            ' Only the counter changes; T4 keeps "24" and its colour stays LemonChiffon until the
            ' text changes again. The next keystroke then finds lbTel3 at "10", which no branch
            ' waits for.
            lbTel3.Text = "10"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel3.Text = "7" And T4.Text <> "2" And T4.Text <> "4" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            ' A right answer leaves the text in place; only a wrong one is cleared.
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)


        ElseIf (lbTel3.Text = "17" And T4.Text = "36") Then
            lbTel3.Text = "20"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel3.Text = "17" And T4.Text <> "3" And T4.Text <> "6" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)

        ElseIf (lbTel3.Text = "27" And T4.Text = "48") Then
            lbTel3.Text = "30"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel3.Text = "27" And T4.Text <> "4" And T4.Text <> "8" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)

        ElseIf (lbTel3.Text = "37" And T4.Text = "42") Then
            lbTel3.Text = "40"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel3.Text = "37" And T4.Text <> "4" And T4.Text <> "2" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)


        ElseIf (lbTel3.Text = "47" And T4.Text = "18") Then
            lbTel3.Text = "50"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel3.Text = "47" And T4.Text <> "1" And T4.Text <> "8" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)

        ElseIf (lbTel3.Text = "59" And T4.Text = "24") Then
            lbTel3.Text = "60"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel3.Text = "59" And T4.Text <> "2" And T4.Text <> "4" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)

        ElseIf (lbTel3.Text = "69" And T4.Text = "42") Then
            lbTel3.Text = "70"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel3.Text = "69" And T4.Text <> "4" And T4.Text <> "2" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)


        ElseIf (lbTel3.Text = "79" And T4.Text = "18") Then
            lbTel3.Text = "80"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel3.Text = "79" And T4.Text <> "1" And T4.Text <> "8" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)

            'tafels van zes

        ElseIf (lbTel6.Text = "7" And T4.Text = "12") Then
            ' This is the same right-answer pattern as the lbTel3 branches, but it moves lbTel6
            ' instead, so the two counters advance independently.
            lbTel6.Text = "10"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel6.Text = "7" And T4.Text <> "1" And T4.Text <> "2" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)


        ElseIf (lbTel6.Text = "17" And T4.Text = "28") Then
            lbTel6.Text = "20"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel6.Text = "17" And T4.Text <> "2" And T4.Text <> "8" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)


        ElseIf (lbTel6.Text = "27" And T4.Text = "16") Then
            lbTel6.Text = "30"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel6.Text = "27" And T4.Text <> "1" And T4.Text <> "6" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)


        ElseIf (lbTel6.Text = "37" And T4.Text = "32") Then
            lbTel6.Text = "40"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel6.Text = "37" And T4.Text <> "3" And T4.Text <> "2" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)


        ElseIf (lbTel6.Text = "49" And T4.Text = "32") Then
            lbTel6.Text = "50"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel6.Text = "49" And T4.Text <> "3" And T4.Text <> "2" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)


        ElseIf (lbTel6.Text = "59" And T4.Text = "12") Then
            lbTel6.Text = "60"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel6.Text = "59" And T4.Text <> "1" And T4.Text <> "2" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)


        ElseIf (lbTel6.Text = "69" And T4.Text = "28") Then
            lbTel6.Text = "70"
            T4.BackColor = (Color.LemonChiffon)
            goed1a.Visible = (True)
            goedx.Visible = (True)
        ElseIf (lbTel6.Text = "69" And T4.Text <> "2" And T4.Text <> "8" And T4.Text <> "") Then
            T4.BackColor = (Color.LightSkyBlue)
            T4.Text = ""
            fout1.Visible = (True)
            foutx.Visible = (True)
        End If
    End Sub
    ''' <summary>
    ''' Each of these click handlers only sets Enabled to True. If Timer80 is already running, this
    ''' does not restart its interval.
    ''' </summary>
    Private Sub fac1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac1.Click
        ' Enabling a timer that is already enabled has no effect, so repeated clicks here leave
        ' Timer80 as it is.
        Timer80.Enabled = True
    End Sub

    Private Sub fac2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac2.Click
        Timer80.Enabled = True
    End Sub


    Private Sub fac6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac6.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac7.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac8.Click
        Timer80.Enabled = True
    End Sub
    Private Sub fac3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac3.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac4.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac5.Click
        Timer80.Enabled = True
    End Sub

    Private Sub T1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub T2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub teken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles teken.Click
        Timer80.Enabled = True
    End Sub

    Private Sub groep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles groep.Click
        Timer80.Enabled = True
    End Sub

    Private Sub T3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' This is separate from T4_TextChanged: clicking the answer box enables Timer80, but typing in
    ''' it never touches the timer.
    ''' </summary>
    Private Sub T4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T4.Click
        Timer80.Enabled = True
    End Sub

    Private Sub keer1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keer1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub keer3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keer3.Click
        Timer80.Enabled = True
    End Sub

    Private Sub keer4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keer4.Click
        Timer80.Enabled = True
    End Sub

    Private Sub keer2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keer2.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' It does not touch Timer80, so the timer keeps its state while the author panel is open,
    ''' until btSluiten disables it.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    ''' <summary>
    ''' Closing the author panel is the only place in this file that stops Timer80.
    ''' </summary>
    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = False
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' These are exact, case-sensitive comparisons, so only the listed spellings are refused.
        ' "ZOT" or " zot" still pass, and "geit" is refused only in lower case. The family name
        ' only has to be non-empty.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            ' The close button is hidden with the panel, so the name cannot be entered a second
            ' time through this path.
            btSluit.Visible = False
            naampanel.Visible = False
            ' A name is accepted only here, and this is the only place that sets lbTel1 to "1+"
            ' and greets the pupil in lbEv2.
            lbTel1.Text = "1+"
            ' The greeting uses only the first name: for example "An" becomes "An !". The family
            ' name is checked for being non-empty but is not stored here.
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' On refusal the name panel stays open and the hint is shown with its OK button.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub


    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        ' Both are hidden together, which matches how btSluit shows them together on refusal.
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the family-name box only when a first name was typed; with an empty first
        ' name it stays where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The address is read from tbCyrono on every click, so changing that text box changes the
        ' page opened. Navigate returns before the page has loaded, so the panel can first show an
        ' empty browser.
        Cyrono.Navigate(tbCyrono.Text)
        ' Unlike the close button of this panel, opening it does not change Timer80.
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' This hides the panel only; Cyrono keeps the page it loaded.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        ' Closing the web panel enables Timer80, while closing the author panel disables it, so
        ' the timer's state after closing depends on which panel was open.
        Timer80.Enabled = True
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        ' This does the same as mnWebstek: two controls open the same web panel at the same
        ' tbCyrono address.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan and btUit swap places, and uit and aan swap with them. After either click, one of each
    ''' pair is visible and the other hidden.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        ' Both toggle directions enable Timer80 in the same way, so the choice between on and off
        ' does not affect the timer here.
        Timer80.Enabled = True
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        Timer80.Enabled = True
    End Sub

    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ' Starts whatever StartInfo ProcessRapport was given; Process.Start throws if no file name
        ' is set.
        ProcessRapport.Start()
    End Sub

    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        ' Each mn handler writes all ten labels, so afterwards exactly one holds "1+" and the
        ' other nine hold "0". Because "0" and "1+" are not waiting values, T4_TextChanged matches
        ' no branch until lbTel3 or lbTel6 is given one.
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

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        ' This follows the same pattern as mn1, with "1+" on lbTel2. Choosing a menu item in the
        ' middle of a step discards the counter's waiting value.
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

    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        ' Even though lbTel6 holds "1+" here, T4_TextChanged still ignores T4 until lbTel6 reaches
        ' one of its waiting values such as "7".
        lbTel6.Text = "1+"
        lbTel7.Text = "0"
        lbTel8.Text = "0"
        lbTel9.Text = "0"
        lbTel10.Text = "0"
    End Sub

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
        ' The last menu item puts "1+" on lbTel10, again setting all nine other labels to "0".
        lbTel10.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the program at once, without raising the form's FormClosing or FormClosed events
    ''' and without running any remaining cleanup code.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' The button and the mnStop menu item end the program in the same way.
    ''' </summary>
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub
End Class
