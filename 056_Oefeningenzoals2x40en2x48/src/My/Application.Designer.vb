Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Oefeningen_zoals_2x40_en_2x48.dubbel
        End Sub

    End Class

End Namespace
