''' <summary>
''' Keeps a running score in shared module fields and saves a finished result as one row in a local
''' SQL Server Compact database. Each score function updates one field and returns it. TotaalScore
''' and OpScore are worked out from Goed and Fout, so they reflect the counts only when called after
''' those change. The insert method takes all its values as arguments and reads none of the module
''' fields.
''' </summary>
Module Module_1
    Public Goed As Short
    Public Fout As Short
    Public Totaal As Short
    Public op As Short
    Public Datum As DateTime
    Public ThisMoment As DateTime

    Public Function DatumScore() As DateTime

        ThisMoment = Now
        Datum = Now

        Return Datum

    End Function
    Public Function GoedScore() As Short

        ' Goed is a Short, and VB checks integer overflow by default, so an increment past 32767
        ' throws OverflowException instead of wrapping.
        Goed = Goed + 1

        Return Goed

    End Function
    Public Function FoutScore() As Short

        Fout = Fout + 1

        Return Fout

    End Function
    Public Function TotaalScore() As Short

        ' Totaal copies only the correct count. With Goed 7 and Fout 3 it returns 7, while OpScore
        ' returns 10.
        Totaal = Goed

        Return Totaal

    End Function
    Public Function OpScore() As Short

        op = Goed + Fout

        Return op

    End Function
    ''' <summary>
    ''' Because VB names are case-insensitive, the goed and fout parameters hide the module fields
    ''' Goed and Fout inside this Sub.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)

        ' A connection to the fixed database path is opened for each call and disposed by Using,
        ' even if the insert throws.
        Using db As New SqlServerCe.SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")

            db.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", db)
            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            ' The stored date is taken at insert time and does not depend on the Datum field set
            ' by DatumScore.
            cmd.Parameters.AddWithValue("@datum", DateTime.Now)
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)
            cmd.ExecuteNonQuery()
        End Using

    End Sub

End Module
