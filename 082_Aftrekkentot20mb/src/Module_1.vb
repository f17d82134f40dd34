' Keeps session scores in module-wide counters and writes one finished result as a row in a local
' SQL Server Compact database. Each score function updates a shared field and returns the new
' value, while resultaat_invoegen stores only what its caller passes in.
Imports System.Data.SqlServerCe
Module Module_1
    Public Goed As Int16
    Public Fout As Int16
    Public Totaal As Int16
    Public op As Int16
    Public Chrono As Int16
    Public Datum As DateTime
    Public ThisMoment As DateTime
    Function DatumScore() As DateTime
        ThisMoment = Now()
        Datum = Now()
        Return Datum
    End Function
    ''' <summary>
    ''' Raises Goed by one and returns it. Past 32767 the assignment to Int16 throws an
    ''' OverflowException.
    ''' </summary>
    Function GoedScore() As Int16
        GoedScore = Goed + 1
        Goed = GoedScore
        Return Goed
    End Function

    Function FoutScore() As Int16
        FoutScore = Fout + 1
        Fout = FoutScore
        Return Fout
    End Function

    ''' <summary>
    ''' Totaal is set from Goed alone. OpScore gives the count of all answers, right and wrong.
    ''' </summary>
    Function TotaalScore() As Int16
        TotaalScore = Goed
        Totaal = TotaalScore
        Return Totaal
    End Function
    Function OpScore() As Int16
        OpScore = Goed + Fout
        op = OpScore
        Return op
    End Function

    ''' <summary>
    ''' VB names ignore case, so goed and fout here are the parameters, not the module fields. The
    ''' parameters bind by name, so the order they are added in need not match the column list.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
        Using conn As SqlCeConnection = New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            conn.Open()
            Dim cmd As New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", conn)
            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            ' datum is the time of insertion, not the module's Datum field.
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
