' Keeps shared quiz score counters in module-level fields that any form can read. It also writes
' one finished result row into a local SQL Server Compact database. resultaat_invoegen does not
' use the counters and takes all its values as arguments.
Imports System.Data.SqlServerCe

Module Module_1

    Public Goed, Fout, Totaal, op As Short
    Public Datum, ThisMoment As DateTime

    Public Function DatumScore() As DateTime
        ThisMoment = Now
        Datum = DateTime.Now
        Return Datum
    End Function

    ''' <summary>
    ''' Counters are Short, so with VB's default overflow checking, incrementing past 32767 throws
    ''' OverflowException.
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
    ''' Totaal is a copy of Goed, not Goed plus Fout; OpScore gives the sum, e.g. Goed 7 and Fout 3
    ''' give 10.
    ''' </summary>
    Public Function TotaalScore() As Short
        Totaal = Goed
        Return Totaal
    End Function
    Public Function OpScore() As Short
        op = Goed + Fout
        Return op
    End Function



    ''' <summary>
    ''' Because VB names are case-insensitive, the goed and fout parameters hide the module fields
    ''' Goed and Fout here. The stored datum is taken at insert time, not from Datum.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)
        Using cn As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")

            cn.Open()

            Dim cm As New SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", cn)

            cm.Parameters.AddWithValue("@proef", proef)
            cm.Parameters.AddWithValue("@goed", goed)
            cm.Parameters.AddWithValue("@fout", fout)
            cm.Parameters.AddWithValue("@datum", DateTime.Now)
            cm.Parameters.AddWithValue("@achternaam", achternaam)
            cm.Parameters.AddWithValue("@voornaam", voornaam)
            cm.Parameters.AddWithValue("@voldoende", voldoende)
            cm.ExecuteNonQuery()

        End Using

    End Sub

End Module
