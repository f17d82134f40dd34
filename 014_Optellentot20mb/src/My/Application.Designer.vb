Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Optellen_tot_20_mb.plus_tot_20_mb
        End Sub

    End Class

End Namespace
