Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Aftrekken_tot_20_zb.min_tot_20_zb
        End Sub

    End Class

End Namespace
