' Keeps the running score of an exercise in shared module fields and writes one finished result as
' a row of the Resultaten table of a SQL Server Compact database. GoedScore and FoutScore each add
' one to their counter, while TotaalScore and OpScore only derive values from those counters.
' Totaal, which the form's click handlers compare, therefore changes only when TotaalScore is
' called. resultaat_invoegen works from its arguments alone and stamps the row with the current
' time.
Imports System.Data.SqlServerCe

Module Module_1
    Public Goed As Int16                                                      'Goed
    Public Fout As Int16                                                      'Fout
    Public Totaal As Int16
    Public op As Int16
    Public Chrono As Int16                                                    'Tijdschrijven
    Public Datum, ThisMoment As Date                                            'Datum
    ''' <summary>
    ''' Each call refreshes both ThisMoment and Datum from the clock and returns the value stored in
    ''' Datum.
    ''' </summary>
    Function DatumScore() As Date
        ThisMoment = Now()                                                      'Datum
        Datum = Now()
        Return Datum
    End Function
    Function GoedScore() As Int16
        Goed += 1                                                               'Goed
        Return Goed
    End Function
    Function FoutScore() As Int16
        Fout += 1                                                               'Fout
        Return Fout
    End Function
    ''' <summary>
    ''' Totaal is a copy of Goed and leaves out Fout; with 38 right and 5 wrong, Totaal is 38 while
    ''' OpScore gives 43.
    ''' </summary>
    Function TotaalScore() As Int16
        Totaal = Goed
        Return Totaal
    End Function
    Function OpScore() As Int16
        op = Goed + Fout
        Return op
    End Function
    ''' <summary>
    ''' The parameters goed and fout hide the module fields Goed and Fout because VB names ignore
    ''' case, so the row stores the passed values and not the counters.
    ''' </summary>
    Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
        ' A new connection is opened for every call, and Using disposes the command and the
        ' connection even when the insert throws.
        Using conn As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            conn.Open()
            Using cmd As New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", conn)
            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)        '* punten
            cmd.Parameters.AddWithValue("@fout", fout)        '* fouten
            cmd.Parameters.AddWithValue("@datum", Date.Now)   '* datum
            cmd.Parameters.AddWithValue("@achternaam", achternaam)    '* Naam
            cmd.Parameters.AddWithValue("@voornaam", voornaam)    '*   Voornaam Voornamen
            cmd.Parameters.AddWithValue("@voldoende", voldoende)  '*   Voldoende
            cmd.Parameters.AddWithValue("@tijd", Tijd)            '*  Tijd
            cmd.Parameters.AddWithValue("@tempo", tempo)          '*  Tempo 
            cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Module
