''' <summary>
''' Keeps shared session counters and saves one result row to a local SQL Server Compact database.
''' GoedScore and FoutScore each add one to the shared Goed or Fout field and return the new value.
''' TotaalScore and OpScore derive their values from those two counters, so the counters must be
''' updated before these are read. DatumScore stamps the current time, and resultaat_invoegen writes
''' a finished result using only the values passed to it.
''' </summary>
Module Module_1
    Public Goed, Fout, Totaal, op, Chrono As Int16
    Public Datum, ThisMoment As DateTime

    Function DatumScore() As DateTime

        ' ThisMoment and Datum come from two separate reads of Now, so they can differ by a few
        ' ticks.
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function

    Function GoedScore() As Int16
        Goed = Goed + 1
        Return Goed
    End Function

    Function FoutScore() As Int16
        Fout = Fout + 1
        Return Fout
    End Function

    Function TotaalScore() As Int16
        ' Totaal is just the correct count; OpScore gives the attempts, e.g. Goed 7 and Fout 3
        ' give 10.
        Totaal = Goed
        Return Totaal
    End Function

    Function OpScore() As Int16
        op = Goed + Fout
        Return op
    End Function

    ''' <summary>
    ''' The parameters goed and fout hide the module fields Goed and Fout here, because VB names
    ''' ignore case. The date saved is DateTime.Now at insert time, not the Datum field.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
        Using Conn As New SqlServerCe.SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            Conn.Open()
            Dim Cmd As New SqlServerCe.SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", Conn)
            Cmd.Parameters.AddWithValue("@proef", proef)
            Cmd.Parameters.AddWithValue("@goed", goed)
            Cmd.Parameters.AddWithValue("@fout", fout)
            Cmd.Parameters.AddWithValue("@datum", DateTime.Now)
            Cmd.Parameters.AddWithValue("@achternaam", achternaam)
            Cmd.Parameters.AddWithValue("@voornaam", voornaam)
            Cmd.Parameters.AddWithValue("@voldoende", voldoende)
            Cmd.Parameters.AddWithValue("@tijd", Tijd)
            Cmd.Parameters.AddWithValue("@tempo", tempo)
            Cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
