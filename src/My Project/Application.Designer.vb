Namespace My

    ' The application's designer part: it names the window that opens at start.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication14.Form1
        End Sub
    End Class
End Namespace
