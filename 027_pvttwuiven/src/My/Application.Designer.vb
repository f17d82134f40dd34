Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.pv_tt_wuiven.pv_tt_wuiven
        End Sub

    End Class

End Namespace
