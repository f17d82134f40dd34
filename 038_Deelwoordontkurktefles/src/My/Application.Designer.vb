Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Deelwoord___ontkurkte_fles.deelwoord5
        End Sub

    End Class

End Namespace
