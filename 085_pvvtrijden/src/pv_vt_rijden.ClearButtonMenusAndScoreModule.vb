' Handles the form's buttons and menu entries, and provides a module with shared score counters
' and a routine that writes one result row to a local SQL Server Compact database. The counter
' labels lbTel1 to lbTel4 hold the form's state as text: the mn1 to mn4 menu entries and an
' accepted name put "1+" in one of them and "0" in the others, and the clear button reads them to
' decide which answer box to empty. Most handlers also turn Timer80 on again. The name check, the
' author and explanation panels and the web panel each have a show handler and a matching close
' handler.
Imports System.Data.SqlServerCe


Partial Public Class pv_vt_rijden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the answer box picked by the counter labels. lbTel4 is checked first, and lbTel2 or
    ''' lbTel3 only if no lbTel4 value matched. Each test is an exact string match, so "11-" matches
    ''' only with its trailing dash. For example, lbTel4 = "13" empties tb3, and lbTel4 = "0" with
    ''' lbTel2 = "7" empties uitgang1a. The "1+" value set by the menus matches no branch, so
    ''' nothing is cleared.
    ''' </summary>
    Private Sub btWissen_Click(sender As Object, e As EventArgs) Handles btWissen.Click
        ' Turns Timer80 back on before any branch runs, so the timer restarts even when no box is
        ' cleared.
        Timer80.Enabled = True
        If (lbTel4.Text = "1") Then
            tb1.Text = ""
        ElseIf (lbTel4.Text = "2") Then
            tb2.Text = ""
        ElseIf (lbTel4.Text = "3") Then
            tb3.Text = ""
        ElseIf (lbTel4.Text = "4") Then
            tb4.Text = ""
        ElseIf (lbTel4.Text = "5") Then
            tb5.Text = ""
        ElseIf (lbTel4.Text = "6") Then
            tb6.Text = ""
        ElseIf (lbTel4.Text = "7") Then
            tb7.Text = ""
        ElseIf (lbTel4.Text = "8") Then
            tb8.Text = ""
        ElseIf (lbTel4.Text = "9") Then
            tb9.Text = ""
        ElseIf (lbTel4.Text = "10") Then
            tb10.Text = ""
        ElseIf (lbTel4.Text = "11-") Then
            tb1.Text = ""
        ElseIf (lbTel4.Text = "12") Then
            tb2.Text = ""
        ElseIf (lbTel4.Text = "13") Then
            tb3.Text = ""
        ElseIf (lbTel4.Text = "14") Then
            tb4.Text = ""
        ElseIf (lbTel4.Text = "15") Then
            tb5.Text = ""
        ElseIf (lbTel4.Text = "16") Then
            tb6.Text = ""
        ElseIf (lbTel4.Text = "17") Then
            tb7.Text = ""
        ElseIf (lbTel4.Text = "18") Then
            tb8.Text = ""
        ElseIf (lbTel4.Text = "19") Then
            tb9.Text = ""
        ElseIf (lbTel4.Text = "20") Then
            tb10.Text = ""
        ElseIf (lbTel2.Text = "1" Or lbTel3.Text = "1") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "2" Or lbTel3.Text = "2") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "3" Or lbTel3.Text = "3") Then
            stam2a.Text = ""
        ElseIf (lbTel2.Text = "4" Or lbTel3.Text = "4") Then
            uitgang2a.Text = ""
        ElseIf (lbTel2.Text = "5" Or lbTel3.Text = "5") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "6-" Or lbTel3.Text = "6-") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "7" Or lbTel3.Text = "7") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "8" Or lbTel3.Text = "8") Then
            stam2a.Text = ""
        ElseIf (lbTel2.Text = "9" Or lbTel3.Text = "9") Then
            uitgang2a.Text = ""
        ElseIf (lbTel2.Text = "10" Or lbTel3.Text = "10") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "11-" Or lbTel3.Text = "11-") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "12" Or lbTel3.Text = "12") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "13" Or lbTel3.Text = "13") Then
            stam2a.Text = ""
        ElseIf (lbTel2.Text = "14" Or lbTel3.Text = "14") Then
            uitgang2a.Text = ""
        ElseIf (lbTel2.Text = "15" Or lbTel3.Text = "15") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "16-" Or lbTel3.Text = "16-") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "17" Or lbTel3.Text = "17") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "18" Or lbTel3.Text = "18") Then
            stam2a.Text = ""
        ElseIf (lbTel2.Text = "19" Or lbTel3.Text = "19") Then
            uitgang2a.Text = ""
        ElseIf (lbTel2.Text = "20" Or lbTel3.Text = "20") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "21-" Or lbTel3.Text = "21-") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "22" Or lbTel3.Text = "22") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "23" Or lbTel3.Text = "23") Then
            stam2a.Text = ""
        ElseIf (lbTel2.Text = "24" Or lbTel3.Text = "24") Then
            uitgang2a.Text = ""
        ElseIf (lbTel2.Text = "25" Or lbTel3.Text = "25") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "26-" Or lbTel3.Text = "26-") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "27" Or lbTel3.Text = "27") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "28" Or lbTel3.Text = "28") Then
            stam2a.Text = ""
        ElseIf (lbTel2.Text = "29" Or lbTel3.Text = "29") Then
            uitgang2a.Text = ""
        ElseIf (lbTel2.Text = "30" Or lbTel3.Text = "30") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "31-" Or lbTel3.Text = "31-") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "32" Or lbTel3.Text = "32") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "33" Or lbTel3.Text = "33") Then
            stam2a.Text = ""
        ElseIf (lbTel2.Text = "34" Or lbTel3.Text = "34") Then
            uitgang2a.Text = ""
        ElseIf (lbTel2.Text = "35" Or lbTel3.Text = "35") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "36-" Or lbTel3.Text = "36-") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "37" Or lbTel3.Text = "37") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "38" Or lbTel3.Text = "38") Then
            stam2a.Text = ""
        ElseIf (lbTel2.Text = "39" Or lbTel3.Text = "39") Then
            uitgang2a.Text = ""
        ElseIf (lbTel2.Text = "40" Or lbTel3.Text = "40") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "41-" Or lbTel3.Text = "41-") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "42" Or lbTel3.Text = "42") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "43" Or lbTel3.Text = "43") Then
            stam2a.Text = ""
        ElseIf (lbTel2.Text = "44" Or lbTel3.Text = "44") Then
            uitgang2a.Text = ""
        ElseIf (lbTel2.Text = "45" Or lbTel3.Text = "45") Then
            pv1a.Text = ""
        ElseIf (lbTel2.Text = "46-" Or lbTel3.Text = "46-") Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "47" Or lbTel3.Text = "47") Then
            uitgang1a.Text = ""
        ElseIf (lbTel2.Text = "48" Or lbTel3.Text = "48") Then
            stam2a.Text = ""
        ElseIf (lbTel2.Text = "49" Or lbTel3.Text = "49") Then
            uitgang2a.Text = ""
        ElseIf (lbTel2.Text = "50" Or lbTel3.Text = "50") Then
            pv1a.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Shows the author view only while the name panel or Panel1 is visible. If neither is visible,
    ''' the click does nothing.
    ''' </summary>
    Private Sub mnAuteur_Click(sender As Object, e As EventArgs) Handles mnAuteur.Click
        If (naampanel.Visible = True) Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        ElseIf (Panel1.Visible = True) Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Hides the author view again. The comparison "&gt;=" is a string comparison, so "1+" counts
    ''' as at least "1". Both branches hide the same three controls. A label value such as "" fails
    ''' both tests and leaves the panels shown.
    ''' </summary>
    Private Sub btSluiten_Click(sender As Object, e As EventArgs) Handles btSluiten.Click
        Timer80.Enabled = True
        If (lbTel1.Text >= "1") Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        ElseIf (lbTel1.Text = "0") Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Accepts the entered name only if the first name is not empty, is not in the fixed list of
    ''' rejected words, and the family name is not empty. All the conditions are joined with And, so
    ''' every comparison is evaluated. Matching is case-sensitive, so only the spellings listed are
    ''' rejected.
    ''' </summary>
    Private Sub btSluit_Click(sender As Object, e As EventArgs) Handles btSluit.Click
        If (tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" And tbFam.Text <> "") Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel0.Visible = False
            ' After the name panel closes, the info panel moves into the freed space at a fixed
            ' position.
            infopanel.Location = New Point(213, 81)
            ' Puts the counters into the same state as the mn1 menu entry, so lbTel1 is the active
            ' counter.
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            ' Greets the user by putting the first name followed by " !" in lbEv2.
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' If the name is rejected, shows the hint (Raad) and its OK button. btOK_Click hides
            ' them again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click(sender As Object, e As EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Moves the focus on to the family name only when a first name was typed, so an empty
        ' first name keeps the focus where it is.
        If (tbNaam.Text <> "") Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(sender As Object, e As EventArgs) Handles mnWebstek.Click
        ' The address comes from the tbCyrono text box, so changing that text changes the page
        ' opened by both website entries.
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Closes the web panel opened by either website entry and turns Timer80 back on.
    ''' </summary>
    Private Sub btCyronoStop_Click(sender As Object, e As EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
        Timer80.Enabled = True
    End Sub

    Private Sub webstek_Click(sender As Object, e As EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' btAan and btUit act as a toggle: each hides itself and shows the other, and switches the
    ''' matching pair of uit and aan controls.
    ''' </summary>
    Private Sub btAan_Click(sender As Object, e As EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
        Timer80.Enabled = True
    End Sub

    Private Sub btUit_Click(sender As Object, e As EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
        Timer80.Enabled = True
    End Sub

    Private Sub btUitleg_Click(sender As Object, e As EventArgs) Handles btUitleg.Click
        uitleg.Visible = True
        auteurspanel.Visible = True
    End Sub


    ''' <summary>
    ''' Undoes btUitleg_Click by hiding the explanation and author panels, and turns the timer back
    ''' on.
    ''' </summary>
    Private Sub btgesloten_Click(sender As Object, e As EventArgs) Handles btgesloten.Click
        uitleg.Visible = False
        Timer80.Enabled = True
        auteurspanel.Visible = False
    End Sub

    Private Sub mnRapport_Click(sender As Object, e As EventArgs) Handles mnRapport.Click
        ' Starts the process set up in the ProcessRapport component. Any failure to start it comes
        ' up through this click handler.
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' mn1 to mn4 each mark one counter label as active with "1+" and reset the other three to "0".
    ''' </summary>
    Private Sub mn1_Click(sender As Object, e As EventArgs) Handles mn1.Click
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn2_Click(sender As Object, e As EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn3_Click(sender As Object, e As EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
    End Sub

    Private Sub mn4_Click(sender As Object, e As EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub mnStop_Click(sender As Object, e As EventArgs) Handles mnStop.Click
        End
    End Sub

    Private Sub btStop_Click(sender As Object, e As EventArgs) Handles btStop.Click
        End
    End Sub

End Class

''' <summary>
''' Shared score state, used by code that calls these functions. The counters are never reset here,
''' so they keep growing for as long as the process runs.
''' </summary>
Module Module_1
    ''' <summary>
    ''' Goed and Fout are Int16, so each holds at most 32767.
    ''' </summary>
    Public Goed As Int16
    Public Fout As Int16
    Public Totaal As Int16
    Public op As Int16


    ''' <summary>
    ''' Both date fields are set only by DatumScore.
    ''' </summary>
    Public Datum As Date
    Public ThisMoment As Date

    ''' <summary>
    ''' Sets ThisMoment and Datum from two separate calls to Now, so the two values can differ by a
    ''' tiny amount. Only Datum is returned.
    ''' </summary>
    Public Function DatumScore() As Date
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function

    ''' <summary>
    ''' Adds one correct answer and returns the new count. For example, three calls starting from 0
    ''' return 1, 2 and then 3.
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
    ''' The total is simply a copy of Goed, so it counts correct answers only and not wrong ones.
    ''' </summary>
    Public Function TotaalScore() As Int16
        Totaal = Goed
        Return Totaal
    End Function
    ''' <summary>
    ''' Gives the number of answered items. For example, Goed = 7 and Fout = 3 gives op = 10.
    ''' </summary>
    Public Function OpScore() As Int16
        op = Goed + Fout
        Return op
    End Function
    ''' <summary>
    ''' Inserts one row into Resultaten. Because Visual Basic names are case-insensitive, the
    ''' parameters goed and fout hide the module fields Goed and Fout inside this method, so the
    ''' values passed in are stored and not the counters.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)
        ' The Using block closes the connection even if Open or ExecuteNonQuery throws. Such
        ' exceptions are not caught here and reach the caller.
        Using conn As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")
            conn.Open()
            Dim cmd As New SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", conn)
            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            ' The stored date is taken at insert time and is separate from the module's Datum
            ' field.
            cmd.Parameters.AddWithValue("@datum", Date.Now)
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)
            cmd.ExecuteNonQuery()

        End Using
    End Sub

End Module
