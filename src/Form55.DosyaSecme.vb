Partial Public Class Form55
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click
        ' Users whose trimmed name is not Yonetici need permission 33. After Form5.YetkiBul(33),
        ' an empty YetkilerDataGridView is read as lacking it, so a warning is shown and the file
        ' dialog never opens.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(33)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Kasif Veritabanini Secebilme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        OpenFD.InitialDirectory = System.Environment.CurrentDirectory
        OpenFD.Title = "Excel Dosyanizi Seciniz"
        OpenFD.Filter = "Dosya Formati (*.xlsx;*.xls)|*.xlsx;*.xls"
        Dim Sonuc As DialogResult
        Sonuc = OpenFD.ShowDialog
        ' Only an OK result copies the chosen path. CheckFileExists and CheckPathExists are dialog
        ' settings, not results. When both are on, the dialog itself rejects a missing file or
        ' folder before returning.
        If Sonuc = DialogResult.OK AndAlso (OpenFD.CheckFileExists And OpenFD.CheckPathExists) Then
            TextBox1.Text = OpenFD.FileName
        End If
    End Sub

    Private Sub Label11_Click(sender As System.Object, e As System.EventArgs) Handles Label11.Click
        Try
            ' Any failure to launch the video is ignored, so the user sees no message.
            System.Diagnostics.Process.Start("www.evrivex.com/videolar/2_kasiften_veri_alma.mp4")
        Catch ex As Exception

        End Try
    End Sub
End Class
