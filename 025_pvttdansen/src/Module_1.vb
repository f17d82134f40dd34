' Keeps running counts of right and wrong answers in module-wide fields that every caller shares,
' and writes one finished test result as a row in a local SQL Server Compact database. The
' counters only grow; nothing in this module resets them.
Imports System.Data.SqlServerCe
Module Module_1
    Public Goed As Short = 0
    Public Fout As Short = 0
    Public Totaal As Short = 0
    Public op As Short = 0


    Public Datum As Date
    Public ThisMoment As Date
    ''' <summary>
    ''' Stores one moment in both Datum and ThisMoment and returns it; the two can differ by the gap
    ''' between the two Now reads.
    ''' </summary>
    Public Function DatumScore() As Date
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function
    Public Function GoedScore() As Short
        Goed = Goed + 1
        Return Goed
    End Function
    Public Function FoutScore() As Short
        Fout = Fout + 1
        Return Fout
    End Function
    ''' <summary>
    ''' Reports only the right answers, while OpScore gives all answers: Goed 7 and Fout 3 give 7
    ''' here and 10 there.
    ''' </summary>
    Public Function TotaalScore() As Short
        Totaal = Goed

        Return Totaal
    End Function
    Public Function OpScore() As Short
        op = Goed + Fout
        Return op
    End Function
    ''' <summary>
    ''' Parameters bind by name, so their add order need not match the column list; datum is the
    ''' insert time, not Datum.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)
        Using con As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")

            con.Open()


            Dim cmd As New SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", con)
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
