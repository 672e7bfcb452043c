' The data layer: the adapters' own SQL run by the SQL CE stand-in (stubs/SqlServerCe) on fresh databases
' made from src/VeriTabanlari/*.sql, giving SQL CE's answers.
Imports WindowsApplication1.Database1DataSetTableAdapters
Imports WindowsApplication1.Database2DataSetTableAdapters
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class DataTests

    ''' <summary>
    ''' Joins one column of every row with commas, so a whole result and its row order can be
    ''' compared as one string such as "101,103".
    ''' </summary>
    Private Shared Function Sutun(ByVal Tablo As DataTable, ByVal Ad As String) As String
        Return String.Join(",", Tablo.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(Ad))))
    End Function

    ''' <summary>
    ''' Inserts a lesson for student 101 and teacher KsF1. Only the date and DersNo vary, so
    ''' asserting on DersNo shows which rows a query picked.
    ''' </summary>
    Private Shared Sub DersEkle(ByVal Tarih As Date, ByVal DersNo As Integer)
        Call New DerslerTableAdapter().Insert(Tarih, "101", "KsF1", "Ali", "Yilmaz", "Can", "Demir", "Konu", DersNo, "09:00", "9. Sinif", "Derslik 1", "", "Matematik")
    End Sub

    ' SQL CE joins strings with '+': the surname search (Form84) and the hours update keyed "hi"/"hs" (Form7).
    <Fact>
    Public Sub ArtiMetinleriBirlestirir()
        Ortam.Yeni()
        Dim Ogrenciler As New OgrencilerTableAdapter()
        ' Each entry is split at the space into number and surname. The "yil" search must match
        ' Yilmaz and Yildiz but not Demir, which gives 101,103 in insert order.
        For Each Ogrenci In {"101 Yilmaz", "102 Demir", "103 Yildiz"}
            Ogrenciler.Insert(Ogrenci.Split(" "c)(0), "Ad", Ogrenci.Split(" "c)(1), "9. Sinif", 10, Nothing, Nothing, 0, 0, "P", "H", Today, 0)
        Next
        Dim ds As New Database3DataSet()
        Ogrenciler.SoyadaGoreBul(ds.Ogrenciler, "yil")
        Assert.Equal("101,103", Sutun(ds.Ogrenciler, "OgrenciNo"))

        ' Fifteen empty strings fill the remaining hour slots of SaatGuncelle, so only the first
        ' five hours get values.
        Dim Bos = Enumerable.Repeat("", 15).ToArray()
        Call New SaatlerTableAdapter().SaatGuncelle(5, "08:00", "09:00", "10:00", "11:00", "12:00", Bos(0), Bos(1), Bos(2), Bos(3), Bos(4), Bos(5), Bos(6), Bos(7), Bos(8), Bos(9), Bos(10), Bos(11), Bos(12), Bos(13), Bos(14), "hs")
        ' The expected "8,5" means only the second Saatler row took the count 5, while the first
        ' kept 8.
        Assert.Equal("8,5", String.Join(",", Ortam.Satirlar(3, "SELECT DersSayisi FROM Saatler ORDER BY rowid").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0)))))
    End Sub

    <Fact>
    Public Sub DatepartAyiOkur()
        Ortam.Yeni()
        ' The lessons fall in November 2026, December 2026 and December 2027. Month 12 must match
        ' the last two whatever their year, which gives 2,3.
        DersEkle(#11/30/2026#, 1) : DersEkle(#12/1/2026#, 2) : DersEkle(#12/15/2027#, 3)
        Dim ds As New Database3DataSet()
        ' The month is passed as the Decimal 12D.
        Call New DerslerTableAdapter().OgrencininAyaBagliDersleri(ds.Dersler, "101", 12D)
        Assert.Equal("2,3", Sutun(ds.Dersler, "DersNo"))
    End Sub

    ' The overdue-instalment queries name @BugunuTarihi in their text and @BugununTarihi in the declaration (Form25).
    <Fact>
    Public Sub AdiFarkliParametreSirasiylaBaglanir()
        Ortam.Yeni()
        Dim Planlar As New TaksitPlanlariTableAdapter()
        ' Student 101 has one plan due before the cut-off and one due on it; 102 has one due
        ' before it. Only 101's November row is expected. So the date and the student number each
        ' reach the right parameter despite the different name, and a due date equal to the
        ' cut-off is not returned.
        For Each Plan In {("101", #11/1/2026#), ("101", #12/1/2026#), ("102", #11/1/2026#)}
            Planlar.Insert(Plan.Item1, "Ali", "Yilmaz", "9. Sinif", Plan.Item2, "100", "300", "", "Plan")
        Next
        Dim ds As New Database3DataSet()
        Planlar.OgrencininVadesiGecmisleri(ds.TaksitPlanlari, #12/1/2026#, "101")
        Assert.Equal("101", Sutun(ds.TaksitPlanlari, "OgrenciNo"))
        Assert.Equal(#11/1/2026#, ds.TaksitPlanlari.Rows(0)("VadeTarihi"))
    End Sub

    ' Form7's duplicate check passes the typed text, the login looks the user up with '='; SQL CE compares
    ' without case, Turkish letters too.
    <Fact>
    Public Sub TekrarDenetimiBuyukKucukHarfAyirmaz()
        Ortam.Yeni()
        Dim Derslikler As New DersliklerTableAdapter()
        Derslikler.Insert("Çalışma Odası")
        ' "Derslik 1" already exists in the fresh database. The lower-case search finds it, and
        ' "derslik" alone finds nothing, so the count is an exact match that ignores case, not a
        ' prefix match.
        Assert.Equal(1, Derslikler.DerslikKacTaneVar("derslik 1").Value)
        Assert.Equal(1, Derslikler.DerslikKacTaneVar("çalışma odası").Value)
        Assert.Equal(0, Derslikler.DerslikKacTaneVar("derslik").Value)
        Dim Kullanicilar As New KullanicilarTableAdapter(), ds As New Database2DataSet()
        Kullanicilar.Insert("Şükrü", "1")
        ' KullaniciBul returns how many rows it filled. Here that is 1, found with the lower-case
        ' Turkish letters.
        Assert.Equal(1, Kullanicilar.KullaniciBul(ds.Kullanicilar, "şükrü"))
    End Sub

    ' Dates: ranges across months (Form75/76 lists), equality (lesson clash, Form104) and LIKE (classroom clash, Form115).
    <Fact>
    Public Sub TarihlerAralikEsitlikVeLikeIleKarsilastirilir()
        Ortam.Yeni()
        ' Lesson 4 has the same day and month as lesson 2 but falls a year earlier, so a date
        ' match that ignored the year would show up.
        DersEkle(#9/30/2026#, 1) : DersEkle(#10/1/2026#, 2) : DersEkle(#10/2/2026#, 3) : DersEkle(#10/1/2025#, 4)
        Dim Dersler As New DerslerTableAdapter()
        Dim ds As New Database3DataSet()
        ' Both ends of the range count: the 30 September and 1 October lessons (1 and 2) come back
        ' across the month boundary, and 2 October does not.
        Dersler.IkiTarihArasiTumDersler(ds.Dersler, #9/30/2026#, #10/1/2026#)
        Assert.Equal("1,2", Sutun(ds.Dersler, "DersNo"))
        ' A range whose two ends are the same day still returns that day's lesson.
        Dersler.IkiTarihArasiTumDersler(ds.Dersler, #10/2/2026#, #10/2/2026#)
        Assert.Equal(#10/2/2026#, CDate(ds.Dersler.Rows(0)("DersTarihi")))
        ' Student 101 already has lesson 2 on 1 October, so the clash check finds that one row.
        Assert.Equal(1, Dersler.DersCakismasiKontrol(ds.Dersler, #10/1/2026#, "101", 2))
        ' The classroom comparison ignores case ("derslik 1" finds "Derslik 1"). In the next line,
        ' a different lesson number on the same day finds no clash.
        Assert.Equal(1, CInt(Dersler.DerslikCakismaKontrol(#10/1/2026#, 2, "derslik 1")))
        Assert.Equal(0, CInt(Dersler.DerslikCakismaKontrol(#10/1/2026#, 1, "Derslik 1")))
    End Sub

    <Fact>
    Public Sub EklenenSatirlarHerVeritabanindanGeriOkunur()
        Ortam.Yeni()
        ' One data set per database: YanBranslar lives in 1, BilgiSon in 2 and Ogrenciler in 3, so
        ' each database's connection is exercised.
        Dim ds1 As New Database1DataSet(), ds2 As New Database2DataSet(), ds3 As New Database3DataSet()
        Dim YanBranslar As New YanBranslarTableAdapter()
        YanBranslar.Insert("KsF1", "Fizik")
        YanBranslar.Bul(ds1.YanBranslar, "KsF1")
        Assert.Equal("Fizik", Sutun(ds1.YanBranslar, "YanBransi"))

        Dim BilgiSon As New BilgiSonTableAdapter()
        BilgiSon.Insert(1, "101")
        BilgiSon.Fill(ds2.BilgiSon)
        Assert.Equal(1, ds2.BilgiSon.Rows(0)("BilgiKodu"))
        Assert.Equal("101", ds2.BilgiSon.Rows(0)("Bilgi"))

        Dim Ogrenciler As New OgrencilerTableAdapter()
        Ogrenciler.Insert("101", "Ali", "Yilmaz", "9. Sinif", 10, Nothing, Nothing, 0, 0, "P", "H", #9/1/2026#, 2)
        Ogrenciler.Fill(ds3.Ogrenciler)
        Dim Satir = ds3.Ogrenciler.Rows(0)
        Assert.Equal(10, Satir("DersHakki"))
        ' Nothing passed for the penalty dates is read back as DBNull.
        Assert.True(IsDBNull(Satir("CezaBaslangic")))
        Assert.Equal(#9/1/2026#, Satir("KayitTarihi"))
    End Sub
End Class
