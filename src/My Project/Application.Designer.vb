Namespace My

    Partial Friend Class MyApplication

        ' ShutdownMode stays at its default, AfterMainFormCloses: closing the board ends the program.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Jeopardy_2._0.Form1
        End Sub

        ' Mono's Form.Dispose releases the message boxes that a dialog owns even when its finalizer
        ' calls it, and at exit that lays the dialog out with fonts already finalized, which crashes;
        ' so the dialogs that show message boxes are disposed while the program still runs.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnShutdown()
            My.Forms.C1V1 = Nothing
            My.Forms.C1V2 = Nothing
            My.Forms.C1V3 = Nothing
            My.Forms.C1V4 = Nothing
            My.Forms.C2V1 = Nothing
            My.Forms.C2V2 = Nothing
            My.Forms.C2V3 = Nothing
            My.Forms.C2V4 = Nothing
            My.Forms.C3V1 = Nothing
            My.Forms.C3V2 = Nothing
            My.Forms.C3V3 = Nothing
            My.Forms.C3V4 = Nothing
            My.Forms.Final = Nothing
            MyBase.OnShutdown()
        End Sub
    End Class

End Namespace
