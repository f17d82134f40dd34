Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Honderdveld_deeltallen.honderdveld_deeltallen
        End Sub

    End Class

End Namespace
