Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.pv_vt___dansen.pv_vt_dansen
        End Sub

    End Class

End Namespace
