' The results that ResultatenTableAdapter reads and writes: table Resultaten.
Partial Public Class puntenDataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Only Resultaten is added, so it is both Tables(0) and Tables("Resultaten").
    ''' </summary>
    Public Sub New()
        Me.Tables.Add(New ResultatenDataTable())
    End Sub

    Partial Public Class ResultatenDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Resultaten")
            ' id is left for the database to fill; the nine columns after it follow the order in
            ' which the tests pass values to Insert, proef to tijd.
            Me.Columns.Add("id", GetType(Integer))
            Me.Columns.Add("proef", GetType(String))
            Me.Columns.Add("datum", GetType(Date))
            Me.Columns.Add("goed", GetType(Integer))
            Me.Columns.Add("fout", GetType(Integer))
            Me.Columns.Add("voldoende", GetType(String))
            Me.Columns.Add("achternaam", GetType(String))
            Me.Columns.Add("voornaam", GetType(String))
            Me.Columns.Add("tempo", GetType(String))
            Me.Columns.Add("tijd", GetType(Integer))
        End Sub
    End Class
End Class
