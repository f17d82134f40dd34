' Checks the report against the SQL Server Compact database wiskundepunten.sdf. One test writes a
' row directly and expects the Overzicht grid to list it first. The other sends a row through
' ResultatenTableAdapter's Insert, Update and Delete. Each test marks its rows with a proef text
' of its own and deletes them in Finally, so no test rows stay behind.
Imports System.Data.SqlServerCe
Imports Rapport.puntenDataSetTableAdapters
Imports Xunit

Public Class RapportpuntenDataSetTableAdapterTests

    <Fact>
    Public Sub ReportListsTheSavedResultsNewestFirst()
        ' A finished exercise's row, as resultaat_invoegen writes it; a day ahead, so it is the newest.
        Using verbinding As New SqlCeConnection("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf")
            verbinding.Open()
            Dim opdracht As New SqlCeCommand("INSERT INTO Resultaten (proef, datum, goed, fout, voldoende, achternaam, voornaam, tempo, tijd) VALUES (@proef, @datum, 8, 2, 'voldoende', 'Rapport', 'Lijst', 'snel', 60)", verbinding)
            opdracht.Parameters.AddWithValue("@proef", "Rapporttest lijst")
            opdracht.Parameters.AddWithValue("@datum", Date.Now.AddDays(1))
            opdracht.ExecuteNonQuery()
            Try
                Dim form = Open(Of Overzicht)()
                Dim eerste = form.dgResultaten.Rows(0)
                Assert.Equal("Rapporttest lijst", eerste.Cells("proef").Value)
                ' goed comes back as the Integer 8, matching the column type.
                Assert.Equal(8, eerste.Cells("goed").Value)
                Assert.Equal("Lijst", eerste.Cells("voornaam").Value)
                form.Close()
            Finally
                ' Deleting by proef removes every row with this text, including any left over from
                ' an earlier run.
                opdracht = New SqlCeCommand("DELETE FROM Resultaten WHERE proef = @proef", verbinding)
                opdracht.Parameters.AddWithValue("@proef", "Rapporttest lijst")
                opdracht.ExecuteNonQuery()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AdapterInsertsUpdatesAndDeletesARow()
        Dim adapter As New ResultatenTableAdapter()
        ' Insert returns the number of rows written, here 1.
        Assert.Equal(1, adapter.Insert("Rapporttest rij", Date.Now, 7, 3, "voldoende", "Rapport", "Rij", "snel", 42))
        ' Single needs exactly one row with this proef text; a second one would make it throw.
        Dim rij = adapter.GetData().Select("proef = 'Rapporttest rij'").Single()
        Dim id As Integer = rij("id")
        Try
            Assert.Equal(7, rij("goed"))
            rij("goed") = 9
            rij("tempo") = "traag"
            Assert.Equal(1, adapter.Update(rij))
            ' The row is read back by id, so the check sees the stored values and not the edited
            ' row in memory.
            rij = adapter.GetData().Select("id = " & id).Single()
            Assert.Equal(9, rij("goed"))
            Assert.Equal("traag", rij("tempo"))
            Assert.Equal("Rij", rij("voornaam"))
        Finally
            ' Deleting by id in Finally removes the row even when an assertion above fails.
            Assert.Equal(1, adapter.Delete(id))
        End Try
        Assert.Empty(adapter.GetData().Select("id = " & id))
    End Sub

End Class
