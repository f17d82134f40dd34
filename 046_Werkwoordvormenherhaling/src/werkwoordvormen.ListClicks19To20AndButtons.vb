' Handles the clicks on a verb-form exercise form outside its question lists: the two answer
' labels lb19y and lb20y, the button that empties one text box, the name check, the menu that
' picks an exercise, and the author, website, sound and explanation panels. Progress is kept as
' text in the counter labels lbTel1 to lbTel6. The name check and each menu entry give one counter
' "1+" and set the others to "0", and the answer and clearing handlers compare those texts to
' choose a branch. Several of the panel and button handlers enable Timer80 after changing what is
' shown. mnStop and btStop end the whole program with End.
Partial Public Class werkwoordvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the correct form for the current question in lb19y. The question is read from lbTel3,
    ''' then lbTel4, as exact strings. The first matching branch wins, so lbTel4 is looked at only
    ''' when lbTel3 holds none of "2", "3", "6" or "8".
    ''' </summary>
    Private Sub lb19y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb19y.Click


        ' This list must hold every answer text that a branch below can set. A second click on an
        ' answer already shown then only shows picx. An answer missing from the list would
        ' re-enter its branch and mark it again.
        If lb19y.Text = "al bruisend" Or lb19y.Text = "Hans rust." Or lb19y.Text = "De mannen luisteren." Or lb19y.Text = "Huppel jij soms?" Or lb19y.Text = "al vallend" Or lb19y.Text = "Lydia werd getroost." Or lb19y.Text = "al bradend" Then
            picx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            ' Example: with lbTel3 at "2" the label becomes "al bruisend". That text is in the
            ' list above, so a second click only shows picx.
            lb19y.Text = "al bruisend"
            ' Every answering branch sets the same Bisque and Purple colours, so branches differ
            ' only in the text and in goed1 or goed2.
            lb19y.BackColor = Color.Bisque
            lb19y.ForeColor = Color.Purple
            ' Each question picks goed1 or goed2 for itself. Which one is shown is set per branch,
            ' not by lbTel3 or lbTel4.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lb19y.Text = "Hans rust."
            lb19y.BackColor = Color.Bisque
            lb19y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lb19y.Text = "De mannen luisteren."
            lb19y.BackColor = Color.Bisque
            lb19y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lb19y.Text = "Huppel jij soms?"
            lb19y.BackColor = Color.Bisque
            lb19y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "3" Then
            lb19y.Text = "al vallend"
            lb19y.BackColor = Color.Bisque
            lb19y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lb19y.Text = "Lydia werd getroost."
            lb19y.BackColor = Color.Bisque
            lb19y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lb19y.Text = "al bradend"
            lb19y.BackColor = Color.Bisque
            lb19y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        Else
            ' Reached when neither counter names a question of this label, for example both at
            ' "0". The click counts as wrong and the label text is left unchanged.
            fout2.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Same scheme as lb19y_Click, with its own answers. lbTel3 is tested for "1", "4", "5" and
    ''' "7", then lbTel4 for "1", "8" and "12".
    ''' </summary>
    Private Sub lb20y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb20y.Click

        ' Keep this list in step with the texts set in the branches below. Otherwise a repeat
        ' click marks the answer again instead of showing picx.
        If lb20y.Text = "Wij vechten niet." Or lb20y.Text = "al bewonderend" Or lb20y.Text = "gebraden kippen" Or lb20y.Text = "Veerle heeft overhandigd." Or lb20y.Text = "De noten vallen nu." Or lb20y.Text = "troostende woorden" Or lb20y.Text = "De vrouwen braden nu." Then
            picx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lb20y.Text = "Wij vechten niet."
            lb20y.BackColor = Color.Bisque
            lb20y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lb20y.Text = "al bewonderend"
            lb20y.BackColor = Color.Bisque
            lb20y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lb20y.Text = "gebraden kippen"
            lb20y.BackColor = Color.Bisque
            lb20y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lb20y.Text = "Veerle heeft overhandigd."
            lb20y.BackColor = Color.Bisque
            lb20y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "1" Then
            ' lbTel3 held none of "1", "4", "5" or "7", so lbTel4 decides from here on. The texts
            ' of these branches are also in the repeat-click list above.
            lb20y.Text = "De noten vallen nu."
            lb20y.BackColor = Color.Bisque
            lb20y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lb20y.Text = "troostende woorden"
            lb20y.BackColor = Color.Bisque
            lb20y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            ' The comparison is on text, so only the exact string "12" matches here.
            lb20y.Text = "De vrouwen braden nu."
            lb20y.BackColor = Color.Bisque
            lb20y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True

        Else
            ' Unmatched states show fout2 and foutx and leave lb20y unchanged, so a later click
            ' runs the whole chain again.
            fout2.Visible = True
            foutx.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Empties one text box, chosen by code strings in lbTel5 and, only if none of those match, in
    ''' lbTel6. Most boxes answer to two codes: for question n and letter k the codes are (n-1)*10+k
    ''' and 100 more. For example, "32" or "132" both pick tb4b.
    ''' </summary>
    Private Sub btWissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWissen.Click
        ' Runs before the chain, so Timer80 is enabled even when no code matches and nothing is
        ' cleared.
        Timer80.Enabled = True
        If lbTel5.Text = "1" Or lbTel5.Text = "101" Then
            tb1a.Text = ""
        ElseIf lbTel5.Text = "2" Or lbTel5.Text = "102" Then
            tb1b.Text = ""

        ElseIf lbTel5.Text = "" Or lbTel5.Text = "103" Then
            tb1c.Text = ""

        ElseIf lbTel5.Text = "11" Or lbTel5.Text = "111" Then
            tb2a.Text = ""

        ElseIf lbTel5.Text = "12" Or lbTel5.Text = "112" Then
            tb2b.Text = ""

        ElseIf lbTel5.Text = "" Or lbTel5.Text = "113" Then
            tb2c.Text = ""

        ElseIf lbTel5.Text = "" Or lbTel5.Text = "114" Then
            tb2d.Text = ""

        ElseIf lbTel5.Text = "21" Or lbTel5.Text = "121" Then
            tb3a.Text = ""

        ElseIf lbTel5.Text = "22" Or lbTel5.Text = "122" Then
            tb3b.Text = ""

        ElseIf lbTel5.Text = "" Or lbTel5.Text = "123" Then
            tb3c.Text = ""

        ElseIf lbTel5.Text = "" Or lbTel5.Text = "124" Then
            tb3d.Text = ""

        ElseIf lbTel5.Text = "31" Or lbTel5.Text = "131" Then
            tb4a.Text = ""

        ElseIf lbTel5.Text = "32" Or lbTel5.Text = "132" Then
            tb4b.Text = ""

        ElseIf lbTel5.Text = "33" Or lbTel5.Text = "133" Then
            tb4c.Text = ""

        ElseIf lbTel5.Text = "" Or lbTel5.Text = "134" Then
            tb4d.Text = ""

        ElseIf lbTel5.Text = "41" Or lbTel5.Text = "141" Then
            tb5a.Text = ""

        ElseIf lbTel5.Text = "42" Or lbTel5.Text = "" Then
            tb5b.Text = ""

        ElseIf lbTel5.Text = "43" Or lbTel5.Text = "" Then
            tb5c.Text = ""

        ElseIf lbTel5.Text = "44" Or lbTel5.Text = "" Then
            tb5d.Text = ""

        ElseIf lbTel5.Text = "51" Or lbTel5.Text = "151" Then
            tb6a.Text = ""

        ElseIf lbTel5.Text = "52" Or lbTel5.Text = "152" Then
            tb6b.Text = ""

        ElseIf lbTel5.Text = "53" Or lbTel5.Text = "153" Then
            tb6c.Text = ""

        ElseIf lbTel5.Text = "54" Or lbTel5.Text = "154" Then
            tb6d.Text = ""

        ElseIf lbTel5.Text = "61" Or lbTel5.Text = "161" Then
            tb7a.Text = ""

        ElseIf lbTel5.Text = "62" Or lbTel5.Text = "162" Then
            tb7b.Text = ""

        ElseIf lbTel5.Text = "" Or lbTel5.Text = "163" Then
            tb7c.Text = ""

        ElseIf lbTel5.Text = "" Or lbTel5.Text = "164" Then
            tb7d.Text = ""

        ElseIf lbTel5.Text = "71" Or lbTel5.Text = "171" Then
            tb8a.Text = ""

        ElseIf lbTel5.Text = "72" Or lbTel5.Text = "172" Then
            tb8b.Text = ""

        ElseIf lbTel5.Text = "73" Or lbTel5.Text = "" Then
            tb8c.Text = ""

        ElseIf lbTel5.Text = "74" Or lbTel5.Text = "" Then
            tb8d.Text = ""

        ElseIf lbTel5.Text = "81" Or lbTel5.Text = "181" Then
            tb9a.Text = ""

        ElseIf lbTel5.Text = "82" Or lbTel5.Text = "182" Then
            tb9b.Text = ""

        ElseIf lbTel5.Text = "83" Or lbTel5.Text = "183" Then
            tb9c.Text = ""

        ElseIf lbTel5.Text = "84" Or lbTel5.Text = "184" Then
            tb9d.Text = ""

        ElseIf lbTel5.Text = "" Or lbTel5.Text = "185" Then
            ' Code 185 follows the summary's scheme, 100 + (9-1)*10 + 5, letter 5 of question 9.
            tb9e.Text = ""

        ElseIf lbTel5.Text = "91" Or lbTel5.Text = "191" Then
            tb10a.Text = ""

        ElseIf lbTel5.Text = "92" Or lbTel5.Text = "192" Then
            tb10b.Text = ""

        ElseIf lbTel5.Text = "93" Or lbTel5.Text = "193" Then
            tb10c.Text = ""

        ElseIf lbTel5.Text = "" Or lbTel5.Text = "194" Then
            tb10d.Text = ""

        ElseIf lbTel6.Text = "1" Or lbTel6.Text = "101" Then
            tb1a.Text = ""

        ElseIf lbTel6.Text = "2" Or lbTel6.Text = "102" Then
            tb1b.Text = ""

        ElseIf lbTel6.Text = "" Or lbTel6.Text = "103" Then
            tb1c.Text = ""

        ElseIf lbTel6.Text = "" Or lbTel6.Text = "104" Then
            tb1d.Text = ""

        ElseIf lbTel6.Text = "11" Or lbTel6.Text = "111" Then
            tb2a.Text = ""

        ElseIf lbTel6.Text = "12" Or lbTel6.Text = "112" Then
            tb2b.Text = ""

        ElseIf lbTel6.Text = "21" Or lbTel6.Text = "121" Then
            tb3a.Text = ""

        ElseIf lbTel6.Text = "22" Or lbTel6.Text = "122" Then
            tb3b.Text = ""

        ElseIf lbTel6.Text = "23" Or lbTel6.Text = "" Then
            tb3c.Text = ""

        ElseIf lbTel6.Text = "24" Or lbTel6.Text = "124" Then
            tb3d.Text = ""

        ElseIf lbTel6.Text = "31" Or lbTel6.Text = "131" Then
            tb4a.Text = ""

        ElseIf lbTel6.Text = "32" Or lbTel6.Text = "132" Then
            tb4b.Text = ""

        ElseIf lbTel6.Text = "33" Or lbTel6.Text = "133" Then
            tb4c.Text = ""

        ElseIf lbTel6.Text = "34" Or lbTel6.Text = "134" Then
            tb4d.Text = ""

        ElseIf lbTel6.Text = "" Or lbTel6.Text = "135" Then
            ' Code 135 is 100 + (4-1)*10 + 5, letter 5 of question 4, so this branch empties tb4e.
            tb4e.Text = ""

        ElseIf lbTel6.Text = "41" Or lbTel6.Text = "141" Then
            tb5a.Text = ""

        ElseIf lbTel6.Text = "42" Or lbTel6.Text = "142" Then
            tb5b.Text = ""

        ElseIf lbTel6.Text = "" Or lbTel6.Text = "143" Then
            tb5c.Text = ""

        ElseIf lbTel6.Text = "" Or lbTel6.Text = "144" Then
            tb5d.Text = ""

        ElseIf lbTel6.Text = "51" Or lbTel6.Text = "151" Then
            tb6a.Text = ""

        ElseIf lbTel6.Text = "52" Or lbTel6.Text = "152" Then
            tb6b.Text = ""

        ElseIf lbTel6.Text = "53" Or lbTel6.Text = "" Then
            tb6c.Text = ""

        ElseIf lbTel6.Text = "61" Or lbTel6.Text = "161" Then
            tb7a.Text = ""

        ElseIf lbTel6.Text = "62" Or lbTel6.Text = "162" Then
            tb7b.Text = ""

        ElseIf lbTel6.Text = "71" Or lbTel6.Text = "171" Then
            tb8a.Text = ""

        ElseIf lbTel6.Text = "72" Or lbTel6.Text = "172" Then
            tb8b.Text = ""

        ElseIf lbTel6.Text = "" Or lbTel6.Text = "173" Then
            tb8c.Text = ""

        ElseIf lbTel6.Text = "81" Or lbTel6.Text = "181" Then
            tb9a.Text = ""

        ElseIf lbTel6.Text = "82" Or lbTel6.Text = "182" Then
            tb9b.Text = ""

        ElseIf lbTel6.Text = "83" Or lbTel6.Text = "183" Then
            tb9c.Text = ""

        ElseIf lbTel6.Text = "" Or lbTel6.Text = "184" Then
            tb9d.Text = ""

        ElseIf lbTel6.Text = "91" Or lbTel6.Text = "191" Then
            tb10a.Text = ""

        ElseIf lbTel6.Text = "92" Or lbTel6.Text = "192" Then
            tb10b.Text = ""

        ElseIf lbTel6.Text = "93" Or lbTel6.Text = "193" Then
            tb10c.Text = ""

        ElseIf lbTel6.Text = "94" Or lbTel6.Text = "194" Then
            tb10d.Text = ""

        End If




    End Sub

    ''' <summary>
    ''' Opens the author panel only while naampanel or Panel1 is visible. In any other state the
    ''' click does nothing. Both branches show the same three controls.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        If naampanel.Visible Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        ElseIf Panel1.Visible Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Hides the author panel again. Timer80 is enabled whether or not the panels are hidden.
    ''' </summary>
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        ' This compares text, not numbers. "9", "10" and "1" all pass. An empty label is neither
        ' at least "1" nor "0", so the panels stay open.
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
    ''' Accepts only a first name that is not empty and not one of the listed words, together with a
    ''' non-empty family name. The list names each word in every casing it refuses, for example
    ''' "gek" and "Gek". And evaluates every comparison, but the outcome is the same as with
    ''' AndAlso.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' Acceptance starts exercise 1 with the same counter values that mn1_Click writes.
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbTel5.Text = "0"
            lbTel6.Text = "0"
            ' The first name with " !" added is kept in lbEv2 for the closing message.
            lbEv2.Text = tbNaam.Text + " !"
        Else
            ' On refusal btSluit stays visible, so the name can be corrected and confirmed again
            ' after btOK.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the family name only when a first name was typed; otherwise it stays
        ' where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Each menu handler writes all six counters, so picking an exercise resets the other five to
    ''' "0" and gives the chosen one "1+".
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0" : lbTel6.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0" : lbTel2.Text = "1+" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0" : lbTel6.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "1+" : lbTel4.Text = "0" : lbTel5.Text = "0" : lbTel6.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "1+" : lbTel5.Text = "0" : lbTel6.Text = "0"
    End Sub

    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "1+" : lbTel6.Text = "0"
    End Sub

    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0" : lbTel2.Text = "0" : lbTel3.Text = "0" : lbTel4.Text = "0" : lbTel5.Text = "0" : lbTel6.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the process at once, and the form's closing events do not run.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' Same immediate End as mnStop_Click.
    ''' </summary>
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' Loads the address held in tbCyrono into the browser control and shows the web panel with its
    ''' close button.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Same steps as mnWebstek_Click, so the menu entry and this control open the same page.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Only hides the panel; nothing here stops or unloads the page that Navigate loaded.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' btAan and btUit swap the visible button and the visible picture, so after either click
    ''' exactly one of aan and uit shows.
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
    ''' The explanation is shown on the author panel, so btgesloten hides both together.
    ''' </summary>
    Private Sub btUitleg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub

    ''' <summary>
    ''' Like the other closing buttons, this enables Timer80 after hiding the panels.
    ''' </summary>
    Private Sub btgesloten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub

End Class
