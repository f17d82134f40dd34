' Counts right and wrong answers in shared module fields and saves a finished result to a
' database. GoedScore and FoutScore each add one and return the new count, TotaalScore copies
' Goed, and OpScore sums Goed and Fout. resultaat_invoegen takes all its values as arguments and
' inserts one Resultaten row into a SQL Server Compact file at a fixed path.
Imports System.Data.SqlServerCe

Module Module_1

    Public Goed As Int16
    Public Fout As Int16
    Public Totaal As Int16
    Public op As Int16
    Public Chrono As Int16
    Public Datum As Date
    Public ThisMoment As Date

    ''' <summary>
    ''' Datum and ThisMoment come from two separate reads of Now, so they can differ by a tick.
    ''' </summary>
    Public Function DatumScore() As Date
        ThisMoment = Now
        Datum = Now
        Return Datum

    End Function
    Public Function GoedScore() As Int16
        Goed = Goed + 1
        Return Goed
    End Function
    Public Function FoutScore() As Int16
        Fout = Fout + 1
        Return Fout
    End Function
    Public Function TotaalScore() As Int16
        ' Totaal follows correct answers only, while OpScore gives the attempted count: Goed 7 and
        ' Fout 3 give Totaal 7 and op 10.
        Totaal = Goed
        Return Totaal
    End Function
    Public Function OpScore() As Int16
        op = Goed + Fout
        Return op
    End Function

    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)

        Using connection As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            connection.Open()

            Dim command As New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", connection)
            command.Parameters.AddWithValue("@proef", proef)
            command.Parameters.AddWithValue("@goed", goed)
            command.Parameters.AddWithValue("@fout", fout)
            ' The stored date is the moment of the insert, not the Datum field that DatumScore
            ' sets.
            command.Parameters.AddWithValue("@datum", Date.Now)
            command.Parameters.AddWithValue("@achternaam", achternaam)
            command.Parameters.AddWithValue("@voornaam", voornaam)
            command.Parameters.AddWithValue("@voldoende", voldoende)
            command.Parameters.AddWithValue("@tijd", Tijd)
            command.Parameters.AddWithValue("@tempo", tempo)
            command.ExecuteNonQuery()
        End Using

    End Sub
End Module
