Public Class Form8
    Dim NewPoint As New Point
    Dim X, Y As Integer
    Public FotoYolu As String
    Public Eski11DersHakki As Double
    Public EskiGrupDersHakki As Double

    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function

    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        Me.Dispose()
    End Sub

    Private Sub Baslik_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Giydir()
        Try
            PictureBox22.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "\Fotograflar\FotoYok.jpg")
        Catch ex As Exception
        End Try
        FotoYolu = "FotografSecilmemis"
    End Sub

    Private Sub Form8_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    'Ogretmen kaydi duzenlenirken Sabit Bilgiler'den donuste brans listesini yeniler.
    Public Function BransDoldur()
        BranslarTableAdapter.Fill(Me.Database2DataSet.Branslar)
        Return 1
    End Function

    'Secilen ogrencinin bos / dolu saatlerini (DersKapatmaOgr) gosterir.
    Public Function DoluBosGunDoldurOgr()
        SaatlerTableAdapter.Fill(Me.Database3DataSet.Saatler)
        DersKapatmaOgrTableAdapter.Fill(Me.Database3DataSet.DersKapatmaOgr)
        Dim SaatSayisi As Integer = CInt(SaatlerDataGridView.Rows(0).Cells(0).Value)
        DataGridView1.Rows.Clear()
        If SaatSayisi > 0 Then DataGridView1.Rows.Add(SaatSayisi)
        For i = 0 To SaatSayisi - 1
            DataGridView1.Rows(i).HeaderCell.Value = Trim(SaatlerDataGridView.Rows(0).Cells(i + 1).Value)
        Next
        For Each Satir As DataGridViewRow In DersKapatmaOgrDataGridView.Rows
            If Trim(Satir.Cells(0).Value) = Trim(OgrOgrenciNo.Text) Then
                For i = 0 To SaatSayisi - 1
                    For g = 0 To 6
                        If Satir.Cells(i + 20 * g + 1).Value = "a" Then
                            DataGridView1.Rows(i).Cells(g).Value = My.Resources.Bos20
                            DataGridView1.Rows(i).Cells(g).ToolTipText = "Bos"
                        Else
                            DataGridView1.Rows(i).Cells(g).Value = My.Resources.Dolu20
                            DataGridView1.Rows(i).Cells(g).ToolTipText = "Dolu"
                        End If
                    Next
                Next
            End If
        Next
        Return 1
    End Function

    'Ogrenci Sec
    Private Sub Label200_Click(sender As Object, e As EventArgs) Handles Label200.Click
        Form84.ShowDialog()
    End Sub

    'Sinif Ekle: Sabit Bilgiler'in sadece sinif sayfasi acilir.
    Private Sub Label201_Click(sender As Object, e As EventArgs) Handles Label201.Click
        SinifiTextBox.Text = Trim(ComboBox2.Text)
        Form7.TabControl1.Controls.Remove(Form7.TabPage1)
        Form7.TabControl1.Controls.Remove(Form7.TabPage2)
        Form7.TabControl1.Controls.Remove(Form7.TabPage4)
        Form7.TabControl1.Controls.Remove(Form7.TabPage5)
        Form7.TabControl1.Controls.Remove(Form7.TabPage6)
        Form7.NerdenGeldin.Text = "Ogrenci Kayit Duzenleme"
        Form7.ShowDialog()
    End Sub

    'Bilgileri Kaydet: Ogrenciler ve MuhOgrenciDetay'in guncelleme sorgulariyla yazar.
    Private Sub Label203_Click(sender As Object, e As EventArgs) Handles Label203.Click
        If Trim(OgrOgrenciNo.Text) = "" Then
            MsgBox("          Lutfen Once 'Ogrenci Sec' ile Bilgilerini Guncellemek Istediginiz Ogrenciyi Seciniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmemis")
            Exit Sub
        End If
        If Trim(OgrAdi.Text) = "" Then
            MsgBox("   'Ogrenci Adi' Bilgisi Bos Birakilamaz. Lutfen Bir Ogrenci Adi Giriniz.", MsgBoxStyle.OkOnly, "Ogrenci Adi Girilmemis.!")
            OgrAdi.Select()
            Exit Sub
        End If
        If Trim(OgrSoyadi.Text) = "" Then
            MsgBox("   'Ogrenci Soyadi' Bilgisi Bos Birakilamaz. Lutfen Bir Ogrenci Soyadi Giriniz.", MsgBoxStyle.OkOnly, "Ogrenci Soyadi Girilmemis.!")
            OgrSoyadi.Select()
            Exit Sub
        End If
        Dim no As String = Trim(OgrOgrenciNo.Text)
        Dim ad As String = StrConv(LCase(Trim(OgrAdi.Text)), VbStrConv.ProperCase)
        Dim soyad As String = StrConv(LCase(Trim(OgrSoyadi.Text)), VbStrConv.ProperCase)
        OgrencilerTableAdapter.OgrenciBilgiGuncelle(ad, soyad, Trim(ComboBox2.Text), NumericUpDown1.Value, OgrCezaBaslangic.Value.Date, OgrCezaBitis.Value.Date, NumericUpDown2.Value, KayitTarihi.Value.Date, NumericUpDown3.Value, no)
        MuhOgrenciDetayTableAdapter.BilgiGuncelleDetay2(ad, soyad, Trim(ComboBox2.Text), OgrDogumTarihi.Value.Date, Trim(OgrAnneAdi.Text), Trim(OgrBabaAdi.Text), Trim(OgrEvTel.Text), Trim(OgrOgrenciCep.Text), Trim(OgrVeliCep.Text), Trim(OgrOkulu.Text), Trim(OgrAdres.Text), Trim(OgrNotumuz.Text), Trim(OgrOgrenciTC.Text), Trim(OgrAnneTC.Text), Trim(OgrBabaTC.Text), Trim(OgrEPosta.Text), Trim(OgrEPosta2.Text), Trim(OgrAnneMeslek.Text), Trim(OgrBabaMeslek.Text), no)
        IslemGecmisiOgrenciYeniTableAdapter.Insert(no, ad, soyad, "Guncelleme", Format(Today.Date, "Short Date"), Format(Now, "HH:mm"), "OGRENCI BILGILERI GUNCELLENDI. DERS HAKKI " & Eski11DersHakki & " > " & NumericUpDown1.Value & ", GRUP HAKKI " & EskiGrupDersHakki & " > " & NumericUpDown3.Value & ".", Trim(Form5.Kullanici))
        Eski11DersHakki = NumericUpDown1.Value
        EskiGrupDersHakki = NumericUpDown3.Value
        OgrAdi.Text = ad
        OgrSoyadi.Text = soyad
        MsgBox("         Ogrenci bilgileri basari ile guncellendi.", MsgBoxStyle.OkOnly, "Kayit Basarili.!")
    End Sub
End Class
