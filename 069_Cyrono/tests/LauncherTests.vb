' Two xUnit facts open the educyrono form and assert, through the helpers StartsOnClick and
' EndsOnClick, on the program path tied to a clicked control.
Imports Cyrono
Imports Xunit

Public Class LauncherTests

    <Fact>
    Public Sub ClickOnAnExercisePictureStartsThatProgram()
        Dim form = Open(Of educyrono)()
        Assert.True(StartsOnClick(form.pic9t, "Cyrono-cd\taal\09-Wal-vis.exe"))
        form.Close()
    End Sub

    <Fact>
    Public Sub TheSuiteStartsAndAfsluitenEndsIt()
        Assert.True(EndsOnClick(Of educyrono)("C:\Cyrono-cd\Cyrono.exe", Function(f) f.btsluiten))
    End Sub

End Class
