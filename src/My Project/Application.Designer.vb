Namespace My

    Partial Friend Class MyApplication

        'The main window is D35892's default instance, so the dialogs reach it as D35892.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TellaLix.DemoBoards.DC1808BB.D35892
        End Sub
    End Class
End Namespace
