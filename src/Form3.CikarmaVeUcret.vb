Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    '############################################################
    'YENI DERS SILMEYE BASLARKEN
    '############################################################
    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.Click
        ' A user whose trimmed name is "Yonetici" skips the check; anyone else is looked up with
        ' YetkiBul(2), and an empty YetkilerDataGridView afterwards stops the removal before
        ' anything is deleted.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Call Form5.YetkiBul(2)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dersten Ogrenci Silme Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Dim ogrno, ayarSaatders, ayarDakiders As String
        Dim saat, sira, dakika As Integer
        ' A single-row grid always uses row 0, whatever CurrentRow is; otherwise the current row
        ' picks the student.
        If Dgv.Rows.Count = 1 Then
            sira = 0
        Else
            sira = Dgv.CurrentRow.Index
        End If
        ' Column 2 holds the student number, and columns 0 and 1 hold the first and last name. A
        ' blank number leaves the handler silently.
        ogrno = Trim(Dgv.Rows(sira).Cells(2).Value)
        If ogrno = "" Then
            Exit Sub
        End If
        Dim ograd, ogrsoyad As String
        ograd = Trim(Dgv.Rows(sira).Cells(0).Value)
        ogrsoyad = Trim(Dgv.Rows(sira).Cells(1).Value)
        Dim onay As Integer
        onay = MsgBox("     " & ogrno & " Numarali, '" & UCase(ograd) & " " & UCase(ogrsoyad) _
        & "' Isimli Ogrenciyi Dersten Silmek Istediniz. Bunu Onayliyor Musunuz?" & vbCr & vbCr _
        & "ONEMLI NOT (PROGRAMIN MUHASEBE BOLUMUNU KULLANAN KURUMLAR ICIN): Silmek istediginiz bu ders ogrenciye yazildiktan sonra, ilgili ogretmene odeme yaptiysaniz veya ogrenciden odeme aldiysaniz, hesaplanan borc icerisinde bu dersin de ucreti bulundugundan dersi silmeniz durumunda ogretmene olan borcunuz veya ogrencinin kuruma olan borcu negatif (alacak) durumuna dusebilir. Eger bu ders yazildiktan sonra herhangi bir odeme almadiysaniz veya odeme yapmadiysaniz sorun olmayacaktir.", vbYesNo, "Ogrenciyi Dersten Silme Onayi.!")

        ' Only a Yes answer goes on to the deletions. The prompt warns that payments already made
        ' or taken can leave a negative balance.
        If onay = vbNo Then Exit Sub

        '3 Tabloya da Yazilan Dersler Ayni Anda Temizleniyor

        Form1.DerslerTableAdapter1.DerslerTablosundanDersiTemizle(Form1.SeciliTarih, ogrno, bKodu.Text, Form1.SeciliSaatNo)

        ' Both accounting deletes use the same four keys as the lesson delete: selected date,
        ' student number, teacher code from bKodu and Form1.SeciliSaatNo.
        Me.MuhDersOgrenciTableAdapter.DersSilme(Form1.SeciliTarih, ogrno, bKodu.Text, Form1.SeciliSaatNo)
        Me.MuhDersOgretmenTableAdapter.DersSilme(Form1.SeciliTarih, ogrno, bKodu.Text, Form1.SeciliSaatNo)
        ' These two queries are keyed only by the teacher code and the student number, not by date
        ' or slot.
        Form1.OgretmenlerTableAdapter1.QueryOgretmendenDersSil(Me.bKodu.Text)
        Form1.OgrencilerTableAdapter1.QueryOgrenciyiDerstenSil(ogrno)

        ' Hour and minute are zero-padded to a fixed HH:mm form. For example, 9:05 becomes "09"
        ' and "05", then "09:05".
        saat = Now.Hour
        dakika = Now.Minute
        ayarSaatders = CStr(saat)

        If Len(ayarSaatders) = 1 Then ayarSaatders = "0" & ayarSaatders

        ayarDakiders = CStr(dakika)

        If Len(ayarDakiders) = 1 Then ayarDakiders = "0" & ayarDakiders

        ayarSaatders = ayarSaatders & ":" & ayarDakiders

        ' The student-side history row records today's date and time, the acting user, and the
        ' teacher, lesson date, slot text and branch.
        Form1.IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(ogrno), Trim(ograd), Trim(ogrsoyad), "Silme", Format(Today.Date, "Short Date"), Trim(ayarSaatders), "1-1 DERS SILME (OGRETMEN: " & Trim(bAdi.Text) & " " & Trim(bSoyadi.Text) & ". DERS TARIHI: " & Format(Form1.SeciliTarih, "Short Date") & ". DERS SAATI:  " & Trim(derssaati.Text) & ". DERS: " & Trim(bBransi.Text) & ")", Trim(Form5.Kullanici))

        '###########################################################################################################

        Form1.IslemGecmisiOgretmenYeniTableAdapter.Insert(Trim(bKodu.Text), Trim(bAdi.Text), Trim(bSoyadi.Text), "Silme", Format(Today.Date, "Short Date"), Trim(ayarSaatders), "1-1 DERS SILME (OGRENCI: " & Trim(ograd) & " " & Trim(ogrsoyad) & ". DERS TARIHI: " & Format(Form1.SeciliTarih, "Short Date") & ". DERS SAATI: " & Trim(derssaati.Text) & ")", Trim(Form5.Kullanici))

        'kalan ders hakki arttiriliyor
        If Trim(ogrno) = Trim(Form1.OgrNumara.Text) Then
            Dim def As Integer

            ' The remaining-lesson count on Form1 goes up by one only when the removed student is
            ' the one shown there. The label text is converted implicitly to Integer, so it must
            ' hold a whole number.
            def = Form1.OgrKalanDersHakki.Text
            def = def + 1

            Form1.OgrKalanDersHakki.Text = def

        End If
        Dim gord As Integer
        Dim gors As Integer

        ' The current cell of the Form1 grid the dialog was opened from is saved, so the same cell
        ' can be selected again after both grids are refilled below. For a NerdenGeldinki2 value
        ' other than these three, neither grid is touched.
        If NerdenGeldinki2 = "Ogrenci" Then
            gord = Form1.DataGridView1.CurrentCell.RowIndex
            gors = Form1.DataGridView1.CurrentCell.ColumnIndex
        End If

        If NerdenGeldinki2 = "Ogretmen" Or NerdenGeldinki2 = "Ogretmen2" Then
            gord = Form1.DataGridView.CurrentCell.RowIndex
            gors = Form1.DataGridView.CurrentCell.ColumnIndex
        End If

        Form1.SecilenOgretmeniTabloyaDoldur()
        Form1.SecilenOgrenciyiTabloyaDoldur()

        If NerdenGeldinki2 = "Ogrenci" Then
            Form1.DataGridView1.Item(gors, gord).Selected = True
        End If

        If NerdenGeldinki2 = "Ogretmen" Or NerdenGeldinki2 = "Ogretmen2" Then
            Form1.DataGridView.Item(gors, gord).Selected = True
        End If


        ' One row means the removed student was the only one in the lesson. All lesson controls
        ' are hidden and Label5 is shown. The handler then returns before the grid row is removed
        ' and before the Muh2 fee update.
        If Dgv.Rows.Count = 1 Then
            Panel1.Visible = False
            Panel6.Visible = False
            PictureBox1.Visible = False
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            PictureBox4.Visible = False
            PictureBox5.Visible = False
            PictureBox6.Visible = False
            PictureBox7.Visible = False
            PictureBox8.Visible = False
            PictureBox9.Visible = False
            PictureBox10.Visible = False
            PictureBox11.Visible = False
            PictureBox12.Visible = False
            PictureBox13.Visible = False
            PictureBox14.Visible = False
            Label14.Visible = False
            Label24.Visible = False
            Label5.Visible = True
            Exit Sub
        End If

        Dim i As Integer

        ' When the current row is the last one, columns 0–3 are shifted down one row and row 0 is
        ' removed. For rows A, B, C with C current, the loop gives A, A, B, and the removal leaves
        ' A, B. The order is kept and C is gone.
        If Dgv.CurrentCell.RowIndex + 1 = Dgv.Rows.Count Then
            For i = Dgv.Rows.Count - 2 To 0 Step -1

                Dgv.Rows(i + 1).Cells(0).Value = Dgv.Rows(i).Cells(0).Value
                Dgv.Rows(i + 1).Cells(1).Value = Dgv.Rows(i).Cells(1).Value
                Dgv.Rows(i + 1).Cells(2).Value = Dgv.Rows(i).Cells(2).Value
                Dgv.Rows(i + 1).Cells(3).Value = Dgv.Rows(i).Cells(3).Value

            Next

            Dgv.Rows.RemoveAt(0)
            DgvBoyut()

        Else

            ' Any other current row is removed directly.
            Dgv.Rows.Remove(Dgv.CurrentRow)
            DgvBoyut()

        End If

        ' The fee is reassigned among the remaining students only when cell (7,1) of
        ' Form1.BilgilerDataGridView reads "Muh2".
        If Trim(Form1.BilgilerDataGridView.Rows(7).Cells(1).Value) <> "Muh2" Then Exit Sub

        ' With one student left, that student's teacher-accounting row gets the amount in
        ' OgretmeneVerilcek.
        If Dgv.Rows.Count = 1 Then
            Form1.MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(Trim(OgretmeneVerilcek.Text), Form1.SeciliTarih, Trim(Dgv.Rows(0).Cells(2).Value), Trim(bKodu.Text), Form1.SeciliSaatNo)
        Else
            ' With several students left, the first row in the grid gets the OgretmeneVerilcek
            ' amount and every other row gets zero, formatted with "#,##0.00". For example, with B
            ' and C remaining, B gets the full amount and C gets zero.
            For i = 0 To Dgv.Rows.Count - 1
                If i = 0 Then
                    Form1.MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(Trim(OgretmeneVerilcek.Text), Form1.SeciliTarih, Trim(Dgv.Rows(i).Cells(2).Value), Trim(bKodu.Text), Form1.SeciliSaatNo)
                Else
                    Form1.MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(Format(0, "#,##0.00"), Form1.SeciliTarih, Trim(Dgv.Rows(i).Cells(2).Value), Trim(bKodu.Text), Form1.SeciliSaatNo)
                End If

            Next

        End If

    End Sub
    '############################################################
    'UCRET GUNCELLEME OLCAK
    '############################################################
    Private Sub Label27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label27.Click
        ' This is the same permission rule as the removal, checked with YetkiBul(3).
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Call Form5.YetkiBul(3)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Yazilmis Derslerin Ucret Bilgilerini Değiştirme (Guncelleme) Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        ' "Muh1" in cell (7,1) opens Form62; any other value, including "Muh2" or blank, opens
        ' Form63. Both open as modal dialogs.
        If Trim(Form1.BilgilerDataGridView.Rows(7).Cells(1).Value) = "Muh1" Then

            Form62.ShowDialog()
        Else

            Form63.ShowDialog()
        End If

        Exit Sub

    End Sub

End Class
