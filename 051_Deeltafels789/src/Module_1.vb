' Keeps module-wide quiz counters and stores one finished result per call in a local SQL Server
' Compact database. Each Score function updates or derives a shared field (Goed, Fout, Totaal, op,
' Datum) and returns the new value, so a caller can change and read the tally in one call.
' resultaat_invoegen takes the final figures as arguments instead of reading those fields.
Imports System.Data.SqlClient

Imports System.Drawing.Printing
Imports System.Windows.Forms

Imports System.Data.SqlServerCe
Module Module_1

    ''' <summary>
    ''' These fields are shared by every caller, and nothing in this module resets them, so they
    ''' keep counting until other code sets them.
    ''' </summary>
    Public Goed, Fout, Totaal, op, Chrono As Short
    Public Datum, ThisMoment As DateTime

    Function DatumScore() As DateTime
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

    Function TotaalScore() As Short
        Totaal = Goed
        Return Totaal
    End Function

    ''' <summary>
    ''' This is the number of answers given so far: for example, 7 right and 2 wrong gives 9.
    ''' </summary>
    Function OpScore() As Short
        op = Goed + Fout
        Return op
    End Function

    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, _
                                  ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, _
                                  ByVal tempo As String)
        ' The Using block disposes the connection when the insert ends, even if it throws.
        Using conn As SqlCeConnection = New SqlCeConnection( _
            "Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            conn.Open()

            Dim cmd As SqlCeCommand = New SqlCeCommand( _
                  "INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) " & _
                  "VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", conn)

            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            ' The datum column gets the moment of the insert, not the Datum field set by
            ' DatumScore.
            cmd.Parameters.AddWithValue("@datum", DateTime.Now)
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)
            cmd.Parameters.AddWithValue("@tijd", Tijd)
            cmd.Parameters.AddWithValue("@tempo", tempo)
            cmd.ExecuteNonQuery()

        End Using
    End Sub

End Module
