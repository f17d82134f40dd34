' Keeps running counts of correct and wrong answers in shared module fields and derives totals
' from them. resultaat_invoegen writes one result row per call to a local SQL Server Compact
' database, opening and closing its own connection.
Option Explicit On
Option Strict On

Imports System.Data.SqlServerCe

Module Module_1

    'Please keep all variables below

    Public Goed As Int16
    Public Fout As Int16
    Public Totaal As Int16
    Public op As Int16
    Public Datum As Date
    Public ThisMoment As Date


    Function DatumScore() As Date
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function
    Function GoedScore() As Int16
        ' CShort throws an OverflowException once the count would pass 32767.
        Goed = CShort(Goed + 1)
        Return Goed
    End Function
    Function FoutScore() As Int16
        Fout = CShort(Fout + 1)
        Return Fout
    End Function
    Function TotaalScore() As Int16
        ' Totaal counts only correct answers: with Goed 7 and Fout 3 it is 7.
        Totaal = Goed
        Return Totaal
    End Function
    Function OpScore() As Int16
        ' With Goed 7 and Fout 3, op is 10 attempts.
        op = CShort(Goed + Fout)
        Return op
    End Function

    ''' <summary>
    ''' The goed and fout parameters hide the module counters, so the values passed in are the ones
    ''' stored.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)
        Using verbinding As New System.Data.SqlServerCe.SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")
            verbinding.Open()
            'Een SqlCeCommand voorbereiden om de nodige rij aan te maken
            Dim cmd As New SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", verbinding)
            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            ' The stored date is read at insert time, not taken from Datum.
            cmd.Parameters.AddWithValue("@datum", DateTime.Now)
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
