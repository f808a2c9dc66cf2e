Namespace My

    'Startet die Anwendung mit DemoTweak als Hauptformular.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.PES2012DemoTweak.DemoTweak
        End Sub
    End Class

End Namespace
