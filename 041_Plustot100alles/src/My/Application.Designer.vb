Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Plus_tot_100__alles.plus_tot_100_alles
        End Sub

    End Class

End Namespace
