' Spreadsheet imports through the Excel stand-in: students (Form35 -> Form36 -> Form37 / Form38) and
' the teachers' busy hours from the timetable program's export (Form55).
Imports System.IO.Compression

Public Class ImportTests

    ' A one-sheet .xlsx in the test folder. Hucreler: (row, column, value) triples in row order;
    ' a String is written as text, anything else as a number.
    Private Shared Function Xlsx(ByVal ParamArray Hucreler() As Object) As String
        ' Sayfa collects the sheetData XML. Satir is the row currently open, with 0 meaning none
        ' yet, so starting a new row closes the previous one.
        Dim Sayfa As New Text.StringBuilder, Satir = 0
        For i = 0 To Hucreler.Length - 1 Step 3
            ' Column numbers become letters through Chr(64 + n), so 1 is A and 4 is D, and only A
            ' to Z can be reached. For example, (6, 4, "MAT") becomes cell D6.
            Dim r = CInt(Hucreler(i)), Ref = Chr(64 + CInt(Hucreler(i + 1))) & r, v = Hucreler(i + 2)
            ' Cells must come grouped by row. A row number that comes back after another row would
            ' open a second <row> element with the same number.
            If r <> Satir Then Sayfa.Append(If(Satir = 0, "", "</row>") & "<row r=""" & r & """>") : Satir = r
            ' Text goes in as an inline string, with no shared-string table, and is not
            ' XML-escaped, so values must not contain "<" or "&". Numbers are written with their
            ' default ToString.
            Sayfa.Append(If(TypeOf v Is String, "<c r=""" & Ref & """ t=""inlineStr""><is><t>" & v & "</t></is></c>", "<c r=""" & Ref & """><v>" & v & "</v></c>"))
        Next
        Dim Ns = "http://schemas.openxmlformats.org/", Rel = Ns & "officeDocument/2006/relationships"
        ' The package holds five parts: content types, the root relationships, a workbook naming
        ' one sheet, the workbook's relationships and the sheet itself.
        Dim Parcalar As New Dictionary(Of String, String) From {
            {"[Content_Types].xml", "<Types xmlns=""" & Ns & "package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>"},
            {"_rels/.rels", "<Relationships xmlns=""" & Ns & "package/2006/relationships""><Relationship Id=""rId1"" Type=""" & Rel & "/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
            {"xl/workbook.xml", "<workbook xmlns=""" & Ns & "spreadsheetml/2006/main"" xmlns:r=""" & Rel & """><sheets><sheet name=""Sayfa1"" sheetId=""1"" r:id=""rId1""/></sheets></workbook>"},
            {"xl/_rels/workbook.xml.rels", "<Relationships xmlns=""" & Ns & "package/2006/relationships""><Relationship Id=""rId1"" Type=""" & Rel & "/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>"},
            {"xl/worksheets/sheet1.xml", "<worksheet xmlns=""" & Ns & "spreadsheetml/2006/main""><sheetData>" & Sayfa.ToString() & If(Satir = 0, "", "</row>") & "</sheetData></worksheet>"}}
        ' A GUID file name in the current directory keeps separate calls apart. The files are not
        ' deleted here.
        Dim Yol = IO.Path.Combine(Environment.CurrentDirectory, Guid.NewGuid().ToString("N") & ".xlsx")
        ' The archive is disposed before the path is returned, so the zip is complete on disk when
        ' a form opens it.
        Using Zip As New ZipArchive(IO.File.Create(Yol), ZipArchiveMode.Create)
            For Each p In Parcalar
                ' Each entry's writer is disposed before the next entry is created, because
                ' ZipArchive in Create mode allows only one open entry at a time.
                Using w As New IO.StreamWriter(Zip.CreateEntry(p.Key).Open())
                    w.Write(p.Value)
                End Using
            Next
        End Using
        Return Yol
    End Function

    ''' <summary>
    ''' Writes rows the test needs straight into the database file, bypassing the application's
    ''' adapters. Callers pass several statements separated by semicolons in one command text.
    ''' </summary>
    Private Shared Sub Yaz(ByVal Db As Integer, ByVal Sql As String)
        ' Database N is the file VeriTabanlari/DatabaseN.sdf under the current directory, opened
        ' here as an SQLite file despite the .sdf name.
        Using b As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Environment.CurrentDirectory, "VeriTabanlari", "Database" & Db & ".sdf"))
            b.Open()
            Using k = b.CreateCommand()
                k.CommandText = Sql
                k.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' The timetable export (backup.md §2): days in row 4 from D (blank = same day), hours in row 5,
    ' teachers in B from row 6, a lesson in a cell = busy.
    Private Shared Function Program() As String
        ' Monday starts at D and carries on into E, since E4 is blank; Tuesday is F and Sunday G.
        ' Row 5 gives hours 1, 2, 3 and 20. Ayse's lessons are D6 (Monday 1) and F6 (Tuesday 3).
        ' The second teacher's are E7 (Monday 2) and G7 (Sunday 20), the last given as a number.
        Return Xlsx(4, 4, "PAZARTESİ", 4, 6, "SALI", 4, 7, "PAZAR",
                    5, 4, "1 Ders", 5, 5, "2 Ders", 5, 6, "3 Ders", 5, 7, "20 Ders",
                    6, 2, "Ayse Demir", 6, 4, "MAT", 6, 6, "MAT 9A",
                    7, 2, "Mehmet Ali  Yilmaz", 7, 5, "FIZ", 7, 7, 12)
    End Function

    ' Form55 as Gozat leaves it (the path in TextBox1), the main page's user set.
    Private Shared Function Kasif(ByVal Dosya As String, Optional ByVal Kullanici As String = "Yonetici") As WindowsApplication1.Form55
        ' Kullanici is set before Form5 is shown. Changing it later on Form5 alone is enough to
        ' change what Form55 allows, as the refusal test shows.
        Ortam.Forms.Form5.Kullanici = Kullanici
        Ortam.Calistir(Sub() Ortam.Forms.Form5.Show())
        Dim f = Ortam.Forms.Form55
        f.Show()
        f.TextBox1.Text = Dosya
        Return f
    End Function

    <Fact>
    Public Sub KasiftenSaatlerKayitliOgretmeneVeYeniOgretmeneIslenir()
        Ortam.Yeni()
        ' T1 is registered as Ayse Demir and has a DersKapatma row. SonOgretmenNo starts at 41, so
        ' the unknown teacher is expected to become KsF42.
        Yaz(3, "INSERT INTO Ogretmenler VALUES ('T1', 'Ayse', 'Demir', 'Matematik', 0); INSERT INTO DersKapatma (OgretmenKodu) VALUES ('T1'); UPDATE SonOgretmenNo SET SonOgretmenNosu = 41")
        Dim f = Kasif(Program())
        Assert.False(f.BeklePanel.Visible)
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1))
        ' Single requires exactly one message: the success box counting both teachers.
        Assert.StartsWith("Islem Basarili|2 Ogretmene Ait Saatler", Ortam.Gorulen.Single())
        Assert.True(f.IsDisposed)
        ' Monday 1st and Tuesday 3rd hour for Ayse, Monday 2nd and Sunday 20th for the new teacher.
        Assert.Equal({"k", "a", "k", "a"}, Ortam.Satirlar(3, "SELECT m1m, m2m, m23m, m140m FROM DersKapatma WHERE OgretmenKodu = 'T1'").Rows(0).ItemArray)
        ' The columns m1m, m2m, m23m and m140m line up with Monday 1, Monday 2, Tuesday 3 and
        ' Sunday 20. That fits twenty slots per day, numbered by day index times 20 plus hour:
        ' Tuesday 3 is 20+3, Sunday 20 is 6*20+20. A lesson gives "k", a free hour "a".
        Assert.Equal({"a", "k", "a", "k"}, Ortam.Satirlar(3, "SELECT m1m, m2m, m23m, m140m FROM DersKapatma WHERE OgretmenKodu = 'KsF42'").Rows(0).ItemArray)
        ' The name is split at its last word: "Mehmet Ali  Yilmaz" gives Adi "Mehmet Ali", with
        ' the doubled space collapsed, and Soyadi "Yilmaz". The branch is set to "Belirsiz" and no
        ' lessons are counted.
        Assert.Equal({"Mehmet Ali", "Yilmaz", "Belirsiz", 0}, Ortam.Satirlar(3, "SELECT Adi, Soyadi, Bransi, VerdigiDers FROM Ogretmenler WHERE OgretmenKodu = 'KsF42'").Rows(0).ItemArray)
        ' The fee columns hold text with a comma decimal separator.
        Assert.Equal({"0,00", "0,00"}, Ortam.Satirlar(3, "SELECT KurumaGelen, GRPOgretmeneVerilecek FROM MuhOgretmenUcretleri WHERE OgretmenNo = 'KsF42'").Rows(0).ItemArray)
        Assert.Equal("Mehmet Ali Yilmaz", Ortam.Deger(3, "SELECT AdiSoyadi FROM OgretmenTel WHERE Kod = 'KsF42'"))
        ' The counter moves from 41 to 42. SQLite returns integers as Long, hence 42L.
        Assert.Equal(42L, Ortam.Deger(3, "SELECT SonOgretmenNosu FROM SonOgretmenNo"))
        ' There is one history row per teacher, in this order: an update for the existing T1 and a
        ' new-record entry for KsF42, both under the user set on Form5.
        Assert.Equal({"T1|Guncelleme|OGRETMENININ DOLU-BOS SAATLERI KASIF PROGRAMINDAN ALINARAK GUNCELLENDI|Yonetici",
                      "KsF42|Guncelleme|OGRETMEN, KASIF PROGRAMINDAN ALINARAK KAYDEDILDI|Yonetici"},
                     Ortam.Satirlar(3, "SELECT OgretmenNo || '|' || IslemTuru || '|' || Aciklama || '|' || Kullanici FROM IslemGecmisiOgretmen ORDER BY rowid").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray())
    End Sub

    <Fact>
    Public Sub KasifTekHaneliVeBosSaatBasligiIslenir()
        Ortam.Yeni()
        ' Monday's hour header is "3", Tuesday's first column has none (it marks no hour), its second 2.
        Dim f = Kasif(Xlsx(4, 4, "PAZARTESİ", 4, 5, "SALI",
                           5, 4, "3", 5, 6, 2,
                           6, 2, "Ayse Demir", 6, 4, "MAT",
                           7, 2, "Can Ak", 7, 5, "FIZ", 7, 6, "KIM"))
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1))
        Assert.StartsWith("Islem Basarili|2 Ogretmene", Ortam.Gorulen.Single())
        ' d is Ayse: Monday hour 3 (m3m) is busy. e is Can: his lesson in E has no hour header and
        ' is ignored, and the one in F is Tuesday hour 2, m22m.
        Assert.Equal({"k", "a", "a", "k"}, Ortam.Satirlar(3, "SELECT d.m3m, d.m22m, e.m3m, e.m22m FROM DersKapatma d, DersKapatma e WHERE d.OgretmenKodu = 'KsF1' AND e.OgretmenKodu = 'KsF2'").Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub KasifDosyasizBosSayfaliGunsuzVeYetkisizReddedilir()
        Ortam.Yeni()
        ' The refusals come in this order: no file, a sheet with nothing from row 6, teacher rows
        ' with no day header, and then, for a user without rights, both the browse button (Label4)
        ' and the import (Label1).
        Dim f = Kasif("")
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1))
        f.TextBox1.Text = Xlsx(1, 1, "Ogretmen Ders Programi")
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1))
        f.TextBox1.Text = Xlsx(6, 2, "Ayse Demir", 6, 4, "MAT")
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1))
        ' Ali has no row in Yetkiler yet, so both buttons are refused.
        Ortam.Forms.Form5.Kullanici = "Ali"
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label4))
        f.TextBox1.Text = Program()
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1))
        ' Zip pairs each message with the text expected at that place. A message containing its
        ' text is reduced to "title|text"; otherwise it is kept whole, so a mismatch shows the
        ' real message.
        Assert.Equal({"Dosya Secilmemis|Excel Dosyasini Secmemissiniz", "Hata|Hicbir Ogretmen Bulunamadi", "Hata|Ders Bulunamadi",
                      "Yetki Kisitlamasi|Secebilme Yetkiniz Yoktur", "Yetki Kisitlamasi|Isleme Yetkiniz Yoktur"},
                     Ortam.Gorulen.Zip({"Excel Dosyasini Secmemissiniz", "Hicbir Ogretmen Bulunamadi", "Ders Bulunamadi", "Secebilme Yetkiniz Yoktur", "Isleme Yetkiniz Yoktur"},
                                       Function(m, s) m.Split("|"c)(0) & "|" & If(m.Contains(s), s, m)).ToArray())
        ' The wait panel is left hidden after every refusal.
        Assert.False(f.BeklePanel.Visible)
        ' No refused attempt wrote a teacher.
        Assert.Equal(0L, Ortam.Deger(3, "SELECT COUNT(*) FROM Ogretmenler"))
        ' With right 34 the same user imports.
        Yaz(2, "INSERT INTO Yetkiler VALUES ('Ali', 34)")
        Ortam.Calistir(Sub() Ortam.Tikla(f.Label1))
        ' Two history rows under Ali: one for each teacher on the Program sheet.
        Assert.Equal(2L, Ortam.Deger(3, "SELECT COUNT(*) FROM IslemGecmisiOgretmen WHERE Kullanici = 'Ali'"))
    End Sub

    <Fact>
    Public Sub ExceldenOgrencilerKontrolEdilirKaydedilirKayitliNumaralarListelenir()
        Ortam.Yeni()
        ' Student 555 is registered before the import, so the save has a duplicate to skip.
        Yaz(3, "INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi) VALUES ('555', 'Eski', 'Ogrenci', '9A')")
        Ortam.Forms.Form5.Kullanici = "Yonetici"
        ' Row 1 is a header. Row 2 fills columns E and F, the first as a number and the second as
        ' text. Row 3 has lower-case names and no phones.
        Dim Satirlar() As Object = {1, 1, "No", 1, 2, "Adi",
                                    2, 1, 1001, 2, 2, "ALI", 2, 3, "KAYA", 2, 4, "FEN A", 2, 5, 5321112233, 2, 6, "0532 444 55 66",
                                    3, 1, 1002, 3, 2, "veli", 3, 3, "can", 3, 4, "10 B"}
        ' Sheet row 5 repeats the registered student 555.
        Dim Kayitli() As Object = {5, 1, "555", 5, 2, "Eski", 5, 3, "Ogrenci", 5, 4, "9A"}
        Dim f6 = Ortam.Forms.Form6
        f6.Show()
        ' Adim2 and Satir are filled inside the step 2 handler, so the asserts after Aktar can
        ' read that form and its row count.
        Dim Adim2 As WindowsApplication1.Form36 = Nothing, Satir = 0
        ' The registration screen's entry opens step 1; step 2 checks (Form37), saves (Form38) and is closed.
        Dim Aktar = Sub(Dosya As String)
                        ' Label279 on Form6 opens step 1. Each handler after the action receives a
                        ' form as it is shown, and BeginInvoke posts its work to the message
                        ' queue, so it runs after the form is up.
                        Ortam.Calistir(Sub() Ortam.Tikla(f6.Label279),
                                       Sub(g) g.BeginInvoke(Sub()
                                                                Dim f = CType(g, WindowsApplication1.Form35)
                                                                f.TextBox1.Text = Dosya
                                                                ' NumericUpDown2 = 5 sets the last sheet row read
                                                                ' (rows 2 to 5 here). The values 8, 3, 2 and 1
                                                                ' September 2030 become DersHakki,
                                                                ' IleriTarihDersSiniri, GrupHakki and KayitTarihi of
                                                                ' each saved student, as the final query shows.
                                                                f.NumericUpDown2.Value = 5
                                                                f.NumericUpDown8.Value = 8 : f.NumericUpDown7.Value = 3 : f.NumericUpDown3.Value = 2
                                                                f.DateTimePicker2.Value = New Date(2030, 9, 1)
                                                                Ortam.Tikla(f.Label1)
                                                                Ortam.Tikla(f.Kapat)
                                                            End Sub),
                                       Sub(g) g.BeginInvoke(Sub()
                                                                Adim2 = CType(g, WindowsApplication1.Form36)
                                                                ' Records how many sheet rows reached step 2's grid.
                                                                ' Rows missing from the sheet are not counted.
                                                                Satir = Adim2.DataGridView1.Rows.Count
                                                                ' Label3 runs the check (Form37) and Label6 the save
                                                                ' (Form38). After a failed check the save is
                                                                ' refused.
                                                                Ortam.Tikla(Adim2.Label3)
                                                                Ortam.Tikla(Adim2.Label6)
                                                                Ortam.Tikla(Adim2.Kapat)
                                                            End Sub))
                    End Sub
        ' Rows 2 and 4 of the sheet share a number: the check fails and saving is refused.
        Aktar(Xlsx(Satirlar.Concat({4, 1, 1001, 4, 2, "Ayse", 4, 3, "Gul", 4, 4, "9A"}).Concat(Kayitli).ToArray()))
        ' Each shown form is recorded as its title with empty text, followed by the failure box.
        Assert.Equal({"Excel Dosyasindan Ogrenci Alma - Adim 1|", "Excel Dosyasindan Ogrenci Alma - Adim 2|", "Excel Dosyasinda Ayni Numarali Ogrenciler|", "Kontrol Basarisiz|Kontrol Isleminde Ayni Ogrenci Numarasina Sahip Ogrenciler Bulundu. Lutfen Excel Dosyanizda Bu Bilgiyi Duzeltiniz."}, Ortam.Gorulen)
        Assert.Equal(4, Satir)
        Assert.Equal("Basarisiz X", Adim2.Label8.Text)
        ' Form37 names the sheet rows 2 and 4, which share number 1001.
        Assert.Equal({"Excel dosyanizdaki 2, 4 numarali satirlarda bulunan ogrencilerin, ogrenci numaralari aynidir. Lutfen excel dosyanizda bu bilgiyi duzeltiniz."}, Ortam.Forms.Form37.ListBox1.Items.Cast(Of String).ToArray())
        ' Only 555 is in Ogrenciler, so nothing was saved.
        Assert.Equal(1L, Ortam.Deger(3, "SELECT COUNT(*) FROM Ogrenciler"))

        ' The corrected sheet passes the check and is saved; the number already registered is listed.
        Ortam.Gorulen.Clear()
        ' Without row 4, sheet rows 2, 3 and 5 reach step 2 (Satir is 3). The check passes, and
        ' Form38 lists the number already registered.
        Aktar(Xlsx(Satirlar.Concat(Kayitli).ToArray()))
        Assert.Equal({"Excel Dosyasindan Ogrenci Alma - Adim 1|", "Excel Dosyasindan Ogrenci Alma - Adim 2|", "Kayitli Ogrenci Numaralari|"}, Ortam.Gorulen)
        Assert.Equal(3, Satir)
        Dim f38 = Ortam.Forms.Form38
        ' Of three rows, 555 is skipped, so 2 are saved.
        Assert.Equal("Asagidaki ogrencilerin disinda kalan 2 ogrenci veritabanina basariyla kaydedildi.", f38.Label2.Text)
        Assert.Equal({"5|555|Eski|Ogrenci"}, f38.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToArray())

        Assert.Equal({"1001|Alı|Kaya|Fen A|8|3|2|2030-09-01", "1002|Veli|Can|10 B|8|3|2|2030-09-01", "555|Eski|Ogrenci|9A|||"},
                     Ortam.Satirlar(3, "SELECT OgrenciNo || '|' || Adi || '|' || Soyadi || '|' || Sinifi || '|' || IFNULL(DersHakki, '') || '|' || IFNULL(IleriTarihDersSiniri, '') || '|' || IFNULL(GrupHakki, '') || IFNULL('|' || substr(KayitTarihi, 1, 10), '') FROM Ogrenciler ORDER BY OgrenciNo").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray())
        ' The numeric phone cell is stored as its digits. Student 1002's phone fields are empty
        ' strings, not NULL, since a NULL joined with || would make the whole row NULL.
        Assert.Equal({"1001|5321112233|0532 444 55 66", "1002||"}, Ortam.Satirlar(3, "SELECT OgrenciNo || '|' || OgrenciCep || '|' || VeliCep FROM MuhOgrenciDetay ORDER BY OgrenciNo").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray())
        ' Each new student gets a DersKapatmaOgr row with every hour free, checked here at the
        ' first and last slot.
        Assert.Equal(2L, Ortam.Deger(3, "SELECT COUNT(*) FROM DersKapatmaOgr WHERE OgrenciNo IN ('1001', '1002') AND m1m = 'a' AND m140m = 'a'"))
        ' BilgiSon code 1 holds the last student saved: 1002, with the name.
        Assert.Equal("1002 Numarali ve Veli Can", Ortam.Deger(2, "SELECT Bilgi FROM BilgiSon WHERE BilgiKodu = 1"))
        ' Database 1 gets one "Kayit" history row per saved student.
        Assert.Equal(2L, Ortam.Deger(1, "SELECT COUNT(*) FROM IslemGecmisiOgrenciYeni WHERE IslemTuru = 'Kayit' AND Kullanici = 'Yonetici' AND OgrenciNo IN ('1001', '1002')"))
    End Sub

    <Fact>
    Public Sub BosSayfaBosOgrenciKaydetmez()
        Ortam.Yeni()
        Dim f35 = Ortam.Forms.Form35
        f35.Show()
        f35.TextBox1.Text = Xlsx(1, 1, "No", 1, 2, "Adi")
        ' Rows 2 to 2 of a sheet with a header only: step 2 gets no rows, so its check refuses.
        Ortam.Calistir(Sub() Ortam.Tikla(f35.Label1),
                       Sub(g) g.BeginInvoke(Sub()
                                                Dim f36 = CType(g, WindowsApplication1.Form36)
                                                Ortam.Tikla(f36.Label3)
                                                ' A refused check may close step 2, so the save is
                                                ' clicked only if the form is still alive.
                                                If Not f36.IsDisposed Then Ortam.Tikla(f36.Label6)
                                            End Sub))
        ' Only the title of the refusal is checked.
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Liste Bos!|"))
        Assert.Equal(0L, Ortam.Deger(3, "SELECT COUNT(*) FROM Ogrenciler"))
    End Sub
End Class
