Namespace My

    'The compiler's My.Application starts the program through this class; Form1 is its main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.EZContacts.Form1
        End Sub
    End Class

End Namespace
