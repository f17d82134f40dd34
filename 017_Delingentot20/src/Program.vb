' Holds public score counters and writes one finished test result to a local SQL Server Compact
' database. Goed and Fout only grow, through GoedScore and FoutScore. TotaalScore and OpScore
' recompute their values from those two counters on every call, so they must be called after the
' increments to report current totals.
Imports System.Data.SqlServerCe
Module Module_1
    Public Goed, Fout, Totaal, op, Chrono As Int16
    Public Datum, ThisMoment As Date
    Public Function DatumScore() As Date
        ThisMoment = Now
        Datum = Now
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

    Public Function TotaalScore() As Int16
        Totaal = Goed
        Return Totaal
    End Function

    ''' <summary>
    ''' Example: after seven GoedScore and three FoutScore calls, OpScore returns 10 and TotaalScore
    ''' returns 7.
    ''' </summary>
    Public Function OpScore() As Int16
        op = Goed + Fout
        Return op
    End Function


    ''' <summary>
    ''' Opens a new connection on each call, and the Using block closes it even when ExecuteNonQuery
    ''' throws.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal aantalGoed As Integer, ByVal aantalFout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
        Using sqlconn As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            sqlconn.Open()
            Dim sqlcmd As New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", sqlconn)
            sqlcmd.Parameters.AddWithValue("@proef", proef)
            sqlcmd.Parameters.AddWithValue("@goed", aantalGoed)
            sqlcmd.Parameters.AddWithValue("@fout", aantalFout)
            ' The stored datum is read from Date.Now at insert time, not from the Datum field that
            ' DatumScore sets.
            sqlcmd.Parameters.AddWithValue("@datum", Date.Now)
            sqlcmd.Parameters.AddWithValue("@achternaam", achternaam)
            sqlcmd.Parameters.AddWithValue("@voornaam", voornaam)
            sqlcmd.Parameters.AddWithValue("@voldoende", voldoende)
            sqlcmd.Parameters.AddWithValue("@tijd", Tijd)
            sqlcmd.Parameters.AddWithValue("@tempo", tempo)
            sqlcmd.ExecuteNonQuery()
        End Using
    End Sub


End Module
