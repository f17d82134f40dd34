' Keeps module-wide tallies of right and wrong answers that every caller shares, and saves one
' test result as a row in a local SQL Server Compact database file. The counters are never reset
' here, so they keep growing for as long as the application runs.
Imports System.Data.SqlServerCe
Module Module_1
    ' een ModuleScoop voor de hele Applicatie
    Public Goed, Fout, Totaal, op As Int16
    Public Datum, ThisMoment As Date

    Function DatumScore() As DateTime
        ' Sets both date fields to the current time and returns that moment.
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function

    Function GoedScore() As Int16
        ' Int16 tops out at 32767; incrementing past it throws an OverflowException.
        Goed = Goed + 1
        Return Goed
    End Function

    Function FoutScore() As Int16
        Fout = Fout + 1
        Return Fout
    End Function

    Function TotaalScore() As Int16
        ' Mirrors only Goed: 7 right and 3 wrong gives 7, while OpScore gives 10.
        Totaal = Goed
        Return Totaal
    End Function
    Function OpScore() As Int16
        op = Goed + Fout
        Return op
    End Function

    Public Sub resultaat_invoegen(proef As String, achternaam As String, voornaam As String, goed As Integer, fout As Integer, voldoende As String)
        ' Using closes the connection even when the insert throws.
        Using con As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")

            con.Open()
            Dim sqlCommand As New SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", con)
            sqlCommand.Parameters.AddWithValue("@proef", proef)
            sqlCommand.Parameters.AddWithValue("@goed", goed)
            sqlCommand.Parameters.AddWithValue("@fout", fout)
            ' The timestamp is taken at insert time, not from the module's Datum field.
            sqlCommand.Parameters.AddWithValue("@datum", DateTime.Now)
            sqlCommand.Parameters.AddWithValue("@achternaam", achternaam)
            sqlCommand.Parameters.AddWithValue("@voornaam", voornaam)
            sqlCommand.Parameters.AddWithValue("@voldoende", voldoende)

            sqlCommand.ExecuteNonQuery()
        End Using
    End Sub
End Module
