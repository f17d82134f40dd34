' Keeps module-wide score counters and timestamps for the running exercise, and stores one
' finished result as a row in a SQL Server Compact database. The counters start at zero, like any
' module field. GoedScore and FoutScore each add one and return the new count. TotaalScore and
' OpScore only read those counts, so they reflect however many increments have happened so far.
' resultaat_invoegen works apart from these fields and receives every value it stores as a
' parameter.
Imports System.Data.SqlServerCe

Module Module_1
    Public Goed As Short
    Public Fout As Short
    Public Totaal As Short
    Public op As Short
    Public Chrono As Short
    Public Datum As Date
    Public ThisMoment As Date
    Public Function DatumScore() As _
         System.DateTime
        ' Each Now call reads the clock on its own, so ThisMoment and Datum can differ by a few
        ' ticks; only Datum is returned.
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function

    Public Function GoedScore() As Short
        Goed = Goed + 1S
        Return Goed
    End Function

    Public Function FoutScore() As Short
        Fout = Fout + 1S
        Return Fout
    End Function

    Public Function TotaalScore() As Short
        ' Totaal mirrors the correct count only; wrong answers are not subtracted. Example: Goed
        ' 7, Fout 3 gives 7.
        Totaal = Goed
        Return Totaal
    End Function
    Function OpScore() As Short
        ' Counts attempts: with Goed 7 and Fout 3 this gives 10.
        op = Goed + Fout
        Return op
    End Function

    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal aantalGoed As Integer, ByVal aantalFout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
        ' The Using block opens a fresh connection for each call and closes it at End Using, even
        ' if the insert throws.
        Using verbinding As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            verbinding.Open()
            ' The parameters are bound by name, so the AddWithValue calls below need not follow
            ' the column order.
            Dim opdracht As New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", verbinding)
            opdracht.Parameters.AddWithValue("@proef", proef)
            opdracht.Parameters.AddWithValue("@goed", aantalGoed)
            opdracht.Parameters.AddWithValue("@fout", aantalFout)
            ' The stored date is the moment of insertion, not the Datum field set by DatumScore.
            opdracht.Parameters.AddWithValue("@datum", DateTime.Now)
            opdracht.Parameters.AddWithValue("@achternaam", achternaam)
            opdracht.Parameters.AddWithValue("@voornaam", voornaam)
            opdracht.Parameters.AddWithValue("@voldoende", voldoende)
            opdracht.Parameters.AddWithValue("@tijd", Tijd)
            opdracht.Parameters.AddWithValue("@tempo", tempo)
            opdracht.ExecuteNonQuery()
        End Using
    End Sub
End Module
