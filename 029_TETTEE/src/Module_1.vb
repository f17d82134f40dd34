' Keeps score counters and timestamps in module-wide variables and stores one test result per call
' as a row in a SQL Server Compact table. The score functions change or derive a shared field and
' return its new value, while resultaat_invoegen takes every value as an argument and reads none
' of these fields.
Imports System.Data.SqlServerCe


Module Module_1

    ''' <summary>
    ''' These Int16 fields start at 0 and are shared by every caller in the project; with default
    ''' overflow checks, counting past 32767 throws.
    ''' </summary>
    Public Goed, Fout, Totaal, op As Int16
    Public Datum As DateTime
    Public ThisMoment As DateTime
    Public Chrono As Int16

    Function DatumScore() As DateTime

        ThisMoment = Now()
        Datum = Now()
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

    ''' <summary>
    ''' Totaal copies Goed alone, and the sum of Goed and Fout comes from OpScore; for example, Goed
    ''' 7 and Fout 3 give Totaal 7 and op 10.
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
    ''' The goed and fout parameters hide the module fields of the same name, so the Integer
    ''' arguments are what gets stored.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, _
                                  ByVal achternaam As String, _
                                  ByVal voornaam As String, _
                                  ByVal goed As Integer, _
                                  ByVal fout As Integer, _
                                  ByVal voldoende As String, _
                                  ByVal Tijd As Integer, _
                                  ByVal tempo As String)

        ' Both Using blocks close and dispose the connection and command even when the insert
        ' throws, and the exception still reaches the caller.
        Using cn As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;" & _
                                        "Persist Security Info=False;")
            cn.Open()

            Using cmd As New SqlCeCommand("INSERT INTO Resultaten " & _
                                " (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) " & _
                                "VALUES" & _
                                "(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", cn)


            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            ' The row's datum is read at insert time rather than taken from Datum.
            cmd.Parameters.AddWithValue("@datum", DateTime.Now)
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)
            cmd.Parameters.AddWithValue("@tijd", Tijd)
            cmd.Parameters.AddWithValue("@tempo", tempo)

            cmd.ExecuteNonQuery()
            End Using

        End Using
    End Sub
End Module
