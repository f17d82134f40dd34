Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Persoonsvormen_tt_vt__herhaling.persoonsvormen
        End Sub

    End Class

End Namespace
