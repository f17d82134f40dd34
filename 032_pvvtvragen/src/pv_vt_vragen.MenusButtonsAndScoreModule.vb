' Handles the clicks of the pv_vt_vragen form's buttons and menu items, and keeps score counters
' and saves results through a shared module. The labels lbTel1 to lbTel4 act as mode state: mn1 to
' mn4 and btSluit put "1+" in one label and "0" in the others, and btWissen reads lbTel2 to lbTel4
' to pick which answer box to clear. Many handlers set Timer80.Enabled to True, so clearing a box
' or closing a panel also enables that timer. Most other handlers come in show/hide pairs for
' panels. Module_1 keeps correct and wrong counts in public fields, and resultaat_invoegen writes
' one result row using the values its caller passes in.
Imports System.Media
Imports System.Data.SqlServerCe

Partial Public Class pv_vt_vragen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears one answer box, chosen from the counter labels. lbTel4 is checked first, so when it
    ''' matches, lbTel2 and lbTel3 are ignored. Only when no lbTel4 branch matches do lbTel2 or
    ''' lbTel3 choose among five fields. When a label holds "0" or "1+", as the menu handlers set
    ''' them, no branch matches for that label.
    ''' </summary>
    Private Sub btWissen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWissen.Click
        Timer80.Enabled = True
        ' Values 1 to 10 map to tb1 to tb10. Values "11-" and 12 to 20 reuse the same ten boxes,
        ' so "14" clears tb4, just as "4" does.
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
            '11-20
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
        ElseIf lbTel2.Text = "1" Or lbTel3.Text = "1" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "2" Or lbTel3.Text = "2" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "3" Or lbTel3.Text = "3" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "4" Or lbTel3.Text = "4" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "5" Or lbTel3.Text = "5" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "6-" Or lbTel3.Text = "6-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "7" Or lbTel3.Text = "7" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "8" Or lbTel3.Text = "8" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "9" Or lbTel3.Text = "9" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "10" Or lbTel3.Text = "10" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "11-" Or lbTel3.Text = "11-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "12" Or lbTel3.Text = "12" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "13" Or lbTel3.Text = "13" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "14" Or lbTel3.Text = "14" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "15" Or lbTel3.Text = "15" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "16-" Or lbTel3.Text = "16-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "17" Or lbTel3.Text = "17" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "18" Or lbTel3.Text = "18" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "19" Or lbTel3.Text = "19" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "20" Or lbTel3.Text = "20" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "21-" Or lbTel3.Text = "21-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "22" Or lbTel3.Text = "22" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "23" Or lbTel3.Text = "23" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "24" Or lbTel3.Text = "24" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "25" Or lbTel3.Text = "25" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "26-" Or lbTel3.Text = "26-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "27" Or lbTel3.Text = "27" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "28" Or lbTel3.Text = "28" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "29" Or lbTel3.Text = "29" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "30" Or lbTel3.Text = "30" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "31-" Or lbTel3.Text = "31-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "32" Or lbTel3.Text = "32" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "33" Or lbTel3.Text = "33" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "34" Or lbTel3.Text = "34" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "35" Or lbTel3.Text = "35" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "36-" Or lbTel3.Text = "36-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "37" Or lbTel3.Text = "37" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "38" Or lbTel3.Text = "38" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "39" Or lbTel3.Text = "39" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "40" Or lbTel3.Text = "40" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "41-" Or lbTel3.Text = "41-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "42" Or lbTel3.Text = "42" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "43" Or lbTel3.Text = "43" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "44" Or lbTel3.Text = "44" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "45" Or lbTel3.Text = "45" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "46-" Or lbTel3.Text = "46-" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "47" Or lbTel3.Text = "47" Then
            uitgang1a.Text = ""
        ElseIf lbTel2.Text = "48" Or lbTel3.Text = "48" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "49" Or lbTel3.Text = "49" Then
            uitgang2a.Text = ""
        ElseIf lbTel2.Text = "50" Or lbTel3.Text = "50" Then
            pv1a.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Opens the close button, the info panel and the author panel only while naampanel or Panel1
    ''' is visible. Otherwise the click does nothing.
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
    ''' Both branches hide the same three controls. The test is a string comparison, so "1+" passes
    ''' the first branch because it sorts after "1", and "0" passes the second. Text that sorts
    ''' below "1" and is not "0", such as an empty label, leaves the panels open.
    ''' </summary>
    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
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

    ''' <summary>
    ''' Accepts the entry only if tbNaam is not empty, is not one of a fixed list of rejected words
    ''' and tbFam is not empty. Lowercase and capitalised forms are listed separately, so each
    ''' spelling is its own exact check. All the conditions use And, so every comparison is
    ''' evaluated.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" _
            And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" _
            And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" _
            And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" _
            And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" _
            And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" _
            And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" _
            And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" _
            And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" _
            And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" _
            And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" _
            And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" _
            And tbFam.Text <> "" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel0.Visible = False
            ' On acceptance, the form enters the same state that mn1 sets, with lbTel1 at "1+". It
            ' then greets the user in lbEv2 with the name followed by " !".
            infopanel.Location = New Point(213, 81)
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbEv2.Text = tbNaam.Text & " !"

        Else
            ' On rejection, shows the hint Raad and its OK button. btOK_Click hides them again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the family-name box only when a first name was given. That way a missing
        ' family name is the next thing the user fills in.
        If tbNaam.Text <> "" Then
            tbFam.Focus()

        End If

    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The address is the text of tbCyrono, so the page opened by both this item and auteur2
        ' is set there.
        Cyrono.Navigate(tbCyrono.Text)
        ' btCyronoStop_Click hides both of these controls again and enables Timer80.
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Does the same as mnWebstek_Click, so both entry points open the same page.
    ''' </summary>
    Private Sub auteur2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles auteur2.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan and btUit form a toggle: each click hides itself and shows the other button. The
    ''' labels uit and aan are switched in the same way, so they show the current state.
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
    ''' Opens the explanation panel together with the author panel. btgesloten_Click closes both.
    ''' </summary>
    Private Sub btUitleg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUitleg.Click
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btgesloten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' Starts the process set up on the ProcessRapport component. The call returns without
        ' waiting for that process.
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' mn1 to mn4 each make one of lbTel1 to lbTel4 the active counter, set to "1+", and reset the
    ''' others to "0". btWissen and btSluiten read these labels.
    ''' </summary>
    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
    End Sub

    ''' <summary>
    ''' The End statement stops the whole application at once. The form's closing events do not run.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub
End Class

''' <summary>
''' Holds the score state shared across the program. The counters start at 0 and nothing shown here
''' resets them.
''' </summary>
Module Module_1
    'punten
    Public Goed As Short
    ''' <summary>
    ''' Goed and Fout are Short, so an increment past 32767 raises an OverflowException.
    ''' </summary>
    Public Fout As Short
    Public Totaal As Short
    Public op As Short
    'datum invoeren
    Public Function DatumScore() As Date
        ' Now is read twice, so ThisMoment and Datum can differ slightly. The function returns
        ' Datum.
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function
    ' hoeveelheid goede antwoorden
    Public Function GoedScore() As Short
        ' Returns the count after the increment. The first call returns 1.
        Goed += 1
        Return Goed
    End Function
    'hoeveelheid verkeerde; fouten-score
    Public Function FoutScore() As Short
        Fout += 1
        Return Fout
    End Function
    ''' <summary>
    ''' Copies the correct count into Totaal. After seven GoedScore calls and three FoutScore calls,
    ''' this returns 7.
    ''' </summary>
    Public Function TotaalScore() As Short
        Totaal = Goed
        Return Totaal
    End Function
    ''' <summary>
    ''' Gives the number of answered questions. Following the same example, OpScore returns 7 + 3 =
    ''' 10.
    ''' </summary>
    Public Function OpScore() As Short
        op = Goed + Fout
        Return op
    End Function
    Public ThisMoment As DateTime
    Public Datum As DateTime
    ''' <summary>
    ''' Inserts one row into the Resultaten table. The parameters goed and fout hide the module
    ''' fields Goed and Fout inside this sub, because Visual Basic names ignore case. The counts
    ''' therefore come only from the caller.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, _
                           ByVal achternaam As String, _
                           ByVal voornaam As String, _
                           ByVal goed As Integer, _
                           ByVal fout As Integer, _
                           ByVal voldoende As String)
        ' The database file path is fixed here. The Using blocks dispose the command and the
        ' connection even when the insert throws, and the exception still reaches the caller.
        Using cn = New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")
            cn.Open()
            Using cmdInsert = New _
            SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", cn)
            ' The parameters are bound by name, so adding them in a different order from the
            ' VALUES list has no effect.
            cmdInsert.Parameters.AddWithValue("@proef", proef)
            cmdInsert.Parameters.AddWithValue("@goed", goed)
            cmdInsert.Parameters.AddWithValue("@fout", fout)
            ' The stored date is taken at insert time, not from the Datum field that DatumScore
            ' sets.
            cmdInsert.Parameters.AddWithValue("@datum", DateTime.Now)
            cmdInsert.Parameters.AddWithValue("@achternaam", achternaam)
            cmdInsert.Parameters.AddWithValue("@voornaam", voornaam)
            cmdInsert.Parameters.AddWithValue("@voldoende", voldoende)
            cmdInsert.ExecuteNonQuery()
            End Using

        End Using
    End Sub
End Module
