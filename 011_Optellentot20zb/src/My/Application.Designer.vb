Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Optellen_tot_20_zb.plus_tot_20_zb
        End Sub

    End Class

End Namespace
