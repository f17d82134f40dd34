Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Oefeningen_zoals_9_in_630.negen_in_honderdtachtig
        End Sub

    End Class

End Namespace
