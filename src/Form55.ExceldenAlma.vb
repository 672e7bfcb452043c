Imports System.IO            ' Dosyalar için gerekli kütüphane
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic.DateAndTime

Imports System.Runtime.Serialization.Formatters.Binary


Partial Public Class Form55
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the chosen file and the user's rights, then opens the workbook in a hidden Excel
    ''' instance. It reads teacher names from column B (from row 6 down) and lesson-hour headers
    ''' from rows 4 and 5 (from column D right). For each teacher row it builds a 140-slot busy/free
    ''' array and writes it to that teacher's lesson record, creating the teacher first when no
    ''' match is found by name.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' Stops before Excel is started, so nothing needs closing on this path.
        If Len(TextBox1.Text) = 0 Then
            MsgBox("          Ogretmenlerinizin Programlarinin Kayitli Oldugu Kasif Programi Excel Dosyasini Secmemissiniz. Lutfen Once Yukaridaki Gozat Butonuna Basarak Excel Dosyanizi Bulun.", vbOKOnly, "Dosya Secilmemis")
            Exit Sub
        End If
        ' Yonetici Disi Kullanicilarin Yetkisi Kontrol Edilir
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            ' The check below reads an empty YetkilerDataGridView after this call as lacking right
            ' 34; only the user "Yonetici" skips it.
            Form5.YetkiBul(34)  ' Hangi yetki düzeyinde ise 34 kısmını ona göre değiştirmek gerekir.
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Kasif Veritabanini Programa Isleme Yetkiniz Yoktur.", vbOKOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        ' ... Bazı Değişken Şablonlar .... a adlısı ok, yani normal okunan açıklama kısmı
        Dim a, b As String
        Dim I, K, M As Integer

        Dim c As String
        Dim ay As String
        Dim qx As Integer
        Dim qy As Integer
        Dim OgretmenKodu As String
        ' Excel Uygulamamızı Sanal Olarak Açtırdık...
        Dim xlApp As Object = CreateObject("Excel.Application")
        Try
        ' Cells is late-bound through Object, so every later xlApp.Cells call is resolved at run
        ' time against the active sheet of the workbook opened next.
        xlApp.Visible = False            ' Görünmez Olduğuna Dikkat
        xlApp.Workbooks.Open(Trim(TextBox1.Text))


        Dim gun As String
        ' Refresh forces the wait panel to paint now, because the long reading loop below runs on
        ' the UI thread without letting the form repaint.
        BeklePanel.Visible = True
        BeklePanel.Refresh()
        ' Tüm Günlerdeki Saatleri Bulmak İçin Kullanılan DataGridleri Sıfırlıyoruz Önce
        PAZARTESI.Rows.Clear()
        ' The seven day grids are cleared so hour numbers from an earlier run do not stack onto
        ' this file's columns.
        SALI.Rows.Clear()
        CARSAMBA.Rows.Clear()
        PERSEMBE.Rows.Clear()
        CUMA.Rows.Clear()
        CUMARTESI.Rows.Clear()
        PAZAR.Rows.Clear()
        ' Kasif Programından Bilgileri Almak Başlıyor
        Dim OgretmenAdlari(1200) As String   ' EXCEL'deki 1000 Satırlık Tablonun Öğretmen Kısımlarını Bulup Belirli Dizilere İşliyoruz.
        ' Holds 7 days × 20 hours: Monday uses indexes 0–19, Tuesday 20–39, and so on up to Sunday
        ' at 120–139; "a" means free and "k" means busy.
        Dim g(139) As String    ' Dizi Sıfırlanırken Kullanılıyor.

        ' Excel Dosyamız Temelde 1000 Satırdan Oluşmaktadır. Ancak Okul Adları Belirtilen Tablolar Her Kurumda Değişiklik Arz Ettiği İçin Ötelenirler. Dolayısıyla Excel Dosyasının Her Yerindeki "Öğretmenler" Kısmını Arayıp Bulup Geliyoruz.
        ' Öğretmenleri ve Ders Programlarını Bulup Alıyoruz Öncelikle

        OgretmenAdlari(1) = xlApp.Cells(6, 2).Value

        ' An empty B6 is taken to mean the sheet is not in the expected layout, and the import is
        ' abandoned before any data is written.
        If Len(Trim(OgretmenAdlari(1))) = 0 Then    ' Eğer 1. Öğretmen Bulunamamışsa. Veya Kasif Formatında Olmayanlar Yauşabilir.

            MsgBox("          Sectiginiz Excel Dosyasinda Hicbir Ogretmen Bulunamadi. Ya da Kasif Programi Formatinda Olusturulmus Bir Ogretmen Ders Programi Excel Dosyasi Degildir. Lutfen Sectiginiz Excel Dosyasini Kontrol Ediniz.", vbOKOnly, "Hata")
            BeklePanel.Visible = False
            ' Closing the workbooks and quitting keeps a hidden Excel instance from staying open
            ' after the early exit.
            xlApp.Workbooks.Close()
            xlApp.Quit()


            Exit Sub

        End If
        I = 1
        ' Tüm Öğretmenleri Almak Lazım Öncelikle 
        Dim qz As Integer = 7
        ' Reads B7, B8, … until the first blank cell. Example: names in B6–B8 and B9 blank gives I
        ' = 4 when the loop stops, and the step after it makes I = 3.
        Do While Len(Trim(OgretmenAdlari(I))) > 0
            I = I + 1
            OgretmenAdlari(I) = xlApp.Cells(qz, 2).Value
            qz = qz + 1
        Loop
        I = I - 1
        'Badi Gün ve Dersleri Atıyoruz Şimdi Alrını
        K = 4
        ' A day name in row 4 sits only above the first column of its group, so gun carries the
        ' last name seen across columns whose row-4 cell is blank. The scan ends at the first
        ' column where both row 4 and row 5 are empty.
        Do While Len(Trim(xlApp.Cells(4, K).Value)) > 0 Or Len(Trim(xlApp.Cells(5, K).Value)) > 0
            a = Trim(xlApp.Cells(4, K).Value)
            If Len(a) > 0 Then
                gun = a
            End If
            ' Names must match these Turkish upper-case spellings exactly. A column under any
            ' other name adds no row to any grid.
            If Trim(gun) = "PAZARTESİ" Then
                b = xlApp.Cells(5, K).Value
                ' Up to the first two characters of the row-5 header, trimmed, become the hour
                ' number. Example: "3 …" and "3" give "3", "12…" gives "12" and an empty header
                ' gives "", which marks no hour below.
                PAZARTESI.Rows.Add(Trim(Strings.Left(b, 2)))
            End If
            If Trim(gun) = "SALI" Then
                b = xlApp.Cells(5, K).Value
                SALI.Rows.Add(Trim(Strings.Left(b, 2)))
            End If
            If Trim(gun) = "ÇARŞAMBA" Then
                b = xlApp.Cells(5, K).Value
                CARSAMBA.Rows.Add(Trim(Strings.Left(b, 2)))
            End If
            If Trim(gun) = "PERŞEMBE" Then
                b = xlApp.Cells(5, K).Value
                PERSEMBE.Rows.Add(Trim(Strings.Left(b, 2)))
            End If
            If Trim(gun) = "CUMA" Then
                b = xlApp.Cells(5, K).Value
                CUMA.Rows.Add(Trim(Strings.Left(b, 2)))
            End If
            If Trim(gun) = "CUMARTESİ" Then
                b = xlApp.Cells(5, K).Value
                CUMARTESI.Rows.Add(Trim(Strings.Left(b, 2)))
            End If
            If Trim(gun) = "PAZAR" Then
                b = xlApp.Cells(5, K).Value
                PAZAR.Rows.Add(Trim(Strings.Left(b, 2)))
            End If
            K = K + 1
        Loop
        ' K still at 4 means D4 and D5 were both empty, so no lesson columns exist.
        If K = 4 Then
            MsgBox("          Excel Tablonuzda Haftanin Gunlerine Ait Ders Bulunamadi.", vbOKOnly, "Hata")
            BeklePanel.Visible = False
            xlApp.Workbooks.Close()
            xlApp.Quit()

            Exit Sub
            ' PRogramın İşleyişi Durduruluyor

        End If


        ' Öncelikle Saati Hesaplayıp, İşlem Zamanını Bulmalıyız
        qx = Now.Hour
        ' The hour and minute are zero-padded into "HH:MM". Example: 9:05 gives "09:05". This one
        ' value is shared by every log entry of this run.
        qy = Now.Minute
        ay = qx
        If Len(ay) = 1 Then
            ay = "0" & ay
        End If
        c = qy
        If Len(c) = 1 Then
            c = "0" & c
        End If
        ay = ay & ":" & c
        ' İşlem Zamanını da Bulduğuma Göre Başlıyorum...


        Dim R As Integer = 6

        ' F walks the teacher's row from column D. It consumes one column per grid row in
        ' Monday-to-Sunday order, so it lines up with the sheet only when the day groups run in
        ' that order.
        Dim F As Integer = 4
        Dim CEvap As Integer
        ' Row R moves together with J, because teacher J's lessons are on the same row as the name
        ' read for OgretmenAdlari(J).
        For J = 1 To I
            ' Öncelikle Tüm Günleri Sıfırlamak Gerekli
            For M = 0 To 139
                ' Every slot is reset to free for each teacher, so one teacher's busy hours never
                ' carry over to the next.
                g(M) = "a"
            Next M

            If PAZARTESI.Rows.Count > 0 Then
                For M = 0 To PAZARTESI.Rows.Count - 1

                    ' Any non-blank cell under a lesson column counts as busy. Its content is not
                    ' checked further. A column whose hour header is empty marks no hour.
                    If Len(Trim(xlApp.Cells(R, F).Value)) > 0 And Len(PAZARTESI.Rows.Item(M).Cells(0).Value) > 0 Then
                        CEvap = PAZARTESI.Rows.Item(M).Cells(0).Value
                        ' Monday's offset is 0. Example: hour 3 marks g(2).
                        g(CEvap - 1) = "k"
                        '  Saatler Dizisine K İşliyor 
                    End If
                    F = F + 1
                Next M

            End If
            If SALI.Rows.Count > 0 Then
                For M = 0 To SALI.Rows.Count - 1
                    If Len(Trim(xlApp.Cells(R, F).Value)) > 0 And Len(SALI.Rows.Item(M).Cells(0).Value) > 0 Then
                        CEvap = SALI.Rows.Item(M).Cells(0).Value
                        ' Tuesday's offset is 20. Example: hour 3 gives g(3 + 19) = g(22).
                        g(CEvap + 19) = "k"
                        '  Saatler Dizisine K İşliyor 
                    End If
                    F = F + 1
                Next M

            End If


            If CARSAMBA.Rows.Count > 0 Then
                For M = 0 To CARSAMBA.Rows.Count - 1

                    If Len(Trim(xlApp.Cells(R, F).Value)) > 0 And Len(CARSAMBA.Rows.Item(M).Cells(0).Value) > 0 Then
                        CEvap = CARSAMBA.Rows.Item(M).Cells(0).Value
                        ' Wednesday starts at index 40. Example: hour 1 gives g(40).
                        g(CEvap + 39) = "k"
                        '  Saatler Dizisine K İşliyor 
                    End If
                    F = F + 1
                Next M

            End If

            If PERSEMBE.Rows.Count > 0 Then
                For M = 0 To PERSEMBE.Rows.Count - 1

                    If Len(Trim(xlApp.Cells(R, F).Value)) > 0 And Len(PERSEMBE.Rows.Item(M).Cells(0).Value) > 0 Then
                        CEvap = PERSEMBE.Rows.Item(M).Cells(0).Value
                        ' Thursday starts at index 60.
                        g(CEvap + 59) = "k"
                        '  Saatler Dizisine K İşliyor 
                    End If
                    F = F + 1
                Next M

            End If
            If CUMA.Rows.Count > 0 Then
                For M = 0 To CUMA.Rows.Count - 1

                    If Len(Trim(xlApp.Cells(R, F).Value)) > 0 And Len(CUMA.Rows.Item(M).Cells(0).Value) > 0 Then
                        CEvap = CUMA.Rows.Item(M).Cells(0).Value
                        ' Friday starts at index 80.
                        g(CEvap + 79) = "k"
                        '  Saatler Dizisine K İşliyor 
                    End If
                    F = F + 1
                Next M

            End If

            If CUMARTESI.Rows.Count > 0 Then
                For M = 0 To CUMARTESI.Rows.Count - 1

                    If Len(Trim(xlApp.Cells(R, F).Value)) > 0 And Len(CUMARTESI.Rows.Item(M).Cells(0).Value) > 0 Then
                        CEvap = CUMARTESI.Rows.Item(M).Cells(0).Value
                        ' Saturday starts at index 100.
                        g(CEvap + 99) = "k"
                        '  Saatler Dizisine K İşliyor 
                    End If
                    F = F + 1
                Next M

            End If


            If PAZAR.Rows.Count > 0 Then
                For M = 0 To PAZAR.Rows.Count - 1

                    If Len(Trim(xlApp.Cells(R, F).Value)) > 0 And Len(PAZAR.Rows.Item(M).Cells(0).Value) > 0 Then
                        CEvap = PAZAR.Rows.Item(M).Cells(0).Value
                        ' Sunday starts at index 120. Example: hour 20 gives g(139), the last
                        ' slot.
                        g(CEvap + 119) = "k"
                        '  Saatler Dizisine K İşliyor 
                    End If
                    F = F + 1
                Next M

            End If
            ' ... Öğretmeni Ders Tablosuna İsleyen KOdlar 
            Dim RayY As Decimal = 0
            ' Öğretmenin Bulunduğu İsim Soyisim Bulunuyor Önce 
            AdSoyadBul(Trim(OgretmenAdlari(J)))
            ' Öğretmen Bulunuyor...
            OgretmenlerTableAdapter.AdaSoyadaGoreBul(Database3DataSet.Ogretmenler, Trim(BulunanAd), Trim(BulunanSoyad))
            ' A row in the grid means a teacher with this name and surname exists, and the first
            ' row's code is used when there are several.
            If OgretmenlerDataGridView.Rows.Count > 0 Then
                ' Daha Önce Ogretmen Kayıtlıysa
                OgretmenKodu = Trim(OgretmenlerDataGridView.Rows(0).Cells(0).Value)
                ' The log entry is written before the update, using today's date and the run time
                ' built above.
                IslemGecmisiOgretmenTableAdapter.Insert(Trim(OgretmenKodu), Trim(BulunanAd), Trim(BulunanSoyad), "Guncelleme", CDate(Format(Today.Date, "Short Date")), Trim(ay), "OGRETMENININ DOLU-BOS SAATLERI KASIF PROGRAMINDAN ALINARAK GUNCELLENDI", Trim(Form5.Kullanici))

                ' All 140 slots are passed in day-and-hour order, and the teacher code comes last
                ' as the row key.
                DersKapatmaTableAdapter.KapatmaGuncelle(g(0), g(1), g(2), g(3), g(4), g(5), g(6), g(7), g(8), g(9), g(10), g(11), g(12), g(13), g(14), g(15), g(16), g(17), g(18), g(19), g(20), g(21), g(22), g(23), g(24), g(25), g(26), g(27), g(28), g(29), g(30), g(31), g(32), g(33), g(34), g(35), g(36), g(37), g(38), g(39), g(40), g(41), g(42), g(43), g(44), g(45), g(46), g(47), g(48), g(49), g(50), g(51), g(52), g(53), g(54), g(55), g(56), g(57), g(58), g(59), g(60), g(61), g(62), g(63), g(64), g(65), g(66), g(67), g(68), g(69), g(70), g(71), g(72), g(73), g(74), g(75), g(76), g(77), g(78), g(79), g(80), g(81), g(82), g(83), g(84), g(85), g(86), g(87), g(88), g(89), g(90), g(91), g(92), g(93), g(94), g(95), g(96), g(97), g(98), g(99), g(100), g(101), g(102), g(103), g(104), g(105), g(106), g(107), g(108), g(109), g(110), g(111), g(112), g(113), g(114), g(115), g(116), g(117), g(118), g(119), g(120), g(121), g(122), g(123), g(124), g(125), g(126), g(127), g(128), g(129), g(130), g(131), g(132), g(133), g(134), g(135), g(136), g(137), g(138), g(139), Trim(OgretmenKodu))

            Else
                ' Öğretmen Kayıtlı Değilse
                SonOgretmenNoTableAdapter.Fill(Database3DataSet.SonOgretmenNo)
                ' A new teacher gets the stored last number plus one. Other rows are created next:
                ' the teacher ("Belirsiz", 0), four zero fee amounts, an empty phone entry and a
                ' log entry. Then the lesson row is inserted, and last the stored number is
                ' raised.
                Dim SonOgretmen As Integer = Val(SonOgretmenNoDataGridView.Rows(0).Cells(0).Value)
                ' + binds tighter than &, so SonOgretmen 41 gives "KsF" & 42, which is "KsF42".
                OgretmenKodu = "KsF" & SonOgretmen + 1
                ' Yeni Bir Öğretmen Koy
                OgretmenlerTableAdapter.Insert(Trim(OgretmenKodu), Trim(BulunanAd), Trim(BulunanSoyad), "Belirsiz", 0)
                ' Ücret Hesabı Yap
                MuhOgretmenUcretleriTableAdapter.Insert(Trim(OgretmenKodu), Format(RayY, "#,##0.00"), Format(RayY, "#,##0.00"), Format(RayY, "#,##0.00"), Format(RayY, "#,##0.00"))
                ' Telefon Hesabı Oluştur...
                OgretmenTelTableAdapter.Insert(Trim(OgretmenKodu), "", Trim(BulunanAd) & " " & Trim(BulunanSoyad))
                ' Kayıt Geçmişi İçin Kaydı İşliyoruz
                IslemGecmisiOgretmenTableAdapter.Insert(Trim(OgretmenKodu), Trim(BulunanAd), Trim(BulunanSoyad), "Guncelleme", CDate(Format(Today.Date, "Short Date")), Trim(ay), "OGRETMEN, KASIF PROGRAMINDAN ALINARAK KAYDEDILDI", Trim(Form5.Kullanici))

                ' Sonra Ders Kapatma Tablosuna Önce Öğretmeni Kaydettim Sonra Değişken Kaydını Yaparım.
                DersKapatmaTableAdapter.Insert(Trim(OgretmenKodu), g(0), g(1), g(2), g(3), g(4), g(5), g(6), g(7), g(8), g(9), g(10), g(11), g(12), g(13), g(14), g(15), g(16), g(17), g(18), g(19), g(20), g(21), g(22), g(23), g(24), g(25), g(26), g(27), g(28), g(29), g(30), g(31), g(32), g(33), g(34), g(35), g(36), g(37), g(38), g(39), g(40), g(41), g(42), g(43), g(44), g(45), g(46), g(47), g(48), g(49), g(50), g(51), g(52), g(53), g(54), g(55), g(56), g(57), g(58), g(59), g(60), g(61), g(62), g(63), g(64), g(65), g(66), g(67), g(68), g(69), g(70), g(71), g(72), g(73), g(74), g(75), g(76), g(77), g(78), g(79), g(80), g(81), g(82), g(83), g(84), g(85), g(86), g(87), g(88), g(89), g(90), g(91), g(92), g(93), g(94), g(95), g(96), g(97), g(98), g(99), g(100), g(101), g(102), g(103), g(104), g(105), g(106), g(107), g(108), g(109), g(110), g(111), g(112), g(113), g(114), g(115), g(116), g(117), g(118), g(119), g(120), g(121), g(122), g(123), g(124), g(125), g(126), g(127), g(128), g(129), g(130), g(131), g(132), g(133), g(134), g(135), g(136), g(137), g(138), g(139))

                ' Önce Öğretmenler Tablosuna Yeni Öğretmen Kaydı Eklenmelidir...

                SonOgretmenNoTableAdapter.Guncelle(SonOgretmen + 1, SonOgretmen)
            End If


            ' ... Öğretmen Ders Tablosuna İsleyen KOdlar Btiç
            R = R + 1
            ' Column D is restored so the next teacher's row is read from its first lesson column.
            F = 4
        Next J

        ' On the normal path Excel is closed only after every teacher row has been written.
        BeklePanel.Visible = False
        xlApp.Workbooks.Close()
        xlApp.Quit()
        Catch
            Try
                xlApp.Workbooks.Close()
            Finally
                xlApp.Quit()
            End Try
            Throw
        End Try


        MsgBox(I & " Ogretmene Ait Saatler Ogretmenlerin Tablosunda 'Dolu' - Bos' Olarak Basariyla Islendi.!" & vbCr & "Not: Ana Sayfadaki 'Kayit Guncelle' Bolumune Girip Buradan Ogretmenlerin Dolu ve Bos Saatlerini Inceleyebilirsiniz.", MsgBoxStyle.OkOnly, "Islem Basarili")

        ' Disposing closes this form once the import is reported.
        Me.Dispose()

    End Sub
End Class
