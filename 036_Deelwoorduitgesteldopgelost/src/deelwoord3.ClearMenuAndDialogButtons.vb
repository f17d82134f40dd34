' Handles the form's buttons and menu items for the name dialog, the information and author
' panels, the web panel, the aan/uit toggle, the uitleg panel and ProcessRapport, and lets a menu
' item pick one of four exercise series. The series state lives in four label counters, lbTel1 to
' lbTel4. Each menu item, and an accepted name, sets one of them to "1+" and the other three to
' "0". The Wissen button reads those counters to decide which single input box to empty, if any.
' Several handlers also enable Timer80 after changing the panels, and the stop button and stop
' menu item end the program at once with End.
Imports System.Data.SqlServerCe

Partial Public Class deelwoord3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Timer80 is switched on before any box is cleared, so it runs even when no counter value
    ''' below matches and nothing is emptied.
    ''' </summary>
    Private Sub btWissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWissen.Click
        Timer80.Enabled = True
        ' lbTel4 is checked first. While it holds one of the listed values, the tb boxes are
        ' cleared and lbTel2 and lbTel3 are never looked at. Matching is on exact label text, so a
        ' value not listed here clears nothing.
        If lbTel4.Text = "1" Then
            ' Item numbers 1 to 10 and 12 to 20 point at the same ten boxes, for example 4 and 14
            ' both clear tb4, because the second round of items reuses tb1 to tb10.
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
            ' Item 11 is matched here as "11-", the text Timer2000_Tick gives lbTel4 once it has
            ' set up sentence 11, and it clears tb1, the box that sentence uses; a plain "11" is
            ' not in this list.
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
            ' The part box follows the last digit of the counter, repeating every ten items. 1
            ' clears stam1a, 2 voor1, 3 stam2a, 4 uitgang1a, 5 voor2, 6 voor3, 7 ge2, 8 stam3a, 9
            ' uitgang2a, and multiples of ten clear pv1a. For example, 37 clears ge2 and 40-
            ' clears pv1a.
            stam1a.Text = ""
        ElseIf lbTel2.Text = "2" Or lbTel3.Text = "2" Then
            ' Both counters are tested with Or and lead to the same box for the same number,
            ' because series 2 and 3 share the build fields. "0", which the menu items leave in
            ' the unused counters, appears nowhere in this list, so normally only the active
            ' counter can match.
            voor1.Text = ""
        ElseIf lbTel2.Text = "3" Or lbTel3.Text = "3" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "4" Or lbTel3.Text = "4" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "5" Or lbTel3.Text = "5" Then
            voor2.Text = ""
        ElseIf lbTel2.Text = "6" Or lbTel3.Text = "6" Then
            voor3.Text = ""
        ElseIf lbTel2.Text = "7" Or lbTel3.Text = "7" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "8" Or lbTel3.Text = "8" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "9" Or lbTel3.Text = "9" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "10-" Or lbTel3.Text = "10-" Then
            ' Tens are listed only with a trailing "-", so "10-" clears pv1a while a plain "10",
            ' "20" and so on, which Timer2000_Tick turns into "11", "21" when it loads the next
            ' sentence, clears nothing.
            pv1a.Text = ""
        ElseIf lbTel2.Text = "11" Or lbTel3.Text = "11" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "12" Or lbTel3.Text = "12" Then
            voor1.Text = ""
        ElseIf lbTel2.Text = "13" Or lbTel3.Text = "13" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "14" Or lbTel3.Text = "14" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "15" Or lbTel3.Text = "15" Then
            voor2.Text = ""
        ElseIf lbTel2.Text = "16" Or lbTel3.Text = "16" Then
            voor3.Text = ""
        ElseIf lbTel2.Text = "17" Or lbTel3.Text = "17" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "18" Or lbTel3.Text = "18" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "19" Or lbTel3.Text = "19" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "20-" Or lbTel3.Text = "20-" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "21" Or lbTel3.Text = "21" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "22" Or lbTel3.Text = "22" Then
            voor1.Text = ""
        ElseIf lbTel2.Text = "23" Or lbTel3.Text = "23" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "24" Or lbTel3.Text = "24" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "25" Or lbTel3.Text = "25" Then
            voor2.Text = ""
        ElseIf lbTel2.Text = "26" Or lbTel3.Text = "26" Then
            voor3.Text = ""
        ElseIf lbTel2.Text = "27" Or lbTel3.Text = "27" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "28" Or lbTel3.Text = "28" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "29" Or lbTel3.Text = "29" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "30-" Or lbTel3.Text = "30-" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "31" Or lbTel3.Text = "31" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "32" Or lbTel3.Text = "32" Then
            voor1.Text = ""
        ElseIf lbTel2.Text = "33" Or lbTel3.Text = "33" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "34" Or lbTel3.Text = "34" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "35" Or lbTel3.Text = "35" Then
            voor2.Text = ""
        ElseIf lbTel2.Text = "36" Or lbTel3.Text = "36" Then
            voor3.Text = ""
        ElseIf lbTel2.Text = "37" Or lbTel3.Text = "37" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "38" Or lbTel3.Text = "38" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "39" Or lbTel3.Text = "39" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "40-" Or lbTel3.Text = "40-" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "41" Or lbTel3.Text = "41" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "42" Or lbTel3.Text = "42" Then
            voor1.Text = ""
        ElseIf lbTel2.Text = "43" Or lbTel3.Text = "43" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "44" Or lbTel3.Text = "44" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "45" Or lbTel3.Text = "45" Then
            voor2.Text = ""
        ElseIf lbTel2.Text = "46" Or lbTel3.Text = "46" Then
            voor3.Text = ""
        ElseIf lbTel2.Text = "47" Or lbTel3.Text = "47" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "48" Or lbTel3.Text = "48" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "49" Or lbTel3.Text = "49" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "50-" Or lbTel3.Text = "50-" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "51" Or lbTel3.Text = "51" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "52" Or lbTel3.Text = "52" Then
            voor1.Text = ""
        ElseIf lbTel2.Text = "53" Or lbTel3.Text = "53" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "54" Or lbTel3.Text = "54" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "55" Or lbTel3.Text = "55" Then
            voor2.Text = ""
        ElseIf lbTel2.Text = "56" Or lbTel3.Text = "56" Then
            voor3.Text = ""
        ElseIf lbTel2.Text = "57" Or lbTel3.Text = "57" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "58" Or lbTel3.Text = "58" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "59" Or lbTel3.Text = "59" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "60-" Or lbTel3.Text = "60-" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "61" Or lbTel3.Text = "61" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "62" Or lbTel3.Text = "62" Then
            voor1.Text = ""
        ElseIf lbTel2.Text = "63" Or lbTel3.Text = "63" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "64" Or lbTel3.Text = "64" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "65" Or lbTel3.Text = "65" Then
            voor2.Text = ""
        ElseIf lbTel2.Text = "66" Or lbTel3.Text = "66" Then
            voor3.Text = ""
        ElseIf lbTel2.Text = "67" Or lbTel3.Text = "67" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "68" Or lbTel3.Text = "68" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "69" Or lbTel3.Text = "69" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "70-" Or lbTel3.Text = "70-" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "71" Or lbTel3.Text = "71" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "72" Or lbTel3.Text = "72" Then
            voor1.Text = ""
        ElseIf lbTel2.Text = "73" Or lbTel3.Text = "73" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "74" Or lbTel3.Text = "74" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "75" Or lbTel3.Text = "75" Then
            voor2.Text = ""
        ElseIf lbTel2.Text = "76" Or lbTel3.Text = "76" Then
            voor3.Text = ""
        ElseIf lbTel2.Text = "77" Or lbTel3.Text = "77" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "78" Or lbTel3.Text = "78" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "79" Or lbTel3.Text = "79" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "80-" Or lbTel3.Text = "80-" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "81" Or lbTel3.Text = "81" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "82" Or lbTel3.Text = "82" Then
            voor1.Text = ""
        ElseIf lbTel2.Text = "83" Or lbTel3.Text = "83" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "84" Or lbTel3.Text = "84" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "85" Or lbTel3.Text = "85" Then
            voor2.Text = ""
        ElseIf lbTel2.Text = "86" Or lbTel3.Text = "86" Then
            voor3.Text = ""
        ElseIf lbTel2.Text = "87" Or lbTel3.Text = "87" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "88" Or lbTel3.Text = "88" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "89" Or lbTel3.Text = "89" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "90-" Or lbTel3.Text = "90-" Then
            pv1a.Text = ""
        ElseIf lbTel2.Text = "91" Or lbTel3.Text = "91" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "92" Or lbTel3.Text = "92" Then
            voor1.Text = ""
        ElseIf lbTel2.Text = "93" Or lbTel3.Text = "93" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "94" Or lbTel3.Text = "94" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "95" Or lbTel3.Text = "95" Then
            voor2.Text = ""
        ElseIf lbTel2.Text = "96" Or lbTel3.Text = "96" Then
            voor3.Text = ""
        ElseIf lbTel2.Text = "97" Or lbTel3.Text = "97" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "98" Or lbTel3.Text = "98" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "99" Or lbTel3.Text = "99" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "100-" Or lbTel3.Text = "100-" Then
            ' The last listed value is "100-". A counter at "1+", as the menu leaves it, or at the
            ' end value "100" matches no test here, so the button then clears nothing.
            pv1a.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' The author panel opens only while naampanel or Panel1 is showing. When neither is visible
    ''' the menu item does nothing.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        ' Both branches make the same three controls visible, so which of the two panels is
        ' showing makes no difference to the result.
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

    ''' <summary>
    ''' Timer80 is switched on even when neither branch below runs.
    ''' </summary>
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        ' This compares text, not numbers, so "10" also counts as at least "1". Both branches hide
        ' the same three controls, so the value of lbTel1 only decides whether the panel closes at
        ' all, not how it closes.
        If lbTel1.Text >= "1" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        ElseIf lbTel1.Text = "0" Then
            ' Text that is neither "0" nor at least "1" in text order, such as an empty label,
            ' reaches no branch and leaves the panel open.
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        End If
    End Sub

    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The name is accepted only when tbNaam is not empty, differs by whole text from every
        ' word in the list below, and tbFam is not empty as well. VB's And evaluates every
        ' comparison, even after one has already failed.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel0.Visible = False
            infopanel.Location = New Point(213, 81)
            ' These are the same four values mn1_Click sets, so an accepted name starts series 1
            ' without a menu pick.
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            ' lbEv2 is the middle line of the evaluation text, between the praise in lbEv1 and the
            ' instruction in lbEv3, for example "Alles juist ! Bravo," followed by the first name
            ' and " !".
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' A rejected or missing name leaves the dialog open and shows the Raad hint with btOK;
            ' btOK_Click hides both again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        ' Closing the hint moves focus to the family-name box only when a first name is present;
        ' with an empty first name this handler does not move focus.
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        ' Each series item sets its own counter to "1+" and the other three to "0". "0" marks a
        ' series as inactive, for example the reset in Timer2000_Tick tests lbTel2 <> "0", while
        ' "1+" matches none of the numbered step tests there or in btWissen_Click.
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        ' Same pattern with lbTel2 as the active counter, for the series whose evaluation in
        ' Timer2000_Tick waits for "100".
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        ' lbTel3 drives the second 100-step series, which shares its build fields and step order
        ' with series 2.
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        ' lbTel4 drives the 20-item series in which Timer2000_Tick places tb1 to tb10 on the
        ' sentence rows.
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the whole program at once from inside this handler; btStop_Click does exactly the
    ''' same.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' Both web entries do the same thing: load the address typed in tbCyrono and show the web
        ' panel with its close button, which btCyronoStop_Click hides again.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        ' Closing only hides the panel and its button and enables Timer80; the web control itself
        ' is not told to navigate anywhere here.
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' btAan and btUit swap places: after either click exactly one of the two buttons and
        ' exactly one of aan and uit is visible, with uit showing after btAan and aan after btUit.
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

    Private Sub btUitleg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        ' uitleg and auteurspanel are shown together here and hidden together by btgesloten_Click.
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btgesloten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' Starts whatever process the ProcessRapport component is set up for; this handler passes
        ' no file name or arguments of its own.
        ProcessRapport.Start()
    End Sub

End Class
