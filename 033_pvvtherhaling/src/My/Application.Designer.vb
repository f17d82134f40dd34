Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.pv_vt___herhaling.pv_vt_herhaling
        End Sub

    End Class

End Namespace
