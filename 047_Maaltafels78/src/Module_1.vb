' Keeps the right, wrong and attempt counters of an exercise round in shared module fields, and
' writes a finished result as one row to a local SQL Server Compact database. GoedScore and
' FoutScore each raise their own counter. TotaalScore and OpScore only derive values from those
' two, so they reflect whatever increments happened before they are called.
Imports System.Data.SqlServerCe

Module Module_1

#Region "DeclareFinal"
    ''' <summary>
    ''' These counters are shared by every caller, and nothing in this module resets them.
    ''' </summary>
    Public Goed, _
         Fout, _
         Totaal, _
         op, _
         Chrono As Short

    Public Datum, ThisMoment As Date

#End Region


#Region "Datum"

    Public Function DatumScore() As Date
        ThisMoment = Now
        Datum = Now
        Return (Datum)
    End Function
#End Region

#Region "GoedFoutTotalExOp"

    Public Function GoedScore() As Short
        Goed = Goed + 1
        Return (Goed)
    End Function
    Public Function FoutScore() As Short
        Fout = Fout + 1
        Return (Fout)
    End Function
    Public Function TotaalScore() As Short
        Totaal = Goed
        Return (Totaal)
    End Function

    Public Function OpScore() As Short
        ' Example: after three GoedScore and two FoutScore calls, op becomes 5.
        op = Goed + Fout
        Return (op)
    End Function
#End Region

#Region "ResultaatInvoegen"
    ''' <summary>
    ''' The goed and fout parameters hide the module fields of the same names inside this method,
    ''' because Visual Basic names ignore case.
    ''' </summary>
    Public Sub resultaat_invoegen(ByVal proef As String, ByVal achternaam As String, ByVal voornaam As String, ByVal goed As Integer, ByVal fout As Integer, ByVal voldoende As String, ByVal Tijd As Integer, ByVal tempo As String)
        Using verbinding As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf;Persist Security Info=False;")
            verbinding.Open()
            Dim opdracht As SqlCeCommand = New SqlCeCommand("INSERT INTO Resultaten  (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES(@proef, @datum, @goed, @fout, @voldoende, @achternaam, @voornaam, @tempo, @tijd)", verbinding)
            opdracht.Parameters.AddWithValue("@proef", proef)
            opdracht.Parameters.AddWithValue("@goed", goed)
            opdracht.Parameters.AddWithValue("@fout", fout)
            ' The row's date is read from the clock again here rather than taken from the Datum
            ' field.
            opdracht.Parameters.AddWithValue("@datum", DateTime.Now)
            opdracht.Parameters.AddWithValue("@achternaam", achternaam)
            opdracht.Parameters.AddWithValue("@voornaam", voornaam)
            opdracht.Parameters.AddWithValue("@voldoende", voldoende)
            opdracht.Parameters.AddWithValue("@tijd", Tijd)
            opdracht.Parameters.AddWithValue("@tempo", tempo)

            opdracht.ExecuteNonQuery()
        End Using
    End Sub
#End Region

End Module
