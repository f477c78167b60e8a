Namespace My
    'The application framework's start: Sub Main comes from the compiler's My template and runs
    'this application, which opens Form1 and ends when Form1 closes.
    Partial Friend Class MyApplication
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.mohconfig.Form1
        End Sub
    End Class
End Namespace
