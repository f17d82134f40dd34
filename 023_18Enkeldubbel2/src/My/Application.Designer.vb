Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global._18_Enkel_dubbel_2.enkel_dubbel_2
        End Sub

    End Class

End Namespace
