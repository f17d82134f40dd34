' Drives part of an arithmetic exercise form and keeps a shared tally of answers. Klik0 checks two
' counter labels against fixed checkpoints and either advances one counter and shows the
' right-answer labels or shows the wrong-answer labels. The name panel admits the pupil only with
' two filled, acceptable names and then writes a greeting and a new counter text. Menu and button
' handlers show and hide the author panel, the web panel and two on/off control pairs, and start
' the report process. Module_1 holds counters that persist for the whole run, and
' resultaat_invoegen writes one finished result row to a local SQL Server Compact database.
Partial Public Class TEplusTEzb
    Inherits System.Windows.Forms.Form

    Friend WithEvents uit As System.Windows.Forms.Label
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    Friend WithEvents btUit As System.Windows.Forms.Button
    Friend WithEvents btAan As System.Windows.Forms.Button
    Friend WithEvents ProcessRapport As System.Diagnostics.Process
    ''' <summary>
    ''' Klik0 resets this label to "0" when the lbTel2 checkpoints match.
    ''' </summary>
    Friend WithEvents e2a As System.Windows.Forms.Label
    Friend WithEvents auteurspanel As System.Windows.Forms.Panel
    Friend WithEvents btSluiten As System.Windows.Forms.Button
    Friend WithEvents naampanel As System.Windows.Forms.Panel
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btSluit As System.Windows.Forms.Button
    Friend WithEvents Raad As System.Windows.Forms.Label
    Friend WithEvents tbNaam As System.Windows.Forms.TextBox
    Friend WithEvents tbFam As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shown together with btCyronoStop whenever a page is requested, and hidden together with it.
    ''' </summary>
    Friend WithEvents webpanel As System.Windows.Forms.Panel
    Friend WithEvents btCyronoStop As System.Windows.Forms.Button
    ''' <summary>
    ''' Its text is the navigation target for both web handlers.
    ''' </summary>
    Friend WithEvents tbCyrono As System.Windows.Forms.TextBox
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' Receives the entered first name followed by " !" once the name panel accepts it.
    ''' </summary>
    Friend WithEvents lbEv2 As System.Windows.Forms.Label

    'procedure: laatste optelsom: antwoord goed, naar 1e check visible
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        'Telkens met 20
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            een3.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            een3.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            een3.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "66" Then
            lbTel1.Text = "67"
            een3.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "86" Then
            lbTel1.Text = "87"
            een3.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "106" Then
            lbTel1.Text = "107"
            een3.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "126" Then
            lbTel1.Text = "127"
            een3.Text = "0"
            goed2a.Visible = True
            goedx.Visible = True


            'Telkens met 20
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            e2a.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            e2a.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            e2a.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            e2a.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
            e2a.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "104" Then
            lbTel2.Text = "105"
            e2a.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "124" Then
            lbTel2.Text = "125"
            e2a.Text = "0"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub
    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub
    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Every listed word blocks only an exact, case-sensitive match, so "GEK" or "gek " passes.
        ' The family name only has to be non-empty. Because And rather than AndAlso is used, every
        ' comparison is evaluated even after one fails.
        If Not tbNaam.Text = "" And Not tbNaam.Text = "zot" And Not tbNaam.Text = "gek" And Not tbNaam.Text = "ezel" And Not tbNaam.Text = "x" And Not tbNaam.Text = "nar" And Not tbNaam.Text = "domoor" And Not tbNaam.Text = "dommerik" And Not tbNaam.Text = "Zot" And Not tbNaam.Text = "Gek" And Not tbNaam.Text = "Ezel" And Not tbNaam.Text = "Nar" And Not tbNaam.Text = "Domoor" And Not tbNaam.Text = "Dommerik" And Not tbNaam.Text = "xxx" And Not tbNaam.Text = "clown" And Not tbNaam.Text = "Clown" And Not tbNaam.Text = "kwibus" And Not tbNaam.Text = "Kwibus" And Not tbNaam.Text = "aap" And Not tbNaam.Text = "Aap" And Not tbNaam.Text = "kalf" And Not tbNaam.Text = "Kalf" And Not tbNaam.Text = "koe" And Not tbNaam.Text = "Koe" And Not tbNaam.Text = "geit" And Not tbFam.Text = "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' Sets the counter text that Klik0 later reads.
            lbTel1.Text = "1+"
            lbEv2.Text = tbNaam.Text + " !"
        Else
            ' On refusal the panel stays open and only the hint label and its OK button appear.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub
    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the family-name box only when a first name was typed. With an empty first
        ' name, focus is left where it was.
        If Not tbNaam.Text = "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' Navigates to whatever text tbCyrono holds; webstek_Click does the same.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    ''' <summary>
    ''' Only hides the panel and this button. The browser control is not sent any other command.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub


    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    ''' <summary>
    ''' btAan/btUit and aan/uit form two pairs where exactly one member is visible. Each handler
    ''' hides itself and shows its partner, so the pair state flips on every click.
    ''' </summary>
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
    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ' Start uses whatever StartInfo the ProcessRapport component was given. Failures to start
        ' are not caught here.
        ProcessRapport.Start()
    End Sub
End Class
Module Module_1
    ''' <summary>
    ''' Module fields live for the whole run and are shared by every form. Nothing here resets them,
    ''' so scores accumulate across exercises.
    ''' </summary>
    Public Goed As Int16
    Public Fout As Int16

    Public Totaal As Int16

    Public op As Int16
    Public Chrono As Int16

    Public Datum As DateTime
    Public ThisMoment As DateTime

    ''' <summary>
    ''' Now() is read twice, so ThisMoment and Datum can differ by a few ticks. Only Datum is
    ''' returned.
    ''' </summary>
    Function DatumScore() As Date
        ThisMoment = Now()
        Datum = Now()
        DatumScore = Datum
    End Function
    ''' <summary>
    ''' Returns the count after incrementing. Int16 arithmetic raises OverflowException past 32767
    ''' when overflow checks are on.
    ''' </summary>
    Function GoedScore() As Int16
        Goed = Goed + 1
        GoedScore = Goed
    End Function
    Function FoutScore() As Int16
        Fout = Fout + 1
        FoutScore = Fout
    End Function
    ''' <summary>
    ''' Copies only Goed, so after 3 GoedScore and 2 FoutScore calls it returns 3, while OpScore
    ''' returns 5.
    ''' </summary>
    Function TotaalScore() As Int16
        Totaal = Goed
        TotaalScore = Totaal
    End Function
    Function OpScore() As Int16
        op = Goed + Fout
        OpScore = op
    End Function

    ''' <summary>
    ''' Inside this sub the parameters goed and fout hide the module fields Goed and Fout, because
    ''' VB names are case-insensitive. The stored date is taken at insert time with Date.Now, not
    ''' from DatumScore.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, _
                            ByVal voornaam As String, ByVal goed As Integer, _
                           ByVal fout As Integer, ByVal voldoende As String, _
                           ByVal Tijd As Integer, ByVal tempo As String)
        ' Both Using blocks dispose the command and connection even when Open or ExecuteNonQuery
        ' throws. Such exceptions still propagate to the caller.
        Using verbinding As New _
        System.Data.SqlServerCe.SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            verbinding.Open()
            Using Commando As New System.Data.SqlServerCe. _
            SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", verbinding)
            ' The parameters are bound by name, so the order in which they are added need not
            ' follow the column list in the INSERT.
            Commando.Parameters.AddWithValue("@proef", proef)
            Commando.Parameters.AddWithValue("@goed", goed)
            Commando.Parameters.AddWithValue("@fout", fout)
            Commando.Parameters.AddWithValue("@datum", Date.Now)
            Commando.Parameters.AddWithValue("@achternaam", achternaam)
            Commando.Parameters.AddWithValue("@voornaam", voornaam)
            Commando.Parameters.AddWithValue("@voldoende", voldoende)
            Commando.Parameters.AddWithValue("@tijd", Tijd)
            Commando.Parameters.AddWithValue("@tempo", tempo)
            Commando.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Module
