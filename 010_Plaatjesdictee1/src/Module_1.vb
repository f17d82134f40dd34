' Keeps a dictation session's running score in shared module fields and writes one finished result
' as a row to a local SQL Server Compact database. The score functions change the shared counters,
' so GoedScore and FoutScore must run before TotaalScore or OpScore read them.
Imports System.Data.SqlServerCe
Module Module_1
    Public Goed As Int16
    Public Fout As Int16
    Public Totaal As Int16
    Public op As Int16
    Public Datum, ThisMoment As DateTime
    ''' <summary>
    ''' Sets both ThisMoment and Datum to the current time and returns Datum; resultaat_invoegen
    ''' does not use either field.
    ''' </summary>
    Function DatumScore() As DateTime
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
        Totaal = Goed
        Return Totaal
    End Function
    Function OpScore() As Int16
        op = (Goed + Fout)
        Return op
    End Function
    ''' <summary>
    ''' Each call opens its own connection, which is closed when the Using block ends; the datum
    ''' column gets the time of insertion.
    ''' </summary>
    Sub resultaat_invoegen(proef As String, achternaam As String, voornaam As String, goed As Integer, fout As Integer, voldoende As String)
        Using conn As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")
            conn.Open()

            Dim cmd As New SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", conn)
            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            cmd.Parameters.AddWithValue("@datum", DateTime.Now)
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Module
