' Keeps the exercise's running score in module-level counters and writes a finished result as one
' row to a local SQL Server Compact database. The Goed and Fout counters only ever go up through
' GoedScore and FoutScore, and TotaalScore and OpScore are derived from their current values.
' resultaat_invoegen does not read these fields: the caller passes every value, and the insert
' stamps its own time. Short arithmetic is checked in VB, so incrementing a counter past 32767
' raises an OverflowException.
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
    ''' Sets both ThisMoment and Datum to the same current moment and returns it. The insert below
    ''' takes its own DateTime.Now and does not use this value.
    ''' </summary>
    Function DatumScore() As Date
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function
    Function GoedScore() As Short
        Goed = Goed + 1
        Return (Goed)
    End Function
    Function FoutScore() As Short
        Fout = Fout + 1
        Return (Fout)
    End Function
    ''' <summary>
    ''' Totaal is a copy of Goed alone, not Goed plus Fout. For example, 7 right and 3 wrong gives 7
    ''' here and 10 from OpScore.
    ''' </summary>
    Function TotaalScore() As Short
        Totaal = Goed
        Return (Totaal)
    End Function
    Function OpScore() As Short
        op = Goed + Fout
        Return (op)
    End Function

    ''' <summary>
    ''' VB names are case-insensitive, so the goed and fout parameters hide the module's Goed and
    ''' Fout fields inside this sub. The values stored are the ones passed in. The Using block
    ''' closes the connection even when ExecuteNonQuery throws.
    ''' </summary>
    Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
        Using MyConnection As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            MyConnection.Open()
            Dim cmd As SqlCeCommand = New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", MyConnection)
            ' Parameters are matched to the @ placeholders by name, so the order of these
            ' AddWithValue calls does not have to follow the column order in the INSERT.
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
