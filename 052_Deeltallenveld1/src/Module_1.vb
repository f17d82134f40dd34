' Keeps running counts of right and wrong answers in shared module fields, and writes one finished
' result as a row into a local SQL Server Compact database. GoedScore and FoutScore each add one
' to their counter and return it. TotaalScore and OpScore derive their values from those two
' counters, so they are current only after the increments. resultaat_invoegen does not use the
' counters: it stores the values passed to it plus the current time.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System
Imports System.Data.Sql
Imports System.Data.SqlTypes
Imports Microsoft.Win32

Module Module_1

    Public Datum, ThisMoment As DateTime
    ''' <summary>
    ''' These are Short counters: with integer overflow checks on, which is the default, an
    ''' increment past 32767 raises OverflowException.
    ''' </summary>
    Public Goed, Fout, Totaal, op, Chrono As Short

    Public Function DatumScore() As DateTime
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function
    Public Function GoedScore() As Short
        Goed += 1
        Return Goed
    End Function
    Public Function FoutScore() As Short
        Fout += 1
        Return Fout
    End Function
    Public Function TotaalScore() As Short
        Totaal = Goed
        Return Totaal
    End Function
    Public Function OpScore() As Short
        ' After 7 right and 3 wrong, OpScore gives 10 while TotaalScore gives 7.
        op = Goed + Fout
        Return op
    End Function

    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)

        ' juiste connectie hier

        Using connectie As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            connectie.Open()

            'hier worden de juiste velden opgeroepen
            Dim commando As New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", connectie)

            'spaties worden hier geduid op juiste velden
            commando.Parameters.AddWithValue("@proef", proef)
            commando.Parameters.AddWithValue("@goed", goed)
            commando.Parameters.AddWithValue("@fout", fout)
            commando.Parameters.AddWithValue("@datum", DateTime.Now)
            commando.Parameters.AddWithValue("@achternaam", achternaam)
            commando.Parameters.AddWithValue("@voornaam", voornaam)
            commando.Parameters.AddWithValue("@voldoende", voldoende)
            commando.Parameters.AddWithValue("@tijd", Tijd)
            commando.Parameters.AddWithValue("@tempo", tempo)
            commando.ExecuteNonQuery()
        End Using
    End Sub


End Module
