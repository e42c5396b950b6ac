Namespace My

    Partial Friend Class MyApplication

        ' ShutdownMode stays at its default, AfterMainFormCloses: closing the board ends the program.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Jeopardy_2._0.Form1
        End Sub
    End Class

End Namespace
