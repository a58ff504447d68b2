Namespace My

    'Form di avvio dell'applicazione: lo splash, il cui pulsante START apre la schermata principale.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DCLogger.SplashScreen
        End Sub
    End Class

End Namespace
