Namespace My

    ' The start form: Form1 does all its work in Form1_Load.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.turbo04.Form1
        End Sub
    End Class
End Namespace
