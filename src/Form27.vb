Public Class Form27

    ' Yedekleme: back up to the server (Form113) or restore / delete a backup (Form114).
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form113.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form114.ShowDialog()
    End Sub
End Class
