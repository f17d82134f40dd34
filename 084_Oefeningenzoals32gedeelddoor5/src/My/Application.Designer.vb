Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Oefeningen_zoals_32_gedeeld_door_5.deel_rest
        End Sub

    End Class

End Namespace
