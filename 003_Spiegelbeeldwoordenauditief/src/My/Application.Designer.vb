Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Spiegelbeeldwoorden_auditief.spiegelbeeldwoorden_auditief
        End Sub

    End Class

End Namespace
