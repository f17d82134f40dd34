' A Windows Forms quiz window, plus a shared module for scores and saved results. Counter labels
' (lbTel1 to lbTel4) hold the quiz position as text, and several handlers branch on those strings.
' The window clears a single answer box, opens and closes the author, explanation and web panels,
' and checks the entered name before the quiz opens. Many handlers also set Timer80.Enabled.
' Module_1 keeps right, wrong and total counts in public fields and writes one result row per call
' to a SQL Server Compact database.
Imports AxWMPLib
Imports System.Data.SqlServerCe
Partial Public Class deelwoord1
    Inherits System.Windows.Forms.Form

#Region "Wissen"

    ''' <summary>
    ''' Clears one answer box, chosen by the counters. lbTel4 is checked first: "1" to "10" clear
    ''' tb1 to tb10, and "12" to "20" clear tb2 to tb10. Only when lbTel4 matches none of these are
    ''' lbTel2 and lbTel3 checked. There the last digit 1 to 6 picks stam1a, stam2a, uitgang1a,
    ''' stam3a, uitgang2a or pv1a, for any tens digit 0 to 9. For example, lbTel4 "0" with lbTel2
    ''' "34" clears stam3a, but lbTel4 "3" with lbTel2 "34" clears only tb3.
    ''' </summary>
    Private Sub btWissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWissen.Click
        Timer80.Enabled = True
        If lbTel4.Text = "1" Then
            tb1.Text = ""
        ElseIf lbTel4.Text = "2" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "3" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "4" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "5" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "6" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "7" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "8" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "9" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "10" Then
            tb10.Text = ""

            '---------------------
        ElseIf lbTel4.Text = "11-" Then
            tb1.Text = ""
        ElseIf lbTel4.Text = "12" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "13" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "14" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "15" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "16" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "17" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "18" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "19" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "20" Then
            tb10.Text = ""
            '----------------------------------------------------
        ElseIf lbTel2.Text = "1" Or lbTel3.Text = "1" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "2" Or lbTel3.Text = "2" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "3" Or lbTel3.Text = "3" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "4" Or lbTel3.Text = "4" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "5" Or lbTel3.Text = "5" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "6" Or lbTel3.Text = "6" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "11" Or lbTel3.Text = "11" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "12" Or lbTel3.Text = "12" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "13" Or lbTel3.Text = "13" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "14" Or lbTel3.Text = "14" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "15" Or lbTel3.Text = "15" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "16" Or lbTel3.Text = "16" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "21" Or lbTel3.Text = "21" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "22" Or lbTel3.Text = "22" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "23" Or lbTel3.Text = "23" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "24" Or lbTel3.Text = "24" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "25" Or lbTel3.Text = "25" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "26" Or lbTel3.Text = "26" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "31" Or lbTel3.Text = "31" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "32" Or lbTel3.Text = "32" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "33" Or lbTel3.Text = "33" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "34" Or lbTel3.Text = "34" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "35" Or lbTel3.Text = "35" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "36" Or lbTel3.Text = "36" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "41" Or lbTel3.Text = "41" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "42" Or lbTel3.Text = "42" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "43" Or lbTel3.Text = "43" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "44" Or lbTel3.Text = "44" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "45" Or lbTel3.Text = "45" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "46" Or lbTel3.Text = "46" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "51" Or lbTel3.Text = "51" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "52" Or lbTel3.Text = "52" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "53" Or lbTel3.Text = "53" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "54" Or lbTel3.Text = "54" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "55" Or lbTel3.Text = "55" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "56" Or lbTel3.Text = "56" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "61" Or lbTel3.Text = "61" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "62" Or lbTel3.Text = "62" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "63" Or lbTel3.Text = "63" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "64" Or lbTel3.Text = "64" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "65" Or lbTel3.Text = "65" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "66" Or lbTel3.Text = "66" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "71" Or lbTel3.Text = "71" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "72" Or lbTel3.Text = "72" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "73" Or lbTel3.Text = "73" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "74" Or lbTel3.Text = "74" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "75" Or lbTel3.Text = "75" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "76" Or lbTel3.Text = "76" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "81" Or lbTel3.Text = "81" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "82" Or lbTel3.Text = "82" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "83" Or lbTel3.Text = "83" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "84" Or lbTel3.Text = "84" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "85" Or lbTel3.Text = "85" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "86" Or lbTel3.Text = "86" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "91" Or lbTel3.Text = "91" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "92" Or lbTel3.Text = "92" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "93" Or lbTel3.Text = "93" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "94" Or lbTel3.Text = "94" Then
            stam3a.Text = ""
        ElseIf lbTel2.Text = "95" Or lbTel3.Text = "95" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "96" Or lbTel3.Text = "96" Then
            pv1a.Text = ""


        End If
    End Sub
#End Region


#Region "Auteur"
    ''' <summary>
    ''' Opens the author view only while the name panel or Panel1 is visible. In any other state a
    ''' click does nothing.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        If naampanel.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        ElseIf Panel1.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Both branches hide the same three controls. When lbTel1 is neither "0" nor at least "1",
    ''' nothing is hidden.
    ''' </summary>
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        ' This is a string comparison. After the name is accepted, lbTel1 holds "1+", which sorts
        ' after "1" because it is longer with the same first character, so this branch is taken.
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
#End Region


#Region "Naam"
    ''' <summary>
    ''' Accepts the name only when the first name and family name are both filled in and the first
    ''' name is not one of the listed words.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click

        ' The comparisons are exact and case-sensitive. Only the listed spellings are refused, so
        ' "GEK" or "Geit" passes. And does not short-circuit, so every test runs.
        If tbNaam.Text <> "" _
        And tbNaam.Text <> "zot" _
        And tbNaam.Text <> "gek" _
        And tbNaam.Text <> "ezel" _
        And tbNaam.Text <> "x" _
        And tbNaam.Text <> "nar" _
        And tbNaam.Text <> "domoor" _
        And tbNaam.Text <> "dommerik" _
        And tbNaam.Text <> "Zot" _
        And tbNaam.Text <> "Gek" _
        And tbNaam.Text <> "Ezel" _
        And tbNaam.Text <> "Nar" _
        And tbNaam.Text <> "Domoor" _
        And tbNaam.Text <> "Dommerik" _
        And tbNaam.Text <> "xxx" _
        And tbNaam.Text <> "clown" _
        And tbNaam.Text <> "Clown" _
        And tbNaam.Text <> "kwibus" _
        And tbNaam.Text <> "Kwibus" _
        And tbNaam.Text <> "aap" _
        And tbNaam.Text <> "Aap" _
        And tbNaam.Text <> "kalf" _
        And tbNaam.Text <> "Kalf" _
        And tbNaam.Text <> "koe" _
        And tbNaam.Text <> "Koe" _
        And tbNaam.Text <> "geit" _
        And tbFam.Text <> "" _
        And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel0.Visible = False
            ' Moves the info panel for the quiz layout that follows. mnAuteur_Click later shows it
            ' at this position.
            Me.infopanel.Location = New System.Drawing.Point(213, 81)
            ' Resets the counters to their start state. The "1+" value is what the >= "1" test in
            ' btSluiten_Click relies on.
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            ' The greeting uses the first name exactly as typed, followed by " !".
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' When the name is rejected, a hint (Raad) is shown with btOK, which dismisses it.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Hides the hint. Focus moves to the family name only if a first name was given; otherwise it
    ''' stays where it is.
    ''' </summary>
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub
#End Region


#Region "Webstek"
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The address shown is whatever tbCyrono holds at click time. auteur2_Click navigates to
        ' the same address.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Reverses mnWebstek_Click and auteur2_Click: hides the web panel and its close button. The
    ''' page that was loaded stays loaded.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub
#End Region

#Region "Sprintuitleg"

    Private Sub auteur2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles auteur2.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan/btUit and aan/uit are two pairs where exactly one of each pair is visible. Each click
    ''' swaps both pairs, so repeated clicks alternate between the two states.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False

        uit.Visible = True
        aan.Visible = False
        Timer80.Enabled = True
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False

        uit.Visible = False
        aan.Visible = True
        Timer80.Enabled = True
    End Sub


    ''' <summary>
    ''' Uses the same auteurspanel as the author view, so the explanation appears inside it.
    ''' </summary>
    Private Sub btUitleg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub

    ''' <summary>
    ''' Closing the explanation also hides auteurspanel, including when the author view had it open.
    ''' </summary>
    Private Sub btgesloten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub
#End Region


    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click

        ' Starts whatever process the ProcessRapport component is set up for and returns at once,
        ' without waiting for that process to finish.
        ProcessRapport.Start()

    End Sub


    Private Sub stam2a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class

#Region "Module"

Module Module_1
    ''' <summary>
    ''' These counters start at 0, and no member of this module resets them, so they add up across
    ''' every answer given while the program runs.
    ''' </summary>
    Public Goed As Int16
    Public Fout As Int16
    Public Totaal As Int16
    Public op As Int16
    Public Datum As DateTime
    Public ThisMoment As DateTime

#Region " Score"


    ''' <summary>
    ''' Calls Now() twice, so ThisMoment and Datum can differ by a few ticks. The value returned is
    ''' Datum.
    ''' </summary>
    Public Function DatumScore() As DateTime 'resultaat na klik op waar of vals
        ThisMoment = Now()
        Datum = Now()
        Return Datum
    End Function


    Public Function GoedScore() As Int16 'resultaat na klik op waar
        ' Int16 arithmetic is checked by default in VB, so going past 32767 raises an
        ' OverflowException.
        Goed = Goed + 1
        Return Goed
    End Function


    Public Function FoutScore() As Int16 'resultaat na klik op vals
        Fout = Fout + 1
        Return Fout
    End Function


    ''' <summary>
    ''' The total copies only the right answers and ignores Fout. With Goed 7 and Fout 3 it returns
    ''' 7.
    ''' </summary>
    Public Function TotaalScore() As Int16
        Totaal = Goed
        Return Totaal
    End Function


    ''' <summary>
    ''' Counts how many answers were given. With Goed 7 and Fout 3, op becomes 10.
    ''' </summary>
    Public Function OpScore() As Int16
        op = Goed + Fout
        Return op
    End Function

#End Region

#Region "resultaat invoegen in mdb"

    ''' <summary>
    ''' Writes one row per call. The caller passes the right and wrong counts directly, and
    ''' voldoende is stored exactly as the string given.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, _
                                     ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)

        ' A new connection is opened on every call. Using closes it even when the insert throws,
        ' and any database error is passed on to the caller.
        Using conn As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")
            conn.Open()

            ' Values are sent as parameters, not joined into the SQL text, so quotes in a name
            ' cannot change the statement.
            Dim cmd As New SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) " _
                                        & "VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", conn)

            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            ' The stored date is the moment of the insert, not the Datum field that DatumScore
            ' sets.
            cmd.Parameters.AddWithValue("@datum", DateTime.Now)
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)

            cmd.ExecuteNonQuery()
        End Using
    End Sub

#End Region
End Module
#End Region
