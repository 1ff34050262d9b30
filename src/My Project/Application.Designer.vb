Namespace My

    'The program starts through the Visual Basic application framework with conertor as its main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.zaltatra.conertor
        End Sub

    End Class

End Namespace
