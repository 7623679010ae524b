Namespace My

    ' The compiler's Sub Main runs My.Application; this names the window it opens.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RuneCalc.Form1
        End Sub
    End Class
End Namespace
