Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Spiegelbeeldwoorden_visueel.spiegelbeeldwoorden
        End Sub

    End Class

End Namespace
