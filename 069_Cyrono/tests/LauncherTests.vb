Imports System.IO
Imports Cyrono
Imports Xunit

Public Class LauncherTests

    ''' <summary>The ids of the running processes whose command line names the program.</summary>
    Private Shared Function Running(program As String) As List(Of Integer)
        Dim ids As New List(Of Integer)()
        For Each dir As String In Directory.GetDirectories("/proc")
            Dim id As Integer
            If Integer.TryParse(Path.GetFileName(dir), id) Then
                Try
                    If File.ReadAllText(dir & "/cmdline").Contains(program) Then ids.Add(id)
                Catch ex As IOException
                End Try
            End If
        Next
        Return ids
    End Function

    Private Shared Function StartsOnClick(target As Object, program As String) As Boolean
        Dim before = Running(program)
        Click(target)
        Dim started As New List(Of Integer)()
        For i As Integer = 1 To 50
            started = Running(program).Except(before).ToList()
            If started.Count > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        For Each id In started
            Process.GetProcessById(id).Kill()
        Next
        Return started.Count > 0
    End Function

    <Fact>
    Public Sub ClickOnAnExercisePictureStartsThatProgram()
        Dim form = Open(Of educyrono)()
        Assert.True(StartsOnClick(form.pic9t, "Cyrono-cd\taal\09-Wal-vis.exe"))
        form.Close()
    End Sub

End Class
