''' <summary>
''' Writes a new 1-1 lesson for the student and teacher chosen on Form1 at the hour selected there
''' (Form1.SeciliTarih, SeciliSaatNo, SeciliSaat). It makes the checks Form3 makes when a student is
''' added to a lesson, refuses clashes of the student or the teacher, and writes the same rows.
''' </summary>
Public Class YeniDersYazForm
    Dim NewPoint As Point
    ''' <summary>
    ''' The cursor's offset from the form's corner, taken when a title piece is pressed, so the form
    ''' keeps the same grab point while dragged.
    ''' </summary>
    Dim X, Y As Integer

    ''' <summary>
    ''' Lays out the title bar, close button and footer by the form's current size. The middle piece
    ''' is Width - 145 wide and the right piece starts 42 pixels after its width. The returned 1 is
    ''' not read by the calls shown.
    ''' </summary>
    Function Giydir()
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

    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Me.Dispose()
    End Sub

    Private Sub Baslik_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            ' With an offset of (50,20), a cursor at (600,350) moves the form to (550,330).
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    Private Sub YeniDersYazForm_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' DrawRectangle covers width + 1 pixels, so Width - 1 just fits the form. The second box,
        ' one pixel in, makes the border two pixels thick.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub YeniDersYazForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        ' Every label is built from Form1's current student and teacher, so Form1 must have them
        ' chosen before this form loads.
        aBilgi.Text = Trim(Form1.OgrNumara.Text) & " - " & Form1.OgrAdi & " " & Form1.OgrSoyadi & " (" & Form1.OgrSinifi & ")"
        bBilgi.Text = Form1.OgretmenKodu & " - " & Form1.OgretmenAdi & " " & Form1.OgretmenSoyadi
        TarihSaat.Text = Format(Form1.SeciliTarih, "Short Date") & " / " & Form1.SeciliSaat

        ' The lesson names are the teacher's subject and secondary subjects.
        ComboBox1.Items.Clear()
        ' The main subject goes in first, so index 0 is always it. A secondary subject with the
        ' same trimmed name is skipped by the Contains test.
        ComboBox1.Items.Add(Trim(Form1.OgretmenBransi))
        YanBranslarTableAdapter1.Bul(Database1DataSet.YanBranslar, Trim(Form1.OgretmenKodu))
        For Each Satir As DataRow In Database1DataSet.YanBranslar.Rows
            If Not ComboBox1.Items.Contains(Trim(Satir("YanBransi"))) Then ComboBox1.Items.Add(Trim(Satir("YanBransi")))
        Next
        ' Setting the index raises SelectedIndexChanged, which fills the fee boxes for this lesson
        ' name. The rooms are filled only after that.
        ComboBox1.SelectedIndex = 0
        DerslikDoldur()
    End Sub

    ''' <summary>
    ''' Fills the room list; Form7 calls it when its room tab, opened from here, is closed.
    ''' </summary>
    Public Function DerslikDoldur()
        ' A room's name is taken from the first column of its row.
        DersliklerTableAdapter1.Fill(Database2DataSet.Derslikler)
        ComboBox2.Items.Clear()
        For Each Satir As DataRow In Database2DataSet.Derslikler.Rows
            ComboBox2.Items.Add(Trim(Satir(0)))
        Next
        ' The first room is preselected. With no rooms the box stays blank, and the lesson is
        ' written with an empty room and no room check.
        If ComboBox2.Items.Count > 0 Then ComboBox2.SelectedIndex = 0
        Return 1
    End Function

    ''' <summary>
    ''' Shows the fees remembered for this student, teacher and lesson name, or zero.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim OgrUcret, OgrtUcret As Decimal
        ' Looks up a remembered pair of fees for this student, teacher and lesson name; only the
        ' first row found is used.
        UcretHatirlaBirebirTableAdapter1.EslesmeBul2(Database1DataSet.UcretHatirlaBirebir, Trim(Form1.OgrNumara.Text), Trim(Form1.OgretmenKodu), Trim(ComboBox1.Text))
        If Database1DataSet.UcretHatirlaBirebir.Rows.Count > 0 Then
            OgrUcret = CDec(Trim(Database1DataSet.UcretHatirlaBirebir.Rows(0)("OgrenciUcreti")))
            OgrtUcret = CDec(Trim(Database1DataSet.UcretHatirlaBirebir.Rows(0)("OgretmenUcreti")))
        End If
        ' Each fee is split into whole lira for the text box and cents as the index of the cents
        ' box. For example, 150.75 gives "150" and index CInt(15075 - 15000) = 75. With no
        ' remembered row, both fees stay 0 and index 0 is chosen.
        TextBox2.Text = Int(OgrUcret)
        ComboBox3.SelectedIndex = CInt(OgrUcret * 100 - Int(OgrUcret) * 100)
        TextBox3.Text = Int(OgrtUcret)
        ComboBox4.SelectedIndex = CInt(OgrtUcret * 100 - Int(OgrtUcret) * 100)
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress, TextBox3.KeyPress
        ' Only the digits 0-9 (codes 48-57) and Backspace (8) reach the box, so the fee boxes hold
        ' whole numbers and the cents come from the combo boxes.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens Form7 on its room tab only; Form7 refills this list when it closes.
    ''' </summary>
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        ' The "Yonetici" user skips the check. Any other user needs at least one row in
        ' Form5.YetkilerDataGridView after YetkiBul(7).
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(7)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Kurumun Sabit Bilgilerini (Ders Saatleri, Derslikler vs.) Guncelleme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        ' Tabs 2 to 6 are taken out of Form7, and NerdenGeldin tells it that it was opened from
        ' here. ShowDialog then waits until Form7 closes.
        Form7.TabControl1.Controls.Remove(Form7.TabPage2)
        Form7.TabControl1.Controls.Remove(Form7.TabPage3)
        Form7.TabControl1.Controls.Remove(Form7.TabPage4)
        Form7.TabControl1.Controls.Remove(Form7.TabPage5)
        Form7.TabControl1.Controls.Remove(Form7.TabPage6)
        Form7.NerdenGeldin.Text = "Ders Yazma"
        Form7.ShowDialog()
    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        ' Saves the lesson in this order: permission, penalty period and clash checks, each of
        ' which stops with a message. Then the lesson-quota, future-lesson and room warnings,
        ' which the user may override. Then the writes.
        Dim OgrNo As String = Trim(Form1.OgrNumara.Text)
        Dim OgrAdSoyad As String = Trim(UCase(Form1.OgrAdi)) & " " & Trim(UCase(Form1.OgrSoyadi))
        Dim Kod As String = Trim(Form1.OgretmenKodu)

        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(1)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          " & "Ogrenciyi Derse Ekleme (Ders Olusturma) Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        ' The penalty range includes both its first and last day.
        If Form1.SeciliTarih >= Form1.OgrCezaBaslangic And Form1.SeciliTarih <= Form1.OgrCezaBitis Then
            MsgBox("         " & OgrNo & " Nolu Ogrenci " & OgrAdSoyad & ", '" & Format(Form1.OgrCezaBaslangic, "Short Date") & "' ile '" & Format(Form1.OgrCezaBitis, "Short Date") & "' tarihleri arasinda cezalidir. Bu sebeple ogrenciye belirtilen tarihler arasinda ders yazilamaz. Ogrencinin ceza durumunu ana sayfadan duzenleyebilirsiniz.", , "Ogrenci Cezali!")
            Exit Sub
        End If

        ' The student's and the teacher's other lessons at this hour.
        DerslerTableAdapter1.DersCakismasiKontrol(Database3DataSet.Dersler, Form1.SeciliTarih, OgrNo, Form1.SeciliSaatNo)
        If Database3DataSet.Dersler.Rows.Count > 0 Then
            MsgBox("          " & OgrAdSoyad & " Adli Ogrencinin Ayni Tarih ve Saatte " & Trim(Database3DataSet.Dersler.Rows(0)("OgretmenAdi")) & " " & Trim(Database3DataSet.Dersler.Rows(0)("OgretmenSoyadi")) & " Adli Ogretmen Ile 1-1 Dersi Vardir.", , "Ders Cakismasi")
            Exit Sub
        End If
        GrupDersTableAdapter1.Cakisma(Database3DataSet.GrupDers, Form1.SeciliTarih, OgrNo, Form1.SeciliSaatNo)
        If Database3DataSet.GrupDers.Rows.Count > 0 Then
            MsgBox("          " & OgrAdSoyad & " Adli Ogrencinin Ayni Tarih ve Saatte " & Trim(Database3DataSet.GrupDers.Rows(0)("GrupAdi")) & " Grubuyla Grup Dersi Vardir.", , "Ders Cakismasi")
            Exit Sub
        End If
        DerslerTableAdapter1.DersCakismakontrolOgrtmn(Database3DataSet.Dersler, Form1.SeciliTarih, Form1.SeciliSaatNo, Kod)
        If Database3DataSet.Dersler.Rows.Count > 0 Then
            MsgBox("          Ogretmenin Ayni Tarih ve Saatte 1-1 Dersi Vardir. Ogrenciyi O Derse Eklemek Icin Ogretmenin Programinda Derse Cift Tiklayiniz.", , "Ders Cakismasi")
            Exit Sub
        End If
        GrupDersOgretmenTableAdapter1.DersCakismaOgretmen(Database3DataSet.GrupDersOgretmen, Form1.SeciliTarih, Kod, Form1.SeciliSaatNo)
        If Database3DataSet.GrupDersOgretmen.Rows.Count > 0 Then
            MsgBox("          Ogretmenin Ayni Tarih ve Saatte Grup Dersi Vardir.", , "Ders Cakismasi")
            Exit Sub
        End If

        ' Val reads a blank or non-numeric text as 0, so such a student also gets the question.
        If Val(Form1.OgrKalanDersHakki.Text) <= 0 Then
            If MsgBox("         " & OgrNo & " Nolu Ogrenci " & OgrAdSoyad & " ders hakkini doldurmustur. (Ogrencinizin ders hakkini, ana menudeki, kayit guncelleme bolumunden arttirabilirsiniz) Yine de bu ogrenciye ders yazmak istiyor musunuz?", MsgBoxStyle.YesNo, "Ogrencinin Ders Hakki Dolmus.!") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        Dim IleriDersSayisi As Integer
        Try
            ' Counts the student's lessons from today on, not from the chosen date. If the query
            ' fails, its message is shown and the count stays 0, so the limit test below asks only
            ' when the limit is 0 or less.
            IleriDersSayisi = CInt(Form1.DerslerTableAdapter1.GirilenTarihveSonrasiDersleriBul(Today.Date, OgrNo))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' With a limit of 5, a student who already has 5 such lessons is asked, since this lesson
        ' would be the sixth.
        If IleriDersSayisi >= Val(Form1.OgrIleriTarihDersSiniri.Text) Then
            If MsgBox("         " & OgrNo & " Nolu Ogrenci " & OgrAdSoyad & ", bugun ve ileri tarihlere toplam " & IleriDersSayisi & " adet ders alarak, ileri tarihe yazilabilecek ders hakki sinirini doldurmustur. Yine de bu ogrenciye ders yazmak istiyor musunuz?", MsgBoxStyle.YesNo, "Ogrencinin Ders Hakki Dolmus.!") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        If Trim(ComboBox2.Text) <> "" Then
            ' The room counts as busy if a 1-1 lesson or a group lesson is in it at this date and
            ' hour. A busy room only asks for confirmation.
            If DerslerTableAdapter1.DerslikCakismaKontrol(Form1.SeciliTarih, Form1.SeciliSaatNo, Trim(ComboBox2.Text)) > 0 Or GrupDersTableAdapter1.Derslik_Kontrol(Form1.SeciliSaatNo, Trim(ComboBox2.Text), Form1.SeciliTarih, "") > 0 Then
                If MsgBox("          " & Trim(ComboBox2.Text) & " Dersliginde Ayni Tarih ve Saatte Baska Bir Ders Vardir. Yine de Dersi Bu Derslige Yazmak Istiyor musunuz?", MsgBoxStyle.YesNo, "Derslik Dolu") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
        End If

        ' The whole part plus the cents: "150" and cents "75" give 150.75. An empty box gives 0.
        Dim OgrUcret As Decimal = Val(Trim(TextBox2.Text)) + Val(ComboBox3.Text) / 100
        Dim OgrtUcret As Decimal = Val(Trim(TextBox3.Text)) + Val(ComboBox4.Text) / 100
        Dim Konu As String = Trim(TextBox1.Text)
        Dim DersAdi As String = Trim(ComboBox1.Text)

        ' The lesson row is written with attendance "GELDI". The student's accounting row stores
        ' the fee as text formatted "#,##0.00" (1234.5 gives "1,234.50" with the current culture's
        ' separators) and the topic in proper case.
        Form1.DerslerTableAdapter1.Insert(Form1.SeciliTarih, OgrNo, Kod, Form1.OgrAdi, Form1.OgrSoyadi, Form1.OgretmenAdi, Form1.OgretmenSoyadi, Konu, Form1.SeciliSaatNo, Form1.SeciliSaat, Form1.OgrSinifi, Trim(ComboBox2.Text), "GELDI", DersAdi)
        Form1.MuhDersOgrenciTableAdapter.Insert(OgrNo, Kod, Form1.OgretmenAdi, Form1.OgretmenSoyadi, Form1.SeciliTarih, Form1.SeciliSaatNo, StrConv(LCase(Konu), VbStrConv.ProperCase), Format(OgrUcret, "#,##0.00"), "GELDI", DersAdi, Trim(Form1.OdemeTurumuz.Text))
        ' As on Form3: "Muh1" and "Muh2" keep a teacher row (the only student carries the fee in
        ' both), any other mode keeps none.
        If Trim(Form1.BilgilerDataGridView.Rows(7).Cells(1).Value) = "Muh1" Or Trim(Form1.BilgilerDataGridView.Rows(7).Cells(1).Value) = "Muh2" Then
            Form1.MuhDersOgretmenTableAdapter.Insert(OgrNo, Kod, Form1.OgrAdi, Form1.OgrSoyadi, Form1.SeciliTarih, Form1.SeciliSaatNo, StrConv(LCase(Konu), VbStrConv.ProperCase), Format(OgrtUcret, "#,##0.00"), "GELDI", Form1.OgrSinifi)
        End If
        Form1.OgretmenlerTableAdapter1.QueryOgretmeneDersYaz(Kod)
        Form1.OgrencilerTableAdapter1.QueryOgrenciyeDersVer(OgrNo)

        ' One time stamp is taken for both history rows, so they show the same minute.
        Dim SaatDakika As String = Format(Now, "HH:mm")
        Form1.IslemGecmisiOgrenciYeniTableAdapter.Insert(OgrNo, Form1.OgrAdi, Form1.OgrSoyadi, "Ders Olusturma", Format(Today.Date, "Short Date"), SaatDakika, "1-1 DERS YAZMA. (OGRETMEN: " & Form1.OgretmenAdi & " " & Form1.OgretmenSoyadi & ". DERS TARIHI: " & Format(Form1.SeciliTarih, "Short Date") & ". DERS SAATI:  " & Form1.SeciliSaat & ". DERS: " & DersAdi & ". OGRENCIDEN ALINACAK TUTAR: " & Format(OgrUcret, "#,##0.00") & " TL. OGRETMENE ODENECEK TUTAR: " & Format(OgrtUcret, "#,##0.00") & " TL)", Trim(Form5.Kullanici))
        Form1.IslemGecmisiOgretmenYeniTableAdapter.Insert(Kod, Form1.OgretmenAdi, Form1.OgretmenSoyadi, "Ders Olusturma", Format(Today.Date, "Short Date"), SaatDakika, "1-1 DERS YAZMA (OGRENCI: " & Form1.OgrAdi & " " & Form1.OgrSoyadi & ". DERS TARIHI: " & Format(Form1.SeciliTarih, "Short Date") & ". DERS SAATI: " & Form1.SeciliSaat & ". OGRENCIDEN ALINACAK TUTAR: " & Format(OgrUcret, "#,##0.00") & " TL. OGRETMENE ODENECEK TUTAR: " & Format(OgrtUcret, "#,##0.00") & " TL)", Trim(Form5.Kullanici))

        ' Only Form1's displayed remaining count is lowered here. After a confirmed over-quota
        ' lesson it goes below zero, for example from 0 to -1.
        Form1.OgrKalanDersHakki.Text = Val(Form1.OgrKalanDersHakki.Text) - 1

        ' The fees can be remembered for the next lesson of this student, teacher and lesson name
        ' (Form3 and Form16 read them back).
        UcretHatirlaBirebirTableAdapter1.EslesmeBul2(Database1DataSet.UcretHatirlaBirebir, OgrNo, Kod, DersAdi)
        Dim Hatirlanan As Boolean = False
        If Database1DataSet.UcretHatirlaBirebir.Rows.Count > 0 Then
            ' The user is asked only when nothing is remembered or a stored fee differs from this
            ' lesson's fee. Equal fees are compared as Decimal after CDec of the stored text.
            Hatirlanan = CDec(Trim(Database1DataSet.UcretHatirlaBirebir.Rows(0)("OgrenciUcreti"))) = OgrUcret And CDec(Trim(Database1DataSet.UcretHatirlaBirebir.Rows(0)("OgretmenUcreti"))) = OgrtUcret
        End If
        If Not Hatirlanan Then
            If MsgBox("          Ders Yazildi. Bu Ucretlerin (Ogrenci: " & Format(OgrUcret, "#,##0.00") & " TL, Ogretmen: " & Format(OgrtUcret, "#,##0.00") & " TL) Ileride Ayni Ogrenci ve Ogretmen Arasinda Yazilacak " & DersAdi & " Dersleri Icin Hatirlanmasini Ister misiniz?", MsgBoxStyle.YesNo, "Ucretlendirme Onayi") = MsgBoxResult.Yes Then
                ' The old row for this student, teacher and lesson name is deleted before the
                ' insert, so only one pair of fees stays remembered for it.
                UcretHatirlaBirebirTableAdapter1.EslesmeSil2(OgrNo, Kod, DersAdi)
                UcretHatirlaBirebirTableAdapter1.Insert(OgrNo, Kod, Format(OgrUcret, "#,##0.00"), Format(OgrtUcret, "#,##0.00"), DersAdi)
            End If
        End If
        ' The form closes whichever answer is given; the lesson is already written.
        Me.Dispose()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Cancel closes the form without writing anything.
        Me.Dispose()
    End Sub

    Private Sub Label19_MouseEnter(sender As Object, e As EventArgs) Handles Label19.MouseEnter, Label2.MouseEnter, Label9.MouseEnter
        ' The hover color is shared by the three label buttons; MouseLeave puts back the 242 gray.
        CType(sender, Label).BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label19_MouseLeave(sender As Object, e As EventArgs) Handles Label19.MouseLeave, Label2.MouseLeave, Label9.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(242, 242, 242)
    End Sub
End Class
