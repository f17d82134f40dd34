Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Maaltafels_2_3_9.maaltafels_1_2_9
        End Sub

    End Class

End Namespace
