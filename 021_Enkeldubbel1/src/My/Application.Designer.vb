Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Enkel_dubbel_1.enkel_dubbel_1
        End Sub

    End Class

End Namespace
