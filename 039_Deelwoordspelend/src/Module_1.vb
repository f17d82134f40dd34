Imports System.Data.SqlServerCe

Module Module_1
#Region " Declaratie"
    Public Goed As Short                 'behaalde aantal Goede
    Public Fout As Short                'behaalde aantal Fouten 
    Public Totaal As Short                'Som goed+fout   
    Public op As Short
    Public Datum As DateTime
    Public ThisMoment As DateTime
#End Region
#Region " DatumScore"
    'retourneer datum 
    Public Function DatumScore() As DateTime
        ' DatumScore sets ThisMoment and Datum as a side effect. They come from two calls to Now,
        ' so they may differ by a tick.
        ThisMoment = Now
        Datum = Now
        DatumScore = Datum
    End Function
#End Region
#Region " GoedScore"
    'verhoog aantal Goed
    Public Function GoedScore() As Short
        ' Short counters throw OverflowException past 32767 when integer overflow checks are on,
        ' as VB has by default.
        Goed = Goed + 1                                               ' het aantal goed met 1 verhogen
        GoedScore = Goed                                              ' aantal GoedScore retourneren
    End Function
#End Region
#Region " FoutScore"
    'verhoog aantal Fout
    Public Function FoutScore() As Short
        Fout = Fout + 1                                               ' het aantal fouten met 1 verhogen
        FoutScore = Fout                                              ' aantal foutScore retourneren
    End Function
#End Region
#Region " TotaalScore"
    'bereken totaal aantal
    Public Function TotaalScore() As Short
        ' Totaal takes only the number right, so with 7 right and 3 wrong it is 7. The sum comes
        ' from OpScore.
        Totaal = Goed                                               'totaalscore is variabele dat het aantal goed ophaalt
        TotaalScore = Totaal                                                    ' de gevonden waarde retourneren
    End Function
#End Region
#Region " OpScore"
    'bereken totaal aantal
    Public Function OpScore() As Short
        'bepalen score: een scorebepaling op het einde wordt berekend
        op = Goed + Fout                                             ' variabele op berekenen We aantal goed en fout uit de score halen
        ' With 7 right and 3 wrong, op is 10.
        OpScore = op                                             ' de gevonden waarde retourneren
    End Function
#End Region
#Region "   resultaten invoegen"
    'Data gegevens invoegen
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)

        ' opmaken van te exporteren kolommen uit uit  gegevens 
        Using sqlConnection As New System.Data.SqlServerCe.SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")
            Dim cmd As SqlCeCommand
            'gegevens invullen in velden van databank_taalpunten/resultaten.sdf
            sqlConnection.Open()
            ' Values go in as named parameters, so quotes in a name need no escaping, and the
            ' order of the Add calls need not follow the column list.
            cmd = New SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", sqlConnection)
            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            ' The stored date is the moment of insertion, not the value kept in Datum.
            cmd.Parameters.AddWithValue("@datum", Date.Now)
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)
            ' If Open or the insert throws, Using still closes the connection and the exception
            ' reaches the caller.
            cmd.ExecuteNonQuery()
        End Using
    End Sub
#End Region
End Module
