' Handles a spelling-exercise form's word-box, name-entry, info, web and toggle buttons, and keeps
' score counters plus one database insert in a module. The form's handlers read and write label
' texts (lbTel1 to lbTel9) as shared string state: btSluit resets them once a name is accepted,
' and btWissen reads them to pick which woord box to clear. Most handlers also set
' Timer80.Enabled. SomModule's fields are program-wide, so every caller of GoedScore, FoutScore,
' TotaalScore and OpScore shares one running tally.
Imports System.Data.SqlServerCe

Partial Public Class dictee_sneeuw
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears at most one woord box, picked by exact string matches on the counter labels. The
    ''' values 1, 11, …, 91 map to woord1 to woord10, and 101 to 191 repeat that mapping. lbTel4 to
    ''' lbTel7 are tested over all twenty values before lbTel8 or lbTel9, and the first match wins.
    ''' For example, lbTel6 = "41" clears woord5 even if lbTel8 = "1". A value such as "42", or
    ''' padded text, matches nothing and clears no box, though Timer80 is still enabled.
    ''' </summary>
    Private Sub btWissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWissen.Click
        Timer80.Enabled = True
        If lbTel4.Text = "1" Or lbTel5.Text = "1" Or lbTel6.Text = "1" Or lbTel7.Text = "1" Then
            woord1.Text = ""
        ElseIf lbTel4.Text = "11" Or lbTel5.Text = "11" Or lbTel6.Text = "11" Or lbTel7.Text = "11" Then
            woord2.Text = ""
        ElseIf lbTel4.Text = "21" Or lbTel5.Text = "21" Or lbTel6.Text = "21" Or lbTel7.Text = "21" Then
            woord3.Text = ""
        ElseIf lbTel4.Text = "31" Or lbTel5.Text = "31" Or lbTel6.Text = "31" Or lbTel7.Text = "31" Then
            woord4.Text = ""
        ElseIf lbTel4.Text = "41" Or lbTel5.Text = "41" Or lbTel6.Text = "41" Or lbTel7.Text = "41" Then
            woord5.Text = ""
        ElseIf lbTel4.Text = "51" Or lbTel5.Text = "51" Or lbTel6.Text = "51" Or lbTel7.Text = "51" Then
            woord6.Text = ""
        ElseIf lbTel4.Text = "61" Or lbTel5.Text = "61" Or lbTel6.Text = "61" Or lbTel7.Text = "61" Then
            woord7.Text = ""
        ElseIf lbTel4.Text = "71" Or lbTel5.Text = "71" Or lbTel6.Text = "71" Or lbTel7.Text = "71" Then
            woord8.Text = ""
        ElseIf lbTel4.Text = "81" Or lbTel5.Text = "81" Or lbTel6.Text = "81" Or lbTel7.Text = "81" Then
            woord9.Text = ""
        ElseIf lbTel4.Text = "91" Or lbTel5.Text = "91" Or lbTel6.Text = "91" Or lbTel7.Text = "91" Then
            woord10.Text = ""

        ElseIf lbTel4.Text = "101" Or lbTel5.Text = "101" Or lbTel6.Text = "101" Or lbTel7.Text = "101" Then
            woord1.Text = ""
        ElseIf lbTel4.Text = "111" Or lbTel5.Text = "111" Or lbTel6.Text = "111" Or lbTel7.Text = "111" Then
            woord2.Text = ""
        ElseIf lbTel4.Text = "121" Or lbTel5.Text = "121" Or lbTel6.Text = "121" Or lbTel7.Text = "121" Then
            woord3.Text = ""
        ElseIf lbTel4.Text = "131" Or lbTel5.Text = "131" Or lbTel6.Text = "131" Or lbTel7.Text = "131" Then
            woord4.Text = ""
        ElseIf lbTel4.Text = "141" Or lbTel5.Text = "141" Or lbTel6.Text = "141" Or lbTel7.Text = "141" Then
            woord5.Text = ""
        ElseIf lbTel4.Text = "151" Or lbTel5.Text = "151" Or lbTel6.Text = "151" Or lbTel7.Text = "151" Then
            woord6.Text = ""
        ElseIf lbTel4.Text = "161" Or lbTel5.Text = "161" Or lbTel6.Text = "161" Or lbTel7.Text = "161" Then
            woord7.Text = ""
        ElseIf lbTel4.Text = "171" Or lbTel5.Text = "171" Or lbTel6.Text = "171" Or lbTel7.Text = "171" Then
            woord8.Text = ""
        ElseIf lbTel4.Text = "181" Or lbTel5.Text = "181" Or lbTel6.Text = "181" Or lbTel7.Text = "181" Then
            woord9.Text = ""
        ElseIf lbTel4.Text = "191" Or lbTel5.Text = "191" Or lbTel6.Text = "191" Or lbTel7.Text = "191" Then
            woord10.Text = ""

        ElseIf lbTel8.Text = "1" Or lbTel9.Text = "1" Then
            woord1.Text = ""
        ElseIf lbTel8.Text = "11" Or lbTel9.Text = "11" Then
            woord2.Text = ""
        ElseIf lbTel8.Text = "21" Or lbTel9.Text = "21" Then
            woord3.Text = ""
        ElseIf lbTel8.Text = "31" Or lbTel9.Text = "31" Then
            woord4.Text = ""
        ElseIf lbTel8.Text = "41" Or lbTel9.Text = "41" Then
            woord5.Text = ""
        ElseIf lbTel8.Text = "51" Or lbTel9.Text = "51" Then
            woord6.Text = ""
        ElseIf lbTel8.Text = "61" Or lbTel9.Text = "61" Then
            woord7.Text = ""
        ElseIf lbTel8.Text = "71" Or lbTel9.Text = "71" Then
            woord8.Text = ""
        ElseIf lbTel8.Text = "81" Or lbTel9.Text = "81" Then
            woord9.Text = ""
        ElseIf lbTel8.Text = "91" Or lbTel9.Text = "91" Then
            woord10.Text = ""

        ElseIf lbTel8.Text = "101" Or lbTel9.Text = "101" Then
            woord1.Text = ""
        ElseIf lbTel8.Text = "111" Or lbTel9.Text = "111" Then
            woord2.Text = ""
        ElseIf lbTel8.Text = "121" Or lbTel9.Text = "121" Then
            woord3.Text = ""
        ElseIf lbTel8.Text = "131" Or lbTel9.Text = "131" Then
            woord4.Text = ""
        ElseIf lbTel8.Text = "141" Or lbTel9.Text = "141" Then
            woord5.Text = ""
        ElseIf lbTel8.Text = "151" Or lbTel9.Text = "151" Then
            woord6.Text = ""
        ElseIf lbTel8.Text = "161" Or lbTel9.Text = "161" Then
            woord7.Text = ""
        ElseIf lbTel8.Text = "171" Or lbTel9.Text = "171" Then
            woord8.Text = ""
        ElseIf lbTel8.Text = "181" Or lbTel9.Text = "181" Then
            woord9.Text = ""
        ElseIf lbTel8.Text = "191" Or lbTel9.Text = "191" Then
            woord10.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Each woord box click only sets Timer80.Enabled, the same as the nine handlers below it.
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
    ''' Opens the author panels only while naampanel or Panel1 is showing. Otherwise the click does
    ''' nothing.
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
    ''' Both branches hide the same three controls. lbTel1.Text is compared as a string, so "1+"
    ''' (set by btSluit) sorts at or after "1" and takes the first branch. Text that sorts before
    ''' "1" and is not "0" leaves the panels open.
    ''' </summary>
    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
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
        ' Accepts the entry only when tbNaam is non-empty and tbFam is non-empty, and tbNaam is
        ' not one of the listed words. The list check is an exact, case-sensitive match, so "GEK"
        ' or "gek " passes while "gek" and "Gek" do not. Because plain And evaluates every
        ' comparison, the order of the list does not matter.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel1.Visible = False
            ' lbTel1 becomes "1+" and lbTel2 to lbTel9 become "0", which starts the counter labels
            ' that btWissen reads from a known state.
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbTel5.Text = "0"
            lbTel6.Text = "0"
            lbTel7.Text = "0"
            lbTel8.Text = "0"
            lbTel9.Text = "0"
            ' The greeting is the first name with " !" appended, so a name X shows as "X !".
            lbEv2.Text = tbNaam.Text + " !"
        Else
            ' On rejection the panels stay open and Raad is shown with btOK, which btOK_Click_1
            ' hides again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub
    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to tbFam only when a first name was typed. With an empty tbNaam, focus stays
        ' where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' Navigates to whatever address tbCyrono holds. auteur2 does exactly the same.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    Private Sub auteur2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles auteur2.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Hides the web panel and its own button and sets Timer80.Enabled. Cyrono is not called here.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' btAan/btUit and aan/uit are swapped as two pairs so that exactly one of each pair is
    ''' visible. Focus returns to tbx so typing continues there.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        tbx.Focus()
        Timer80.Enabled = True
    End Sub
    ''' <summary>
    ''' Reverses btAan_Click, again returning focus to tbx.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        tbx.Focus()
        Timer80.Enabled = True
    End Sub
    ''' <summary>
    ''' Starts whatever process the ProcessRapport component is configured with. Nothing else on the
    ''' form changes.
    ''' </summary>
    Private Sub btRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRapport.Click
        ProcessRapport.Start()
    End Sub
    Private Sub btUitleg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub
    ''' <summary>
    ''' Closes both panels that btUitleg opened and sets Timer80.Enabled.
    ''' </summary>
    Private Sub btgesloten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub

End Class

''' <summary>
''' Module fields live for the whole program run, so the tallies carry over between exercises until
''' some caller resets them.
''' </summary>
Module SomModule

    Public Goed As Short
    Public Fout As Short
    Public Totaal As Short
    Public op As Short
    Public Datum As DateTime
    Public ThisMoment As DateTime

    ''' <summary>
    ''' Now is read twice, so ThisMoment and Datum can differ by the time between the two reads. The
    ''' returned value is Datum.
    ''' </summary>
    Public Function DatumScore() As DateTime
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function
    ''' <summary>
    ''' Adds one to the shared Goed tally and returns the new value. Goed and Fout are Short, so
    ''' they overflow past 32767.
    ''' </summary>
    Public Function GoedScore() As Short
        Goed = Goed + 1
        Return Goed
    End Function
    Public Function FoutScore() As Short
        Fout = Fout + 1
        Return Fout
    End Function
    ''' <summary>
    ''' Copies only Goed into Totaal. Fout is not counted here, unlike OpScore.
    ''' </summary>
    Public Function TotaalScore() As Short
        Totaal = Goed
        Return Totaal
    End Function
    ''' <summary>
    ''' Total answered is correct plus wrong, for example Goed 7 and Fout 3 give 10. The result is
    ''' stored in op as well as returned.
    ''' </summary>
    Public Function OpScore() As Short
        op = Goed + Fout
        Return op
    End Function



    'databank
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)
        ' A new connection to a fixed database file is opened on each call, and the Using block
        ' disposes of it even if the insert throws. Open or insert errors are not caught here, so
        ' they reach the caller.
        Using cn As New SqlCeConnection("Data Source=" & "C:\Cyrono-cd\Databanken\taalpunten.sdf" & ";Persist Security Info=False;")
            cn.Open()
            ' Inside this Sub the parameters goed and fout hide the module fields Goed and Fout,
            ' because Visual Basic names are case-insensitive. The values written are therefore
            ' the arguments passed in, not the module tallies.
            Dim cmd As New SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", cn)

            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            ' The stored date is taken at insert time and is not the value last set by DatumScore.
            cmd.Parameters.AddWithValue("@datum", Date.Now)
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)

            ' Writes exactly one row per call. Calling it twice for the same test stores two rows.
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Module
