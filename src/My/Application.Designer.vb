Namespace My

    'The application framework's part of MyApplication: it names the form that starts the program.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TaxCalc.Form1
        End Sub
    End Class
End Namespace
