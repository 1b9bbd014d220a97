Namespace My

    'The program starts on the main menu, Form3.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.EndOfSemProject.Form3
        End Sub
    End Class
End Namespace
