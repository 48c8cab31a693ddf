Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            If Me.CommandLineArgs.Contains("/help") Then
                Me.MainForm = Global.IETrackerPro.zhelp
            Else
                Me.MainForm = Global.IETrackerPro.Secure
            End If
        End Sub
    End Class
End Namespace
