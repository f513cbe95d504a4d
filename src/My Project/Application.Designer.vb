Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThrough()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Reminder.Form2
        End Sub
    End Class
End Namespace
