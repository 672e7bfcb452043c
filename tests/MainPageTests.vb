' Main page (Form5) entries and their permission checks, attendance (Form4), about (Form89),
' institution info (Form9), users and permissions (Form110).
Public Class MainPageTests

    ''' <summary>
    ''' Opens the SQLite file VeriTabanlari\DatabaseN.sdf under the current directory, where N is
    ''' Db, and runs Sql as one non-query. Dersler passes many INSERTs joined by semicolons in a
    ''' single call. The seeding below writes lessons to 3 and users or permissions to 2.
    ''' </summary>
    Private Shared Sub Yaz(ByVal Db As Integer, ByVal Sql As String)
        Using b As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, "VeriTabanlari", "Database" & Db & ".sdf"))
            b.Open()
            Using k = b.CreateCommand()
                k.CommandText = Sql
                k.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Today's 1-1 lesson of teacher T1 with student 101 (attended), and a group lesson G1 of T1 today
    ' with students 101 (attended) and 102 (absent).
    Private Shared Sub Dersler()
        ' Every seeded row uses this same text form, today's date with a zero time. That places
        ' both lessons on today, so Form4's date range has to cover today for them to show.
        Dim Bugun = Format(Today, "yyyy-MM-dd") & " 00:00:00"
        ' Teacher T2 teaches Fizik and T1 teaches Matematik, so T1 lands in row 1 of the
        ' Bransi-sorted grid. T1 has one 1-1 lesson with DersNo 2 and one group lesson G1 with
        ' DersNo 3. Every attendance value is also copied to its mirror tables.
        Yaz(3, "INSERT INTO Ogretmenler VALUES ('T1', 'Ayse', 'Demir', 'Matematik', 0);" &
               "INSERT INTO Ogretmenler VALUES ('T2', 'Can', 'Oz', 'Fizik', 0);" &
               "INSERT INTO Dersler (DersTarihi, OgrenciNo, OgretmenNo, OgrenciAdi, OgrenciSoyadi, Konu, DersNo, DersSaati, Yoklama) VALUES ('" & Bugun & "', '101', 'T1', 'Ali', 'Kaya', 'Kesirler', 2, '10:00', 'GELDI');" &
               "INSERT INTO MuhDersOgrenci (OgrenciNo, OgretmenNo, DersTarihi, DersNo, Yoklama) VALUES ('101', 'T1', '" & Bugun & "', 2, 'GELDI');" &
               "INSERT INTO MuhDersOgretmen (OgrenciNo, OgretmenNo, DersTarihi, DersNo, Yoklama) VALUES ('101', 'T1', '" & Bugun & "', 2, 'GELDI');" &
               "INSERT INTO GrupDersOgretmen (DersKodu, Tarih, Saat, DersNo, DersAdi, GrupAdi, OgretmenKodu) VALUES ('G1', '" & Bugun & "', '11:00', 3, 'Fizik', 'Grup A', 'T1');" &
               "INSERT INTO GrupDers (DersKodu, Tarih, DersNo, OgrenciNo, OgrenciAdi, OgrenciSoyadi, OgretmenNo, Yoklama) VALUES ('G1', '" & Bugun & "', 3, '101', 'Ali', 'Kaya', 'T1', 'GELDI');" &
               "INSERT INTO GrupDers (DersKodu, Tarih, DersNo, OgrenciNo, OgrenciAdi, OgrenciSoyadi, OgretmenNo, Yoklama) VALUES ('G1', '" & Bugun & "', 3, '102', 'Veli', 'Su', 'T1', 'GELMEDI');" &
               "INSERT INTO GrupDersOgrenci (DersKodu, Tarih, DersNo, OgrenciNo, Yoklama) VALUES ('G1', '" & Bugun & "', 3, '101', 'GELDI');" &
               "INSERT INTO GrupDersOgrenci (DersKodu, Tarih, DersNo, OgrenciNo, Yoklama) VALUES ('G1', '" & Bugun & "', 3, '102', 'GELMEDI')")
    End Sub

    <Fact>
    Public Sub YoklamaBireBirVeGrupDersindeDegisirUcTabloyaYazilir()
        ' Lessons are seeded before Form4 is shown, so the first load already sees them.
        Ortam.Yeni() : Dersler()
        Dim f = Ortam.Forms.Form4
        f.Show()
        ' Two teachers are listed and today's group lesson of T1 is already there. The 1-1 lessons
        ' grid stays empty until a teacher is clicked.
        Assert.Equal(2, f.OgretmenlerDataGridView.Rows.Count)
        Assert.Equal(1, f.GrupDersOgretmenDataGridView.Rows.Count)
        Assert.Equal(0, f.DerslerDataGridView.Rows.Count)

        ' Column 0 is Bransi and the list is sorted by it: Fizik (T2) first, then Matematik (T1).
        f.OgretmenlerDataGridView.CurrentCell = f.OgretmenlerDataGridView.Rows(1).Cells(0)
        ' The handler is raised directly rather than by a mouse click. Row 1 (T1) loads T1's
        ' single 1-1 lesson, whose column 0 holds Yoklama.
        Ortam.Olay(f.OgretmenlerDataGridView, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
        Assert.Equal(1, f.DerslerDataGridView.Rows.Count)
        Assert.Equal("GELDI", f.DerslerDataGridView.Rows(0).Cells(0).Value)

        f.DerslerDataGridView.CurrentCell = f.DerslerDataGridView.Rows(0).Cells(1)
        ' Double-clicking column 1 of the lesson flips GELDI to GELMEDI. The loop checks that the
        ' same value reached all three tables that hold this lesson.
        Ortam.CiftTikla(f.DerslerDataGridView, 1, 0)
        For Each Tablo In {"Dersler", "MuhDersOgrenci", "MuhDersOgretmen"}
            Assert.Equal("GELMEDI", Ortam.Deger(3, "SELECT Yoklama FROM " & Tablo))
        Next
        ' A second double-click flips it back. MuhDersOgretmen stands for the three tables here.
        Ortam.CiftTikla(f.DerslerDataGridView, 1, 0)
        Assert.Equal("GELDI", Ortam.Deger(3, "SELECT Yoklama FROM MuhDersOgretmen"))

        f.GrupDersOgretmenDataGridView.CurrentCell = f.GrupDersOgretmenDataGridView.Rows(0).Cells(0)
        ' Clicking the group lesson lists its two students in DataGridView1.
        Ortam.Olay(f.GrupDersOgretmenDataGridView, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        ' The order of the two students is not fixed, so the row of student 102 is found by column
        ' 3. If row 0 holds 102 it is used, otherwise row 1.
        Dim Satir = If(CStr(f.DataGridView1.Rows(0).Cells(3).Value) = "102", 0, 1)
        Assert.Equal("GELMEDI", f.DataGridView1.Rows(Satir).Cells(0).Value)
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(Satir).Cells(1)
        Ortam.CiftTikla(f.DataGridView1, 1, Satir)
        Assert.Equal("GELDI", Ortam.Deger(3, "SELECT Yoklama FROM GrupDers WHERE OgrenciNo = '102'"))
        Assert.Equal("GELDI", Ortam.Deger(3, "SELECT Yoklama FROM GrupDersOgrenci WHERE OgrenciNo = '102'"))
        Assert.Equal("GELDI", Ortam.Deger(3, "SELECT Yoklama FROM GrupDers WHERE OgrenciNo = '101'"))

        ' A range that starts tomorrow holds neither lesson; the student list is emptied.
        f.DateTimePicker1.Value = Today.AddDays(1)
        ' Both pickers now lie after today, so every grid empties, including the student list that
        ' was loaded above.
        f.DateTimePicker2.Value = Today.AddDays(2)
        Assert.Equal(0, f.DerslerDataGridView.Rows.Count)
        Assert.Equal(0, f.GrupDersOgretmenDataGridView.Rows.Count)
        Assert.Equal(0, f.DataGridView1.Rows.Count)
        ' Moving the start back to yesterday makes the range yesterday to the day after tomorrow,
        ' which brings today's lessons back. The student list is not checked here.
        f.DateTimePicker1.Value = Today.AddDays(-1)
        Assert.Equal(1, f.DerslerDataGridView.Rows.Count)
        Assert.Equal(1, f.GrupDersOgretmenDataGridView.Rows.Count)
    End Sub

    ' Logs in through the login form and returns the main page.
    Private Shared Function Giris(ByVal Ad As String, ByVal Sifre As String) As WindowsApplication1.Form5
        ' Form28 is the login form, and its button is pressed inside Ortam.Calistir.
        Dim g = Ortam.Forms.Form28
        g.Show()
        g.TextBox1.Text = Ad
        g.TextBox2.Text = Sifre
        Ortam.Calistir(Sub() g.Button1.PerformClick())
        ' The m_Form5 backing field is returned rather than the Form5 property. Reading the
        ' My.Forms property would create a new main page even when the login had not opened one.
        Return Ortam.Forms.m_Form5
    End Function

    ' Each guarded entry of the main page: its label, the screen it opens and its permission code.
    Private Shared ReadOnly Korunan As (Etiket As String, Ekran As String, Kod As Integer)() = {
        ("Label4", "Form6", 4), ("Label12", "Form7", 7), ("Label14", "Form55", 32), ("Label15", "Form105", 38),
        ("Label17", "Form73", 39), ("Label18", "Form4", 8), ("Label7", "Form110", 37)}

    Private Shared Function Acik(ByVal Ekran As String) As Boolean
        ' Reads the m_ backing field of My.Forms by reflection. Nothing means the screen was never
        ' created or was cleared, and the check itself creates no form, unlike reading the
        ' property.
        Return GetType(WindowsApplication1.My.MyProject.MyForms).GetField("m_" & Ekran).GetValue(Ortam.Forms) IsNot Nothing
    End Function

    Private Shared Sub Tikla(ByVal f5 As WindowsApplication1.Form5, ByVal Etiket As String)
        ' The label is reached through its private "_" backing field, which holds the designer's
        ' WithEvents control.
        Dim l = CType(f5.GetType().GetField("_" & Etiket, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f5), Control)
        Ortam.Calistir(Sub() Ortam.Tikla(l))
    End Sub

    <Fact>
    Public Sub GirisYetkisizKullaniciyiReddederYetkiliyiAcar()
        Ortam.Yeni()
        ' Ayse has a user row but no Yetkiler rows, so every guarded entry must refuse her.
        Yaz(2, "INSERT INTO Kullanicilar VALUES ('Ayse', 'gizli')")
        Dim f5 = Giris("Ayse", "gizli")
        ' Label13/Form45 with code 31 joins only this refusal loop and is never granted below.
        For Each k In Korunan.Append(("Label13", "Form45", 31))
            Ortam.Gorulen.Clear()
            Tikla(f5, k.Etiket)
            ' Each click must add exactly one message, the permission refusal, and must not create
            ' the screen.
            Assert.Single(Ortam.Gorulen)
            Assert.StartsWith("Yetki Kisitlamasi|", Ortam.Gorulen(0))
            Assert.False(Acik(k.Ekran), k.Ekran)
        Next
        For Each k In Korunan
            ' Codes are granted one at a time before each click. A screen opened earlier stays
            ' created, so the order in Korunan does not matter.
            Yaz(2, "INSERT INTO Yetkiler VALUES ('Ayse', " & k.Kod & ")")
            Tikla(f5, k.Etiket)
            Assert.True(Acik(k.Ekran), k.Ekran)
        Next
    End Sub

    ' Yonetici, after logging out (answered No, then Yes) and in again, opens every entry with no
    ' Yetkiler row; the lessons entry first wants a student and a teacher.
    <Fact>
    Public Sub YoneticiHerGirisiAcarCikistanSonraTekrarGirerDersOgrenciVeOgretmenIster()
        Ortam.Yeni()
        ' Yonetici's password is read from Database2, so the test does not depend on its value.
        Dim Sifre = CStr(Ortam.Deger(2, "SELECT Sifresi FROM Kullanicilar WHERE KullaniciAdi = 'Yonetici'"))
        Dim f5 = Giris("Yonetici", Sifre)
        ' Label8 logs out after a confirmation. Answering No leaves the main page visible.
        Ortam.Calistir(Sub() Ortam.Tikla(f5.Label8), Sub(m) m.DialogResult = DialogResult.No)
        Assert.True(f5.Visible)
        ' This time no handler is given for the dialog, and the page ends disposed, so a fresh
        ' login is needed to get a new Form5.
        Ortam.Calistir(Sub() Ortam.Tikla(f5.Label8))
        Assert.True(f5.IsDisposed)
        f5 = Giris("Yonetici", Sifre)
        Assert.True(f5.Visible)

        Ortam.Gorulen.Clear()
        ' The six added entries carry code 0 because they are unguarded. Yonetici must open them
        ' together with every guarded entry.
        For Each k In Korunan.Concat({("Label10", "Form8", 0), ("Label16", "Form27", 0), ("Label19", "Form10", 0),
                                      ("Label24", "Form89", 0), ("Label25", "Form112", 0), ("Label5", "Form9", 0)})
            Tikla(f5, k.Etiket)
            Assert.True(Acik(k.Ekran), k.Ekran)
        Next
        Assert.DoesNotContain(Ortam.Gorulen, Function(m) m.StartsWith("Yetki Kisitlamasi"))
        Assert.Contains("Hakkinda|", Ortam.Gorulen)
        ' The about screen must show a real text, longer than 100 characters.
        Assert.True(Ortam.Forms.Form89.Label1.Text.Length > 100)
        Assert.Contains("Eski Versiyondan Veri Cekme|", Ortam.Gorulen)

        Ortam.Gorulen.Clear()
        ' Ortam.Yeni seeds no students or teachers here. The first click is refused for lack of
        ' students, and the second, after one student is added, for lack of teachers.
        Tikla(f5, "Label20")
        Yaz(3, "INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi) VALUES ('101', 'Ali', 'Kaya')")
        Tikla(f5, "Label20")
        ' Messages are compared on the part before the first "|". Exactly these two are expected,
        ' and the lessons screen Form101 never opens.
        Assert.Equal({"Kayitli Ogrenci Yok.!", "Kayitli Ogretmen Yok.!"}, Ortam.Gorulen.Select(Function(m) m.Split("|"c)(0)))
        Assert.False(Acik("Form101"))
    End Sub

    ' Form9: header lines, logo size and year saved to Bilgiler and shown on the main page; a chosen
    ' logo is written to Logo\Gecici.bmp with GeciciMi set for the print screens.
    <Fact>
    Public Sub KurumBilgileriKaydedilirLogoGeciciyeYazilir()
        ' Yeni returns the test folder, and Logo\Gecici.bmp is expected under it.
        Dim Klasor = Ortam.Yeni()
        Dim f5 = Giris("Yonetici", CStr(Ortam.Deger(2, "SELECT Sifresi FROM Kullanicilar WHERE KullaniciAdi = 'Yonetici'")))
        ' A 30x20 PNG is saved in its own Resimler subfolder. This keeps the dialog's start folder
        ' free of pictures.
        Dim Resim = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(Klasor, "Resimler")).FullName, "yeni.png")
        Using b As New Bitmap(30, 20)
            b.Save(Resim, Imaging.ImageFormat.Png)
        End Using
        Dim f = Ortam.Forms.Form9
        f.Show()
        ' Form9 starts with the default first header line.
        Assert.Equal("Egitim Kurumu", f.TextBox1.Text)
        f.TextBox1.Text = "Yildiz"
        f.TextBox2.Text = "Kurs Merkezi"
        f.NumericUpDown1.Value = 120
        f.NumericUpDown2.Value = 80
        f.TextBox3.Text = "2027-2028"
        Ortam.Calistir(Sub() f.Button2.PerformClick())
        ' Bilgi codes 1, 2, 4, 5 and 6 hold the two header lines, the logo width, the logo height
        ' and the year, in that order. Code 3 is not read.
        Assert.Equal({"Yildiz", "Kurs Merkezi", "120", "80", "2027-2028"},
                     Ortam.Satirlar(2, "SELECT Bilgi FROM Bilgiler WHERE BilgiKodu IN (1, 2, 4, 5, 6) ORDER BY BilgiKodu").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        ' The main page joins the two header lines with a space and puts the year before a fixed
        ' suffix.
        Assert.Equal("Yildiz Kurs Merkezi", f5.Label1.Text)
        Assert.Equal("2027-2028 Egitim Ogretim Yili", f5.Label2.Text)

        ' The dialog opens in a folder with no pictures: Mono's dialog can hang on closing while it
        ' makes thumbnails of the pictures it lists.
        f.OpenFD.InitialDirectory = Klasor
        ' Reads a private field of Mono's FileDialog by name, to reach the file name box and the
        ' open button of the dialog.
        Dim Alan = Function(Ad As String) GetType(FileDialog).GetField(Ad, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f.OpenFD)
        ' BeginInvoke queues the fill until the dialog's own message loop runs. It then types the
        ' picture path and presses Open as a user would.
        Ortam.Calistir(Sub() f.Button1.PerformClick(),
                       Sub(d) d.BeginInvoke(Sub()
                                                CType(Alan("fileNameComboBox"), ComboBox).Text = Resim
                                                CType(Alan("openSaveButton"), Button).PerformClick()
                                            End Sub))
        ' Choosing a logo must set GeciciMi and write a BMP of the same 30x20 size.
        Assert.True(f5.GeciciMi)
        Using Logo = Image.FromFile(IO.Path.Combine(Klasor, "Logo", "Gecici.bmp"))
            Assert.Equal(New Size(30, 20), Logo.Size)
        End Using
    End Sub

    ' Form110: users added with their codes, a password changed, a user deleted with their codes;
    ' the new user logs in and passes exactly the checks of the codes granted.
    <Fact>
    Public Sub KullaniciEklenirSifresiVeYetkileriDegisirSilinirGirisYapar()
        Ortam.Yeni()
        Dim f5 = Giris("Yonetici", CStr(Ortam.Deger(2, "SELECT Sifresi FROM Kullanicilar WHERE KullaniciAdi = 'Yonetici'")))
        Dim f = Ortam.Forms.Form110
        f.Show()
        ' Checks each item whose number before the first space is in Kodlar, for example "8
        ' Yoklama girisi", and unchecks every other item.
        Dim Isaretle = Sub(Kodlar() As Integer)
                           For i = 0 To f.CheckedListBox1.Items.Count - 1
                               f.CheckedListBox1.SetItemChecked(i, Kodlar.Contains(CInt(Split(f.CheckedListBox1.Items(i), " ")(0))))
                           Next
                       End Sub
        Dim Ekle = Sub(Ad As String, Sifre As String)
                       f.TextBox1.Text = Ad
                       f.TextBox2.Text = Sifre
                       Ortam.Calistir(Sub() f.Button1.PerformClick())
                   End Sub
        ' Returns the user's codes sorted ascending, so the order can be compared with an array.
        Dim Kodlari = Function(Ad As String) Ortam.Satirlar(2, "SELECT YetkiKodu FROM Yetkiler WHERE KullaniciAdi = '" & Ad & "' ORDER BY YetkiKodu").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToArray()
        Dim Sec = Sub(Ad As String)
                      ' First throws if no row has that name in column 0. The row is then selected
                      ' through the CellClick handler.
                      Dim i = f.KullanicilarDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = Ad).Index
                      Ortam.Olay(f.KullanicilarDataGridView, "OnCellClick", New DataGridViewCellEventArgs(0, i))
                  End Sub

        Isaretle({8, 37})
        Ekle("Ali", "")
        Ekle("", "s1")
        ' Both empty-field adds are refused. The assertion counts every message so far, so the
        ' login and showing Form110 must add none.
        Assert.Equal({"Eksik Bilgi", "Eksik Bilgi"}, Ortam.Gorulen.Select(Function(m) m.Split("|"c)(0)))
        Ekle("Ali", "s1")
        Isaretle({8})
        Ekle("Veli", "v1")
        ' The second Veli is refused as already registered. Three rows remain: Yonetici, Ali and
        ' Veli.
        Ekle("Veli", "v2")
        Assert.StartsWith("Kayitli Kullanici|", Ortam.Gorulen.Last())
        Assert.Equal(3, f.KullanicilarDataGridView.Rows.Count)
        ' Ali keeps the codes checked when he was added. Checking only 8 for Veli later did not
        ' touch Ali's codes.
        Assert.Equal({8, 37}, Kodlari("Ali"))

        Sec("Ali")
        ' Selecting Ali rechecks exactly his stored codes in the list.
        Assert.Equal({"8 Yoklama girisi", "37 Kullanici yonetimi"}, f.CheckedListBox1.CheckedItems.Cast(Of String))
        Isaretle({4, 8})
        ' Button4 replaces Ali's codes with the checked ones, 4 and 8.
        Ortam.Calistir(Sub() f.Button4.PerformClick())
        Assert.Equal({4, 8}, Kodlari("Ali"))
        f.TextBox2.Text = "s2"
        Ortam.Calistir(Sub() f.Button2.PerformClick())
        Assert.Equal("s2", Ortam.Deger(2, "SELECT Sifresi FROM Kullanicilar WHERE KullaniciAdi = 'Ali'"))

        Sec("Veli")
        ' Button3 deletes the selected user together with his Yetkiler rows. SQLite returns COUNT
        ' as a Long, hence 0L.
        Ortam.Calistir(Sub() f.Button3.PerformClick())
        Assert.Equal(0L, Ortam.Deger(2, "SELECT COUNT(*) FROM Kullanicilar WHERE KullaniciAdi = 'Veli'"))
        Assert.Empty(Kodlari("Veli"))
        Assert.Equal(2, f.KullanicilarDataGridView.Rows.Count)

        ' Setting the My.Forms property to Nothing disposes the form and clears m_Form110. Ali has
        ' no code 37, so Acik must report Form110 as not open below.
        Ortam.Forms.Form110 = Nothing
        Ortam.Calistir(Sub() Ortam.Tikla(f5.Label8))
        f5 = Giris("Ali", "s2")
        Ortam.Gorulen.Clear()
        For Each k In Korunan
            Tikla(f5, k.Etiket)
        Next
        ' Only the entries of Ali's codes open: 4 gives Form6 and 8 gives Form4. The other five
        ' guarded entries, Korunan.Length - 2, each give one refusal.
        Assert.Equal({"Form4", "Form6"}, Korunan.Where(Function(k) Acik(k.Ekran)).Select(Function(k) k.Ekran).OrderBy(Function(x) x))
        Assert.Equal(Korunan.Length - 2, Ortam.Gorulen.Where(Function(m) m.StartsWith("Yetki Kisitlamasi|")).Count())
    End Sub
End Class
