' A Windows Forms drill for sums that make ten. A learner enters a first name and surname to open
' the exercise panel. A button then answers "10" for the current step, which is read from a set of
' counter labels. The module keeps shared right and wrong tallies and writes one result row to a
' SQL Server Compact file. Other handlers toggle sound, show a web panel, open an author panel and
' start a report process.
Imports System.Data.SqlServerCe

#Region "Global"
Module Module_1
    ''' <summary>
    ''' Shared by the whole program; each score function below updates one of these fields and
    ''' returns it.
    ''' </summary>
    Public Goed, Fout, Totaal, op, Chrono As Int16
    Public Datum, ThisMoment As DateTime


    Public Function DatumScore() As DateTime
        ' Now is read twice, so ThisMoment and Datum can differ by a tick; only Datum is returned.
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function

    Public Function GoedScore() As Int16
        ' Int16 tops out at 32767, so with default overflow checking one more increment throws.
        Goed = Goed + 1
        Return Goed
    End Function
    Public Function FoutScore() As Int16
        Fout = Fout + 1
        Return Fout
    End Function
    Public Function TotaalScore() As Int16
        ' The total equals the right answers only; wrong answers never lower it.
        Totaal = Goed
        Return Totaal
    End Function
    Public Function OpScore() As Int16
        ' Counts every answer given, for example 7 right and 3 wrong gives 10.
        op = Goed + Fout
        Return op
    End Function


    Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)

        ' The Using block closes the connection even when the insert throws. Open and insert
        ' errors are not caught and reach the caller.
        Using Connection As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            Connection.Open()
            Dim Command As New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", Connection)

            ' Parameters are bound by name, so their order here need not follow the column list.
            Command.Parameters.AddWithValue("@proef", proef)
            Command.Parameters.AddWithValue("@goed", goed)
            Command.Parameters.AddWithValue("@fout", fout)
            ' The stored date is taken at insert time, not passed in by the caller.
            Command.Parameters.AddWithValue("@datum", Now)
            Command.Parameters.AddWithValue("@achternaam", achternaam)
            Command.Parameters.AddWithValue("@voornaam", voornaam)
            Command.Parameters.AddWithValue("@voldoende", voldoende)
            Command.Parameters.AddWithValue("@tijd", Tijd)
            Command.Parameters.AddWithValue("@tempo", tempo)

            Command.ExecuteNonQuery()
        End Using


    End Sub
End Module

#End Region

Partial Public Class plus_tot_10
    Inherits System.Windows.Forms.Form

    Friend WithEvents som As System.Windows.Forms.Label
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    Friend WithEvents lbEv2 As System.Windows.Forms.Label
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button

#Region "OptellenTot-10"

    ''' <summary>
    ''' Each branch matches one step by the exact text of a counter label. It moves the counter on,
    ''' writes "10" into that step's answer label and shows the right-answer marks.
    ''' </summary>
    Private Sub Klik10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Klik10.Click


        ' Only the first matching branch runs. While lbTel1 matches, the later counters are never
        ' examined.
        If lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            som1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "30"
            som2.Text = "10"

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "50"
            som.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "60"
            som.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            lbSom1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "86" Then
            lbTel3.Text = "87"
            lbSom2.Text = "10"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "88" Then
            lbTel3.Text = "89"
            lbSom4.Text = "10"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            kop.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            soom1.Text = "10"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "27" Then
            ' The counter is set outright rather than incremented, so "27" jumps straight to "30".
            lbTel4.Text = "30"
            soom2.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            kop.Text = "10"
            ' This step also hides spl7_3 as well as filling in the answer.
            spl7_3.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "45"
            soom1.Text = "10"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "47" Then
            lbTel4.Text = "50"
            soom2.Text = "10"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            somy.Text = "10"
            E5.Text = "10"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            somy.Text = "10"
            E6.Text = "10"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            somy.Text = "10"
            E17.Text = "10"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "22"
            somy.Text = "10"
            E21.Text = "10"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            somy.Text = "10"
            E24.Text = "10"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "28" Then
            lbTel5.Text = "29"
            somy.Text = "10"
            E28.Text = "10"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "32"
            somy.Text = "10"
            E31.Text = "10"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            somy.Text = "10"
            E35.Text = "10"
            goed0.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "38" Then
            lbTel5.Text = "39"
            somy.Text = "10"
            E38.Text = "10"
            goed0.Visible = True
            goedx.Visible = True

        Else
            ' Any counter state not listed counts as wrong.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' The aan picture doubles as the sound switch: btAan hides it and btUit shows it
        ' again. A wrong answer leaves the Sub before it, so no sound plays then.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub

    Private Sub mnAuteur_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnAuteur.Click
        ' The author panel opens only while the name panel or the exercise panel is showing;
        ' otherwise the click does nothing.
        If naampanel.Visible = True Then
            btSluiten.Visible = True
            auteurspanel.Visible = True
        ElseIf Panel1.Visible = True Then
            btSluiten.Visible = True
            auteurspanel.Visible = True
        End If
    End Sub

    Private Sub btSluiten_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles btSluiten.Click
        ' This is a string comparison: "0" sorts before "1", so it falls to the next branch. Text
        ' that matches neither test, such as empty, leaves the panel open.
        If lbTel1.Text >= "1" Then
            btSluiten.Visible = False
            auteurspanel.Visible = False
        ElseIf lbTel1.Text = "0" Then
            btSluiten.Visible = False
            auteurspanel.Visible = False
        End If
    End Sub

    Private Sub btSluit_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles btSluit.Click
        ' The first name must be non-empty and differ from a fixed list of rejected words, and the
        ' surname must be non-empty. Matching is exact and case-sensitive, so only the
        ' capitalisations listed are rejected.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And _
     tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And _
     tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" _
                      And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' Passing the check opens the exercise with sound on and every counter reset. lbTel1
            ' starts at "1" and the others start at "0".
            Panel1.Visible = True
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            lbTel.Text = "0"
            lbTel1.Text = "1"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbTel5.Text = "0"
            lbEv2.Text = tbNaam.Text & " !"
        Else

            ' Failing the check shows the hint and its OK button; the name panel stays open.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the surname box only once a first name is present. Otherwise focus stays
        ' where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

#End Region


#Region "internet"
    Private Sub mnWebstek_Click(sender As Object, e As EventArgs) Handles mnWebstek.Click
        ' Navigates to whatever address is in tbCyrono. An empty or malformed address reaches
        ' Navigate as is.
        Me.Cyrono.Navigate(tbCyrono.Text)
        ' The stop button below hides these again without touching the browser or its loaded page.
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(sender As Object, e As EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    Private Sub webstek_Click(sender As Object, e As EventArgs) Handles webstek.Click
        ' Does the same as mnWebstek_Click, so either control opens the same address.
        Me.Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
#End Region

#Region "Geluiden"

    ''' <summary>
    ''' btAan and btUit mirror each other, so exactly one of each button and picture pair is
    ''' visible. btSluit_Click_1 sets the starting state with sound on.
    ''' </summary>
    Private Sub btAan_Click(sender As Object, e As EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    Private Sub btUit_Click(sender As Object, e As EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

#End Region

#Region "rapporten en resultaten"
    Private Sub mnRapport_Click(sender As Object, e As EventArgs) Handles mnRapport.Click

        ' The report is opened through the ProcessRapport component; nothing from its run is read
        ' back here.
        ProcessRapport.Start()

    End Sub
#End Region
End Class
