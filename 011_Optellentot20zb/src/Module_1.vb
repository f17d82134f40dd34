' Keeps a running count of right and wrong answers in shared module fields, and saves a finished
' result as one row in a SQL Server Compact database. GoedScore and FoutScore each add one to
' their counter and return the new value. TotaalScore and OpScore only read those counters, so
' they reflect whatever has been counted so far.
Imports System.Data.SqlServerCe

Module Module_1
    Public Totaal As System.Int16
    Public op As System.Int16
    Public Goed As System.Int16
    Public Fout As System.Int16
    Public Chrono As System.Int16
    Public Datum As Date
    Public ThisMoment As Date

    Function DatumScore() As Date
        ' Each field gets its own call to Now, so the two can differ by a few ticks; only Datum is
        ' returned.
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function

    Function GoedScore() As System.Int16
        Goed += 1
        Return Goed
    End Function

    Function FoutScore() As System.Int16
        Fout += 1
        Return Fout
    End Function

    Function TotaalScore() As System.Int16
        Totaal = (Goed)
        Return Totaal
    End Function

    Function OpScore() As System.Int16
        ' For example, 7 right and 3 wrong gives 10 answered.
        op = (Goed + Fout)
        Return op
    End Function

    ''' <summary>
    ''' VB names ignore case, so inside this sub goed and fout are the parameters and hide the
    ''' module's Goed and Fout counters.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
        ' Using closes the connection when the block ends, even if the insert throws.
        Using databank As New SqlCeConnection("Data Source=" & "C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            databank.Open()
            Dim commando As New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) " & _
            "VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", databank)
            commando.Parameters.AddWithValue("@proef", proef)
            commando.Parameters.AddWithValue("@goed", goed)
            commando.Parameters.AddWithValue("@fout", fout)
            ' The row's datum is the current time at insert, not the Datum field.
            commando.Parameters.AddWithValue("@datum", DateTime.Now())
            commando.Parameters.AddWithValue("@achternaam", achternaam)
            commando.Parameters.AddWithValue("@voornaam", voornaam)
            commando.Parameters.AddWithValue("@voldoende", voldoende)
            commando.Parameters.AddWithValue("@tijd", Tijd)
            commando.Parameters.AddWithValue("@tempo", tempo)


            commando.ExecuteNonQuery()
        End Using
    End Sub
End Module
