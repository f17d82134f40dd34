Partial Public Class enkel_dubbel_2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The polling tick: it brings the panels that the designer keeps off screen into place, builds the exercise
    ''' whose counter lbTel1 to lbTel8 holds "1+" (and sets it to "1", the first step of btVerbeter), counts each
    ''' answer that btVerbeter marks with goedx or foutx, and after a right answer (goed1, goed2, goed3) starts
    ''' Timer2000, which takes the next step and, at "21", the evaluation.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        If tbNaam.Text = "" Then tbNaam.Focus()

        Dim tel() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8}
        Dim n As Integer = Array.FindIndex(tel, Function(l) l.Text = "1+") + 1
        If n > 0 Then
            tel(n - 1).Text = "1"
            Panel1.Visible = True
            spelgroep1.Visible = n <= 3
            spelgroep2.Visible = n >= 4 And n <= 6
            spelgroep3.Visible = n = 7
            spelgroep4.Visible = n = 8
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            goed3.Visible = False
            fout1.Visible = False
            foutgroep1.Visible = False
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad1.Text = "Juist, " & tbNaam.Text & " !"
            raad2.Text = "Goed zo, " & tbNaam.Text & " !"
            raad3.Text = "Fout, " & tbNaam.Text & " !  Probeer opnieuw."
            Timer2000.Enabled = False
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' All answer boxes empty; the boxes of exercises 4 to 8 also lose the colours that mark the box to fill
            ' (LemonChiffon, PaleGoldenrod for exercise 8) and the boxes done.
            For Each p As Control In New Control() {groep1a, groep2a, groep3a, Panel10, Panel11, Panel15, Panel16, spelgroep4}
                For Each c As Control In p.Controls
                    If TypeOf c Is TextBox Then c.Text = ""
                    If TypeOf c Is TextBox And p.Parent IsNot spelgroep1 Then c.BackColor = Color.White
                Next
            Next

            If n <= 3 Then
                ' Exercise 1: two columns, short or long vowel. Exercises 2 and 3: a third column, the long vowel
                ' written double or single.
                groep3a.Visible = n > 1
                kk.Visible = n = 1
                lk.Visible = n = 1
                kk1a.Visible = n > 1
                kk1b.Visible = n > 1
                lk1a.Visible = n > 1
                lk1b.Visible = n > 1
                If n = 2 Then
                    kk1a.Text = "a  klinkt      k o r t"
                    kk1b.Text = "zak - ken   vas - te"
                    lk1a.Text = "a  klinkt     l a n g"
                    lk1b.Text = "   ge - daan         va - der"
                Else
                    kk1a.Text = "o  klinkt      k o r t"
                    kk1b.Text = "pot - ten   pos - ten"
                    lk1a.Text = "o  klinkt     l a n g"
                    lk1b.Text = "   ge - hoord         do - zen"
                End If
                woord.Text = Choose(n, "mannen", "ballen", "horen")
                audio.URL = "C:\Cyrono-cd\Geluiden\" & woord.Text & ".mp3"
                raad0.Text = tbNaam.Text & ", typ het gele woord gesplitst in de juiste kolom."
            ElseIf n <= 6 Then
                ' Exercises 4 to 6: the word or sentence stands left, the box to fill right; tb1 to tb10 in Panel10,
                ' tb11 to tb20 in Panel11.
                hulp1.Visible = n < 6
                hulp2.Visible = n = 6
                Dim a() As Label = {lb1a, lb2a, lb3a, lb4a, lb5a, lb6a, lb7a, lb8a, lb9a, lb10a}
                Dim b() As Label = {lb1b, lb2b, lb3b, lb4b, lb5b, lb6b, lb7b, lb8b, lb9b, lb10b}
                Dim c() As Label = {lb1c, lb2c, lb3c, lb4c, lb5c, lb6c, lb7c, lb8c, lb9c, lb10c}
                Dim d() As Label = {lb1d, lb2d, lb3d, lb4d, lb5d, lb6d, lb7d, lb8d, lb9d, lb10d}
                Dim links() As String = Split(Choose(n - 3,
                    "Eén  vis|Eén  bed|Eén  mug|Eén  stok|Eén  vlam|Eén  schub|Eén  ster|Eén  stop|Eén  kat|Eén  kast",
                    "Veel  katten|Veel  mussen|Veel  zonen|Veel  tonnen|Veel  bekken|Veel  beken|Veel  ramen|Veel  dozen|Veel  raven|Veel  mezen",
                    "Ik  trek.|Ik  loop.|Ik  neem.|Ik  lig.|Ik  zwem.|Ik  stuur.|Ik  zing.|Ik  vraag.|Ik  knor.|Ik  heb."), "|")
                Dim rechts() As String = Split(Choose(n - 3,
                    "Eén  boom|Eén  steen|Eén  beer|Eén  zoon|Eén  raap|Eén  brood|Eén  peer|Eén  stuur|Eén  graat|Eén  knoop",
                    "Eén  hok|Eén  kip|Eén  lat|Eén  pen|Eén  beer|Eén  bus|Eén  droom|Eén  zaag|Eén  big|Eén  muur",
                    "Wij  kopen.|Wij  meten.|Wij  bidden.|Wij  dragen.|Wij  huren.|Wij  belonen.|Wij  kussen.|Wij  slapen.|Wij  dansen.|Wij  dromen."), "|")
                For i As Integer = 0 To 9
                    a(i).Text = links(i)
                    b(i).Text = Choose(n - 3, "Veel", "Eén", "Wij")
                    c(i).Text = rechts(i)
                    d(i).Text = Choose(n - 3, "Veel", "Veel", "Ik")
                Next
                tb1.BackColor = Color.LemonChiffon
                raad0.Text = tbNaam.Text & Choose(n - 3, ", typ in het gekleurde vak het meervoud, gesplitst zoals pot-ten.",
                    ", typ in het gekleurde vak het enkelvoud of het meervoud, gesplitst zoals pot-ten.",
                    ", maak van de ik-zin een wij-zin of omgekeerd, met het punt.")
                Timer80.Enabled = True
            ElseIf n = 7 Then
                woord1.Text = "vlagen  --  vlaggen"
                woord2.Text = ""
                tb1d.BackColor = Color.LemonChiffon
                audio.URL = "C:\Cyrono-cd\Geluiden\1a.mp3"
                raad0.Text = tbNaam.Text & ", vul in de gekleurde zin het passende woord van het woordpaar in, met het leesteken."
                Timer80.Enabled = True
            Else
                groep.Visible = True
                groep.Text = "l     ll"
                tb1e.BackColor = Color.PaleGoldenrod
                audio.URL = "C:\Cyrono-cd\Geluiden\1.mp3"
                raad0.Text = tbNaam.Text & ", vul in het gekleurde vakje de passende letter(s) van onderaan in."
                Timer80.Enabled = True
            End If
        End If

        ' goedx and foutx tell that btVerbeter judged an answer: the correction sound (while aan shows), the counters.
        If goedx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
        End If
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            raad3.Visible = False
            foutgroep1.Visible = False
            lbGoed.Text = CStr(GoedScore)
            lbTot.Text = CStr(TotaalScore)
            lbOp.Text = CStr(OpScore)
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = True
            foutgroep1.Visible = True
            lbFout.Text = CStr(FoutScore)
            lbTot.Text = CStr(TotaalScore)
            lbOp.Text = CStr(OpScore)
        End If

        ' Timer2000 hides goed1 with raad1 and goed2 or goed3 with raad2.
        If goed1.Visible = True Then
            raad1.Visible = True
            Timer2000.Enabled = True
        ElseIf goed2.Visible = True Or goed3.Visible = True Then
            raad2.Visible = True
            Timer2000.Enabled = True
        End If
    End Sub

End Class
