Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Oefeningen_zoals_7x30_en_60x4.zeventig_maal_drie
        End Sub

    End Class

End Namespace
