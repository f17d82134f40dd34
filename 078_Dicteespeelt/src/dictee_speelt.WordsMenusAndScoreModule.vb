' Reacts to the form's button and menu clicks. Clicks clear one of ten word boxes, show or hide
' the info, author, explanation and web panels, check the entered first and last name, and swap
' the aan/uit control pairs. Most handlers also enable Timer80. The counter labels lbTel1 and
' lbTel3–lbTel6 drive which branch runs. A companion module keeps shared right and wrong counters
' and writes one result row per call to a local SQL Server Compact database.
Partial Public Class dictee_speelt
    Inherits System.Windows.Forms.Form

    Private Sub btWissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWissen.Click

        ' Timer80 is enabled before any test, so it starts even when none of the branches below
        ' matches.
        Timer80.Enabled = True

        ' The four labels are compared as exact strings, and the first branch with a match in any
        ' of them wins. The tens digit picks the box: "1", "11" … "91" clear woord1 to woord10.
        ' Only values ending in 1 from "1" to "291" clear anything, and "01" or " 1" match
        ' nothing.
        If lbTel3.Text = "1" Or lbTel4.Text = "1" Or lbTel5.Text = "1" Or lbTel6.Text = "1" Then
            woord1.Text = ""
        ElseIf lbTel3.Text = "11" Or lbTel4.Text = "11" Or lbTel5.Text = "11" Or lbTel6.Text = "11" Then
            woord2.Text = ""
        ElseIf lbTel3.Text = "21" Or lbTel4.Text = "21" Or lbTel5.Text = "21" Or lbTel6.Text = "21" Then
            woord3.Text = ""
        ElseIf lbTel3.Text = "31" Or lbTel4.Text = "31" Or lbTel5.Text = "31" Or lbTel6.Text = "31" Then
            woord4.Text = ""
        ElseIf lbTel3.Text = "41" Or lbTel4.Text = "41" Or lbTel5.Text = "41" Or lbTel6.Text = "41" Then
            woord5.Text = ""
        ElseIf lbTel3.Text = "51" Or lbTel4.Text = "51" Or lbTel5.Text = "51" Or lbTel6.Text = "51" Then
            woord6.Text = ""
        ElseIf lbTel3.Text = "61" Or lbTel4.Text = "61" Or lbTel5.Text = "61" Or lbTel6.Text = "61" Then
            woord7.Text = ""
        ElseIf lbTel3.Text = "71" Or lbTel4.Text = "71" Or lbTel5.Text = "71" Or lbTel6.Text = "71" Then
            woord8.Text = ""
        ElseIf lbTel3.Text = "81" Or lbTel4.Text = "81" Or lbTel5.Text = "81" Or lbTel6.Text = "81" Then
            woord9.Text = ""
        ElseIf lbTel3.Text = "91" Or lbTel4.Text = "91" Or lbTel5.Text = "91" Or lbTel6.Text = "91" Then
            woord10.Text = ""
        ElseIf lbTel3.Text = "101" Or lbTel4.Text = "101" Or lbTel5.Text = "101" Or lbTel6.Text = "101" Then
            ' From "101" the mapping wraps to woord1 again, repeating every 100. For example,
            ' "121" gives (121 − 1) / 10 = 12, and 12 mod 10 = 2, which selects the third box,
            ' woord3.
            woord1.Text = ""
        ElseIf lbTel3.Text = "111" Or lbTel4.Text = "111" Or lbTel5.Text = "111" Or lbTel6.Text = "111" Then
            woord2.Text = ""
        ElseIf lbTel3.Text = "121" Or lbTel4.Text = "121" Or lbTel5.Text = "121" Or lbTel6.Text = "121" Then
            woord3.Text = ""
        ElseIf lbTel3.Text = "131" Or lbTel4.Text = "131" Or lbTel5.Text = "131" Or lbTel6.Text = "131" Then
            woord4.Text = ""
        ElseIf lbTel3.Text = "141" Or lbTel4.Text = "141" Or lbTel5.Text = "141" Or lbTel6.Text = "141" Then
            woord5.Text = ""
        ElseIf lbTel3.Text = "151" Or lbTel4.Text = "151" Or lbTel5.Text = "151" Or lbTel6.Text = "151" Then
            woord6.Text = ""
        ElseIf lbTel3.Text = "161" Or lbTel4.Text = "161" Or lbTel5.Text = "161" Or lbTel6.Text = "161" Then
            woord7.Text = ""
        ElseIf lbTel3.Text = "171" Or lbTel4.Text = "171" Or lbTel5.Text = "171" Or lbTel6.Text = "171" Then
            woord8.Text = ""
        ElseIf lbTel3.Text = "181" Or lbTel4.Text = "181" Or lbTel5.Text = "181" Or lbTel6.Text = "181" Then
            woord9.Text = ""
        ElseIf lbTel3.Text = "191" Or lbTel4.Text = "191" Or lbTel5.Text = "191" Or lbTel6.Text = "191" Then
            woord10.Text = ""
        ElseIf lbTel3.Text = "201" Or lbTel4.Text = "201" Or lbTel5.Text = "201" Or lbTel6.Text = "201" Then
            woord1.Text = ""
        ElseIf lbTel3.Text = "211" Or lbTel4.Text = "211" Or lbTel5.Text = "211" Or lbTel6.Text = "211" Then
            woord2.Text = ""
        ElseIf lbTel3.Text = "221" Or lbTel4.Text = "221" Or lbTel5.Text = "221" Or lbTel6.Text = "221" Then
            woord3.Text = ""
        ElseIf lbTel3.Text = "231" Or lbTel4.Text = "231" Or lbTel5.Text = "231" Or lbTel6.Text = "231" Then
            woord4.Text = ""
        ElseIf lbTel3.Text = "241" Or lbTel4.Text = "241" Or lbTel5.Text = "241" Or lbTel6.Text = "241" Then
            woord5.Text = ""
        ElseIf lbTel3.Text = "251" Or lbTel4.Text = "251" Or lbTel5.Text = "251" Or lbTel6.Text = "251" Then
            woord6.Text = ""
        ElseIf lbTel3.Text = "261" Or lbTel4.Text = "261" Or lbTel5.Text = "261" Or lbTel6.Text = "261" Then
            woord7.Text = ""
        ElseIf lbTel3.Text = "271" Or lbTel4.Text = "271" Or lbTel5.Text = "271" Or lbTel6.Text = "271" Then
            woord8.Text = ""
        ElseIf lbTel3.Text = "281" Or lbTel4.Text = "281" Or lbTel5.Text = "281" Or lbTel6.Text = "281" Then
            woord9.Text = ""
        ElseIf lbTel3.Text = "291" Or lbTel4.Text = "291" Or lbTel5.Text = "291" Or lbTel6.Text = "291" Then
            woord10.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Clicking a word box only enables Timer80; its text is left unchanged. The same holds for
    ''' woord2 to woord10 below.
    ''' </summary>
    Private Sub woord1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub woord3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord3.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord4.Click
        Timer80.Enabled = True
    End Sub
    Private Sub woord5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord5.Click
        Timer80.Enabled = True
    End Sub
    Private Sub woord6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord6.Click
        Timer80.Enabled = True
    End Sub
    Private Sub woord7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord7.Click
        Timer80.Enabled = True
    End Sub
    Private Sub woord8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord8.Click
        Timer80.Enabled = True
    End Sub
    Private Sub woord9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord9.Click
        Timer80.Enabled = True
    End Sub
    Private Sub woord10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord10.Click
        Timer80.Enabled = True
    End Sub
    ''' <summary>
    ''' The author and info panels open only while naampanel or Panel1 is visible. Both branches do
    ''' the same thing, and if neither panel is visible the click has no effect.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click

        'Als naampanel zichtbaar is
        If naampanel.Visible = True Then

            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
            'anders als Panel1 zichtbaar is
        ElseIf Panel1.Visible = True Then

            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If


    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True

        ' This is a string comparison, so "1+" written by btSluit_Click_1 counts as >= "1". An
        ' empty label is neither >= "1" nor "0", so the three controls stay visible in that case.
        If lbTel1.Text >= "1" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        ElseIf lbTel1.Text = "0" Then

            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        End If

    End Sub

    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click

        ' The name is accepted only when tbNaam is non-empty, equals none of the listed words
        ' exactly, and tbFam is non-empty. Several words are listed in two capitalisations, but
        ' "geit" appears only in lower case.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel1.Visible = False
            ' Writing "1+" here is what later lets btSluiten_Click take its first branch.
            lbTel1.Text = "1+"
            ' The greeting shows the first name only, followed by " !".
            lbEv2.Text = tbNaam.Text + " !"
        Else
            ' On rejection, the forms stay open and the Raad hint appears together with btOK,
            ' which hides it again.
            btOK.Visible = True
            Raad.Visible = True

        End If

    End Sub

    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the last-name box only when a first name exists. With an empty first
        ' name, focus stays where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click

        ' The address is read from tbCyrono at click time, so whatever that box holds is what the
        ' browser opens.
        Cyrono.Navigate(tbCyrono.Text)
        ' The stop button and the web panel are shown together, and btCyronoStop_Click hides both
        ' of them again.
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' This behaves the same as the menu item and reads the same tbCyrono text.
    ''' </summary>
    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True


    End Sub
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        ' Closing the web view restarts Timer80, like most other closing actions on the form.
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' btAan and btUit swap each other. After either click exactly one button of each pair
    ''' (btAan/btUit and aan/uit) is visible, and focus returns to tbx.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        tbx.Focus()
        Timer80.Enabled = True

    End Sub
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        tbx.Focus()
        Timer80.Enabled = True
    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' ProcessRapport is started with whatever start settings it already holds; the form passes
        ' nothing to it.
        ProcessRapport.Start()
    End Sub

    Private Sub btUitleg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        ' auteurspanel is shown here as well, and btgesloten_Click_1 hides both panels together.
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btgesloten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub

    ''' <summary>
    ''' This is the handler bound to btgesloten.Click. It undoes btUitleg_Click and restarts
    ''' Timer80.
    ''' </summary>
    Private Sub btgesloten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub
End Class

Module Module_1
    ''' <summary>
    ''' These counters are shared by every caller for the whole run and are never reset in this
    ''' module. Because they are Int16, incrementing past 32767 raises an OverflowException under
    ''' VB's default checked arithmetic.
    ''' </summary>
    Public Goed As Int16
    Public Fout As Int16
    Public Totaal As Int16
    Public op As Int16
    Public Datum As DateTime
    Public ThisMoment As DateTime
    ''' <summary>
    ''' Now() is called twice, so ThisMoment and Datum can differ by a tick. Only Datum is returned.
    ''' </summary>
    Public Function DatumScore() As DateTime
        ThisMoment = Now()
        Datum = Now()
        Return Datum
    End Function
    ''' <summary>
    ''' The counter is incremented and its new value returned. Starting from 0, the first call
    ''' returns 1.
    ''' </summary>
    Public Function GoedScore() As Int16
        Goed = Goed + 1
        Return Goed
    End Function

    Public Function FoutScore() As Int16
        Fout = Fout + 1
        Return Fout
    End Function

    ''' <summary>
    ''' Totaal copies Goed alone and leaves Fout out. For example, with Goed = 7 and Fout = 3, this
    ''' returns 7 while OpScore returns 10.
    ''' </summary>
    Public Function TotaalScore() As Int16
        Totaal = Goed
        Return Totaal
    End Function
    Public Function OpScore() As Int16
        ' The sum is computed in Int16, so it overflows once Goed + Fout exceeds 32767.
        op = Goed + Fout
        Return op
    End Function
    ''' <summary>
    ''' Inside this method the parameters goed and fout shadow the module's Goed and Fout, because
    ''' VB names are case-insensitive. The stored counts therefore come only from the arguments, not
    ''' from the shared counters.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)
        ' Each call opens its own connection to a fixed database file. Using closes it even if the
        ' insert throws.
        Using con As New SqlServerCe.SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")
            con.Open()
            ' Parameters are bound by name, so the order of the AddWithValue calls below does not
            ' need to follow the VALUES list.
            Dim command As New SqlServerCe.SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", con)
            command.Parameters.AddWithValue("@proef", proef)
            command.Parameters.AddWithValue("@goed", goed)
            command.Parameters.AddWithValue("@fout", fout)
            ' The datum column receives the time of insertion, not the value kept by DatumScore.
            command.Parameters.AddWithValue("@datum", DateTime.Now)
            command.Parameters.AddWithValue("@achternaam", achternaam)
            command.Parameters.AddWithValue("@voornaam", voornaam)
            command.Parameters.AddWithValue("@voldoende", voldoende)
            ' One row is written per call, with no duplicate check. Errors such as a missing file
            ' or table are not caught here and reach the caller.
            command.ExecuteNonQuery()
        End Using
    End Sub
End Module
