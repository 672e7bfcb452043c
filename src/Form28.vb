Public Class Form28

    ' Login: the user is looked up by name and the stored password compared here, since no
    ' query matches on the password. On success the main page's default instance gets the user,
    ' the machine code and the licence page address before it is shown.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("Lutfen kullanici adinizi giriniz.", MsgBoxStyle.OkOnly, "Eksik Bilgi")
            Exit Sub
        End If
        Me.KullanicilarTableAdapter.KullaniciBul(Me.Database2DataSet.Kullanicilar, Trim(TextBox1.Text))
        If Me.Database2DataSet.Kullanicilar.Rows.Count = 0 OrElse Me.Database2DataSet.Kullanicilar.Rows(0).Item("Sifresi").ToString <> TextBox2.Text Then
            MsgBox("Kullanici adi veya sifre hatali.", MsgBoxStyle.OkOnly, "Hatali Giris")
            Exit Sub
        End If
        Form5.Kullanici = Me.Database2DataSet.Kullanicilar.Rows(0).Item("KullaniciAdi").ToString
        Form5.HardDiskNo = MakineKodu()
        Form5.Sayfa_Adresi = My.Settings.LisansSayfasi
        Form5.Label3.Text = Form5.Kullanici
        TextBox2.Clear()
        Form5.Show()
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ' A code that stays the same on this machine: the system's machine id, else the machine name.
    Private Function MakineKodu() As String
        If IO.File.Exists("/etc/machine-id") Then Return IO.File.ReadAllText("/etc/machine-id").Trim()
        Return Environment.MachineName
    End Function
End Class
