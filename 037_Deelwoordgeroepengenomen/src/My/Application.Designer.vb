Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Deelwoord___geroepen_genomen.deelwoord4
        End Sub

    End Class

End Namespace
