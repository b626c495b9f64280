Namespace My

    'Démarrage : la fenêtre principale est l'instance par défaut de Form1.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.USB_Administrator.Form1
        End Sub

    End Class

End Namespace
