Partial Public Class twintigreeks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every tenth of a second: places the panels, starts the series whose counter reads "1+" and
    ''' scores the goedx and foutx signals of the answers. After a right answer Timer1500 takes the
    ''' next step; after the last answer of a round the button for the next round shows.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(0, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        If tbNaam.Text = "" Then tbNaam.Focus()

        Dim tel() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8, lbTel9}
        For i As Integer = 0 To 8
            If tel(i).Text = "1+" Then Begin(i + 1)
        Next

        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            raad3.Visible = False
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
            If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
            klikX.Visible = Panel1d.Visible Or Panel1e.Visible
            raad1.Visible = goed1a.Visible Or goed1.Visible
            raad2.Visible = goed2a.Visible Or goed2.Visible
            raad4.Visible = goed3a.Visible Or goed3.Visible
            btOef1a.Visible = goed3a.Visible
            btOef.Visible = goed3.Visible
            Timer1500.Enabled = True
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad3.Visible = True
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
            If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
        End If
    End Sub

    ''' <summary>
    ''' Starts series n: its counter reads "1", the scores and marks are cleared and the panels of
    ''' the series show. Series 1 to 6 and 9 use Panel1a (tiles, slots, twintigveld, T and E), 7
    ''' uses Panel2a (the boxes before, after and between) and 8 Panel3a (the number line).
    ''' </summary>
    Private Sub Begin(ByVal n As Integer)
        Dim tel() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8, lbTel9}
        tel(n - 1).Text = "1"
        Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
        lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0"
        For Each c As Control In {evaluatiepanel, picBlij, picFier, picSip, goed1a, goed2a, goed3a, fout1a, goed1, goed2, goed3, fout1,
                                  goedx, foutx, klikX, klikY, btOef1a, btOef, raad1, raad2, raad3, raad4, hulp}
            c.Visible = False
        Next
        Panel1a.Visible = n <> 7 And n <> 8
        Panel2a.Visible = n = 7
        Panel3a.Visible = n = 8
        Panel1b.Visible = n <= 6
        Panel1c.Visible = n <= 3
        Panel1d.Visible = n <= 2
        Panel1e.Visible = n <= 6 And n <> 3
        Panel1f.Visible = n = 9
        Panel1g.Visible = n = 9
        Panel1h.Visible = n = 9
        lbgetal.Visible = n = 3
        lbgetal.Text = "5"
        getal.Visible = n = 7 Or n = 8
        getal.Text = ""
        tiental.Text = ""
        eenheid.Text = ""
        bthulp.Visible = n = 2 Or n = 5
        Titel.Text = Split("Van minder naar meer|Van meer naar minder|Het twintigveld|Van minder naar meer met <|Van meer naar minder met >|" &
                           "Met < en >|Ervoor, erna, ertussen|De getallenas|Tientallen en eenheden", "|")(n - 1)
        raad0.Text = Split("Klik de getallen in de juiste volgorde|Klik de getallen in de juiste volgorde|Klik op het vakje van het blauwe getal|" &
                           "Klik de getallen en de tekens in de juiste volgorde|Klik de getallen en de tekens in de juiste volgorde|" &
                           "Klik de getallen en de tekens in de juiste volgorde|Typ het juiste getal in het gele vakje|" &
                           "Typ het juiste getal in het gele vakje|Typ het juiste getal in het gele vakje", "|")(n - 1) & ", " & tbNaam.Text & " !"
        raad1.Text = "Bravo, " & tbNaam.Text & " !"
        raad2.Text = "Prachtig, " & tbNaam.Text & " !"
        raad3.Text = "Fout, " & tbNaam.Text & ".  Probeer opnieuw."
        raad4.Text = "Proficiat, " & tbNaam.Text & " !  Klik op volgende oefening."
        Ronde()
    End Sub

    ''' <summary>
    ''' Sets up the round that the counter of the running series has reached: the tiles and empty
    ''' slots (1, 2, 4, 5, 6), the boxes (7), the number line (8) or the numbers of series 9.
    ''' </summary>
    Private Sub Ronde()
        Dim tel() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8, lbTel9}
        Dim stap As String = ""
        For i As Integer = 0 To 8
            If tel(i).Text <> "0" Then stap = (i + 1) & "/" & tel(i).Text
        Next
        Dim tegels As String = ""
        Dim getallen As String = ""
        Select Case stap
            Case "1/1", "2/1", "3/1"
                tegels = "2,16,4,9,17,13,1,10,18,11,15,8,20,12,3,6,19,7,14,5"
            Case "1/21", "2/21"
                tegels = "7,13,,,1,10,19,5,11,,,,15,9,17,3,16,20,---,"
            Case "1/41", "2/41"
                tegels = ",,4,,18,12,8,,,,,,,20,2,14,---,,,"
            Case "1/61", "2/61"
                tegels = "6,14,16,20,2,10,4,18,8,12,,,,,,,,,,"
            Case "1/71", "2/71"
                tegels = "1,8,14,19,12,17,6,3,10,16,,,,,,,,,,"
            Case "4/1"
                tegels = ",,,,,,,,,,,,16,20,15,<,18,13,,"
            Case "4/11"
                tegels = ",,,,,,,,,,,,13,16,11,<,18,14,,"
            Case "4/21"
                tegels = ",,,,,,,,,,,,15,20,18,<,16,13,,"
            Case "5/1"
                tegels = ",,,,,,,,,,,,16,20,15,>,18,13,,"
            Case "5/11"
                tegels = ",,,,,,,,,,,,13,16,11,>,18,14,,"
            Case "5/21"
                tegels = ",,,,,,,,,,,,15,20,18,>,16,13,,"
            Case "6/1", "6/11"
                tegels = ",,,,,,,,,,,,15,20,16,13,18,<,>,"
            Case "6/21", "6/31"
                tegels = ",,,,,,,,,,,,18,15,14,12,17,<,>,"
            Case "7/1"
                For Each vak As TextBox In {tb1, tb2, tb3, tb4, tb5, tb6, tb7, tb8, tb9, tb10, tb11, tb12, tb13, tb14, tb15,
                                            tb16, tb17, tb18, tb19, tb20, tb21, tb22, tb23, tb24, tb25, tb26, tb27, tb28, tb29, tb30}
                    vak.Text = ""
                    vak.BackColor = Color.LemonChiffon
                Next
                tb1.BackColor = Color.LightYellow
            Case "8/1"
                Getallenas(True, 12, 14, 16, 18, 0, 11, 13, 15, 17, 19)
            Case "8/11"
                Getallenas(False, 19, 17, 15, 13, 11, 18, 16, 14, 12, 10)
            Case "8/21"
                Getallenas(False, 19, 16, 13, 0, 0, 20, 15, 0, 0, 0)
            Case "8/31"
                Getallenas(True, 12, 14, 18, 0, 0, 13, 16, 19, 0, 0)
            Case "9/1"
                getallen = "13,7,20,17,4,19,10,9,12,3"
                Titel.Text = "Hoeveel tientallen ?"
            Case "9/11"
                getallen = "19,16,6,10,13,9,5,15,17,20"
                Titel.Text = "Hoeveel eenheden ?"
            Case "9/21"
                getallen = "18,13,20,17,14,19,10,16,12,15"
                Titel.Text = "Hoeveel tientallen ?"
            Case "9/31"
                getallen = "17,12,20,16,13,19,10,15,14,18"
                Titel.Text = "Hoeveel eenheden ?"
        End Select

        If tegels <> "" Then
            Dim tegel() As Label = {lb1, lb2, lb3, lb4, lb5, lb6, lb7, lb8, lb9, lb10, lb011, lb12, lb13, lb14, lb15, lb16, lb17, lb18, lb19, lb20}
            Dim vakje() As Label = {lb1a, lb2a, lb3a, lb4a, lb5a, lb6a, lb7a, lb8a, lb9a, lb10a, lb11a, lb12a, lb13a, lb14a, lb15a, lb16a, lb17a, lb18a, lb19a, lb20a}
            For i As Integer = 0 To 19
                tegel(i).Text = Split(tegels, ",")(i)
                vakje(i).Text = ""
            Next
        End If
        If getallen <> "" Then
            Dim lab() As Label = {lab1, lab2, lab3, lab4, lab5, lab6, lab7, lab8, lab9, lab10}
            Dim vak() As TextBox = {tb1b, tb2b, tb3b, tb4b, tb5b, tb6b, tb7b, tb8b, tb9b, tb10b}
            For i As Integer = 0 To 9
                lab(i).Text = Split(getallen, ",")(i)
                vak(i).Text = ""
                vak(i).BackColor = Color.LemonChiffon
                vak(i).Visible = i = 0
            Next
            tb1b.BackColor = Color.LightYellow
            tiental.Text = ""
            eenheid.Text = ""
        End If
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Places the boxes tb1a to tb5a above line a and tb6a to tb10a above line b, each over the
    ''' mark of its answer (0 = box not used in this round). Forwards the marks v0 to v10 run from
    ''' 10 to 20, backwards the marks v1 to v11 run from 20 to 10. Only tb1a shows; Timer1500 shows the next.
    ''' </summary>
    Private Sub Getallenas(ByVal vooruit As Boolean, ByVal ParamArray getallen() As Integer)
        Dim vak() As TextBox = {tb1a, tb2a, tb3a, tb4a, tb5a, tb6a, tb7a, tb8a, tb9a, tb10a}
        Dim lijnA() As Label = {v0a, v1a, v2a, v3a, v4a, v5a, v6a, v7a, v8a, v9a, v10a, v11a}
        Dim lijnB() As Label = {v0b, v1b, v2b, v3b, v4b, v5b, v6b, v7b, v8b, v9b, v10b, v11b}
        For i As Integer = 0 To 9
            vak(i).Text = ""
            vak(i).BackColor = Color.LemonChiffon
            vak(i).Visible = False
            If getallen(i) > 0 Then
                Dim streep As Label = If(i < 5, lijnA, lijnB)(If(vooruit, getallen(i) - 10, 21 - getallen(i)))
                vak(i).Location = New Point(streep.Left + streep.Width \ 2 - vak(i).Width \ 2, streep.Top - vak(i).Height - 2)
            End If
        Next
        tb1a.BackColor = Color.LightYellow
        tb1a.Visible = True
        For Each c As Control In {v0, v10, v0a, pijl1a, v0x, v0b, pijl1b}
            c.Visible = vooruit
        Next
        For Each c As Control In {v0c, v10c, v11a, pijl1c, v0d, v10d, v11b, pijl1d}
            c.Visible = Not vooruit
        Next
    End Sub

    ''' <summary>
    ''' Next round of the series in Panel1a (tiles or the numbers of series 9).
    ''' </summary>
    Private Sub btOef1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOef1a.Click
        btOef1a.Visible = False
        raad4.Visible = False
        Ronde()
    End Sub

    ''' <summary>
    ''' Next round of the number line.
    ''' </summary>
    Private Sub btOef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOef.Click
        btOef.Visible = False
        raad4.Visible = False
        Ronde()
    End Sub

    ''' <summary>
    ''' Shows or hides the series from 20 down to 1.
    ''' </summary>
    Private Sub bthulp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bthulp.Click
        hulp.Visible = Not hulp.Visible
    End Sub

End Class
