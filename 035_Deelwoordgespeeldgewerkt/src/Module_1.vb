' Keeps running counts of right and wrong answers in module-wide Int16 fields and stores one
' finished result as a row in a SQL Server Compact database. GoedScore and FoutScore raise the
' counts, and TotaalScore and OpScore derive totals from them.
Imports System.Data.SqlServerCe

Module Module_1
    ''' <summary>
    ''' These fields are shared by all callers. Int16 addition is overflow-checked, so going past
    ''' 32767 throws.
    ''' </summary>
    Public Goed, Fout, Totaal, op As Int16
    Public Datum, ThisMoment As DateTime


    Public Function DatumScore() As DateTime
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function

    Public Function GoedScore() As Int16
        Goed += 1
        Return Goed
    End Function

    Public Function FoutScore() As Int16
        Fout += 1
        Return Fout
    End Function

    Public Function TotaalScore() As Int16
        Totaal = Goed
        Return Totaal
    End Function
    Public Function OpScore() As Int16
        ' After 7 right and 3 wrong answers this gives 10, while TotaalScore gives 7.
        op = Goed + Fout
        Return op
    End Function


    ''' <summary>
    ''' Visual Basic ignores case, so the goed and fout parameters hide the fields Goed and Fout
    ''' inside this method.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)
        Using verbinding As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")

            verbinding.Open()

            Dim invoeg_query As New SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", verbinding)

            invoeg_query.Parameters.AddWithValue("@proef", proef)
            invoeg_query.Parameters.AddWithValue("@goed", goed)
            invoeg_query.Parameters.AddWithValue("@fout", fout)
            invoeg_query.Parameters.AddWithValue("@datum", DateTime.Now)
            invoeg_query.Parameters.AddWithValue("@achternaam", achternaam)
            invoeg_query.Parameters.AddWithValue("@voornaam", voornaam)
            invoeg_query.Parameters.AddWithValue("@voldoende", voldoende)
            invoeg_query.ExecuteNonQuery()


        End Using
    End Sub

End Module
