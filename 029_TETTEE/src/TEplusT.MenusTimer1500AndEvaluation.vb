Partial Public Class TEplusT
    Inherits System.Windows.Forms.Form

    ' The sums of exercises 2 to 5 in the order of their counters (1, 11, 21, ...), as the digits
    ' that the Klik handlers take as right and the blocks that Timer100 adds give them.
    Private ReadOnly vragen2() As String = {"23 + 5", "23 + 50", "32 + 5", "32 + 50", "45 + 3", "45 + 30", "54 + 3", "54 + 30", "67 + 2", "67 + 20"}
    Private ReadOnly getal3() As Integer = {47, 47, 62, 62, 34, 34, 51, 51, 23, 23}
    Private ReadOnly bij3() As Integer = {20, 2, 30, 3, 50, 5, 30, 3, 50, 5}
    Private ReadOnly getal4() As Integer = {12, 21, 37, 34, 43}
    Private ReadOnly bij4() As Integer = {7, 7, 2, 5, 5}
    Private ReadOnly getal5() As Integer = {23, 32, 45, 23, 56}
    Private ReadOnly bij5() As Integer = {5, 5, 3, 6, 3}

    ' The counter value at which each exercise is done.
    Private ReadOnly einde() As String = {"100", "101", "100", "100", "100", "100", "100"}

    Private Sub mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click, mn6.Click, mn7.Click
        ' Menu item N gives lbTelN "1+" and the other counters "0"; Timer100 then starts exercise N.
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6, mn7}
        Dim tel() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7}
        For i As Integer = 0 To 6
            If menu(i) Is sender Then tel(i).Text = "1+" Else tel(i).Text = "0"
        Next
    End Sub

    ''' <summary>
    ''' Runs once, 1.5 seconds after a right digit (KlikX covers the digits until then) or the last
    ''' sum of exercise 1 or 6. After the last step of a sum it puts the next sum in place; in
    ''' exercises 3 and 5 it shows the next part of the sum; at the end of an exercise the
    ''' evaluation follows.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        Timer1500.Enabled = False
        Dim velden() As Label = {T1d, T2d, T3d, T4d, T5d, T6d, T7d, T8d, E1d, E2d, E3d, E4d, E5d, E6d, E7d, E8d, somT1d, somT2d, somT3d, somT4d, somE1d, somE2d, somE3d, somE4d}

        If goed3b.Visible And lbTel2.Text <> einde(1) Then
            Dim k As Integer = (Val(lbTel2.Text) - 1) \ 10
            oef.Text = vragen2(k)
            ' "Ik weet": the units of the first number, or its tens when ten times the units are added
            E1.Text = vragen2(k).Substring(If(k Mod 2 = 0, 1, 0), 1)
            For Each v As Label In {E2, E3, E4, T1, T2, T3, T4, somT1, somT2, somT3, somE1, somE2, somE3}
                v.Text = ""
            Next
            E2.Text = "?"
        End If

        If lbTel3.Text <> "0" And lbTel3.Text <> einde(2) Then
            Dim tel As Integer = Val(lbTel3.Text)
            Dim k As Integer = (tel - 1) \ 10
            Dim stap As Integer = (tel - 1) Mod 10 + 1
            If goed3a.Visible Then
                ' the tens in the order in which Timer100 adds them: tien6a stays hidden
                Dim blokT() As Label = {tien1a, tien2a, tien3a, tien4a, tien5a, tien7a, tien8a, tien9a, tien10a}
                Dim blokE() As Label = {een1a, een2a, een3a, een4a, een5a, een6a, een7a, een8a, een9a, een10a}
                For i As Integer = 0 To 8
                    blokT(i).Visible = i < getal3(k) \ 10
                    blokT(i).BackColor = Color.Red
                Next
                For i As Integer = 0 To 9
                    blokE(i).Visible = i < getal3(k) Mod 10
                    blokE(i).BackColor = Color.Red
                Next
                tien1.Text = "?" : een1.Text = "" : een2.Text = "" : somtien1.Text = "" : someen1.Text = ""
                tien2.Text = If(bij3(k) >= 10, "?", "")
            End If
            ' the second number from step 3 on, the result from step 5 on; at step 6 Timer100 moves
            ' the blocks of the second number to the first
            If stap >= 3 And stap < 6 Then
                For i As Integer = 1 To 10
                    Panel1b.Controls("tien" & i & "b").Visible = i <= bij3(k) \ 10
                    Panel1b.Controls("een" & i & "b").Visible = i <= bij3(k) Mod 10
                Next
            End If
            Panel1b.Visible = stap >= 3 : en1.Visible = stap >= 3 : stok2a.Visible = stap >= 3
            Panel1a2.Visible = stap >= 3 : en2.Visible = stap >= 3
            gelijk1.Visible = stap >= 5 : Panel1b1.Visible = stap >= 5
        End If

        If goed3d.Visible And lbTel4.Text <> "0" And lbTel4.Text <> einde(3) Then
            Dim k As Integer = (Val(lbTel4.Text) - 1) \ 10
            For Each v As Label In velden
                v.Text = ""
            Next
            oef1d.Text = getal4(k) & " + " & bij4(k)
            oef2d.Text = getal4(k) & " + " & bij4(k) * 10
            T1d.Text = getal4(k) \ 10 : E1d.Text = getal4(k) Mod 10 : E2d.Text = bij4(k)
            T5d.Text = getal4(k) \ 10 : E5d.Text = getal4(k) Mod 10 : T6d.Text = bij4(k) : E6d.Text = "0"
            somT1d.Text = "?"
        End If

        If lbTel5.Text <> "0" And lbTel5.Text <> einde(4) Then
            Dim tel As Integer = Val(lbTel5.Text)
            Dim k As Integer = (tel - 1) \ 10
            Dim stap As Integer = (tel - 1) Mod 10 + 1
            Dim a As Integer = getal5(k)
            Dim b As Integer = bij5(k)
            If goed3d.Visible Then
                For Each v As Label In velden
                    v.Text = ""
                Next
                oef1d.Text = a & " + " & b
                oef2d.Text = a & " + " & b * 10
                T1d.Text = a \ 10 : E1d.Text = a Mod 10 : E2d.Text = b
                somT1d.Text = "?"
            End If
            ' each row once the one above is done; rows 3 and 6 turn the sum round as "En ook" does
            ' in exercise 2 (25 + 3 for 23 + 5, 50 + 23 for 23 + 50)
            If stap >= 3 Then
                T3d.Text = a \ 10 : E3d.Text = b : E4d.Text = a Mod 10
            End If
            If stap >= 5 Then
                T5d.Text = a \ 10 : E5d.Text = a Mod 10 : T6d.Text = b : E6d.Text = "0"
            End If
            If stap >= 7 Then
                T7d.Text = b : E7d.Text = "0" : T8d.Text = a \ 10 : E8d.Text = a Mod 10
            End If
        End If

        If goed2c.Visible And lbTel7.Text <> einde(6) Then
            som1a.Text = Controls.Find("Oef" & lbTel7.Text, True)(0).Text.Replace("=", "").Trim()
            tien.Text = "?"
            een.Text = ""
        End If

        For Each p As PictureBox In {goed1a, goed2a, goed3a, goed1b, goed2b, goed3b, goed1c, goed2c, goed3c, goed1d, goed2d, goed3d}
            p.Visible = False
        Next
        KlikX.Visible = False

        Dim tellers() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7}
        For i As Integer = 0 To 6
            If tellers(i).Text = einde(i) And evaluatiepanel.Visible = False Then Evaluatie(i + 1)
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
            If aan.Visible Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        Else
            voldoende.Text = "+"
            lbEv3.Text = If(n < 7, "Kies nu in het menu  nummer " & (n + 1) & ".", "Je mag stoppen.")
            If aan.Visible Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        tempo.Text = "0"
        tijd.Text = "0"
        evaluatiepanel.Visible = True
        resultaat_invoegen(n & "-TE+T  TE+E -- " & menu(n - 1).Text.Substring(4).Trim(), tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
    End Sub

    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub

End Class
