' Runs a number-split drill form built around one sum, such as 2 + 7 = 9, and uses control
' visibility as its shared state. Begin resets the counters, scores and marks, then lays out one
' of six exercises: Panel1 for exercises 1 to 4 and Panel2 for 5 and 6. The menu items mn1 to mn6
' and the name panel's close button call Begin. The goedx and foutx labels act as signals that
' Timer100 reads on its next tick to update the scores and play a sound. Whether sound plays
' depends on the aan label, which btAan and btUit toggle.
Partial Public Class plus_min_10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every tenth of a second: places the panels, scores the goedx and foutx signals of the answer
    ''' labels and, while a right mark shows, covers the answer labels and lets Timer1600 take the
    ''' next step.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' The panels are put back in place on every tick, so these positions override wherever
        ' they were placed before.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        ' While the first name is empty, focus returns to tbNaam on every tick.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' Each signal is hidden as soon as it is read, so one answer is counted once. Because of
        ' the ElseIf, if both signals show, only goedx is handled now and foutx waits for the next
        ' tick.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1a.Visible = False
            fout1b.Visible = False
            raad3.Visible = False
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
            ' Sound plays only while the aan label is visible; btUit shows it and btAan hides it.
            If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            ' The help label hulp1b appears after a wrong answer only in exercises 5 and 6, where
            ' Panel2 is the visible panel.
            hulp1b.Visible = Panel2.Visible
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
            If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
        End If

        ' This stays true on each tick until something hides the goed marks, so Timer1600 is
        ' enabled again on every tick.
        If goed1a.Visible Or goed2a.Visible Or goed3a.Visible Or goed1b.Visible Or goed2b.Visible Or goed3b.Visible Then
            klikX.Visible = Panel1.Visible
            klikY.Visible = Panel2.Visible
            raad1.Visible = goed1a.Visible Or goed1b.Visible
            raad2.Visible = goed2a.Visible Or goed2b.Visible
            raad4.Visible = goed3a.Visible Or goed3b.Visible
            Timer1600.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Starts exercise n: its counter reads "1", the others "0", the scores and marks are cleared.
    ''' Exercises 1 to 4 show the sum 2 + 7 = 9 (or 9 - 2 = 7) in Panel1; 5 shows the numbers 2, 5
    ''' and 7 with the signs in the rows, 6 the signs with the numbers 3, 4 and 7 in the rows.
    ''' </summary>
    Private Sub Begin(ByVal n As Integer)
        Dim tel() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6}
        For i As Integer = 0 To 5
            ' Only the chosen exercise's counter reads "1"; for n = 3 that is lbTel3, at index 2.
            tel(i).Text = If(i = n - 1, "1", "0")
        Next
        Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
        lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0"
        For Each c As Control In {evaluatiepanel, picBlij, picFier, picSip, goed1a, goed2a, goed3a, goed1b, goed2b, goed3b, fout1a, fout1b,
                                  goedx, foutx, klikX, klikY, btOef1a, btOef1b, raad1, raad2, raad3, raad4, hulp1, hulp1a, hulp1b,
                                  spl25, spl52, spl35, spl53, spl27, spl72, wplus, wmin, wminx}
            c.Visible = False
        Next
        raad1.Text = "Bravo, " & tbNaam.Text & " !"
        raad2.Text = "Prachtig, " & tbNaam.Text & " !"
        raad4.Text = "Proficiat, " & tbNaam.Text & " !  Klik op volgende oefening."
        Panel1.Visible = n <= 4
        Panel2.Visible = n >= 5

        For Each c As Label In {lb1a, lb2a, lb3a, lb4a, lb5a, lb11a, lb12a, lb13a, lb14a, lb15a}
            c.Text = ""
        Next
        ' Exercises 1 and 2 use "+" and 3 and 4 use "-", matching titel1a. Exercises 1 and 4 ask
        ' for the smallest number, 2 and 3 for the largest.
        lb1x.Text = "=" : lb2x.Text = If(n <= 2, "+", "-") : lb3x.Text = "9" : lb4x.Text = "2" : lb5x.Text = "7"
        titel1a.Text = If(n <= 2, "Twee optellingen met dezelfde getallen", "Twee aftrekkingen met dezelfde getallen")
        raad0.Text = "Klik op het gele vakje met het " & If(n = 1 Or n = 4, "kleinste", "grootste") & " getal, " & tbNaam.Text & " !"

        If n >= 5 Then
            For i As Integer = 1 To 50
                ' The boxes are found by name in Panel2b's Controls, so lb1 to lb50 must be direct
                ' children of Panel2b. A name that is not found gives Nothing, and setting Text on
                ' it throws.
                Panel2b.Controls("lb" & i).Text = ""
            Next
            raad0.Text = "Klik op het passende gele vakje, " & tbNaam.Text & " !"
        End If
        If n = 5 Then
            ' Two splits (7 = 5 en 2), then four sums and four differences, one row of five boxes each.
            lb6x.Text = "2" : lb7x.Text = "5" : lb8x.Text = "7"
            Dim tekens() As String = Split("= en = en + = = + + = = + - = = - - = = -")
            For i As Integer = 0 To 19
                ' Each token pair fills the second and fourth box of a row of five. For example, i
                ' = 0 and 1 give lb2 and lb4, and i = 2 and 3 give lb7 and lb9. The first, third
                ' and fifth boxes stay empty, and the 20 tokens cover ten rows.
                Panel2b.Controls("lb" & ((i \ 2) * 5 + 2 + (i Mod 2) * 2)).Text = tekens(i)
            Next
        ElseIf n = 6 Then
            ' The same eight rows as the later sets that btOef1b fills, here with 3, 4 and 7.
            lb6x.Text = "+" : lb7x.Text = "-" : lb8x.Text = "="
            Dim getallen() As String = Split("3 7 4 7 4 3 4 7 3 7 3 4 4 3 7 7 4 3 3 4 7 7 3 4")
            For i As Integer = 0 To 23
                ' The numbers go in the first, third and fifth boxes of each row, starting at
                ' lb11. For example, i = 0, 1 and 2 give lb11, lb13 and lb15, and i = 3 gives
                ' lb16. The 24 numbers fill eight rows up to lb50.
                Panel2b.Controls("lb" & (11 + (i \ 3) * 5 + (i Mod 3) * 2)).Text = getallen(i)
            Next
            ' The first of these rows shows a question mark in its box between lb11 and lb13.
            lb12.Text = "?"
        End If
    End Sub

    Private Sub mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click, mn6.Click
        ' Mid from the third character takes the digits after "mn", so mn5 calls Begin(5).
        Begin(CInt(Mid(CType(sender, ToolStripMenuItem).Name, 3)))
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, without the usual form-closing events.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub

    ''' <summary>
    ''' The name panel closes once both names are filled in, and exercise 1 starts.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Both the first name and the family name are required; otherwise the hint Raad and its OK
        ' button appear.
        If tbNaam.Text <> "" And tbFam.Text <> "" Then
            naampanel.Visible = False
            lbEv2.Text = tbNaam.Text & " !"
            Begin(1)
        Else
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves on only when the first name is filled; otherwise Timer100 keeps it in
        ' tbNaam.
        If tbNaam.Text <> "" Then tbFam.Focus()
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
        ' The page address comes from the text of tbCyrono.
        Me.Cyrono.Navigate(tbCyrono.Text)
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

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' Starts the process configured on the ProcessRapport component.
        ProcessRapport.Start()
    End Sub

End Class
