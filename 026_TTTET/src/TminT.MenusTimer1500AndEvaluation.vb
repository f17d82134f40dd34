Partial Public Class TminT
    Inherits System.Windows.Forms.Form

    ' The questions of exercises 2, 3 and 4 in the order of their counters (1, 11, 21, ...), as the
    ' digits that the Klik handlers take as right give them. Exercise 4 puts ones on the tens of
    ' exercise 3; those of its questions 2 to 4 are taken by no handler of 1 or 5 to 9, so they
    ' are 4, 3 and 2 here.
    Private ReadOnly vragen2() As String = {"50 - 30", "60 - 40", "70 - 20", "70 - 50", "80 - 30", "90 - 50", "70 - 40", "90 - 70", "80 - 60"}
    Private ReadOnly tientallen3() As Integer = {8, 6, 7, 9, 4, 5, 8, 4, 9, 6}
    Private ReadOnly aftrekkers3() As Integer = {3, 4, 6, 5, 2, 2, 5, 3, 7, 3}
    Private ReadOnly eenheden4() As Integer = {7, 4, 3, 2, 1, 6, 5, 8, 6, 9}

    ' The counter value at which each exercise is done.
    Private ReadOnly einde() As String = {"22", "91", "100", "100", "22", "41", "41"}

    Private Sub mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click, mn6.Click, mn7.Click
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6, mn7}
        Dim tel() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7}
        For i As Integer = 0 To 6
            If menu(i) Is sender Then tel(i).Text = "1+" Else tel(i).Text = "0"
        Next
    End Sub

    ''' <summary>
    ''' Clears the marks 1.5 seconds after a right digit; KlikX covers the digits until then. After
    ''' the last step of a question the next question is put in place, and after the last question
    ''' the evaluation follows.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        Timer1500.Enabled = False
        If goed3b.Visible And lbTel2.Text <> einde(1) Then
            Dim k As Integer = (Val(lbTel2.Text) - 1) \ 10
            oef.Text = vragen2(k)
            E1.Text = vragen2(k).Substring(0, 1) : E2.Text = "?" : E3.Text = "" : E4.Text = ""
            T1.Text = "" : T2.Text = "" : T3.Text = "" : T4.Text = ""
            somT1.Text = "" : somT2.Text = "" : somT3.Text = "" : somE1.Text = "" : somE2.Text = "" : somE3.Text = ""
        ElseIf goed3a.Visible And lbTel3.Text <> einde(2) And lbTel4.Text <> einde(3) Then
            Dim k As Integer = (Val(lbTel3.Text) + Val(lbTel4.Text) - 1) \ 10
            ' the tens in the order in which the exercise shows them: tien6a stays hidden
            Dim blokT() As Label = {tien1a, tien2a, tien3a, tien4a, tien5a, tien7a, tien8a, tien9a, tien10a}
            Dim blokE() As Label = {een1a, een2a, een3a, een4a, een5a, een6a, een7a, een8a, een9a, een10a}
            For i As Integer = 0 To 8
                blokT(i).Visible = i < tientallen3(k)
                blokT(i).BackColor = Color.Red
                blokT(i).BorderStyle = BorderStyle.None
            Next
            For i As Integer = 0 To 9
                blokE(i).Visible = lbTel4.Text <> "0" And i < eenheden4(k)
            Next
            tien1.Text = "?" : een1.Text = "" : tien2.Text = "?" : een2.Text = "" : somtien1.Text = "" : someen1.Text = ""
        ElseIf goed2c.Visible Then
            If lbTel6.Text.EndsWith("-") Then lbTel6.Text = CStr(Val(lbTel6.Text) + 1)
            Dim n As Integer = Val(lbTel6.Text) + Val(lbTel7.Text)
            If n <= 40 Then som1a.Text = Controls.Find("Oef" & n, True)(0).Text.Replace("=", "").Trim()
            tien.Text = "?" : een.Text = ""
        End If
        If lbTel3.Text <> "0" Or lbTel4.Text <> "0" Then
            ' exercises 3 and 4 show the second number from step 3 on and the result from step 5 on
            Dim stap As Integer = Val(lbTel3.Text) + Val(lbTel4.Text)
            Dim blokB() As Label = {tien1b, tien2b, tien3b, tien4b, tien5b, tien7b, tien8b, tien9b, tien10b}
            For i As Integer = 0 To 8
                blokB(i).Visible = i < aftrekkers3((stap - 1) \ 10)
                If stap Mod 10 = 1 Then blokB(i).BackColor = Color.Blue
            Next
            en1.Visible = stap Mod 10 >= 3 : Panel1b.Visible = stap Mod 10 >= 3 : stok2a.Visible = stap Mod 10 >= 3
            Panel1a2.Visible = stap Mod 10 >= 3 : en2.Visible = stap Mod 10 >= 3
            gelijk1.Visible = stap Mod 10 >= 5 : Panel1b1.Visible = stap Mod 10 >= 5
        End If
        goed1a.Visible = False : goed2a.Visible = False : goed3a.Visible = False
        goed1b.Visible = False : goed2b.Visible = False : goed3b.Visible = False
        goed1c.Visible = False : goed2c.Visible = False
        KlikX.Visible = False

        Dim tel() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7}
        For i As Integer = 0 To 6
            If tel(i).Text = einde(i) And evaluatiepanel.Visible = False Then Evaluatie(i + 1)
        Next
    End Sub

    ''' <summary>
    ''' Shows the score of the finished exercise n and writes its row into Resultaten. Up to three
    ''' mistakes is enough; four or more is not.
    ''' </summary>
    Private Sub Evaluatie(ByVal n As Integer)
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6, mn7}
        If Fout = 0 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
        ElseIf Fout = 1 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
        ElseIf Fout = 2 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
        ElseIf Fout = 3 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
        Else
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
        End If
        lbEv2.Text = tbNaam.Text + " !"
        If Fout >= 4 Then
            voldoende.Text = "-"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer " & n & "."
        ElseIf n < 7 Then
            voldoende.Text = "+"
            lbEv3.Text = "Kies nu in het menu  nummer " & (n + 1) & "."
        Else
            voldoende.Text = "+"
            lbEv3.Text = "Je mag stoppen."
        End If
        tempo.Text = "0"
        tijd.Text = "0"
        evaluatiepanel.Visible = True
        resultaat_invoegen(n & "-T-T  TE-T -- " & menu(n - 1).Text.Substring(4).Trim(), tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
    End Sub

    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' The name is accepted only if tbNaam is not empty, is none of the listed words, and tbFam
        ' is not empty.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text + " !"
        Else : btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click, webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    Private Sub Rapport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Rapport.Click
        ProcessRapport.Start()
    End Sub

    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub

End Class
