' Keeps the running tally for an exercise in module-wide fields and writes a finished result to a
' local SQL Server Compact database. GoedScore and FoutScore each add one to their counter.
' OpScore and TotaalScore derive their values from those counters, so they must be called after
' the increments to be current.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Module ScoreKeeper
    Public Goed As Int16
    Public Fout As Int16
    Public Totaal As Int16
    Public op As Int16

    Public Datum As DateTime
    Public ThisMoment As DateTime

    Function DatumScore() As DateTime
        'datumscore bij elke wijziging
        ThisMoment = Now
        ' This is a second read of Now, so ThisMoment and Datum may differ slightly.
        Datum = Now
        Return Datum
    End Function

    Function GoedScore() As Int16
        'Tel het aantal goed antwoorden
        Goed = Goed + 1
        Return Goed
    End Function

    Function FoutScore() As Int16
        'Tel het aantal fout antwoorden
        Fout = Fout + 1
        Return Fout
    End Function

    Function TotaalScore() As Int16
        ' Totaal is the correct count alone: with 7 right and 3 wrong, TotaalScore gives 7 and
        ' OpScore gives 10.
        Totaal = Goed
        Return Totaal
    End Function

    Function OpScore() As Int16
        'Berekent de scorebasis van de proef
        op = Goed + Fout
        Return op
    End Function

    Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)
        ' Each call opens the database file at this fixed path, inserts one row and closes the
        ' connection when the Using block ends.
        Using sqlConn As SqlCeConnection = New SqlCeConnection _
                ("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;" _
                 & "Persist Security Info=False;")
            sqlConn.Open()
            Dim sqlComm As SqlCeCommand = New SqlCeCommand _
                    ("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam)" _
                      & " VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", sqlConn)
            sqlComm.Parameters.AddWithValue("@proef", proef)
            sqlComm.Parameters.AddWithValue("@goed", goed)
            sqlComm.Parameters.AddWithValue("@fout", fout)
            ' datum is the time of the insert, not the Datum value kept by DatumScore.
            sqlComm.Parameters.AddWithValue("@datum", DateTime.Now)
            sqlComm.Parameters.AddWithValue("@achternaam", achternaam)
            sqlComm.Parameters.AddWithValue("@voornaam", voornaam)
            sqlComm.Parameters.AddWithValue("@voldoende", voldoende)
            sqlComm.ExecuteNonQuery()
        End Using
    End Sub

End Module
