Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Plaatjesdictee_1.plaatjesdictee_1
        End Sub

    End Class

End Namespace
