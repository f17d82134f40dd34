''' <summary>
''' Keeps score counters shared across the program and writes one finished test result to a SQL
''' Server Compact database file at a fixed path. GoedScore and FoutScore each add one to their
''' counter and return the new value. TotaalScore and OpScore recompute from those counters when
''' called, so they reflect only increments made earlier. resultaat_invoegen does not read the
''' counters and stores only what it is passed.
''' </summary>
Module Module_1

    Public ThisMoment As DateTime
    Public Goed As Short
    Public Fout As Short
    Public Totaal As Short
    Public op As Short
    Public Chrono As Short
    Public Datum As DateTime

    Function DatumScore() As DateTime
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
        ' Both counters are read at the moment of the call; for example, Goed 7 and Fout 3 give
        ' 10.
        op = Goed + Fout
        Return op
    End Function

    ''' <summary>
    ''' Inside this sub the parameter goed hides the module field Goed, because VB names ignore
    ''' case, so the row receives the passed value.
    ''' </summary>
    Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)

        Using connection As New SqlServerCe.SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            connection.Open()
            Using command As New SqlServerCe.SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", connection)

            command.Parameters.AddWithValue("@proef", proef)
            command.Parameters.AddWithValue("@goed", goed)
            command.Parameters.AddWithValue("@fout", fout)
            ' The stored date is taken at insert time, not from the Datum field that DatumScore
            ' sets.
            command.Parameters.AddWithValue("@datum", Date.Now)
            command.Parameters.AddWithValue("@achternaam", achternaam)
            command.Parameters.AddWithValue("@voornaam", voornaam)
            command.Parameters.AddWithValue("@voldoende", voldoende)
            command.Parameters.AddWithValue("@tijd", Tijd)
            command.Parameters.AddWithValue("@tempo", tempo)

            command.ExecuteNonQuery()
            End Using
        End Using

    End Sub

End Module
