Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Structuurreeksen_lat.structuurreeksen_lat
        End Sub

    End Class

End Namespace
