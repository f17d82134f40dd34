' Holds shared score counters and timestamps, plus a routine that stores one test result as a row
' in a SQL Server Compact database. GoedScore and FoutScore each add one to their counter and
' return the new value. OpScore returns the sum of both, and TotaalScore copies Goed, so both
' report whatever the counters hold at the moment of the call.
Imports System.Data.SqlServerCe

Module Module_1
    Public Goed As Short
    Public Fout As Short
    Public Totaal As Short
    Public op As Short

    Public Datum As Date
    Public ThisMoment As Date


    Function DatumScore() As Date
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function

    Function GoedScore() As Short
        Goed = Goed + 1
        Return Goed
    End Function

    Function FoutScore() As Short
        Fout = Fout + 1
        Return Fout
    End Function

    Function TotaalScore() As Short
        Totaal = Goed
        Return Totaal
    End Function

    Function OpScore() As Short
        op = Goed + Fout
        Return op
    End Function

    Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)
        ' A new connection is opened on each call, and Using closes it even if the insert throws.
        ' The database file must already exist at this fixed path.
        Using conn As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")
            conn.Open()
            Dim com As New SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", conn)
            com.Parameters.AddWithValue("@proef", proef)
            com.Parameters.AddWithValue("@goed", goed)
            com.Parameters.AddWithValue("@fout", fout)
            ' The stored date is taken at insert time rather than passed in by the caller;
            ' parameters are bound by name, so their order here need not follow the column list.
            com.Parameters.AddWithValue("@datum", DateTime.Now)
            com.Parameters.AddWithValue("@achternaam", achternaam)
            com.Parameters.AddWithValue("@voornaam", voornaam)
            com.Parameters.AddWithValue("@voldoende", voldoende)
            com.ExecuteNonQuery()
        End Using
    End Sub
End Module
