Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        ' Accepts only the digit characters (codes 48 to 57) and backspace (code 8), so TextBox4
        ' can hold no sign or separator, and an empty box still yields 0 through Val.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        ' Hides the same two hint labels that ComboBox4 shows on focus, so the hints disappear as
        ' soon as either fee field is left.
        TextBox4.BackColor = Color.White
        Label110.Visible = False
        Label111.Visible = False
    End Sub

    Private Sub ComboBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.GotFocus
        ComboBox4.BackColor = Color.PaleGoldenrod
        Label110.Visible = True
        Label111.Visible = True
    End Sub

    Private Sub ComboBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.LostFocus
        ComboBox4.BackColor = Color.White
        Label110.Visible = False
        Label111.Visible = False
    End Sub

    Private Sub bBransi_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles bBransi.MouseEnter
        bBransi.ForeColor = Color.Blue
    End Sub

    Private Sub bBransi_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles bBransi.MouseLeave
        bBransi.ForeColor = Color.Black
    End Sub

    Private Sub bBransi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bBransi.Click
        ' Sets the mode, teacher code, subject and lesson date on Form16 before opening it
        ' modally, so they are in place when that form loads.
        Form16.NerdenGeldin.Text = "Birebir"
        Form16.OgretmenKod.Text = (Trim(bKodu.Text))
        Form16.GelenDersinAdi.Text = (Trim(bBransi.Text))
        Form16.DersTarihi.Text = derstarihi.Text
        Form16.ShowDialog()

    End Sub

    '____İşlemler  ------------------------------------------------------------------------

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click

        ' Only the user "Yonetici" skips the rights lookup; for anyone else YetkiBul(1) must leave
        ' at least one row in the rights grid, or the booking stops here.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(1)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          " & "Ogrenciyi Derse Ekleme (Ders Olusturma) Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        ' The penalty bounds are inclusive: a selected date equal to either picker's text is
        ' blocked too.
        If Form1.SeciliTarih >= DateTimePicker1.Text And Form1.SeciliTarih <= DateTimePicker2.Text Then
            MsgBox("         " & aNumarasi.Text & " Nolu Ogrenci " & Trim(UCase(aAdi.Text)) & " " & Trim(UCase(aSoyadi.Text)) & ", '" & DateTimePicker1.Text & "' ile '" & DateTimePicker2.Text & "' tarihleri arasinda cezalidir. Bu sebeple ogrenciye belirtilen tarihler arasinda ders yazilamaz. Ogrencinin ceza durumunu ana sayfadan duzenleyebilirsiniz.", , "Ogrenci Cezali!")
            Exit Sub
        End If

        ' A remaining credit of zero or less does not block on its own. Answering Yes continues,
        ' and the decrement further down can then take the credit below zero, for example from 0
        ' to -1.
        If Form1.OgrKalanDersHakki.Text <= 0 Then
            If MsgBox("         " & aNumarasi.Text & " Nolu Ogrenci " & Trim(UCase(aAdi.Text)) & " " & Trim(UCase(aSoyadi.Text)) & " ders hakkini doldurmustur. (Ogrencinizin ders hakkini, ana menudeki, kayit guncelleme bolumunden arttirabilirsiniz) Yine de bu ogrenciye ders yazmak istiyor musunuz?", MsgBoxStyle.YesNo, "Ogrencinin Ders Hakki Dolmus.!") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        Dim bugunkuDersSayisi As Integer

        Try
            ' Counts this student's lessons dated today or later. If the query throws, the message
            ' is shown and the count stays 0, so the limit check below passes.
            bugunkuDersSayisi = CInt(Form1.DerslerTableAdapter1.GirilenTarihveSonrasiDersleriBul(Today.Date, aNumarasi.Text))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' A count equal to the limit already asks for confirmation; for example, a limit of 5 with
        ' 5 future lessons prompts.
        If bugunkuDersSayisi >= CDbl(Form1.OgrIleriTarihDersSiniri.Text) Then
            If MsgBox("         " & aNumarasi.Text & " Nolu Ogrenci " & Trim(UCase(aAdi.Text)) & " " & Trim(UCase(aSoyadi.Text)) & ", bugun ve ileri tarihlere toplam " & bugunkuDersSayisi & " adet ders alarak, ileri tarihe yazilabilecek ders hakki sinirini doldurmustur. Yine de bu ogrenciye ders yazmak istiyor musunuz?", MsgBoxStyle.YesNo, "Ogrencinin Ders Hakki Dolmus.!") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        Dim DersVarmi As Boolean

        DersVarmi = False

        ' Scans every row instead of stopping at the first match, and compares trimmed numbers so
        ' that padding does not hide a duplicate.
        For DersKontrol As Integer = 0 To Dgv.Rows.Count - 1

            If (Trim(aNumarasi.Text)) = Trim(Dgv.Rows(DersKontrol).Cells(2).Value) Then
                DersVarmi = True
            End If

        Next

        If DersVarmi = True Then
            MsgBox(aNumarasi.Text & " Nolu Ogrenci, Bu Derse Zaten kayitli", , "Ogrenci Daha Onceden Kaydedilmis!")
            Exit Sub
        End If

        ' Whole amount plus hundredths: TextBox4 "150" and ComboBox4 "25" give 150 + 0.25 =
        ' 150.25, which displays as 150.25, or as 1,250.50 for 1250 and 50 under comma grouping.
        Dim AlinacakTopTutar As Decimal = Val(Trim(TextBox4.Text)) + Val(ComboBox4.Text) / 100
        OgrencidenAlincak.Text = (Format(AlinacakTopTutar, "#,##0.00"))

        ' From here the writes run in sequence with no enclosing transaction: the lesson, the
        ' student fee, the teacher fee, the two counter queries and then the two history rows. A
        ' failure part way leaves the earlier rows stored.
        Form1.DerslerTableAdapter1.Insert(Form1.SeciliTarih, aNumarasi.Text, bKodu.Text, aAdi.Text, aSoyadi.Text, bAdi.Text, bSoyadi.Text, Button1.Text, Form1.SeciliSaatNo, Form1.SeciliSaat, aSinifi.Text, Trim(ComboBox1.Text), "GELDI", Trim(bBransi.Text))
        Form1.MuhDersOgrenciTableAdapter.Insert(Trim(aNumarasi.Text), Trim(bKodu.Text), Trim(bAdi.Text), Trim(bSoyadi.Text), Form1.SeciliTarih, Form1.SeciliSaatNo, StrConv(LCase(Trim(Button1.Text)), VbStrConv.ProperCase), Trim(OgrencidenAlincak.Text), "GELDI", Trim(bBransi.Text), Trim(Form1.OdemeTurumuz.Text))

        ' Row 7, cell 1 of the settings grid picks the teacher fee. "Muh1" uses the label amount,
        ' "Muh2" writes 0.00, and any other value writes no teacher fee row at all.
        If Trim(Form1.BilgilerDataGridView.Rows(7).Cells(1).Value) = "Muh1" Then
            Form1.MuhDersOgretmenTableAdapter.Insert(Trim(aNumarasi.Text), Trim(bKodu.Text), Trim(aAdi.Text), Trim(aSoyadi.Text), Form1.SeciliTarih, Form1.SeciliSaatNo, StrConv(LCase(Trim(Button1.Text)), VbStrConv.ProperCase), Trim(OgretmeneVerilcek.Text), "GELDI", Trim(aSinifi.Text))
        End If

        If Trim(Form1.BilgilerDataGridView.Rows(7).Cells(1).Value) = "Muh2" Then
            Form1.MuhDersOgretmenTableAdapter.Insert(Trim(aNumarasi.Text), Trim(bKodu.Text), Trim(aAdi.Text), Trim(aSoyadi.Text), Form1.SeciliTarih, Form1.SeciliSaatNo, StrConv(LCase(Trim(Button1.Text)), VbStrConv.ProperCase), Format(0, "#,##0.00"), "GELDI", Trim(aSinifi.Text))
        End If

        Form1.OgretmenlerTableAdapter1.QueryOgretmeneDersYaz(bKodu.Text)
        OgrencilerTableAdapter1.QueryOgrenciyeDersVer(aNumarasi.Text)

        Dim Saat, Dakika, SaatDakika As String
        Dim DakikaSayi, SaatSayi, KalanDersSayisi As Integer
        Dim a, b As Integer
        ' Builds a zero-padded HH:mm stamp; at 9:05 the hour becomes "09" and the minute "05",
        ' giving "09:05". Note that Saat carries the minute, not the hour.
        SaatSayi = Now.Hour
        DakikaSayi = Now.Minute
        SaatDakika = SaatSayi
        If Len(SaatDakika) = 1 Then
            SaatDakika = ("0") + (SaatDakika)
        End If
        Saat = DakikaSayi
        If Len(Saat) = 1 Then
            Saat = ("0") + (Saat)
        End If
        SaatDakika = SaatDakika + ":" + Saat

        ' The student and teacher history rows share the same date, time stamp and fee amounts, so
        ' the two entries can be matched to each other.
        Form1.IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(aNumarasi.Text), Trim(aAdi.Text), Trim(aSoyadi.Text), "Ders Olusturma", Format(Today.Date, "Short Date"), Trim(SaatDakika), "1-1 DERSE EKLEME. (OGRETMEN: " & Trim((bAdi.Text)) & " " & Trim((bSoyadi.Text)) & ". DERS TARIHI: " & Format(derstarihi.Text, "Short Date") & ". DERS SAATI:  " & Trim(derssaati.Text) & ". DERS: " & Trim(bBransi.Text) & ". OGRENCIDEN ALINACAK TUTAR: " & Trim(OgrencidenAlincak.Text) & " TL. OGRETMENE ODENECEK TUTAR: " & Trim(OgretmeneVerilcek.Text) & " TL)", Trim(Form5.Kullanici))
        Form1.IslemGecmisiOgretmenYeniTableAdapter.Insert(Trim(bKodu.Text), Trim(bAdi.Text), Trim(bSoyadi.Text), "Ders Olusturma", Format(Today.Date, "Short Date"), Trim(SaatDakika), "1-1 DERSE EKLEME (OGRENCI: " & Trim((aAdi.Text)) & " " & Trim((aSoyadi.Text)) & ". DERS TARIHI: " & Format(derstarihi.Text, "Short Date") & ". DERS SAATI: " & Trim(derssaati.Text) & ". OGRENCIDEN ALINACAK TUTAR: " & Trim(OgrencidenAlincak.Text) & "TL. OGRETMENE ODENECEK TUTAR: " & Trim(OgretmeneVerilcek.Text) & " TL)", Trim(Form5.Kullanici))

        ' The conversion from the label text is implicit, so a non-numeric value throws here,
        ' after all the database rows have already been written.
        KalanDersSayisi = Form1.OgrKalanDersHakki.Text
        KalanDersSayisi = KalanDersSayisi - 1
        Form1.OgrKalanDersHakki.Text = KalanDersSayisi

        ' The current cell of whichever Form1 grid NerdenGeldinki2 names is saved before the two
        ' refresh calls and then selected again afterwards. For any other value, a and b stay 0
        ' and no cell is reselected.
        If NerdenGeldinki2 = "Ogrenci" Then
            'SECILI HÜCRENÝN SATIR VE SÜTUN BÝLGÝSÝNÝ ALIYORUM VE DEÐERLERÝ "a" ve "b" DEÐÝÞKENLERÝNE ATIYORUM
            a = Form1.DataGridView1.CurrentCell.RowIndex
            b = Form1.DataGridView1.CurrentCell.ColumnIndex

        End If

        If NerdenGeldinki2 = "Ogretmen" Then
            'SECILI HÜCRENÝN SATIR VE SÜTUN BÝLGÝSÝNÝ ALIYORUM VE DEÐERLERÝ "a" ve "b" DEÐÝÞKENLERÝNE ATIYORUM
            a = Form1.DataGridView.CurrentCell.RowIndex
            b = Form1.DataGridView.CurrentCell.ColumnIndex

        End If

        Form1.SecilenOgretmeniTabloyaDoldur()
        Form1.SecilenOgrenciyiTabloyaDoldur()

        If NerdenGeldinki2 = "Ogrenci" Then
            Form1.DataGridView1(b, a).Selected = True
        End If

        If NerdenGeldinki2 = "Ogretmen" Then
            Form1.DataGridView(b, a).Selected = True
        End If
        Panel1.Visible = True
        Label5.Visible = False
        ' Adding the student to Dgv is what lets the duplicate scan reject a second booking of the
        ' same student into this lesson.
        Dgv.Rows.Add(aAdi.Text, aSoyadi.Text, aNumarasi.Text, aSinifi.Text)

        DgvBoyut()

    End Sub

End Class
