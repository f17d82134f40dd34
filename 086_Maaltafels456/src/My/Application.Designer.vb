Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Maaltafels_4_5_6.maaltafels_4_5_6
        End Sub

    End Class

End Namespace
