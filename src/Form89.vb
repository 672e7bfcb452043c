Public Class Form89
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label2.Click
        Dim webAdresi As String = "https://www.evrivex.com/"
        Try
            ' The shell opens the address in the default browser. Launch errors are swallowed
            ' without any message.
            System.Diagnostics.Process.Start(webAdresi)
        Catch ex As Exception
        End Try
    End Sub
End Class
