' Checks clicks on answer labels 13 to 20 and drives the form's buttons and menu items, keeping
' all exercise state as text in the counter labels lbTel1 to lbTel7. The mode menu items and the
' name check write those labels. The answer labels and the clear button read them in a fixed
' order, and the first match decides. A correct answer hides the clicked label and shows goed1 or
' goed2 with goedx; a wrong one shows fout1 and foutx. The other handlers show and hide panels in
' pairs, open the web view, start a process, and several of them enable Timer80.
Partial Public Class persoonsvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tests lbTel3, then lbTel4, then lbTel5, each against exact digit strings, and the first
    ''' match wins, so while lbTel3 holds "1" or "4" the other two labels are never read. For
    ''' example, lbTel3 "2" with lbTel4 "3" skips both lbTel3 tests and lands on the lbTel4 "3"
    ''' branch, showing goed2. Any text that matches none of the six tests counts as wrong,
    ''' including the "1+" written by the mode menu.
    ''' </summary>
    Private Sub lb13y_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb13y.Click
        If lbTel3.Text = "1" Then
            lb13y.Visible = False    'hoeveelste past
            ' Each branch picks goed1 or goed2, while goedx appears on every correct answer.
            ' Hiding the label takes it out of further clicks.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lb13y.Visible = False    'hoeveelste past
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            lb13y.Visible = False    'hoeveelste past
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lb13y.Visible = False    'hoeveelste past
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lb13y.Visible = False    'hoeveelste past
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lb13y.Visible = False    'hoeveelste past
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' The wrong path leaves lb13y visible, so the same label can be clicked again.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same three-label cascade as lb13y_Click with its own table: lbTel3 "1" or "3" gives goed2,
    ''' lbTel4 "1" or "3" gives goed1, lbTel5 "1" gives goed1 and lbTel5 "3" gives goed2.
    ''' </summary>
    Private Sub lb14y_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb14y.Click
        If lbTel3.Text = "1" Then
            lb14y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lb14y.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            lb14y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lb14y.Visible = False
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" Then
            lb14y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lb14y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Table for lb15y: lbTel3 "2" or "3" gives goed1, lbTel4 "2" or "4" gives goed2, lbTel5 "2"
    ''' gives goed2 and lbTel5 "3" gives goed1.
    ''' </summary>
    Private Sub lb15y_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb15y.Click
        If lbTel3.Text = "2" Then
            lb15y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lb15y.Visible = False
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lb15y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lb15y.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lb15y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lb15y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Table for lb16y: lbTel3 "2" or "3" gives goed2, lbTel4 "1" or "3" gives goed2, lbTel5 "2" or
    ''' "4" gives goed1.
    ''' </summary>
    Private Sub lb16y_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb16y.Click
        If lbTel3.Text = "2" Then
            lb16y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lb16y.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            lb16y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lb16y.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lb16y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lb16y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Table for lb17y: lbTel3 "1" or "4" gives goed1, lbTel4 "2" or "4" gives goed1, lbTel5 "1" or
    ''' "4" gives goed2.
    ''' </summary>
    Private Sub lb17y_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb17y.Click
        If lbTel3.Text = "1" Then
            lb17y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lb17y.Visible = False
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lb17y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lb17y.Visible = False
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" Then
            lb17y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lb17y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Table for lb18y: lbTel3 "1" or "4" gives goed2, lbTel4 "1" or "3" gives goed1, lbTel5 "1"
    ''' gives goed1 and lbTel5 "3" gives goed2.
    ''' </summary>
    Private Sub lb18y_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb18y.Click
        If lbTel3.Text = "1" Then
            lb18y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lb18y.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            lb18y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lb18y.Visible = False
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" Then
            lb18y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lb18y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Table for lb19y: lbTel3 "2" or "3" gives goed1, lbTel4 "2" or "4" gives goed2, lbTel5 "1"
    ''' gives goed2 and lbTel5 "3" gives goed1.
    ''' </summary>
    Private Sub lb19y_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb19y.Click
        If lbTel3.Text = "2" Then
            lb19y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lb19y.Visible = False
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lb19y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lb19y.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" Then
            lb19y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lb19y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Table for lb20y: every matching branch shows goed2, for lbTel3 "2" or "3", lbTel4 "1" or "3"
    ''' and lbTel5 "2" or "3".
    ''' </summary>
    Private Sub lb20y_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb20y.Click
        If lbTel3.Text = "2" Then
            lb20y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lb20y.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            lb20y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lb20y.Visible = False
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lb20y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lb20y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' The wrong-answer path is the same in all eight label handlers and leaves the clicked
            ' label in place.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Clears one answer text box, chosen by the text of lbTel6, and by lbTel7 only when lbTel6
    ''' matches none of its tests. Each lbTel6 test accepts a two-digit code or that code plus 100,
    ''' and each lbTel7 test also accepts the code plus 200. For example, "32" or "132" in lbTel6,
    ''' or "232" in lbTel7, clears tb4b. The first match ends the chain, so a click clears at most
    ''' one box.
    ''' </summary>
    Private Sub btWissen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btWissen.Click
        ' Enabled before the lookup, so this runs even when no code matches.
        Timer80.Enabled = True 'voor aan/uit
        'niveau 1
        If lbTel6.Text = "1" Or lbTel6.Text = "101" Then : tb1a.Text = ""
        ElseIf lbTel6.Text = "" Or lbTel6.Text = "102" Then
            tb1b.Text = ""
        ElseIf lbTel6.Text = "11" Or lbTel6.Text = "111" Then  'ik weet het
            tb2a.Text = ""
        ElseIf lbTel6.Text = "12" Or lbTel6.Text = "112" Then
            tb2b.Text = ""
        ElseIf lbTel6.Text = "" Or lbTel6.Text = "113" Then
            tb2c.Text = ""
        ElseIf lbTel6.Text = "21" Or lbTel6.Text = "121" Then
            tb3a.Text = ""
        ElseIf lbTel6.Text = "22" Or lbTel6.Text = "122" Then
            tb3b.Text = ""
        ElseIf lbTel6.Text = "" Or lbTel6.Text = "123" Then
            tb3c.Text = ""
        ElseIf lbTel6.Text = "31" Or lbTel6.Text = "131" Then
            tb4a.Text = ""
        ElseIf lbTel6.Text = "32" Or lbTel6.Text = "132" Then
            tb4b.Text = ""
        ElseIf lbTel6.Text = "33" Or lbTel6.Text = "133" Then
            tb4c.Text = ""
        ElseIf lbTel6.Text = "41" Or lbTel6.Text = "141" Then
            tb5a.Text = ""
        ElseIf lbTel6.Text = "42" Or lbTel6.Text = "142" Then
            tb5b.Text = ""
        ElseIf lbTel6.Text = "43" Or lbTel6.Text = "143" Then
            tb5c.Text = ""
        ElseIf lbTel6.Text = "44" Or lbTel6.Text = "" Then
            tb5d.Text = ""
        ElseIf lbTel6.Text = "51" Or lbTel6.Text = "151" Then
            tb6a.Text = ""
        ElseIf lbTel6.Text = "52" Or lbTel6.Text = "152" Then
            tb6b.Text = ""
        ElseIf lbTel6.Text = "61" Or lbTel6.Text = "161" Then
            tb7a.Text = ""
        ElseIf lbTel6.Text = "62" Or lbTel6.Text = "162" Then
            tb7b.Text = ""
        ElseIf lbTel6.Text = "71" Or lbTel6.Text = "171" Then
            tb8a.Text = ""
        ElseIf lbTel6.Text = "81" Or lbTel6.Text = "181" Then
            tb9a.Text = ""
        ElseIf lbTel6.Text = "91" Or lbTel6.Text = "191" Then
            tb10a.Text = ""
        ElseIf lbTel6.Text = "92" Or lbTel6.Text = "" Then
            tb10b.Text = ""
            'niveau 2
        ElseIf lbTel7.Text = "1" Or lbTel7.Text = "101" Or lbTel7.Text = "201" Then : tb1a.Text = ""
        ElseIf lbTel7.Text = "" Or lbTel7.Text = "" Or lbTel7.Text = "202" Then
            tb1b.Text = ""
        ElseIf lbTel7.Text = "11" Or lbTel7.Text = "111" Or lbTel7.Text = "211" Then  'ik weet het
            tb2a.Text = ""
        ElseIf lbTel7.Text = "" Or lbTel7.Text = "" Or lbTel7.Text = "212" Then
            tb2b.Text = ""
        ElseIf lbTel7.Text = "21" Or lbTel7.Text = "121" Or lbTel7.Text = "221" Then
            tb3a.Text = ""
        ElseIf lbTel7.Text = "22" Or lbTel7.Text = "" Or lbTel7.Text = "222" Then
            tb3b.Text = ""
        ElseIf lbTel7.Text = "31" Or lbTel7.Text = "131" Or lbTel7.Text = "231" Then
            tb4a.Text = ""
        ElseIf lbTel7.Text = "32" Or lbTel7.Text = "132" Or lbTel7.Text = "232" Then
            tb4b.Text = ""
        ElseIf lbTel7.Text = "41" Or lbTel7.Text = "141" Or lbTel7.Text = "241" Then
            tb5a.Text = ""
        ElseIf lbTel7.Text = "" Or lbTel7.Text = "142" Or lbTel7.Text = "242" Then
            tb5b.Text = ""
        ElseIf lbTel7.Text = "51" Or lbTel7.Text = "151" Or lbTel7.Text = "251" Then
            tb6a.Text = ""
        ElseIf lbTel7.Text = "" Or lbTel7.Text = "152" Or lbTel7.Text = "252" Then
            tb6b.Text = ""
        ElseIf lbTel7.Text = "61" Or lbTel7.Text = "161" Or lbTel7.Text = "261" Then
            tb7a.Text = ""
        ElseIf lbTel7.Text = "62" Or lbTel7.Text = "" Or lbTel7.Text = "262" Then
            tb7b.Text = ""
        ElseIf lbTel7.Text = "71" Or lbTel7.Text = "171" Or lbTel7.Text = "271" Then
            ' The lbTel7 tests include tb8b and tb9b, which no lbTel6 test clears. They leave out
            ' tb2c to tb5c and tb5d, which only lbTel6 can clear.
            tb8a.Text = ""
        ElseIf lbTel7.Text = "72" Or lbTel7.Text = "172" Or lbTel7.Text = "272" Then
            tb8b.Text = ""
        ElseIf lbTel7.Text = "81" Or lbTel7.Text = "181" Or lbTel7.Text = "281" Then
            tb9a.Text = ""
        ElseIf lbTel7.Text = "" Or lbTel7.Text = "" Or lbTel7.Text = "282" Then
            tb9b.Text = ""
        ElseIf lbTel7.Text = "91" Or lbTel7.Text = "191" Or lbTel7.Text = "291" Then
            tb10a.Text = ""
        ElseIf lbTel7.Text = "92" Or lbTel7.Text = "192" Or lbTel7.Text = "292" Then
            tb10b.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Opens the info and author panels with their close button, but only while the name panel or
    ''' Panel1 is showing; otherwise the click does nothing. btSluiten_Click_1 hides all three
    ''' again.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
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
        Timer80.Enabled = True 'voor aan/uit
        ' lbTel1 is compared as a string, so "1+" passes here and "0" takes the second branch.
        ' Both branches hide the same three controls. Any other text that sorts below "1" leaves
        ' the panels open.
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
    ''' Accepts the name only when tbNaam is filled and is none of the listed words, and tbFam is
    ''' filled as well. Each word is compared exactly, so the capitalised forms appear as separate
    ''' entries.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            ' On acceptance the name panel gives way to Panel1, and the counters are reset exactly
            ' as mn1_Click does: lbTel1 becomes "1+" and the other six become "0".
            btSluit.Visible = False
            naampanel.Visible = False
            Panel1.Visible = True
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbTel5.Text = "0"
            lbTel6.Text = "0"
            lbTel7.Text = "0"
            ' The greeting is the name followed by " !", so tbNaam "abc" shows "abc !".
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' A refused or incomplete entry shows the Raad message with btOK and keeps the name
            ' panel open for another try.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Dismisses the message. If a name was typed, focus moves to tbFam, the family-name box the
    ''' check also requires; with no name, focus stays where it was.
    ''' </summary>
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The menu item and webstek both open the address held in tbCyrono; keep the two handlers
        ' in step.
        Cyrono.Navigate(tbCyrono.Text)
        ' The stop button and web panel are shown after Navigate is called; btCyronoStop_Click
        ' hides both again.
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Closes the web view opened by either web handler. Only the button and panel are hidden here.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True    'voor aan/uit
    End Sub

    ''' <summary>
    ''' Same three steps as mnWebstek_Click.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan and btUit swap visibility, and uit and aan follow so that uit shows together with
    ''' btUit. After either click, exactly one of each pair is visible, and both handlers enable
    ''' Timer80.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects a mode by writing "1+" to one counter label and "0" to the other six; mn2 to mn7 do
    ''' the same for lbTel2 to lbTel7. The answer and clear handlers test these labels for exact
    ''' strings, and neither "1+" nor "0" matches any of those tests.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
    End Sub

    ''' <summary>
    ''' Same reset pattern, with lbTel2 as the marked label.
    ''' </summary>
    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
    End Sub

    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
        lbTel7.Text = "0"
    End Sub

    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "1+"
        lbTel7.Text = "0"
    End Sub

    ''' <summary>
    ''' Same reset pattern, with lbTel7 as the marked label, which leaves lbTel6 at "0" so
    ''' btWissen_Click reaches its lbTel7 tests.
    ''' </summary>
    Private Sub mn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn7.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
        lbTel7.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, without raising the form's closing events; btStop_Click
    ''' does the same.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

    ''' <summary>
    ''' Starts whatever the ProcessRapport component is set up to run. Process.Start throws if the
    ''' process cannot be started.
    ''' </summary>
    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' Reverse of btAan_Click: btAan and aan come back, btUit and uit are hidden.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the explanation together with auteurspanel, the same panel mnAuteur_Click opens.
    ''' btSluiten_Click_1 and btgesloten_Click both hide auteurspanel, but only btgesloten_Click
    ''' hides uitleg.
    ''' </summary>
    Private Sub btUitleg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub

    ''' <summary>
    ''' Closes what btUitleg_Click opened and enables Timer80 like the other closing handlers.
    ''' </summary>
    Private Sub btgesloten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        auteurspanel.Visible = False
        Timer80.Enabled = True
    End Sub

End Class
