' Keeps the right and wrong answer counts and two timestamps as module-wide state that any form
' can read or change, and writes one test result as a row into the Resultaten table of a SQL
' Server Compact database. GoedScore and FoutScore each add one to their counter. TotaalScore and
' OpScore then derive figures from those counters. The insert routine takes all values as
' arguments and does not read the module counters.
Imports System.Data.SqlServerCe
Module Module_1

    ''' <summary>
    ''' These counters are Short, so incrementing past 32767 raises an OverflowException under
    ''' Visual Basic's default overflow checking.
    ''' </summary>
    Public Goed As Short
    Public Fout As Short
    Public Totaal As Short
    Public op As Short

    Public Chrono As Short
    Public Datum As Date
    Public ThisMoment As Date
    ''' <summary>
    ''' ThisMoment and Datum come from two separate Now calls, so they can differ slightly.
    ''' </summary>
    Function DatumScore() As Date
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function

    Function GoedScore() As Short
        Goed = Goed + 1
        Return Goed
    End Function

    Function FoutScore() As Short
        Fout = Fout + 1
        Return Fout
    End Function

    ''' <summary>
    ''' Only the right answers count here. With Goed 7 and Fout 3, TotaalScore returns 7 and OpScore
    ''' returns 10.
    ''' </summary>
    Function TotaalScore() As Short
        Totaal = Goed
        Return Totaal
    End Function
    Function OpScore() As Short
        op = Goed + Fout
        Return op
    End Function

    Public Sub resultaat_invoegen(ByVal proef As String,
                                  ByVal achternaam As String,
                                  ByVal voornaam As String,
                                  ByVal goed As Integer,
                                  ByVal fout As Integer,
                                  ByVal voldoende As String,
                                  ByVal Tijd As Integer,
                                  ByVal tempo As String)


        ' A new connection is opened for every insert, and the Using block closes it even when
        ' ExecuteNonQuery throws.
        Using verbinding As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")

            verbinding.Open()


            Using command As New SqlCeCommand(
             "INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) " &
           "VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", verbinding)

            command.Parameters.AddWithValue("@proef", proef)
            command.Parameters.AddWithValue("@goed", goed)
            command.Parameters.AddWithValue("@fout", fout)
            ' The stored date is taken from Date.Now at insert time, not from the module's Datum
            ' field.
            command.Parameters.AddWithValue("@datum", Date.Now)
            command.Parameters.AddWithValue("@achternaam", achternaam)
            command.Parameters.AddWithValue("@voornaam", voornaam)
            command.Parameters.AddWithValue("@voldoende", voldoende)
            command.Parameters.AddWithValue("@tijd", Tijd)
            command.Parameters.AddWithValue("@tempo", tempo)


            command.ExecuteNonQuery()
            End Using


        End Using

    End Sub

End Module
