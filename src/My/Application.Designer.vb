Namespace My

    ' The start: the login (Form28) is the main form. Form5's logout shows it again, so it is
    ' hidden, never closed, while the main page is open; closing it ends the program.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.Form28
        End Sub
    End Class
End Namespace
