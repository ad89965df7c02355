Namespace My

    Partial Friend Class MyApplication

        'Das Hauptformular der Anwendung ist die Standardinstanz von Form1.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.Form1
        End Sub
    End Class
End Namespace
