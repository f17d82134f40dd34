''' <summary>
''' Keeps running counts of right and wrong answers in shared module fields and writes one finished
''' result as a row into the Resultaten table of a SQL Server Compact database. GoedScore and
''' FoutScore each add one to their counter. TotaalScore and OpScore derive figures from the current
''' counts only when they are called. Nothing in this module resets the counters.
''' </summary>
Module Module_1

    Public Goed As Short
    Public Fout As Short
    Public Totaal As Short
    Public op As Short
    Public Chrono As Short
    Public ThisMoment As Date
    Public Datum As Date
    ''' <summary>
    ''' ThisMoment and Datum each take a separate reading of the clock, so they may differ slightly;
    ''' only Datum is returned.
    ''' </summary>
    Function DatumScore() As Date
        ThisMoment = Now()
        Datum = Now
        Return Datum
    End Function

    Function GoedScore() As Short
        ' Goed is a Short, so it overflows past 32767.
        Goed += 1
        Return Goed
    End Function

    Function FoutScore() As Short
        Fout += 1
        Return Fout
    End Function

    Function TotaalScore() As Short
        Totaal = Goed
        Return Totaal
    End Function

    Function OpScore() As Short
        ' For example, Goed 7 and Fout 3 give op 10.
        op = Goed + Fout
        Return op
    End Function
    ''' <summary>
    ''' The goed and fout parameters hide the module's Goed and Fout fields, because VB names are
    ''' case-insensitive, so the caller's values are stored. The datum column comes from Date.Now at
    ''' insert time, not from Datum. Parameters are matched by name, so the order in which they are
    ''' added does not matter.
    ''' </summary>
    Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
        Using verbinding As New System.Data.SqlServerCe.SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            verbinding.Open()
            Dim opdracht As New System.Data.SqlServerCe.SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", verbinding)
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
