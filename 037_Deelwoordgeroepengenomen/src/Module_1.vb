' Keeps the exercise's running score in shared module fields and saves a finished result as one
' row in a local SQL Server Compact database. GoedScore and FoutScore each add one to their own
' counter. OpScore and TotaalScore only derive values from those counters, so they reflect
' whatever increments came before the call.
Imports System.Drawing.Printing
Imports System.Data.SqlServerCe
Module Module_1
    ''' <summary>
    ''' These are Int16 counters, so with Visual Basic's default overflow checking an increment past
    ''' 32767 throws. Nothing here resets them.
    ''' </summary>
    Public Goed, Fout, Totaal, op As Int16
    Public Datum, ThisMoment As Date
    Function DatumScore() As Date
        ThisMoment = Now
        Datum = Now
        Return Datum
    End Function
    Function GoedScore() As Int16
        Goed = Goed + 1 : Return Goed
    End Function
    Function FoutScore() As Int16
        Fout = Fout + 1
        Return Fout
    End Function
    Function TotaalScore() As Int16
        Totaal = Goed
        Return Totaal
    End Function
    Function OpScore() As Int16
        ' For example, after three GoedScore calls and two FoutScore calls, op becomes 5.
        op = Goed + Fout
        Return op
    End Function
    Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String)
        Using cn As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\taalpunten.sdf;Persist Security Info=False;")
            cn.Open()
            Dim cmd As New SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam)", cn)
            cmd.Parameters.AddWithValue("@proef", proef)
            cmd.Parameters.AddWithValue("@goed", goed)
            cmd.Parameters.AddWithValue("@fout", fout)
            ' The stored date is taken at insert time, not from the Datum field that DatumScore
            ' sets.
            cmd.Parameters.AddWithValue("@datum", Date.Now)
            cmd.Parameters.AddWithValue("@achternaam", achternaam)
            cmd.Parameters.AddWithValue("@voornaam", voornaam)
            cmd.Parameters.AddWithValue("@voldoende", voldoende)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
