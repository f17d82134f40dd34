' Keeps module-wide score counters and writes one finished result row to a SQL Server Compact
' database. GoedScore and FoutScore each add one to their counter and return the new value, while
' OpScore and TotaalScore only read them. resultaat_invoegen takes every stored value as an
' argument and reads none of these fields.
Imports System.Data.SqlServerCe

Module Module_1
    Public Goed As Int16
    Public Fout As Int16
    Public Totaal As Int16
    Public op As Int16
    Public Datum As Date
    Public ThisMoment As Date

    Public Function DatumScore() As Date
        ' Now is read twice, so ThisMoment and Datum can differ by a tick; only Datum is returned.
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function
    Public Function GoedScore() As Int16
        ' With VB's default overflow checking, an increment past 32767 throws OverflowException
        ' instead of wrapping.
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
    Public Function OpScore() As Int16

        op = Goed + Fout
        Return (op)

    End Function
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)
        Using verbinding = New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")
            verbinding.Open()

            Dim cmd = New SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam)" & _
                                       " VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", verbinding)

            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            ' The stored date is taken at insert time, not from Datum.
            cmd.Parameters.AddWithValue("@datum", DateTime.Now)
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Module
