Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            ' The default instance, which shortcuts' Back and the heat alarm show again.
            Me.MainForm = Global.WellaVio.Form1
        End Sub

    End Class

End Namespace
