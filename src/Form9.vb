Public Class Form9

    ' Kurum Bilgileri: the header lines, logo size and school year that the main page and the print
    ' screens read from Bilgiler (rows 0, 1, 3, 4, 5 = BilgiKodu 1, 2, 4, 5, 6), and the logo. A new
    ' logo goes to Logo\Gecici.bmp, since logo.bmp is held open by the main page; GeciciMi tells the
    ' print screens to use it, and the main page copies it over logo.bmp at the next start.
    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        TextBox1.Text = Trim(Me.Database2DataSet.Bilgiler.Rows(0).Item("Bilgi"))
        TextBox2.Text = Trim(Me.Database2DataSet.Bilgiler.Rows(1).Item("Bilgi"))
        NumericUpDown1.Value = Val(Me.Database2DataSet.Bilgiler.Rows(3).Item("Bilgi"))
        NumericUpDown2.Value = Val(Me.Database2DataSet.Bilgiler.Rows(4).Item("Bilgi"))
        TextBox3.Text = Trim(Me.Database2DataSet.Bilgiler.Rows(5).Item("Bilgi"))
        Try
            PictureBox1.Image = Image.FromStream(New IO.MemoryStream(My.Computer.FileSystem.ReadAllBytes(My.Computer.FileSystem.CurrentDirectory & If(Form5.GeciciMi, "\Logo\Gecici.bmp", "\Logo\logo.bmp"))))
        Catch ex As Exception
        End Try
    End Sub

    ' Logo sec
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OpenFD.Title = "Logo Dosyanizi Seciniz"
        OpenFD.Filter = "Resim Dosyalari (*.bmp;*.jpg;*.png)|*.bmp;*.jpg;*.png"
        If OpenFD.ShowDialog <> DialogResult.OK Then Exit Sub
        Using Resim As Image = Image.FromStream(New IO.MemoryStream(My.Computer.FileSystem.ReadAllBytes(OpenFD.FileName)))
            Using Dosya As New IO.FileStream(My.Computer.FileSystem.CurrentDirectory & "\Logo\Gecici.bmp", IO.FileMode.Create)
                Resim.Save(Dosya, Imaging.ImageFormat.Bmp)
            End Using
        End Using
        Form5.GeciciMi = True
        PictureBox1.Image = Image.FromStream(New IO.MemoryStream(My.Computer.FileSystem.ReadAllBytes(My.Computer.FileSystem.CurrentDirectory & "\Logo\Gecici.bmp")))
    End Sub

    ' Kaydet
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.BilgilerTableAdapter.BilgiGuncelleme(Trim(TextBox1.Text), 1)
        Me.BilgilerTableAdapter.BilgiGuncelleme(Trim(TextBox2.Text), 2)
        Me.BilgilerTableAdapter.BilgiGuncelleme(NumericUpDown1.Value.ToString, 4)
        Me.BilgilerTableAdapter.BilgiGuncelleme(NumericUpDown2.Value.ToString, 5)
        Me.BilgilerTableAdapter.BilgiGuncelleme(Trim(TextBox3.Text), 6)
        Form5.Label1.Text = Trim(TextBox1.Text) & " " & Trim(TextBox2.Text)
        Form5.Text = Form5.Label1.Text
        Form5.Label2.Text = Trim(TextBox3.Text) & " Egitim Ogretim Yili"
        MsgBox("          Kurum bilgileri kaydedildi.", MsgBoxStyle.OkOnly, "Bilgi")
    End Sub
End Class
