Partial Public Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' No step of any exercise asks for a 0, so the 0 key is always a wrong answer.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        fout1a.Visible = True
        fout1b.Visible = True
        fout1c.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' The stopwatch of exercise 6: one tick a second, shown in lbTijd1, which Timer1000 reads for
    ''' the tempo. It counts from the start but shows once the first sum is filled in (lbTel6 "2").
    ''' </summary>
    Private Sub tChrono_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tChrono.Tick
        If lbTel6.Text <> "0" Then
            Chrono = Chrono + 1
            lbTijd1.Text = Chrono
            lbTijd1.Visible = Val(lbTel6.Text) > 1
            lbSec.Visible = lbTijd1.Visible
        End If
    End Sub

    ''' <summary>
    ''' Exercise 5: "500" starts the worked example that Timer1500 plays, the first time (btHier)
    ''' or again (btHier2).
    ''' </summary>
    Private Sub btHier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHier.Click, btHier2.Click
        lbTel5.Text = "500"
    End Sub

    ''' <summary>
    ''' Exercise 5 without the example: Timer1500 goes on from its "509" step, which clears the
    ''' example and hands over to the pupil.
    ''' </summary>
    Private Sub btHier1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHier1.Click
        lbTel5.Text = "509"
    End Sub

    ''' <summary>
    ''' Exercise 2, step 4 of each sum: swap the numbers (JA) or not (NEEN). Only 11 + 6, 13 + 4
    ''' and 14 + 4 (34, 64, 94) already begin with the larger number. A swap exchanges the term
    ''' places and the blocks, so the tens and the units of the larger number come first.
    ''' </summary>
    Private Sub btJa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btJa.Click, btNee.Click
        If Not lbTel2.Text.EndsWith("4") Then Exit Sub
        Dim wissel As Boolean = lbTel2.Text <> "34" And lbTel2.Text <> "64" And lbTel2.Text <> "94"
        If (sender Is btJa) <> wissel Then
            fout1a.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If wissel Then
            Panel1c1.Location = New Point(232, 7)
            term1a2.Location = New Point(413, 7)
            panel1a1.Visible = True
            Panel1b1.Visible = False
            Dim geel() As Label = {Geel1, Geel2, Geel3, Geel4, Geel5, Geel6, Geel7, Geel8, Geel9, Geel10}
            Dim paars() As Label = {paars1, paars2, paars3, paars4, paars5, paars6, paars7, paars8, paars9, paars10}
            For i As Integer = 0 To 9
                Dim v As Boolean = geel(i).Visible
                geel(i).Visible = paars(i).Visible
                paars(i).Visible = v
            Next
        End If
        lbTel2.Text = CStr(Val(lbTel2.Text) + 1)
        btJa.Visible = False
        btNee.Visible = False
        KlikX.Visible = False
        raad4.Visible = False
        fout1a.Visible = False
        goed1x.Visible = True
        term1b1.Visible = True
        term1b1.Text = "?"
        raad0b.Text = "Waarbij doe je bij ?"
        Timer1600.Enabled = True
    End Sub

    ''' <summary>
    ''' VOLGENDE OEFENING in exercises 1 to 4: clears the sum just made and sets up the next one
    ''' of the series, with its "?" where the Klik handlers expect the first answer.
    ''' </summary>
    Private Sub btOef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOef.Click
        btOef.Visible = False
        Streep1.Visible = False
        Streep2.Visible = False
        raad0.Text = "Vul op de plaats van het vraagteken"
        raad0b.Text = "het juiste getal in door op het juiste cijfer te klikken."

        If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Then
            termT1a1.Text = "" : termE1a1.Text = "" : term1a2.Text = ""
            term1b1.Text = "" : term1b2.Text = "" : som1b.Text = ""
            somT1a1.Text = "" : somE1a1.Text = ""
            plus1a1.Visible = False : plus1a2.Visible = False : plus1a3.Visible = False
            is1a1.Visible = False : is1a2.Visible = False
            term1a2.Visible = False : term1b1.Visible = False : term1b2.Visible = False : som1b.Visible = False
            Panel1b1.Visible = False : Panel1b2.Visible = False : Panel1c2.Visible = False
            stok2.Visible = False

            ' n is the units digit of the first number of the new sum.
            Dim n As Integer = 0
            Select Case lbTel1.Text
                Case "11" : n = 7
                Case "21", "71" : n = 2
                Case "31", "81" : n = 1
                Case "41", "91" : n = 4
                Case "51" : n = 6
                Case "61" : n = 3
            End Select
            Select Case lbTel2.Text
                Case "11" : n = 7
                Case "21" : n = 2
                Case "31" : n = 1
                Case "41" : n = 5
                Case "51", "61", "71" : n = 3
                Case "81", "91" : n = 4
            End Select
            Dim geel() As Label = {Geel1, Geel2, Geel3, Geel4, Geel5, Geel6, Geel7, Geel8, Geel9, Geel10}
            Dim paars() As Label = {paars1, paars2, paars3, paars4, paars5, paars6, paars7, paars8, paars9, paars10}
            For i As Integer = 0 To 9
                geel(i).Visible = i < n
                geel(i).BackColor = Color.SandyBrown
                paars(i).Visible = False
            Next

            If lbTel1.Text <> "0" Or lbTel2.Text = "31" Or lbTel2.Text = "61" Or lbTel2.Text = "91" Then
                ' The sum begins with the larger number: its tens are asked first, as in exercise 1.
                Panel1c1.Location = New Point(232, 7)
                term1a2.Location = New Point(413, 7)
                panel1a1.Visible = True
                Panel1c1.Visible = True
                termT1a1.Text = "?"
            Else
                Panel1c1.Location = New Point(409, 7)
                term1a2.Location = New Point(238, 7)
                panel1a1.Visible = False
                Panel1c1.Visible = False
                term1a2.Visible = True
                term1a2.Text = "?"
            End If
        End If

        If lbTel3.Text <> "0" Or lbTel4.Text <> "0" Then
            splits2a1.Text = "" : splits2a2.Text = ""
            term2a1.Text = "" : term2a2.Text = "" : term2a3.Text = "" : term2a4.Text = "" : term2a5.Text = ""
            termT2a1.Text = "" : termE2a1.Text = "" : som2a1.Text = ""
            somT2a1.Text = "" : somE2a1.Text = "" : somT2a2.Text = "" : somE2a2.Text = ""
            termE2b1.Text = "" : term2b3.Text = "" : term2b4.Text = "" : termT2b2.Text = "" : termE2b2.Text = ""
        End If

        ' The sums follow those that Timer1600 completes for each round.
        If lbTel3.Text = "11" Then
            oef2a.Text = "17 + 2" : spl72.Visible = True : splits2a0.Text = "?"
        ElseIf lbTel3.Text = "21" Then
            oef2a.Text = "12 + 7" : spl27.Visible = True : splits2a0.Text = "?"
        ElseIf lbTel3.Text = "31" Then
            oef2a.Text = "13 + 4" : spl34.Visible = True : splits2a0.Text = "?"
        ElseIf lbTel3.Text = "41" Then
            oef2a.Text = "14 + 5" : spl45.Visible = True : splits2a0.Text = "?"
        ElseIf lbTel4.Text = "11" Then
            oef2a.Text = "4 + 13" : term2b1.Text = "4" : term2b2.Text = "13" : termT2b1.Text = "?"
        ElseIf lbTel4.Text = "21" Then
            oef2a.Text = "3 + 12" : term2b1.Text = "3" : term2b2.Text = "12" : termT2b1.Text = "?"
        ElseIf lbTel4.Text = "31" Then
            oef2a.Text = "7 + 11" : term2b1.Text = "7" : term2b2.Text = "11" : termT2b1.Text = "?"
        ElseIf lbTel4.Text = "41" Then
            oef2a.Text = "5 + 14" : term2b1.Text = "5" : term2b2.Text = "14" : termT2b1.Text = "?"
        End If
    End Sub

End Class
