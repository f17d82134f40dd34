' Keeps the shared score state for an exercise and writes a finished result to a local SQL Server
' Compact database. GoedScore and FoutScore each add one to their module-level counter and return
' it, while TotaalScore and OpScore derive totals from those counters. Nothing in this module
' resets the counters, so they keep growing until other code sets them. resultaat_invoegen does
' not read these fields; callers pass every value it stores.
Option Strict Off
Option Explicit On
Imports System.Data.SqlServerCe
Module Module_1

    ''' <summary>
    ''' DatumScore sets both fields to the current time in one call.
    ''' </summary>
    Public Datum, ThisMoment As Date
    Public Goed As Short
    Public Fout As Short
    Public Totaal As Short
    Public op As Short
    Public Chrono As Short


    Public Function DatumScore() As Date
        ThisMoment = Now()
        Datum = Now()
        Return Datum
    End Function
    ''' <summary>
    ''' Each call raises Goed by one, so three correct answers give 3.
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
    ''' Counts only correct answers: with Goed 7 and Fout 3 this returns 7, while OpScore returns
    ''' 10.
    ''' </summary>
    Public Function TotaalScore() As Short
        Totaal = Goed
        Return Totaal
    End Function
    Public Function OpScore() As Short
        op = Goed + Fout
        Return op
    End Function
#Region "Resultaat invoegen in databank"
    ''' <summary>
    ''' The parameters goed and fout hide the module's Goed and Fout, because VB names ignore case,
    ''' so the values inserted are the arguments. The datum column gets the time of the insert, not
    ''' the Datum field. Each call opens its own connection, and Using closes it even if
    ''' ExecuteNonQuery throws.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
        Using con As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            con.Open()
            Dim cmd As New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", con)
            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            cmd.Parameters.AddWithValue("@datum", Date.Now)
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)
            cmd.Parameters.AddWithValue("@tijd", Tijd)
            cmd.Parameters.AddWithValue("@tempo", tempo)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
#End Region

End Module
