Imports Wal_vis
Imports Xunit

Public Class WalvisTests

    <Fact>
    Public Sub StopEndsTheProgram()
        Assert.True(EndsOnClick(Of Wal_vis.walvis)("C:\Cyrono-cd\taal\09-Wal-vis.exe", Function(f) f.btStop))
    End Sub

End Class
