Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Structuurreeksen_poes.structuurreeksen_poes
        End Sub

    End Class

End Namespace
