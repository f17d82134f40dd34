Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Werkwoordvormen__herhaling.werkwoordvormen
        End Sub

    End Class

End Namespace
