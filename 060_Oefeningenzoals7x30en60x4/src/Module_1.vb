' Keeps shared score counters for the exercise forms and saves a finished result. Each helper
' either increments a counter or derives a value from the counters, then returns the new value.
' resultaat_invoegen opens its own connection to a SQL Server Compact database and inserts one row
' into Resultaten.
Imports System.Data.SqlServerCe
Module Module_1
    Public Goed As Int16
    Public Fout As Int16
    Public Totaal As Int16 'aantal oefeningen, niet de som van goed en fout !!!!
    Public op As Int16
    Public Chrono As Int16
    Public Datum As Date
    Public ThisMoment As Date
    Public Function DatumScore() As Date
        ' ThisMoment and Datum both take the current time, and Datum is returned.
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function
    Public Function GoedScore() As Int16
        ' Goed is an Int16, so incrementing it past 32767 raises an overflow exception; Fout below
        ' behaves the same way.
        Goed = Goed + 1
        Return Goed

    End Function
    Public Function FoutScore() As Int16
        Fout = Fout + 1
        Return Fout
    End Function
    Public Function TotaalScore() As Int16
        ' Totaal takes only the correct count and leaves Fout out.
        Totaal = Goed
        Return Totaal

    End Function
    Public Function OpScore() As Int16
        ' Counts attempts, for example Goed 7 and Fout 2 give op 9.
        op = Goed + Fout
        Return op
    End Function


    ''' <summary>
    ''' Function om een rij in de tabel resultaten in te voeren
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
        ' The Using block closes the connection whether the insert succeeds or throws.
        Using conn As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            conn.Open()
            ' Each value is bound through a named parameter rather than pasted into the SQL text.
            Dim cmd As New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", conn)
            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            ' The stored time is read from the clock at insert time, not taken from the module's
            ' Datum.
            cmd.Parameters.AddWithValue("@datum", Date.Now)
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)
            cmd.Parameters.AddWithValue("@tijd", Tijd)
            cmd.Parameters.AddWithValue("@tempo", tempo)
            cmd.ExecuteNonQuery()
        End Using
    End Sub


End Module
