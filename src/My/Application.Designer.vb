Namespace My

    ' The start: the login (Form28) is the main form. Form5's logout shows it again, so it is
    ' hidden, never closed, while the main page is open; closing it ends the program.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.Form28
        End Sub

        ' Mono leaves the forms under a modal dialog disabled when the dialog is disposed rather than
        ' closed, and the program's dialogs end with Dispose: once idle, the top dialog (or, with none
        ' open, every shown form) is enabled again, as it is when a dialog closes.
        Protected Overrides Function OnStartup(ByVal eventArgs As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) As Boolean
            AddHandler Global.System.Windows.Forms.Application.Idle, AddressOf PencereleriEtkinlestir
            Return MyBase.OnStartup(eventArgs)
        End Function

        Private Sub PencereleriEtkinlestir(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Ustte As Global.System.Windows.Forms.Form = Nothing
            For Each f As Global.System.Windows.Forms.Form In Global.System.Windows.Forms.Application.OpenForms
                If f.Visible AndAlso f.Modal Then Ustte = f
            Next
            For Each f As Global.System.Windows.Forms.Form In Global.System.Windows.Forms.Application.OpenForms
                If f.Visible AndAlso Not f.Enabled AndAlso (Ustte Is Nothing OrElse f Is Ustte) Then f.Enabled = True
            Next
        End Sub
    End Class
End Namespace
