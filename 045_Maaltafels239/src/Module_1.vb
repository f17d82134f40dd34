' Keeps a quiz's running score in module-wide counters and saves a finished result as one row in a
' local SQL Server Compact database. Callers raise Goed or Fout once per answer, then read derived
' values: TotaalScore copies Goed and OpScore adds both. resultaat_invoegen gets all its values as
' arguments and does not read the counters.
Imports System.Data.SqlServerCe

Module Module_1

    ''' <summary>
    ''' These counters persist across calls because nothing here resets them.
    ''' </summary>
    Public Goed As Int16
    Public Fout As Int16
    Public Totaal As Int16
    Public op As Int16
    Public Chrono As Int16


    Public Datum As DateTime
    Public ThisMoment As DateTime

    Function DatumScore() As DateTime
        ThisMoment = Now()
        Datum = Now()
        Return Datum
    End Function
    Function GoedScore() As Int16
        Goed = Goed + 1
        Return Goed
    End Function
    Function FoutScore() As Int16
        Fout = Fout + 1
        Return Fout
    End Function
    Function TotaalScore() As Int16
        Totaal = Goed
        Return Totaal
    End Function
    Function OpScore() As Int16
        ' After 7 right and 3 wrong answers, op becomes 10.
        op = Goed + Fout
        Return op
    End Function
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
        ' The Using block closes the connection even when the insert throws.
        Using verbindingsobject As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            verbindingsobject.Open()
            Dim SQLinsert As New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", verbindingsobject)
            SQLinsert.Parameters.AddWithValue("@proef", proef)
            SQLinsert.Parameters.AddWithValue("@goed", goed)
            SQLinsert.Parameters.AddWithValue("@fout", fout)
            ' The stored date is read from the clock at insert time, not from Datum.
            SQLinsert.Parameters.AddWithValue("@datum", Date.Now)
            SQLinsert.Parameters.AddWithValue("@achternaam", achternaam)
            SQLinsert.Parameters.AddWithValue("@voornaam", voornaam)
            SQLinsert.Parameters.AddWithValue("@voldoende", voldoende)
            SQLinsert.Parameters.AddWithValue("@tijd", Tijd)
            SQLinsert.Parameters.AddWithValue("@tempo", tempo)
            SQLinsert.ExecuteNonQuery()
        End Using
    End Sub
End Module
