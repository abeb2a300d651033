Namespace My

    Partial Friend Class MyApplication

        'frmMain is the main form: the window that opens at start.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GetPassword.frmMain
        End Sub
    End Class
End Namespace
