' Keeps module-wide score counters for an exercise session and writes one finished result as a row
' to a local SQL Server Compact database. GoedScore and FoutScore each add one to a shared
' counter. TotaalScore and OpScore are computed from those counters, so they reflect only the
' increments made before they are called.
Imports System.Data.SqlServerCe

Module Module_1
    Public Goed As Int16
    Public Fout As Int16
    Public Totaal As Int16
    Public op As Int16
    Public Chrono As Int16
    Public Datum As DateTime
    Public ThisMoment As Date
    ''' <summary>
    ''' Sets both ThisMoment and Datum to the current time and returns Datum. resultaat_invoegen
    ''' takes its own DateTime.Now, so the stored date does not come from this value.
    ''' </summary>
    Public Function DatumScore() As Date
        ThisMoment = Now()
        Datum = Now()
        Return Datum
    End Function
    Public Function GoedScore() As Int16
        Goed = Goed + 1
        Return Goed
    End Function

    Public Function FoutScore() As Int16
        Fout = Fout + 1
        Return Fout
    End Function
    ''' <summary>
    ''' Totaal is just a copy of Goed; wrong answers do not lower it.
    ''' </summary>
    Public Function TotaalScore() As Int16
        Totaal = Goed
        Return Totaal
    End Function
    ''' <summary>
    ''' Counts every answer given, right or wrong. For example, Goed 7 and Fout 3 gives op 10.
    ''' </summary>
    Public Function OpScore() As Int16
        op = Goed + Fout
        Return op
    End Function
    ''' <summary>
    ''' Each call opens the connection, inserts exactly one row and lets the Using block close it
    ''' even when ExecuteNonQuery throws. The goed and fout values come from the arguments, not from
    ''' the shared counters.
    ''' </summary>
    Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
        'aanvulling van bestaande tabel in een sql-server compact database
        Using conn As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            conn.Open()

            Dim cmd As New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", conn)

            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            cmd.Parameters.AddWithValue("@datum", DateTime.Now)
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)
            cmd.Parameters.AddWithValue("@tijd", Tijd)
            cmd.Parameters.AddWithValue("@tempo", tempo)

            cmd.ExecuteNonQuery()
        End Using

    End Sub

End Module
