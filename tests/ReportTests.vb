' The reports menu (Form10): the report screens list rows for known lessons, students and teachers;
' the previews (Form15, Form20, Form22, Form24, Form43) render their pages through the print
' controller, and a page range chosen in Form22's print dialog reaches the printer; the menu's
' permission checks and Form42's empty choice refuse.
Imports System.Drawing.Printing
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class ReportTests
    ''' <summary>
    ''' One fixed day that all seeded rows and date ranges build on, so results never depend on
    ''' today's date.
    ''' </summary>
    Private ReadOnly Gun As New Date(2026, 3, 10)

    ' Teachers Ayse (Matematik, T1) and Mehmet (Fizik, T2); students Ali (9A, 101) and Veli (10B, 102).
    ' Ayse gives Ali two 1-1 lessons (the second missed), Mehmet one to Veli and a group lesson to
    ' both, which Veli missed.
    Private Sub DersleriKur()
        ' Starts from fresh databases, then fills them through the generated table adapters.
        ' Veli's twelfth value is Gun + 30 while Ali's is Gun, and Form64's date filter relies on
        ' that.
        Ortam.Yeni()
        Dim Ogretmen As New OgretmenlerTableAdapter, Ogrenci As New OgrencilerTableAdapter
        Ogretmen.Insert("T1", "Ayse", "Kaya", "Matematik", 0)
        Ogretmen.Insert("T2", "Mehmet", "Demir", "Fizik", 0)
        Ogrenci.Insert("101", "Ali", "Yilmaz", "9A", 10, Gun, Gun, 0, 0, "Pesin", "H", Gun, 5)
        Ogrenci.Insert("102", "Veli", "Can", "10B", 10, Gun, Gun, 0, 0, "Pesin", "H", Gun.AddDays(30), 5)
        Dim Ders As New DerslerTableAdapter
        Ders.Insert(Gun, "101", "T1", "Ali", "Yilmaz", "AYSE", "KAYA", "Turev", 1, "09:00 - 09:40", "9A", "D1", "GELDI", "Matematik")
        Ders.Insert(Gun.AddDays(1), "101", "T1", "Ali", "Yilmaz", "AYSE", "KAYA", "Integral", 2, "09:50 - 10:30", "9A", "D1", "GELMEDI", "Matematik")
        Ders.Insert(Gun, "102", "T2", "Veli", "Can", "MEHMET", "DEMIR", "Hareket", 2, "09:50 - 10:30", "10B", "D2", "GELDI", "Fizik")
        Dim GrupOgretmen As New GrupDersOgretmenTableAdapter, Grup As New GrupDersTableAdapter
        ' The group lesson is on Gun + 2 and lies inside the five-day range that Aralik sets.
        GrupOgretmen.Insert("G1", Gun.AddDays(2), "11:00 - 11:40", 3, "Fizik", "Grup A", "GA", "100", "MEHMET", "T2", "DEMIR", "Optik")
        Grup.Insert("G1", Gun.AddDays(2), "11:00 - 11:40", 3, "Fizik", "101", "Ali", "Yilmaz", "T2", "MEHMET", "DEMIR", "Grup A", "GA", "Optik", "GELDI", "D3")
        Grup.Insert("G1", Gun.AddDays(2), "11:00 - 11:40", 3, "Fizik", "102", "Veli", "Can", "T2", "MEHMET", "DEMIR", "Grup A", "GA", "Optik", "GELMEDI", "D3")
    End Sub

    Private Sub Aralik(ByVal Bas As DateTimePicker, ByVal Bit As DateTimePicker)
        ' Gun to Gun + 5 covers every seeded lesson (Gun, Gun + 1, Gun + 2). The tests read rows
        ' right after setting these values, so the screens must relist when the range changes.
        Bas.Value = Gun
        Bit.Value = Gun.AddDays(5)
    End Sub

    Private Function Hucreler(ByVal Grid As DataGridView, ByVal Satir As Integer) As String
        ' c.Value & "" turns an empty cell into "", so each column always gives one field.
        ' Positions after Split("|"c) therefore match column indexes.
        Return String.Join("|", Grid.Rows(Satir).Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value & "")))
    End Function

    ' Clicks the preview's print label and returns the pages it drew. The label puts the printer's
    ' controller on the document; a preview controller takes its place at BeginPrint (Mono reads the
    ' controller after that event), so the pages are counted instead of sent to the printer.
    Private Function Sayfalar(ByVal Belge As PrintDocument, ByVal Yazdir As Control) As Integer
        Dim Denetci As New PreviewPrintController
        ' Swaps in the counting controller when printing begins, replacing the printer controller
        ' that the label set.
        Dim Degistir As PrintEventHandler = Sub() Belge.PrintController = Denetci
        AddHandler Belge.BeginPrint, Degistir
        Ortam.Tikla(Yazdir)
        ' The handler is removed, so a later count on the same document does not also swap to this
        ' old controller.
        RemoveHandler Belge.BeginPrint, Degistir
        ' Each drawn page adds one preview page info, so the length is the page count.
        Return Denetci.GetPreviewPageInfo().Length
    End Function

    ' Clicks a screen's preview entry and, in the preview it opens, counts the pages of its print.
    Private Function Onizleme(ByVal Giris As Control, ByVal Belge As Func(Of PrintDocument), ByVal Yazdir As Func(Of Control)) As Integer
        ' Belge and Yazdir are functions, evaluated only after the click has opened the preview.
        ' The second action counts the pages and closes the window, so Calistir can return.
        Dim Adet As Integer
        Ortam.Calistir(Sub() Ortam.Tikla(Giris),
                       Sub(f)
                           Adet = Sayfalar(Belge(), Yazdir())
                           f.Close()
                       End Sub)
        Return Adet
    End Function

    <Fact>
    Public Sub OgretmenListesiVeOnizlemesi()
        DersleriKur()
        Dim f12 = Ortam.Forms.Form12
        f12.Show()
        Aralik(f12.DateTimePicker1, f12.DateTimePicker2)
        ' Columns: name, subject, one-to-one lessons, group lessons. Ayse gives 2 and 0; Mehmet
        ' gives 1 and 1.
        Assert.Equal("Ayse Kaya|Matematik|2|0", Hucreler(f12.DataGridView1, 0))
        Assert.Equal("Mehmet Demir|Fizik|1|1", Hucreler(f12.DataGridView1, 1))
        Dim Adet As Integer
        Adet = Onizleme(f12.Label4, Function() Ortam.Forms.Form15.PrintDocument1, Function() Ortam.Forms.Form15.Label11)
        Assert.Equal(1, Adet)
        ' 2 + 48 = 50 rows no longer fit on one page and print as two.
        For i = 1 To 48
            f12.DataGridView1.Rows.Add("Ogretmen " & i, "Brans", 0, 0)
        Next
        Adet = Onizleme(f12.Label4, Function() Ortam.Forms.Form15.PrintDocument1, Function() Ortam.Forms.Form15.Label11)
        Assert.Equal(2, Adet)
    End Sub

    <Fact>
    Public Sub GenelDersListeleriVeOnizlemeleri()
        DersleriKur()
        Dim f19 = Ortam.Forms.Form19, f21 = Ortam.Forms.Form21, Adet As Integer
        f19.Show()
        Aralik(f19.DateTimePicker1, f19.DateTimePicker2)
        ' Four rows: three one-to-one lessons plus one row for the group lesson. The substring
        ' drops the first column (the date) of the group row.
        Assert.Equal(4, f19.DataGridView1.Rows.Count)
        Assert.Equal("AYSE KAYA", f19.DataGridView1.Rows(0).Cells(1).Value)
        Assert.Equal("MEHMET DEMIR|T2|11:00 - 11:40|Grup A|Fizik|Optik|D3", Hucreler(f19.DataGridView1, 3).Substring(Hucreler(f19.DataGridView1, 3).IndexOf("|") + 1))
        Adet = Onizleme(f19.Label4, Function() Ortam.Forms.Form20.PrintDocument1, Function() Ortam.Forms.Form20.Label15)
        Assert.Equal(1, Adet)

        f21.Show()
        Aralik(f21.DateTimePicker1, f21.DateTimePicker2)
        ' Five rows: three one-to-one lessons plus one group row for each of the two attending
        ' students.
        Assert.Equal(5, f21.DataGridView1.Rows.Count)
        Assert.Equal("Ali Yilmaz", f21.DataGridView1.Rows(2).Cells(1).Value)
        Assert.Equal("Veli Can|10B|11:00 - 11:40|MEHMET DEMIR|Fizik|Optik|D3", Hucreler(f21.DataGridView1, 4).Substring(Hucreler(f21.DataGridView1, 4).IndexOf("|") + 1))
        Adet = Onizleme(f21.Label4, Function() Ortam.Forms.Form22.PrintDocument1, Function() Ortam.Forms.Form22.Label16)
        Assert.Equal(1, Adet)

        ' With three pages of rows, pages 2 to 2 chosen in the print dialog reach the printer (cups-pdf
        ' writes ~/PDF) as page 2 alone.
        For i = 1 To 60
            f21.DataGridView1.Rows.Add(Gun.ToShortDateString, "Aralik " & i, "9A", "09:00 - 09:40", "AYSE KAYA", "Matematik", "Konu", "D1")
        Next
        ' Files already in the folder are noted, so only PDFs written by this print are read.
        Dim Klasor = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim Eskiler = If(IO.Directory.Exists(Klasor), IO.Directory.GetFiles(Klasor), {})
        Dim Hepsi As Func(Of Control, IEnumerable(Of Control)) = Nothing
        ' Declared as Nothing first so that the lambda can call itself. It yields each control
        ' followed by all its descendants.
        Hepsi = Function(k) k.Controls.Cast(Of Control)().SelectMany(Function(a) {a}.Concat(Hepsi(a)))
        Ortam.Calistir(Sub() Ortam.Tikla(f21.Label4),
                       Sub(f) f.BeginInvoke(Sub()
                                                Ortam.Tikla(Ortam.Forms.Form22.Label15)
                                                f.Close()
                                            End Sub),
                       Sub(d)
                           ' "Pa&ges" carries the ampersand of its mnemonic. Both boxes in the
                           ' "Print range" group get "2", giving from 2 to 2.
                           CType(Hepsi(d).First(Function(k) k.Text = "Pa&ges"), RadioButton).Checked = True
                           For Each Kutu In Hepsi(d).OfType(Of TextBox)().Where(Function(k) k.Parent.Text = "Print range")
                               Kutu.Text = "2"
                           Next
                           CType(Hepsi(d).First(Function(k) k.Text = "OK"), Button).PerformClick()
                       End Sub)
        Dim Metin = ""
        ' The PDF can appear some time after the dialog closes, so the folder is polled once a
        ' second for up to a minute. Only a new file whose text contains "Aralik" counts.
        For Bekle = 1 To 60
            Threading.Thread.Sleep(1000)
            If Not IO.Directory.Exists(Klasor) Then Continue For
            For Each Dosya In IO.Directory.GetFiles(Klasor).Except(Eskiler)
                Dim p = Process.Start(New ProcessStartInfo("pdftotext", """" & Dosya & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim Okunan = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                If Okunan.Contains("Aralik") Then Metin = Okunan
            Next
            If Metin <> "" Then Exit For
        Next
        ' pdftotext ends each page with a form feed.
        Assert.Equal(1, Metin.Count(Function(c) c = ChrW(12)))
        ' The single page printed must be page 2, and it holds row "Aralik 40".
        Assert.Contains("Sayfa : 2", Metin)
        Assert.Contains("Aralik 40", Metin)
    End Sub

    <Fact>
    Public Sub OgrenciElListesiOgrenciBasinaSayfa()
        DersleriKur()
        Dim f23 = Ortam.Forms.Form23, Adet As Integer
        f23.Show()
        Aralik(f23.DateTimePicker1, f23.DateTimePicker2)
        For i = 0 To 1
            ' Ticks the first two rows of the student list through a content click on column 0.
            ' Label3 then lists their lessons: Ali has three (two one-to-one, one group) and Veli
            ' two, giving five.
            f23.DataGridView1.CurrentCell = f23.DataGridView1.Rows(i).Cells(0)
            Ortam.Olay(f23.DataGridView1, "OnCellContentClick", New DataGridViewCellEventArgs(0, i))
        Next
        Ortam.Tikla(f23.Label3)
        Assert.Equal(5, f23.DataGridView2.Rows.Count)
        ' Column 9 holds the lesson number: 2 for Veli's Hareket lesson and 3 for Ali's group
        ' lesson.
        Assert.Equal("Veli Can|10B|2", String.Join("|", f23.DataGridView2.Rows(0).Cells(5).Value, f23.DataGridView2.Rows(0).Cells(6).Value, f23.DataGridView2.Rows(0).Cells(9).Value))
        Assert.Equal("Ali Yilmaz|9A|3", String.Join("|", f23.DataGridView2.Rows(4).Cells(5).Value, f23.DataGridView2.Rows(4).Cells(6).Value, f23.DataGridView2.Rows(4).Cells(9).Value))
        Adet = Onizleme(f23.Label4, Function() Ortam.Forms.Form24.PrintDocument1, Function() Ortam.Forms.Form24.Label14)
        ' Two students give two pages. With RadioButton2 checked, the same rows fit on one page.
        Assert.Equal(2, Adet)
        f23.RadioButton2.Checked = True
        Adet = Onizleme(f23.Label4, Function() Ortam.Forms.Form24.PrintDocument1, Function() Ortam.Forms.Form24.Label14)
        Assert.Equal(1, Adet)
    End Sub

    <Fact>
    Public Sub VeliRaporuSecilenOgrenciBasinaSayfaSecimYoksaReddeder()
        DersleriKur()
        Dim f42 = Ortam.Forms.Form42, Adet As Integer
        f42.Show()
        ' With nothing chosen, the click is refused and Form43 is never created.
        Ortam.Calistir(Sub() Ortam.Tikla(f42.Label3))
        Assert.Contains(Ortam.Gorulen, Function(m) m.StartsWith("Ogrenci Secilmedi"))
        Assert.Null(Ortam.Forms.m_Form43)

        Aralik(f42.DateTimePicker1, f42.DateTimePicker2)
        ' Ticking CheckBox7 with the date range set leads to a two-page preview.
        f42.CheckBox7.Checked = True
        Adet = Onizleme(f42.Label3, Function() Ortam.Forms.Form43.PrintDocument1, Function() Ortam.Forms.Form43.Label11)
        Assert.Equal(2, Adet)
    End Sub

    <Fact>
    Public Sub DersRaporlariSatirlari()
        DersleriKur()
        Dim f11 = Ortam.Forms.Form11, f17 = Ortam.Forms.Form17, f70 = Ortam.Forms.Form70, f87 = Ortam.Forms.Form87
        f11.Show() : Aralik(f11.DateTimePicker1, f11.DateTimePicker2)
        ' Columns after name and class: one-to-one lessons, then group lessons. Ali has 2 and 1;
        ' Veli has 1 and 1.
        Assert.Equal("101|Ali Yilmaz|9A|2|1", Hucreler(f11.DataGridView1, 0))
        Assert.Equal("102|Veli Can|10B|1|1", Hucreler(f11.DataGridView1, 1))
        f17.Show() : Aralik(f17.DateTimePicker1, f17.DateTimePicker2)
        ' The current teacher row is expected to be Mehmet, whose one-to-one lesson and group
        ' lesson make the two rows on the right.
        Assert.Equal("Mehmet", f17.DataGridView1.CurrentRow.Cells(1).Value)
        Assert.Equal(2, f17.DataGridView2.Rows.Count)
        Assert.Equal("Grup A|Fizik|Optik|D3", String.Join("|", f17.DataGridView2.Rows(1).Cells(2).Value, f17.DataGridView2.Rows(1).Cells(3).Value, f17.DataGridView2.Rows(1).Cells(4).Value, f17.DataGridView2.Rows(1).Cells(5).Value))
        f70.Show() : Aralik(f70.DateTimePicker1, f70.DateTimePicker2)
        ' The last column counts lessons marked GELMEDI. Ayse's Integral lesson makes 1; Mehmet's
        ' only one-to-one lesson was attended, so 0.
        Assert.Equal("AYSE KAYA|Matematik|2|1", Hucreler(f70.DataGridView1, 0))
        Assert.Equal("MEHMET DEMIR|Fizik|1|0", Hucreler(f70.DataGridView1, 1))
        f87.Show() : Aralik(f87.DateTimePicker1, f87.DateTimePicker2)
        Assert.Equal(2, f87.DataGridView1.Rows.Count)
        ' Fields 2 and 3 of each row are the student number and name.
        Assert.Equal("101|Ali Yilmaz", Hucreler(f87.DataGridView1, 0).Split("|"c)(2) & "|" & Hucreler(f87.DataGridView1, 0).Split("|"c)(3))
        Assert.Equal("102|Veli Can", Hucreler(f87.DataGridView1, 1).Split("|"c)(2) & "|" & Hucreler(f87.DataGridView1, 1).Split("|"c)(3))
    End Sub

    <Fact>
    Public Sub OgrenciVeGecmisListeleri()
        DersleriKur()
        Dim Detay As New MuhOgrenciDetayTableAdapter
        ' Only Ali gets a detail row, so Form61 lists one row, and the tenth inserted value shows
        ' in cell 8.
        Detay.Insert("101", "Ali", "Yilmaz", "9A", Gun, "Ayla", "Can", "2120000000", "5300000001", "5300000002", "Adres", "", "", "", "", "ali@example.com", "", "", "", "")
        Dim Gecmis As New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter
        Gecmis.Insert("101", "Ali", "Yilmaz", "Ders Olusturma", Gun, "10:00", "", "Yonetici")
        Gecmis.Insert("101", "Ali", "Yilmaz", "Silme", Gun, "10:05", "", "Yonetici")
        Gecmis.Insert("102", "Veli", "Can", "Silme", Gun, "10:10", "", "Yonetici")
        Dim GecmisOgretmen As New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter
        GecmisOgretmen.Insert("T1", "Ayse", "Kaya", "Guncelleme", Gun, "11:00", "", "Yonetici")

        Dim f61 = Ortam.Forms.Form61, f64 = Ortam.Forms.Form64, f71 = Ortam.Forms.Form71, f97 = Ortam.Forms.Form97
        f61.Show()
        Assert.Equal(1, f61.DataGridView1.Rows.Count)
        Assert.Equal("5300000002", f61.DataGridView1.Rows(0).Cells(8).Value)
        f64.Show()
        ' From Gun to Gun + 40, both students fall in range through their twelfth seeded date.
        f64.DateTimePicker1.Value = Gun : f64.DateTimePicker2.Value = Gun.AddDays(40)
        Assert.Equal(2, f64.DataGridView1.Rows.Count)
        f64.ComboBox1.SelectedItem = "10B"
        ' Only the first 16 characters are compared, so later columns are ignored.
        Assert.Equal("102|Veli|Can|10B", Hucreler(f64.DataGridView1, 0).Substring(0, 16))
        ' The 10B filter leaves only Veli, whose date is Gun + 30. Ending the range at Gun + 10
        ' drops him, leaving zero rows.
        f64.DateTimePicker2.Value = Gun.AddDays(10)
        Assert.Equal(0, f64.DataGridView1.Rows.Count)
        f71.Show()
        ' Three student history rows, two for 101, and one of those two is a Silme.
        Assert.Equal(3, f71.DataGridView1.Rows.Count)
        f71.TextBox1.Text = "101"
        Assert.Equal(2, f71.DataGridView1.Rows.Count)
        f71.ComboBox1.SelectedItem = "Silme"
        Assert.Equal("101|Ali|Yilmaz|Silme", Hucreler(f71.DataGridView1, 0).Substring(0, 20))
        Assert.Equal(1, f71.DataGridView1.Rows.Count)
        f97.Show()
        ' The 23-character cut keeps code, names and operation type, and ignores the rest.
        Assert.Equal("T1|Ayse|Kaya|Guncelleme", Hucreler(f97.DataGridView1, 0).Substring(0, 23))
    End Sub

    <Fact>
    Public Sub BireBirDersRaporuKaydetGuncelleSilYazdir()
        DersleriKur()
        Dim f82 = Ortam.Forms.Form82
        f82.Show()
        ' Nothing is picked when the screen opens, so an empty choice is refused (Form51's update too).
        Ortam.Calistir(Sub() Ortam.Tikla(f82.Label8))
        Assert.StartsWith("Secim Yapilmadi|", Ortam.Gorulen.Last())
        Assert.Equal(0L, Ortam.Deger(3, "SELECT COUNT(*) FROM DanismanRapor"))
        ' Row 1 of each grid is expected to be Ali and Ayse, as the stored report row shows.
        f82.DataGridView1.CurrentCell = f82.DataGridView1.Rows(1).Cells(1)
        f82.DataGridView2.CurrentCell = f82.DataGridView2.Rows(1).Cells(1)
        f82.DateTimePicker1.Value = Gun
        f82.TextBox1.Text = "09:00" : f82.TextBox2.Text = "09:40" : f82.TextBox3.Text = "Turev iyi" : f82.TextBox4.Text = "Test 1"
        Ortam.Calistir(Sub() Ortam.Tikla(f82.Label8))
        ' BaslangicSaat is taken from TextBox1.
        Assert.Equal("101|Ali|T1|Ayse|Matematik|Turev iyi|Test 1|09:00", String.Join("|", Ortam.Satirlar(3, "SELECT OgrenciNumara, OgrenciAdi, OgretmenNumara, OgretmenAdi, Bransi, KonuDusunce, Odev, BaslangicSaat FROM DanismanRapor").Rows(0).ItemArray))

        Dim f83 = Ortam.Forms.Form83
        f83.Show()
        ' Picking Ali lists the single saved report. Its print label sits on this form, so the
        ' pages are counted directly without a preview window.
        f83.DataGridView1.CurrentCell = f83.DataGridView1.Rows(1).Cells(1)
        Assert.Equal(1, f83.DataGridView2.Rows.Count)
        Assert.Equal(1, Sayfalar(f83.PrintDocument1, f83.Label9))

        Dim f51 = Ortam.Forms.Form51
        f51.Show()
        ' A student is chosen but no report row is, so the update is refused.
        f51.DataGridView1.CurrentCell = f51.DataGridView1.Rows(1).Cells(1)
        Ortam.Calistir(Sub() Ortam.Tikla(f51.Label8))
        Assert.StartsWith("Secim Yapilmadi|", Ortam.Gorulen.Last())
        f51.DataGridView2.CurrentCell = f51.DataGridView2.Rows(0).Cells(0)
        ' Clicking the report row loads its text into TextBox3 for editing.
        Ortam.Olay(f51.DataGridView2, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        Assert.Equal("Turev iyi", f51.TextBox3.Text)
        f51.TextBox3.Text = "Turev cok iyi"
        Ortam.Calistir(Sub() Ortam.Tikla(f51.Label8))
        Assert.Equal("Turev cok iyi", Ortam.Deger(3, "SELECT KonuDusunce FROM DanismanRapor"))
        f51.DataGridView2.CurrentCell = f51.DataGridView2.Rows(0).Cells(0)
        ' The report row is current again before deletion, and without a dialog answer the row is
        ' removed.
        Ortam.Calistir(Sub() Ortam.Tikla(f51.Label9))
        Assert.Equal(0L, Ortam.Deger(3, "SELECT COUNT(*) FROM DanismanRapor"))
    End Sub

    <Fact>
    Public Sub MenuYetkisizKullaniciyiReddeder()
        Ortam.Yeni()
        ' The user "Deneme" is used for each menu click. Each of the five labels gives one "Yetki
        ' Kisitlamasi" refusal, and Form42 and Form12 are never created.
        Ortam.Forms.Form5.Kullanici = "Deneme"
        Dim f10 = Ortam.Forms.Form10
        For Each Etiket In {f10.Label7, f10.Label9, f10.Label10, f10.Label16, f10.Label17}
            Ortam.Calistir(Sub() Ortam.Tikla(Etiket))
        Next
        Assert.Equal(5, Ortam.Gorulen.Count)
        Assert.All(Ortam.Gorulen, Sub(m) Assert.StartsWith("Yetki Kisitlamasi", m))
        Assert.Null(Ortam.Forms.m_Form42)
        Assert.Null(Ortam.Forms.m_Form12)
    End Sub
End Class
