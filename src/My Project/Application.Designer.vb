Namespace My

    Partial Friend Class MyApplication

        'Form1 is the main form: closing it ends the program.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.brilador.Form1
        End Sub

    End Class

End Namespace
