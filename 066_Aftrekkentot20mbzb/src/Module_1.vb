' Keeps shared score counters for a session and writes a finished result to a local SQL Server
' Compact database. GoedScore and FoutScore count right and wrong answers. TotaalScore and OpScore
' derive their values from those two counters, so they are current only after the counting calls.
' resultaat_invoegen takes every value as an argument and does not read the counters.
Imports System.Data.SqlServerCe

Module Module_1

    Public Goed As Short

    Public Fout As Short

    Public Totaal As Short

    Public op As Short
    Public Chrono As Short
    Public Datum As Date
    Public ThisMoment As Date
    ''' <summary>
    ''' Stamps both date fields with the current time and returns it; each call overwrites the
    ''' earlier stamp.
    ''' </summary>
    Public Function DatumScore() As Date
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
        ' Example: after 7 right and 3 wrong answers this gives 10, while TotaalScore gives 7.
        op = Goed + Fout
        Return op
    End Function

    ''' <summary>
    ''' Each call opens its own connection. Both Using blocks close the command and connection, even
    ''' when the insert throws. The datum column gets the time of the insert, not a value from the
    ''' caller.
    ''' </summary>
    Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
        Using cn As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            cn.Open()
            Using cm As New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", cn)
            cm.Parameters.AddWithValue("@proef", proef)
            cm.Parameters.AddWithValue("@goed", goed)
            cm.Parameters.AddWithValue("@fout", fout)
            cm.Parameters.AddWithValue("@datum", Date.Now)
            cm.Parameters.AddWithValue("@achternaam", achternaam)
            cm.Parameters.AddWithValue("@voornaam", voornaam)
            cm.Parameters.AddWithValue("@voldoende", voldoende)
            cm.Parameters.AddWithValue("@tijd", Tijd)
            cm.Parameters.AddWithValue("@tempo", tempo)
            cm.ExecuteNonQuery()
            End Using
        End Using
    End Sub

End Module
