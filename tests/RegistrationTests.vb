' Registration: new teacher and student (Form6), fixed data (Form7), record update (Form84 -> Form8).
Public Class RegistrationTests

    ''' <summary>
    ''' Writes straight into a database, without going through any form. Db picks the file
    ''' VeriTabanlari/Database&lt;Db&gt;.sdf under the working directory, which is the same number
    ''' later passed to Ortam.Deger and Ortam.Satirlar. Callers pass several INSERT statements
    ''' joined by semicolons in one Sql string. The connection is opened and disposed on every call,
    ''' so no handle stays open on a file that a form will read next.
    ''' </summary>
    Private Sub Yaz(ByVal Db As Integer, ByVal Sql As String)
        Using b As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, "VeriTabanlari", "Database" & Db & ".sdf"))
            b.Open()
            Using k = b.CreateCommand()
                k.CommandText = Sql
                k.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Clicks a slot of a busy/free grid the way the user does (the cell becomes current, then CellClick).
    Private Sub Hucre(ByVal g As DataGridView, ByVal Sutun As Integer, ByVal Satir As Integer)
        ' Sutun is the column and Satir the row. DataGridViewCellEventArgs also takes the column
        ' first and the row second, so both lines use the same order.
        g.CurrentCell = g.Rows(Satir).Cells(Sutun)
        Ortam.Olay(g, "OnCellClick", New DataGridViewCellEventArgs(Sutun, Satir))
    End Sub

    ' The user picks the teacher tab and clicks into it (TabPage2_Enter fills subjects and slots).
    Private Sub OgretmenSayfasi(ByVal f As WindowsApplication1.Form6)
        ' Choosing the tab and then focusing TextBox4 is what raises the tab's Enter. Each
        ' DoEvents lets the pending selection and focus messages run before the next step.
        f.TabControl1.SelectedTab = f.TabPage2
        Application.DoEvents()
        f.TextBox4.Focus()
        Application.DoEvents()
        ' Exactly one subject row is expected, so the tests can tick Rows(0) and know it is
        ' Matematik.
        Assert.Equal(1, f.DataGridView3.Rows.Count)
    End Sub

    <Fact>
    Public Sub OgretmenKaydiAltiTabloyaYazarAyniKodReddedilir()
        Ortam.Yeni()
        Dim f = Ortam.Forms.Form6
        f.Show()
        OgretmenSayfasi(f)
        ' Mixed-case input checks normalisation: the stored row expects "ayse" as "Ayse" and
        ' "DEMIR" as "Demır", with a dotless ı.
        f.TextBox4.Text = "T7" : f.TextBox5.Text = "ayse" : f.TextBox6.Text = "DEMIR" : f.TextBox9.Text = "05351234567"
        ' The assertion below expects TextBox8 "150" and the combo item at index 50 to be stored
        ' together as "150,50".
        f.TextBox8.Text = "150" : f.ComboBox4.SelectedIndex = 50
        ' Ticking row 0 of DataGridView3 (main subject) and of DataGridView4 (side subject) is
        ' expected to store Matematik in both Bransi and YanBransi.
        f.DataGridView3.Rows(0).Cells(0).Value = True
        f.DataGridView4.Rows(0).Cells(0).Value = True
        ' Worked slot: column 1, row 0 is day 1, hour 0, which maps to m21m and gets "k". Column
        ' 0, row 0 (m1m) is never clicked and keeps "a".
        Hucre(f.DataGridView1, 1, 0)
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label227))
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Kayit Basarili.!"))
        Assert.Equal({"T7", "Ayse", "Demır", "Matematik"}, Ortam.Satirlar(3, "SELECT OgretmenKodu, Adi, Soyadi, Bransi FROM Ogretmenler").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())
        Assert.Equal("150,50", Ortam.Deger(3, "SELECT KurumaGelen FROM MuhOgretmenUcretleri WHERE OgretmenNo = 'T7'"))
        Assert.Equal("05351234567", Ortam.Deger(3, "SELECT Telno FROM OgretmenTel WHERE Kod = 'T7'"))
        Assert.Equal("Matematik", Ortam.Deger(1, "SELECT YanBransi FROM YanBranslar WHERE OgretmenNo = 'T7'"))
        Assert.Equal("OGRETMEN SISTEME KAYDEDILDI.", Ortam.Deger(1, "SELECT Aciklama FROM IslemGecmisiOgretmenYeni WHERE OgretmenNo = 'T7'"))
        ' Slot = row + 20 * day: Tuesday's first hour was marked busy, Monday's left free.
        Assert.Equal({"a", "k"}, Ortam.Satirlar(3, "SELECT m1m, m21m FROM DersKapatma WHERE OgretmenKodu = 'T7'").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())

        ' The same code in lower case, "t7", must be refused, so the duplicate check ignores case.
        ' The subject is ticked again so that the refusal comes from the code check and not from a
        ' missing subject.
        f.TextBox4.Text = "t7" : f.TextBox5.Text = "Ali" : f.TextBox6.Text = "Can"
        f.DataGridView3.Rows(0).Cells(0).Value = True
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label227))
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Ogretmen Kodu Sistemde Zaten Kayitli"))
        ' The refused attempt leaves the single earlier teacher row as the only one.
        Assert.Equal(1L, Ortam.Deger(3, "SELECT COUNT(*) FROM Ogretmenler"))
    End Sub

    <Fact>
    Public Sub OgretmenKaydiEksikBilgiVeSilinenKoduReddeder()
        Ortam.Yeni()
        ' Seeds a deleted teacher with code T9 in database 1, so that reusing T9 hits the
        ' deleted-code check.
        Yaz(1, "INSERT INTO SilinenOgretmenler VALUES ('T9', 'Eski', 'Hoca', 'Fizik', '2020-01-01 00:00:00')")
        Dim f = Ortam.Forms.Form6
        f.Show()
        OgretmenSayfasi(f)
        ' Three saves, each fixing one more problem. A four-digit phone is refused as incomplete.
        ' Once it is cleared to empty, the next refusal is the missing main subject, so an empty
        ' phone gets past that check while a short one does not.
        f.TextBox4.Text = "T9" : f.TextBox5.Text = "Ali" : f.TextBox6.Text = "Can" : f.TextBox9.Text = "0535"
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label227))
        f.TextBox9.Text = ""
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label227))
        f.DataGridView3.Rows(0).Cells(0).Value = True
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label227))
        ' Each recorded message is compared only up to its first "|", and the three refusals must
        ' come in this order.
        Assert.Equal({"Ogretmen Cep Telefon Numarasi Eksik.", "Ana Brans Secilmemis", "Ogretmen Kodunu Degistirin"}, Ortam.Gorulen.Select(Function(m) m.Split("|"c)(0)).ToArray())
        ' The deleted-code refusal names the deleted teacher from the seeded row.
        Assert.Contains("Eski Hoca", Ortam.Gorulen(2))
        Assert.Equal(0L, Ortam.Deger(3, "SELECT COUNT(*) FROM Ogretmenler"))
    End Sub

    <Fact>
    Public Sub OgrenciKaydiBesTabloyaYazarSonKayitGosterilirAyniNumaraReddedilir()
        Ortam.Yeni()
        Dim f = Ortam.Forms.Form6
        f.Show()
        ' The stored row expects "zeynep"/"KAYA" as "Zeynep"/"Kaya", and Sinifi as "9. Sinif" even
        ' though the test never picks a class.
        f.TextBox1.Text = "1001" : f.TextBox2.Text = "zeynep" : f.TextBox3.Text = "KAYA" : f.TextBox14.Text = "05329998877"
        f.NumericUpDown1.Value = 12
        f.TextBox11.Text = "Muhendis" : f.TextBox15.Text = "Ogretmen" : f.TextBox23.Text = "veli@ornek.com"
        ' Worked slot: column 4, row 1 gives 2 + 20·4 = m82m, marked busy. m2m, the same hour on
        ' day 0, stays "a".
        Hucre(f.DataGridView2, 4, 1)
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label215))
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Kayit Basarili.!"))
        Assert.Equal(12L, Ortam.Deger(3, "SELECT DersHakki FROM Ogrenciler WHERE OgrenciNo = '1001' AND Adi = 'Zeynep' AND Soyadi = 'Kaya' AND Sinifi = '9. Sinif'"))
        Assert.Equal({"05329998877", "Muhendis", "Ogretmen", "veli@ornek.com"}, Ortam.Satirlar(3, "SELECT VeliCep, AnneMeslek, BabaMeslek, Eposta2 FROM MuhOgrenciDetay WHERE OgrenciNo = '1001'").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())
        Assert.Equal({"a", "k"}, Ortam.Satirlar(3, "SELECT m2m, m82m FROM DersKapatmaOgr WHERE OgrenciNo = '1001'").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())
        Assert.Equal("Kayit", Ortam.Deger(1, "SELECT IslemTuru FROM IslemGecmisiOgrenciYeni WHERE OgrenciNo = '1001'"))
        ' A successful save empties the number box.
        Assert.Equal("", f.TextBox1.Text)

        ' Label5 reports the most recently registered student, which here is the one just saved.
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label5))
        Assert.Contains("Sisteme En Son 1001 Numarali ve Zeynep Kaya Adli", Ortam.Gorulen.Last())

        ' Reusing number 1001 with a different name is still refused, and the row count stays at
        ' one.
        f.TextBox1.Text = "1001" : f.TextBox2.Text = "Ali" : f.TextBox3.Text = "Can"
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label215))
        Assert.StartsWith("Ogrenci Numarasi Sistemde Zaten Kayitli", Ortam.Gorulen.Last())
        Assert.Equal(1L, Ortam.Deger(3, "SELECT COUNT(*) FROM Ogrenciler"))
    End Sub

    <Fact>
    Public Sub PlanKaydedilirYuklenirSilinir()
        Ortam.Yeni()
        Dim f = Ortam.Forms.Form6
        f.Show()
        ' Marks slot m1m busy on the student grid before the plan is saved, so the stored plan
        ' holds "k" for m1m and "a" for m2m.
        Hucre(f.DataGridView2, 0, 0)
        Ortam.Tikla(f.Label217)
        Assert.True(f.Panel18.Visible)
        f.TextBox25.Text = "Sabah"
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label222))
        Assert.Equal({"k", "a"}, Ortam.Satirlar(2, "SELECT m1m, m2m FROM DersKapatmaSinif WHERE PlanAdi = 'Sabah'").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())
        ' "sabah" differs only in case from the saved "Sabah" and is refused, so plan names
        ' compare case-insensitively.
        f.TextBox25.Text = "sabah"
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label222))
        Assert.StartsWith("Plan Adi Daha Once Kaydedilmis", Ortam.Gorulen.Last())

        ' Label220 empties the grid, shown by the first cell's tooltip "Bos". Label218 opens
        ' Panel19 with the saved plan listed in Label278, and Label224 loads that plan back: row 0
        ' becomes "Dolu", row 1 stays "Bos".
        Ortam.Tikla(f.Label220)
        Assert.Equal("Bos", f.DataGridView2.Rows(0).Cells(0).ToolTipText)
        Ortam.Tikla(f.Label218)
        Assert.True(f.Panel19.Visible)
        Assert.Equal("Sabah", f.Label278.Text)
        Ortam.Tikla(f.Label224)
        Assert.Equal("Dolu", f.DataGridView2.Rows(0).Cells(0).ToolTipText)
        Assert.Equal("Bos", f.DataGridView2.Rows(1).Cells(0).ToolTipText)

        Ortam.Tikla(f.Label218)
        ' The plan panel is reopened before Label225 deletes the plan, and the deletion empties
        ' DersKapatmaSinif in database 2.
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label225))
        Assert.StartsWith("Silme Islemi Basarili", Ortam.Gorulen.Last())
        Assert.Equal(0L, Ortam.Deger(2, "SELECT COUNT(*) FROM DersKapatmaSinif"))
    End Sub

    <Fact>
    Public Sub SabitBilgilerEklenirAyniAdReddedilir()
        Ortam.Yeni()
        Dim f = Ortam.Forms.Form7
        ' NerdenGeldin is set before Show.
        f.NerdenGeldin.Text = "Ana Sayfa"
        f.Show()
        ' Each tuple holds the input box, its save label, the table, the column, and the duplicate
        ' message prefix for one fixed-data page.
        Dim Sayfalar = {(f.TextBox1, f.Label162, "Derslikler", "Derslikler", "Derslik Daha Once Kaydedilmis.!"),
                        (f.TextBox2, f.Label165, "Branslar", "Brans", "Brans Adi Daha Once Kaydedilmis.!"),
                        (f.TextBox3, f.Label168, "OgrenciSiniflari", "OgrenciSinif", "Sinif Daha Once Kaydedilmis.!"),
                        (f.TextBox4, f.Label173, "Konular", "Konu", "Konu Daha Once Kaydedilmis.!"),
                        (f.TextBox5, f.Label175, "DigerGelirTurleri", "GelirTuru", "Gelir Kalemi Daha Once Kaydedilmis!"),
                        (f.TextBox6, f.Label177, "DigerGiderTurleri", "GiderTuru", "Gider Kalemi Daha Once Kaydedilmis!")}
        For Each s In Sayfalar
            ' The count is taken before saving, because seeded tables may already hold rows. After
            ' a save and a refused repeat, exactly one row must have been added.
            Dim Once = CLng(Ortam.Deger(2, "SELECT COUNT(*) FROM " & s.Item3))
            ' Lower-case input is expected back in title case, "Yeni Kayit Adi". The all-caps
            ' repeat must be refused as the same name.
            s.Item1.Text = "yeni kayit adi"
            Ortam.Calistir(Sub() Ortam.Tikla(s.Item2))
            Assert.Equal(1L, Ortam.Deger(2, "SELECT COUNT(*) FROM " & s.Item3 & " WHERE " & s.Item4 & " = 'Yeni Kayit Adi'"))
            s.Item1.Text = "YENI KAYIT ADI"
            Ortam.Calistir(Sub() Ortam.Tikla(s.Item2))
            Assert.StartsWith(s.Item5, Ortam.Gorulen.Last())
            Assert.Equal(Once + 1, Ortam.Deger(2, "SELECT COUNT(*) FROM " & s.Item3))
        Next
        ' Saving a Konular entry also fills KisaForm with the same title-cased text.
        Assert.Equal("Yeni Kayit Adi", Ortam.Deger(2, "SELECT KisaForm FROM Konular"))
    End Sub

    <Fact>
    Public Sub DersSaatleriOlusturulupKaydedilir()
        Ortam.Yeni()
        Dim f = Ortam.Forms.Form7
        f.NerdenGeldin.Text = "Ana Sayfa"
        f.Show()
        f.TabControl1.SelectedTab = f.TabPage4
        Application.DoEvents()
        ' Start 08:30, ten lessons of 40 minutes, 10-minute breaks. Lesson 2 starts at 08:30 + 50
        ' = 09:20, and lesson 10 at 08:30 + 9·50 = 16:00.
        f.MaskedTextBox41.Text = "0830"
        f.NumericUpDown2.Value = 10
        f.NumericUpDown3.Value = 40
        f.NumericUpDown1.Value = 10
        Ortam.Tikla(f.Label169)
        Ortam.Tikla(f.Label171)
        Dim Hi = Ortam.Satirlar(3, "SELECT DersSayisi, Ders1, Ders2, Ders10 FROM Saatler WHERE Gun = 'hi'").Rows(0).ItemArray
        Assert.Equal({"10", "08:30", "09:20", "16:00"}, Hi.Select(Function(o) CStr(o)).ToArray())
        ' The 'hs' row is expected to start at 09:00, so it does not take the 08:30 entered above.
        Assert.Equal("09:00", Ortam.Deger(3, "SELECT Ders1 FROM Saatler WHERE Gun = 'hs'"))
    End Sub

    <Fact>
    Public Sub OgrenciSecilirGuncellenir()
        Ortam.Yeni()
        ' The ninth seeded value is IleriTarihDersSiniri = 2. The update below does not change it,
        ' and VeliCepiki 'Fen Lisesi' is expected to show in OgrOkulu.
        Yaz(3, "INSERT INTO Ogrenciler VALUES ('501', 'Zeynep', 'Kaya', '9. Sinif', 4, '2010-01-01 00:00:00', '2010-01-02 00:00:00', 0, 2, 'T', 'H', '2026-09-01 00:00:00', 1);" &
               "INSERT INTO MuhOgrenciDetay (OgrenciNo, Adi, Soyadi, Sinifi, DogumTarihi, AnneAdi, VeliCep, VeliCepiki) VALUES ('501', 'Zeynep', 'Kaya', '9. Sinif', '2012-05-06 00:00:00', 'Fatma', '0532', 'Fen Lisesi')")
        Dim f8 = Ortam.Forms.Form8
        f8.Show()
        Dim f84 = Ortam.Forms.Form84
        f84.Show()
        ' The lower-case search "kay" is expected to match surname Kaya. Double-clicking the first
        ' result closes Form84 and fills Form8.
        f84.TextBox1.Text = "kay"
        Ortam.CiftTikla(f84.OgrencilerDataGridView, 0, 0)
        Assert.True(f84.IsDisposed)
        Assert.Equal({"501", "Zeynep", "Fatma", "Fen Lisesi", "9. Sinif"}, {f8.OgrOgrenciNo.Text, f8.OgrAdi.Text, f8.OgrAnneAdi.Text, f8.OgrOkulu.Text, f8.ComboBox2.Text})
        Assert.Equal(4D, f8.NumericUpDown1.Value)
        Assert.Equal(New Date(2012, 5, 6), f8.OgrDogumTarihi.Value.Date)

        ' Ders hakki goes from the seeded 4 to 9, and the history text records it as "DERS HAKKI 4
        ' > 9".
        f8.OgrAdi.Text = "zehra" : f8.NumericUpDown1.Value = 9 : f8.OgrBabaAdi.Text = "Ali"
        Ortam.Calistir(Sub() Ortam.Tikla(f8.Label203))
        Assert.StartsWith("Kayit Basarili.!", Ortam.Gorulen.Last())
        Assert.Equal({"Zehra", "9", "2"}, Ortam.Satirlar(3, "SELECT Adi, DersHakki, IleriTarihDersSiniri FROM Ogrenciler").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())
        Assert.Equal({"Zehra", "Ali", "Fen Lisesi"}, Ortam.Satirlar(3, "SELECT Adi, BabaAdi, VeliCepiki FROM MuhOgrenciDetay").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())
        Assert.Contains("DERS HAKKI 4 > 9", CStr(Ortam.Deger(1, "SELECT Aciklama FROM IslemGecmisiOgrenciYeni WHERE IslemTuru = 'Guncelleme'")))
    End Sub

    <Fact>
    Public Sub OgretmenSecilirGuncellenirDerslereYazilir()
        Ortam.Yeni()
        ' The teacher is seeded in database 3 and the extra subject Fizik in database 2, where the
        ' side-subject list is read from.
        Yaz(3, "INSERT INTO Ogretmenler VALUES ('T1', 'Ali', 'Veli', 'Matematik', 0); INSERT INTO OgretmenTel VALUES ('T1', '05351112233', 'Ali Veli');" &
               "INSERT INTO Dersler (OgrenciNo, OgretmenNo, OgretmenAdi, OgretmenSoyadi) VALUES ('501', 'T1', 'Ali', 'Veli')")
        Yaz(2, "INSERT INTO Branslar VALUES ('Fizik')")
        Dim f8 = Ortam.Forms.Form8
        f8.Show()
        ' Clicking row 0 of the teacher list loads code, name, phone and main subject into Form8.
        Ortam.Olay(f8.OgretmenlerDataGridView, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
        Assert.Equal({"T1", "Ali", "05351112233", "Matematik"}, {f8.OgrtKodu.Text, f8.OgrtAdi.Text, f8.OgrtTel.Text, f8.ComboBox3.Text})
        f8.OgrtAdi.Text = "ayse" : f8.OgrtTel.Text = "05359998877"
        ' Clicking row 1 of DataGridView2 is expected to pick Fizik as the side subject, as the
        ' YanBranslar check shows.
        Ortam.Olay(f8.DataGridView2, "OnCellClick", New DataGridViewCellEventArgs(1, 1))
        Ortam.Calistir(Sub() Ortam.Tikla(f8.Label205))
        Assert.StartsWith("Kayit Basarili.!", Ortam.Gorulen.Last())
        ' The changed first name must reach existing Dersler rows, and the new phone and full name
        ' must reach OgretmenTel.
        Assert.Equal({"Ayse", "Veli"}, Ortam.Satirlar(3, "SELECT OgretmenAdi, OgretmenSoyadi FROM Dersler").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())
        Assert.Equal({"05359998877", "Ayse Veli"}, Ortam.Satirlar(3, "SELECT Telno, AdiSoyadi FROM OgretmenTel").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())
        Assert.Equal("Fizik", Ortam.Deger(1, "SELECT YanBransi FROM YanBranslar WHERE OgretmenNo = 'T1'"))
    End Sub

    <Fact>
    Public Sub OgrenciAdiDegisinceTaksitPlaninaYazilir()
        Ortam.Yeni()
        Yaz(3, "INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi) VALUES ('501', 'Zeynep', 'Kaya', '9. Sinif'); INSERT INTO MuhOgrenciDetay (OgrenciNo) VALUES ('501');" &
               "INSERT INTO TaksitPlanlari (OgrenciNo, Adi, Soyadi, Sinifi) VALUES ('501', 'Zeynep', 'Kaya', '9. Sinif');" &
               "INSERT INTO TaksitKalanBorclar (OgrenciNo, Adi, Soyadi, Sinifi) VALUES ('501', 'Zeynep', 'Kaya', '9. Sinif')")
        Dim f8 = Ortam.Forms.Form8
        f8.Show()
        ' The name and class changes must also reach both instalment tables seeded for the same
        ' student number.
        f8.OgrOgrenciNo.Text = "501" : f8.OgrAdi.Text = "zehra" : f8.OgrSoyadi.Text = "Kaya" : f8.ComboBox2.Text = "10. Sinif"
        Ortam.Calistir(Sub() Ortam.Tikla(f8.Label203))
        Assert.Equal({"Zehra", "10. Sinif"}, Ortam.Satirlar(3, "SELECT Adi, Sinifi FROM TaksitPlanlari").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())
        Assert.Equal({"Zehra", "10. Sinif"}, Ortam.Satirlar(3, "SELECT Adi, Sinifi FROM TaksitKalanBorclar").Rows(0).ItemArray.Select(Function(o) CStr(o)).ToArray())
    End Sub

    <Fact>
    Public Sub SilinenOgrenciNumarasiKayittaReddedilir()
        Ortam.Yeni()
        Yaz(3, "INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi) VALUES ('501', 'Zeynep', 'Kaya', '9. Sinif'); INSERT INTO Dersler (OgrenciNo) VALUES ('501')")
        Dim f8 = Ortam.Forms.Form8
        f8.Show()
        f8.OgrOgrenciNo.Text = "501" : f8.OgrAdi.Text = "Zeynep" : f8.OgrSoyadi.Text = "Kaya"
        ' Answering No to the confirmation keeps the student.
        Ortam.Calistir(Sub() Ortam.Tikla(f8.Label207), Sub(m) m.DialogResult = DialogResult.No)
        Assert.Equal(1L, Ortam.Deger(3, "SELECT COUNT(*) FROM Ogrenciler"))
        ' Without a dialog answer, the deletion goes through and empties both Ogrenciler and
        ' Dersler, as the zero total shows.
        Ortam.Calistir(Sub() Ortam.Tikla(f8.Label207))
        Assert.Equal(0L, Ortam.Deger(3, "SELECT COUNT(*) FROM Ogrenciler") + Ortam.Deger(3, "SELECT COUNT(*) FROM Dersler"))
        Dim f6 = Ortam.Forms.Form6
        f6.Show()
        f6.TextBox1.Text = "501" : f6.TextBox2.Text = "Ali" : f6.TextBox3.Text = "Can"
        ' Registering the deleted number again is refused with a message that names the deleted
        ' student.
        Ortam.Calistir(Sub() Ortam.Tikla(f6.Label215))
        Assert.StartsWith("Ogrenci Numarasini Degistirin|", Ortam.Gorulen.Last())
        Assert.Contains("Zeynep Kaya Adli Ogrenci", Ortam.Gorulen.Last())
    End Sub
End Class
