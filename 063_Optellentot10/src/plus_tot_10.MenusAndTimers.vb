Imports System.Drawing.Printing
Imports System.Data.SqlServerCe
Partial Public Class plus_tot_10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each menu item starts its set: lbTel "0" asks Timer100 to set the set up, and the counter of
    ''' the set reads "1", the others "0", as btSluit does for set 1.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel.Text = "0"
        lbTel1.Text = "1"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel.Text = "0"
        lbTel1.Text = "0"
        lbTel2.Text = "1"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel.Text = "0"
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel.Text = "0"
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1"
        lbTel5.Text = "0"
    End Sub

    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel.Text = "0"
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1"
    End Sub

    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

    ''' <summary>
    ''' VOLGENDE OEFENING: the counter of the set in play goes from the step that cleared the last
    ''' exercise to the first step of the next one. Set 3 counts its exercises in twenties.
    ''' </summary>
    Private Sub btOef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOef.Click
        btOef.Visible = False
        raad0.Text = ""
        spl2_3.Visible = False : spl2_4.Visible = False : spl4_6.Visible = False : spl5_2.Visible = False : spl7_3.Visible = False
        If lbTel1.Text <> "0" Then lbTel1.Text = Val(lbTel1.Text) + 1
        If lbTel2.Text <> "0" Then lbTel2.Text = Val(lbTel2.Text) + 1
        If lbTel3.Text <> "0" Then lbTel3.Text = Val(lbTel3.Text) + 10
        If lbTel4.Text <> "0" Then lbTel4.Text = Val(lbTel4.Text) + 1
    End Sub

    ''' <summary>
    ''' Set 4: "hier" plays the worked example (Timer1500 from "500"), the first time (btHier) or
    ''' again (btHier2); btHier1 skips it and hands the exercise over at once.
    ''' </summary>
    Private Sub btHier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHier.Click, btHier2.Click
        lbTel4.Text = "500"
    End Sub

    Private Sub btHier1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHier1.Click
        lbTel4.Text = "505"
    End Sub

    ''' <summary>
    ''' The worked example of set 4 with its first sum, 5 + 4: one answer each tick while lbTel4 reads
    ''' "500" to "504". "505" clears it and leaves the pupil at step 1.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        If lbTel4.Text = "500" Then
            lbTel4.Text = "501"
            btHier.Visible = False
            btHier1.Visible = False
            btHier2.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            raad0.Text = "kijk goed hoe het moet."
            kop.Text = "9"
        ElseIf lbTel4.Text = "501" Then
            lbTel4.Text = "502"
            spl3.Text = "4"
        ElseIf lbTel4.Text = "502" Then
            lbTel4.Text = "503"
            spl4.Text = "5"
        ElseIf lbTel4.Text = "503" Then
            lbTel4.Text = "504"
            term1.Text = "5"
            term2.Text = "4"
            soom1.Text = "9"
        ElseIf lbTel4.Text = "504" Then
            lbTel4.Text = "505"
            term3.Text = "4"
            term4.Text = "5"
            soom2.Text = "9"
        ElseIf lbTel4.Text = "505" Then
            lbTel4.Text = "1"
            kop.Text = "?"
            spl3.Text = "" : spl4.Text = "" : soom1.Text = "" : soom2.Text = ""
            term1.Text = "" : term2.Text = "" : term3.Text = "" : term4.Text = ""
            btHier.Visible = False
            btHier1.Visible = False
            btHier2.Visible = True
            raad4.Visible = False
            raad3.Visible = True
            raad0.Text = "nu mag je het zelf doen."
        End If
    End Sub

    Private Sub Toon(ByVal ParamArray c() As Control)
        For Each x As Control In c
            x.Visible = True
        Next
    End Sub

    ''' <summary>
    ''' Polls the screen every 100 ms: places the panels, sets a set up when lbTel reads "0", shows
    ''' the first step of each exercise, counts a right (goedx) or wrong (foutx) answer once, and
    ''' after a right mark lets Timer1600 take the next step.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' The set in play is the counter that reads "1".
        If lbTel.Text = "0" Then
            lbTel.Text = "1"
            Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            ' What an earlier round left is cleared by the step that ends each exercise.
            If lbTel1.Text = "1" Then lbTel1.Text = "10" : Timer1600_Tick(Nothing, Nothing) : lbTel1.Text = "1"
            If lbTel2.Text = "1" Then lbTel2.Text = "10" : Timer1600_Tick(Nothing, Nothing) : lbTel2.Text = "1"
            If lbTel3.Text = "1" Then lbTel3.Text = "11" : Timer1600_Tick(Nothing, Nothing) : lbTel3.Text = "1"
            If lbTel4.Text = "1" Then lbTel4.Text = "10" : Timer1600_Tick(Nothing, Nothing) : lbTel4.Text = "1"
            For Each c As Control In Panel5.Controls
                If c.Name Like "E#*" Then c.Text = ""
            Next
            somx.Text = "2 + 3"
            somy.Text = "?"
            Panel0.Visible = True
            Panel1.Visible = lbTel1.Text = "1"
            Panel2.Visible = lbTel2.Text = "1"
            Panel3.Visible = lbTel3.Text = "1"
            Panel4.Visible = lbTel4.Text = "1"
            Panel5.Visible = lbTel5.Text = "1"
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
            btOef.Visible = False
            KlikX.Visible = False
            fout1.Visible = False
            raad2.Visible = False
            raad5.Visible = False
            raad0.Visible = True
            raad0.Text = ""
            ' Set 4 offers its worked example.
            If Panel4.Visible Then raad0.Text = "klik         om te zien hoe het moet."
            btHier.Visible = Panel4.Visible
            btHier1.Visible = Panel4.Visible
            raad4.Visible = Panel4.Visible
            btHier2.Visible = False
            raad3.Visible = False
            raad1.Text = "Goed zo, " & tbNaam.Text & " !"
            raad1x.Text = "Flink, " & tbNaam.Text & " !"
            raad2.Text = "Fout, " & tbNaam.Text & " !  Pro-beer op-nieuw."
            raad5.Text = "Neem eerst het ge-tal van links, " & tbNaam.Text & "."
        End If

        ' The first step of each exercise: set 1 shows the pictures on the left.
        Select Case lbTel1.Text
            Case "1" : Toon(picmeisje1, picmeisje2, picmeisje3)
            Case "11" : Toon(pichaan1, pichaan2, pichaan3, pichaan4)
            Case "21" : Toon(piceend1, piceend2, piceend3, piceend4, piceend5, piceend6, piceend7)
            Case "31" : Toon(pickat1, pickat2, pickat3, pickat4, pickat5, pickat6)
            Case "41" : Toon(picuil1, picuil2)
        End Select
        If lbTel1.Text.EndsWith("1") Then
            Toon(b1, b2, b3, b4, b5, links, hokbget)
            hokbget.Text = "?"
        End If
        ' Set 2 shows the first row of pictures.
        Select Case lbTel2.Text
            Case "1" : tel1.Text = "ik zie" : Toon(blij8, blij1, blij2, blij3, blij4)
            Case "11" : tel1.Text = "ik zie" : Toon(blij8, blij1, blij2, blij3)
            Case "21" : tel1.Text = "ik tel" : Toon(droef9, droef1, droef2, droef3, droef4, droef5, droef6)
            Case "31" : tel1.Text = "ik tel" : Toon(droef9, droef1, droef2)
            Case "41" : tel1.Text = "er zijn" : Toon(gewoon11, gewoon1, gewoon2, gewoon3, gewoon4)
            Case "51" : tel1.Text = "er zijn" : Toon(gewoon11, gewoon1, gewoon2, gewoon3, gewoon4, gewoon5, gewoon6)
            Case "61" : tel1.Text = "ik zie" : Toon(clown6, clown1, clown2, clown3, clown4, clown5)
            Case "71" : tel1.Text = "ik tel" : Toon(lief7, lief1, lief2, lief3)
        End Select
        If lbTel2.Text.EndsWith("1") Then
            get1.Visible = True
            get1.Text = "?"
        End If
        ' Set 3 shows the red dots of the first number; the yellow ones wait in beeld2.
        Dim a As Integer = 0, b As Integer = 0
        Select Case lbTel3.Text
            Case "1" : a = 4 : b = 3
            Case "21" : a = 3 : b = 5
            Case "41" : a = 7 : b = 2
            Case "61" : a = 6 : b = 3
            Case "81" : a = 8 : b = 2
        End Select
        If a > 0 Then
            Dim rood() As Label = {Rood1, Rood2, Rood3, Rood4, Rood5, Rood6, Rood7, Rood8, Rood9, Rood10}
            Dim geel() As Label = {Geel1, Geel2, Geel3, Geel4, Geel5, Geel6, Geel7, Geel8, Geel9, Geel10}
            For i As Integer = 0 To 9
                rood(i).Visible = i < a
                geel(i).Visible = i < b
            Next
            Toon(beeld1, lbStokje1, lbTerm1)
            lbTerm1.Text = "?"
            lbSom3.Text = a + b
            lbSpl1.Text = a
        End If
        ' Set 4 shows the sum and its split.
        Select Case lbTel4.Text
            Case "1" : oef.Text = "5 + 4" : spl1.Text = "5" : spl2.Text = "4"
            Case "11" : oef.Text = "2 + 3" : spl1.Text = "2" : spl2.Text = "3"
            Case "21" : oef.Text = "4 + 6" : spl1.Text = "4" : spl2.Text = "6"
            Case "31" : oef.Text = "5 + 2" : spl1.Text = "5" : spl2.Text = "2"
            Case "41" : oef.Text = "7 + 3" : spl1.Text = "7" : spl2.Text = "3"
            Case "51" : oef.Text = "2 + 4" : spl1.Text = "2" : spl2.Text = "4"
        End Select

        ' Each answer mark counts once.
        If goedx.Visible Then
            goedx.Visible = False
            fout1.Visible = False
            raad2.Visible = False
            raad5.Visible = False
            btHier.Visible = False
            btHier1.Visible = False
            btHier2.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            GoedScore()
            TotaalScore()
            OpScore()
        ElseIf foutx.Visible Then
            foutx.Visible = False
            raad5.Visible = False
            raad2.Visible = True
            FoutScore()
            TotaalScore()
            OpScore()
        End If
        If raad5.Visible Then raad2.Visible = False
        lbGoed.Text = Goed
        lbFout.Text = Fout
        lbTot.Text = Totaal
        lbOp.Text = op

        ' A right mark: the number buttons wait under KlikX until Timer1600 takes the next step.
        If goed0.Visible Or goed1.Visible Or goed2.Visible Then
            KlikX.Visible = True
            raad1.Visible = goed0.Visible Or goed1.Visible
            raad1x.Visible = goed2.Visible
            Timer1600.Enabled = True
        End If
    End Sub

End Class
