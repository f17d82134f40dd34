''' <summary>
''' Keeps shared counters for right and wrong answers and turns them into scores, and stores one
''' finished test as a row in a local SQL Server Compact database. GoedScore and FoutScore each add
''' one to their counter and return the new value. TotaalScore and OpScore only read those counters,
''' so they must be called after the increments they should reflect. resultaat_invoegen opens its
''' own connection for each call, and its date comes from the clock at insert time.
''' </summary>
Module Module_1

    Public Goed, Fout, Totaal, op As Short

    Public Datum As DateTime
    Public ThisMoment As DateTime

    Public Function DatumScore() As DateTime

        ' ThisMoment and Datum come from two separate clock reads, so they can differ slightly,
        ' and only Datum is returned.
        ThisMoment = Now()
        Datum = Now()
        Return Datum
    End Function
    Public Function GoedScore() As Short
        ' The first call returns 1. VB's checked Short arithmetic throws an OverflowException past
        ' 32767.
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
        ' The result is the number of questions answered, e.g. Goed 7 and Fout 3 give 10.
        op = Goed + Fout
        Return op
    End Function
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)

        ' Using closes the connection even when ExecuteNonQuery throws, and the exception still
        ' reaches the caller.
        Using verbinding As New SqlServerCe.SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            verbinding.Open()
            Dim opdracht As New SqlServerCe.SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", verbinding)
            opdracht.Parameters.AddWithValue("@proef", proef)
            opdracht.Parameters.AddWithValue("@goed", goed)
            opdracht.Parameters.AddWithValue("@fout", fout)
            opdracht.Parameters.AddWithValue("@datum", Date.Now)
            opdracht.Parameters.AddWithValue("@achternaam", achternaam)
            opdracht.Parameters.AddWithValue("@voornaam", voornaam)
            opdracht.Parameters.AddWithValue("@voldoende", voldoende)
            opdracht.Parameters.AddWithValue("@tijd", Tijd)
            opdracht.Parameters.AddWithValue("@tempo", tempo)
            opdracht.ExecuteNonQuery()
        End Using
    End Sub
End Module
