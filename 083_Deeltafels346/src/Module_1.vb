' Holds the score state shared by the program and writes a test result to a SQL Server Compact
' database. GoedScore and FoutScore each add one to their counter and return it. TotaalScore and
' OpScore derive values from those counters without changing them, and nothing here resets them.
Imports System.Data.SqlServerCe


Module Module_1
    Public Goed As Int16 'test met goed
    Public Fout As Int16 ' fouten
    Public Totaal As Int16
    Public op As Int16
    Public Chrono As Int16
    Public Datum, ThisMoment As Date

    Public Function DatumScore() As DateTime

        ThisMoment = Now
        Datum = Now


        Return Datum

    End Function
    Public Function GoedScore() As Int16
        ' Int16 stops at 32767; one more increment raises an OverflowException under VB's default
        ' overflow checking.
        Goed += 1
        Return Goed
    End Function ' goed

    Public Function FoutScore() As Int16
        Fout += 1
        Return Fout
    End Function

    Public Function TotaalScore() As Int16
        Totaal = Goed
        Return Totaal
    End Function
    Public Function OpScore() As Int16
        ' After 7 goed and 3 fout this returns 10, whereas TotaalScore returns 7 because it copies
        ' Goed alone.
        op = Goed + Fout
        Return op
    End Function

    Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Int32, ByVal fout As Int32, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
       
        ' A new connection opens on every call, and Using closes it even when Open or
        ' ExecuteNonQuery throws; the exception still reaches the caller.
        Using conn As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            conn.Open()

            Using cmd As New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", conn)


            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            ' The row's date is taken at insert time, not from the Datum that DatumScore sets.
            cmd.Parameters.AddWithValue("@datum", Date.Now)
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
