' Keeps module-wide quiz counters (correct, wrong, total, attempts) and timestamps shared by every
' caller, and saves one finished result as a row in a SQL Server Compact database file. Callers
' increment Goed and Fout through GoedScore and FoutScore before reading TotaalScore or OpScore,
' which derive their values from those two counters.
Imports System.Data.SqlServerCe


Module Module_1


    Public Goed As Short
    Public Fout As Short
    Public Totaal As Short
    Public op As Short

    Public Datum As DateTime
    Public ThisMoment As DateTime
    Public Chrono As Short

    Function DatumScore() As DateTime
        ' Now is read twice, so ThisMoment and Datum can differ by a tick.
        ThisMoment = Now
        Datum = Now()
        Return Datum
    End Function

    'Om het Goedescore te laten doortellen   deze functie gebruiken

    Function GoedScore() As Short
        Goed = Goed + 1
        Return Goed
    End Function

    'Om het fout te samenstellen

    Function FoutScore() As Short
        Fout = Fout + 1
        Return Fout
    End Function

    'De Totaalscore samenstellen met deze functie

    Function TotaalScore() As Short
        Totaal = Goed 'zolang er maar enkel goed geklikt wordt
        Return Totaal
    End Function

    'De Opscore bijhouden
    Function OpScore() As Short
        ' Attempts are correct plus wrong, e.g. Goed 7 and Fout 2 give op 9.
        op = Goed + Fout
        Return op
    End Function

    ''' <summary>
    ''' VB names are case-insensitive, so the goed and fout parameters hide the module counters
    ''' inside this sub.
    ''' </summary>
    Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, _
    ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, _
    ByVal Tijd As Integer, ByVal tempo As String)

        ' Using closes the connection even when the insert throws, and the exception still reaches
        ' the caller.
        Using cn As New SqlCeConnection _
       ("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")

            cn.Open()

            Dim cmd As New SqlCeCommand _
        ("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", cn)


            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            ' The stored date is the insert moment, not the module's Datum field.
            cmd.Parameters.AddWithValue("@datum", System.DateTime.Now())
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)
            cmd.Parameters.AddWithValue("@tijd", Tijd)
            cmd.Parameters.AddWithValue("@tempo", tempo)

            cmd.ExecuteNonQuery()

        End Using
    End Sub

End Module
