Namespace My

    ' The application framework of MyType WindowsForms: MainForm's default instance is the main
    ' window, and the program ends when it closes.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Vorleser.MainForm
        End Sub

    End Class

End Namespace
