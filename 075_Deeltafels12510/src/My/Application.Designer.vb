Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Deeltafels_1_2_5_10.deeltafels_1
        End Sub

    End Class

End Namespace
