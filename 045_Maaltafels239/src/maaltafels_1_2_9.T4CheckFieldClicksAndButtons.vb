' Checks the number typed in T4 and wires the form's buttons, menus and panels. T4_TextChanged_1
' reads the same lbTel3 and lbTel6 counters that T2_TextChanged_1 and teken_TextChanged_1 advance,
' and a right answer moves the counter up to a multiple of ten. Clicking an answer box or one of
' the fac, keer or groep controls only enables Timer80. The other handlers show and hide panels
' and buttons in pairs, accept or refuse an entered name, open a web page in Cyrono and start
' ProcessRapport. Through mn1 to mn10 they also choose which lbTel counter holds "1+" while the
' rest are set to "0", and mnStop and btStop end the program.
Partial Public Class maaltafels_1_2_9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields are declared WithEvents so the Handles clauses below can attach to them. If one
    ''' of these fields is given a new control, its handlers follow the new control.
    ''' </summary>
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    ''' <summary>
    ''' The text in tbCyrono is the address that both web handlers pass to Cyrono.Navigate.
    ''' </summary>
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    ''' <summary>
    ''' naampanel and btSluit are hidden together once btSluit_Click_1 accepts a name.
    ''' </summary>
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    ''' <summary>
    ''' Raad is the message shown together with btOK when a name is refused.
    ''' </summary>
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    ''' <summary>
    ''' auteurspanel is shown by mnAuteur_Click and hidden by btSluiten_Click_1.
    ''' </summary>
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button

    ''' <summary>
    ''' Checks the typed answer against the waiting value held in lbTel3 or lbTel6. Each waiting
    ''' value pairs with one expected answer. A right answer moves the label to the next ten (7 to
    ''' 10, 59 to 60), tints the box and shows the right-answer pictures.
    ''' </summary>
    Private Sub T4_TextChanged_1(ByVal sender As Object, ByVal e As EventArgs) Handles T4.TextChanged
        ' The lbTel3 branches are tested first, so the lbTel6 branches run only when no lbTel3
        ' branch matched. If both labels hold waiting values, a digit accepted for lbTel3 can
        ' still be rejected by the lbTel6 branches.
        If lbTel3.Text = "7" And T4.Text = "15" Then
            ' Step 7 expects 15 and moves lbTel3 to 10.
            lbTel3.Text = "10"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" And T4.Text <> "1" And T4.Text <> "5" And T4.Text <> "" Then
            ' Text that is a single digit of the expected answer is left alone, so a two-digit
            ' answer can be typed one key at a time. For 15, "1" and "5" wait for the next key,
            ' while "3" or "16" counts as wrong.
            T4.BackColor = Color.LightSkyBlue
            ' Clearing the box raises TextChanged again with empty text. No branch matches empty
            ' text, so the wrong-answer state is not applied a second time.
            T4.Text = ""
            ' fout1 and foutx mark every wrong answer here, the same marks the T2 and teken
            ' handlers use.
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "17" And T4.Text = "18" Then
            ' Step 17 expects 18, sparing "1" and "8".
            lbTel3.Text = "20"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" And T4.Text <> "1" And T4.Text <> "8" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "27" And T4.Text = "24" Then
            ' Step 27 expects 24.
            lbTel3.Text = "30"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" And T4.Text <> "2" And T4.Text <> "4" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "37" And T4.Text = "21" Then
            ' Step 37 expects 21. Either single digit is spared, but only "2" followed by "21" can
            ' succeed, because "1" followed by "12" is cleared.
            lbTel3.Text = "40"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" And T4.Text <> "2" And T4.Text <> "1" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "47" And T4.Text = "9" Then
            ' Step 47 expects 9 and moves lbTel3 to 50.
            lbTel3.Text = "50"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" And T4.Text <> "9" And T4.Text <> "" Then
            ' The expected answer 9 has one digit, so any other non-empty text is wrong at once.
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "59" And T4.Text = "12" Then
            ' After 50, the next lbTel3 step tested here is 59, not 57. It expects 12 and moves
            ' the label to 60.
            lbTel3.Text = "60"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "59" And T4.Text <> "1" And T4.Text <> "2" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "69" And T4.Text = "21" Then
            ' Step 69 expects 21, the same answer as step 37.
            lbTel3.Text = "70"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "69" And T4.Text <> "2" And T4.Text <> "1" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "79" And T4.Text = "15" Then
            ' Step 79 expects 15, the same answer as step 7.
            lbTel3.Text = "80"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "79" And T4.Text <> "1" And T4.Text <> "5" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "89" And T4.Text = "24" Then
            ' The last lbTel3 step goes from 89 to 100 rather than to 90.
            lbTel3.Text = "100"
            ' No branch here tests "100", so after this step only the lbTel6 branches can still
            ' react to T4.
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "89" And T4.Text <> "2" And T4.Text <> "4" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "7" And T4.Text = "27" Then
            ' The lbTel6 waiting values are 7, 17, 27, 37, 49, 59 and 69, and each right answer
            ' moves the label to the next ten.
            lbTel6.Text = "10"
            ' Step 7 of lbTel6 expects 27. Typing "7" first is spared, but "72" is then cleared,
            ' so the digits must come as "2" and then "27".
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" And T4.Text <> "2" And T4.Text <> "7" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel6.Text = "17" And T4.Text = "63" Then
            ' Step 17 expects 63.
            lbTel6.Text = "20"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" And T4.Text <> "6" And T4.Text <> "3" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "27" And T4.Text = "36" Then
            lbTel6.Text = "30"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "27" And T4.Text <> "3" And T4.Text <> "6" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "37" And T4.Text = "72" Then
            ' Step 37 expects 72, and step 49 below expects the same answer.
            lbTel6.Text = "40"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "37" And T4.Text <> "7" And T4.Text <> "2" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "49" And T4.Text = "72" Then
            ' lbTel6 waits at 49 here rather than 47, so after 40 no branch tests 41 to 48.
            lbTel6.Text = "50"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "49" And T4.Text <> "7" And T4.Text <> "2" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "59" And T4.Text = "27" Then
            lbTel6.Text = "60"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "59" And T4.Text <> "2" And T4.Text <> "7" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "69" And T4.Text = "63" Then
            ' Step 69 expects 63 and is the last lbTel6 step here; no branch tests 70.
            lbTel6.Text = "70"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "69" And T4.Text <> "6" And T4.Text <> "3" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub
    'Timer doen starten bij T4

    Private Sub fac1_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles fac1.Click
        ' Each click handler from here to T4_Click only sets Timer80.Enabled to True, and none of
        ' them disables it. They differ only in which control raises Click.
        Timer80.Enabled = True
    End Sub

    Private Sub keer1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles keer1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles fac2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub keer3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles keer3.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles fac6.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles fac7.Click
        Timer80.Enabled = True
    End Sub

    Private Sub keer4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles keer4.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles fac8.Click
        Timer80.Enabled = True
    End Sub

    Private Sub keer2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles keer2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles fac3.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles fac4.Click
        Timer80.Enabled = True
    End Sub

    Private Sub fac5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles fac5.Click
        Timer80.Enabled = True
    End Sub

    Private Sub T1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles T1.Click
        Timer80.Enabled = True
    End Sub
    ''' <summary>
    ''' Clicking an answer box enables Timer80 without changing its text. For T2 and T4, the typed
    ''' text is judged by their TextChanged handlers.
    ''' </summary>
    Private Sub T2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles T2.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Clicking teken works like clicking an answer box: it enables Timer80, and
    ''' teken_TextChanged_1 judges the sign.
    ''' </summary>
    Private Sub teken_Click(ByVal sender As Object, ByVal e As EventArgs) Handles teken.Click
        Timer80.Enabled = True
    End Sub

    Private Sub groep_Click(ByVal sender As Object, ByVal e As EventArgs) Handles groep.Click
        Timer80.Enabled = True
    End Sub
    Private Sub T3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles T3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub T4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles T4.Click
        Timer80.Enabled = True
    End Sub


    Private Sub mnAuteur_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnAuteur.Click
        ' The author panel and its close button are always shown together, and btSluiten_Click_1
        ' hides both again.
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    ''' <summary>
    ''' Reverses mnAuteur_Click by hiding the close button and the panel.
    ''' </summary>
    Private Sub btSluiten_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub btSluit_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles btSluit.Click
        ' A first name is refused when it is empty or exactly equals one of the listed words,
        ' since each word is compared against the whole name. A name that only contains such a
        ' word passes. The surname only has to be non-empty.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            ' A name is accepted only when every part of the condition above holds. The name panel
            ' and its button are then hidden together.
            btSluit.Visible = False
            naampanel.Visible = False

            ' Only lbTel1 is set to "1+" here, as in mn1_Click, but the other nine counters keep
            ' their values.
            lbTel1.Text = "1+"
            ' The greeting is the first name, a space and "!", so "abc" gives "abc !". The surname
            ' is checked but not shown.
            lbEv2.Text = tbNaam.Text + " " + "!"
        Else
            ' Raad and btOK appear together, and btOK_Click_1 hides both.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' When a first name is present, focus moves to the surname box. Otherwise focus stays
        ' where it was.
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnWebstek.Click

        ' The address is read from tbCyrono's text, so that box decides the page both web
        ' handlers open.
        Cyrono.Navigate(tbCyrono.Text)
        ' btCyronoStop and webpanel are shown together here and hidden together by
        ' btCyronoStop_Click.
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        ' Closing the web panel enables Timer80 again, as the two sound buttons also do.
        Timer80.Enabled = True
    End Sub

    Private Sub webstek_Click(ByVal sender As Object, ByVal e As EventArgs) Handles webstek.Click
        ' Does the same as mnWebstek_Click, so the menu item and this control open the same page.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btAan_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btAan.Click
        ' The two sound handlers swap visibility so that exactly one of btAan and btUit, and one
        ' of aan and uit, is shown at a time.
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Reverses btAan_Click: btAan and aan are shown again, and btUit and uit are hidden.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        Timer80.Enabled = True
    End Sub
    Private Sub Rapport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Rapport.Click
        ' Each click starts a new process from the StartInfo set on ProcessRapport. Process.Start
        ' throws if no file name is set there.
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' Each mnN handler writes all ten counters: lbTelN gets "1+" and the other nine get "0", so
    ''' the chosen counter is the only one holding "1+". lbTel3 and lbTel6 are reset too. No branch
    ''' of T2_TextChanged_1, teken_TextChanged_1 or T4_TextChanged_1 tests "0", so making a choice
    ''' abandons any step in progress in those handlers.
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
        lbTel9.Text = "0"
        lbTel10.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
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

    ''' <summary>
    ''' lbTel3 gets "1+", which no answer handler tests. T2, teken and T4 react to lbTel3 only once
    ''' it holds one of their step values.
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

    ''' <summary>
    ''' The same holds for lbTel6: "1+" matches no lbTel6 branch in the answer handlers.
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

    ''' <summary>
    ''' lbTel10 is the last counter and follows the same pattern as mn1_Click.
    ''' </summary>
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
        lbTel10.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, so no further code in the form runs after it.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' The stop button quits the same way as mnStop_Click.
    ''' </summary>
    Private Sub btStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btStop.Click
        End
    End Sub

End Class
