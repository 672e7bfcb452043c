Partial Public Class Form104
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in two passes when Label8 is clicked. The first pass only stages rows in DGVGrupDers
    ''' (one per student) and DGVGrupDersOgretmen (one per lesson), asking the user about each
    ''' conflict. The second pass writes the rows flagged "E" to the database. Because nothing is
    ''' written before the second pass, a cancel at any point leaves the database untouched.
    ''' </summary>
    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click
        ' Builds an "HH:mm" string for the history entries; for example, 9:05 gives "9" and "5",
        ' which are padded to "09:05".
        Dim SaatSA As Integer = Now.Hour
        Dim DakikaSA As Integer = Now.Minute
        ' The Integer becomes a String here, so Len counts digits and only one-digit hours or
        ' minutes get a leading zero.
        Dim SaatS As String = SaatSA
        If Len(SaatS) = 1 Then
            SaatS = "0" & SaatS
        End If
        Dim DakikaS As String = DakikaSA
        If Len(DakikaS) = 1 Then
            DakikaS = "0" & DakikaS
        End If
        SaatS = SaatS & ":" & DakikaS

        Dim DersSayisi As Integer = 0

        ' Column 0 is the tick box. Only ticked rows are counted, and the same test picks the
        ' lessons to copy in the main loop below.
        For i = 0 To DGV1.Rows.Count - 1 Step +1
            If DGV1.Rows.Item(i).Cells.Item(0).Value = True Then
                DersSayisi = DersSayisi + 1
            End If
        Next

        If DersSayisi = 0 Then
            MsgBox("          Kopyalamak Icin Hicbir Ders Secmemissiniz.", MsgBoxStyle.OkOnly, "Kopyalanacak Ders Yok")
            Exit Sub
        End If

        ' The staging grids are emptied first, so rows left from an earlier click (for example,
        ' one cancelled mid-way) are never saved with this batch.
        DGVGrupDers.Rows.Clear()
        DGVGrupDersOgretmen.Rows.Clear()


        '
        'KULLANICIYA ONAY SOR
        '
        If MsgBox("          Tabloda Secili Olan " & DersSayisi & " Adet Ders, Ogrencilerin Ders Cakisma Kontrolu Yapildiktan Sonra, Bir Hafta Sonrasina Kopyalanacaktir. Kopyalama Islemini Onayliyor musunuz?", MsgBoxStyle.YesNo, "Kopyalama Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If

        'SEÇİLİ OLAN DERSLERE GELİCİ BİR DERS KODU ATA  


        Dim YeniDersKodu As String
        ' dkodu goes up by one for each copied lesson and is put in front of the current date and
        ' time, to the millisecond, to form its new code, as Form102 makes its codes. For example,
        ' the second lesson on 05.03.26 at 14:07:09.123 gives "2" & "050326140709123".
        Dim dkodu As Integer = 0
        Dim UyariVer As Boolean = False
        Dim DersDurum, GrupDersi, GrupAdi As String
        Dim OgrenciNo, OgrenciAdi, OgrenciSoyadi As String
        Dim KalanHak, OgretmenKodu, DersiOgretenKodu As Integer
        Dim BaslangicTarihUyari As DateTime
        Dim DersSuresi, GrupDersUcreti As Decimal

        ' The wait panel is shown and repainted at once, because the checks below run on the UI
        ' thread and would otherwise block the paint until the end.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        For i = 0 To DGV1.Rows.Count - 1 Step +1

            If DGV1.Rows.Item(i).Cells.Item(0).Value = True Then

                ' Column 6 of DGV1 holds the existing lesson's code. It loads that lesson's
                ' GrupDers rows and is later stored in staging column 20, to look up each
                ' student's duration.
                DersDurum = Trim(DGV1.Rows.Item(i).Cells.Item(6).Value)

                Me.GrupDersTableAdapter.DersKodunaGoreBul(Me.Database3DataSet.GrupDers, Trim(DersDurum))

                GrupDersi = DGV1.Rows.Item(i).Cells.Item(11).Value

                ' The student loop below reads its students from DGVGecici after this call.
                GrupDersiGeciciyeAta()

                ' One new code is made per copied lesson. Every student row and the teacher row of
                ' that lesson share it.
                dkodu = dkodu + 1
                YeniDersKodu = dkodu & Format(Now, "ddMMyyHHmmssfff")

                ' Counts the students dropped from this lesson. After the student loop it decides
                ' whether the lesson still gets a teacher row.
                Dim kontrolsaati As Integer = 0

                For j = 0 To DGVGecici.Rows.Count - 1 Step +1

                    'ÖNCE ÖĞRENCİYE İLK HAFTAKİ DERSİNİN GİRİLİP, GİRİLMEDİĞİNİ KONTROL ET, SONRA GİR:

                    OgrenciNo = Trim(DGVGecici.Rows.Item(j).Cells.Item(5).Value)

                    OgrenciAdi = Trim(DGVGecici.Rows.Item(j).Cells.Item(6).Value)

                    OgrenciSoyadi = Trim(DGVGecici.Rows.Item(j).Cells.Item(7).Value)

                    'ÖĞRENCİNİN KAYDI SİLİNMİŞ Mİ? ELLE Mİ SİLİNDİ YOKSA 'ÖĞRENCİ KAYDI SİL' İŞLEMİ Mİ YAPILDI DİYE BAKMAMA GEREK YOK, OĞRENCİ VERİNTABANDA SAKLANIYOR, SİLİNENLER 'SİLİNDİ' KONUMUNDA DURUYOR. FAKAT DERSİ 1-1 VERİLMİŞ ÖĞRENCİLERİN DERS KAYITLARI DEĞİŞTİĞİ İÇİN HANGİ DERSİ KENDİSİNİN YAPMADIĞINI BULMAM LAZIM, ONUN KONTROLÜ AŞAĞIDA YAPIYORUM.
                    DGVGrupDers.Rows.Add(Trim(YeniDersKodu), Format(DateAdd(DateInterval.Day, 7, DGV1.Rows.Item(i).Cells.Item(2).Value), "Short date"), Trim(DGV1.Rows.Item(i).Cells.Item(3).Value), DGV1.Rows.Item(i).Cells.Item(7).Value, Trim(DGV1.Rows.Item(i).Cells.Item(1).Value), OgrenciNo, OgrenciAdi, OgrenciSoyadi, Trim(DGV1.Rows.Item(i).Cells.Item(10).Value), Trim(DGV1.Rows.Item(i).Cells.Item(4).Value), Trim(DGV1.Rows.Item(i).Cells.Item(5).Value), Label1.Text, Form102.Label218.Text, Trim(DGV1.Rows.Item(i).Cells.Item(8).Value), "-", "-", "-", "-", "-", "E", Trim(DersDurum), Trim(GrupDersi))

                    ' The staging row was added first with flag "E" in column 19, so each check
                    ' below can drop the student by changing the last row's flag to "H". An empty
                    ' result means the student number no longer matches a record.
                    OgrencilerTableAdapter.FillBy(Me.Database3DataSet.Ogrenciler, Trim(OgrenciNo))

                    If OgrencilerDataGridView.Rows.Count = 0 Then
                        MsgBox("          " & Trim(OgrenciAdi) & " " & Trim(OgrenciSoyadi) & " Adli Ogrencinin Kaydi Sistemden Silinmistir. Bu Sebeple, Bu Ogrencinin Dersi Sonraki Haftaya Kopyalanmayacaktir!", , "Uyari")
                        UyariVer = True
                        kontrolsaati = kontrolsaati + 1
                        ' Rows.Count - 1 is the row just added for this student, because exactly
                        ' one row is added per student pass.
                        DGVGrupDers.Rows(DGVGrupDers.Rows.Count - 1).Cells.Item(19).Value = "H"
                    Else

                        OgrencilerTableAdapter.FillBy(Me.Database3DataSet.Ogrenciler, Trim(OgrenciNo))

                        ' Column 12 of the student grid is read as the remaining group-lesson
                        ' credit, less the rows already kept for this student in this batch;
                        ' zero or less starts the credit prompt.
                        KalanHak = CInt(OgrencilerDataGridView.Rows.Item(0).Cells.Item(12).Value)
                        For k = 0 To DGVGrupDers.Rows.Count - 2 Step +1
                            If Trim(DGVGrupDers.Rows.Item(k).Cells.Item(5).Value) = OgrenciNo And Trim(DGVGrupDers.Rows.Item(k).Cells.Item(19).Value) = "E" Then
                                KalanHak = KalanHak - 1
                            End If
                        Next

                        If KalanHak < 1 Then
                            Form103.Label1.Text = "          " & OgrenciAdi & " " & OgrenciSoyadi & " Adli Ogrenciniz, " & Format(DateAdd(DateInterval.Day, 7, DGV1.Rows.Item(i).Cells.Item(2).Value), "Short date") & " Tarihine Kopyalanacak Olan " & Trim(DGV1.Rows.Item(i).Cells.Item(1).Value) & " Grup Dersine Kaydedilmek Istendi Ancak Ogrencinizin " & KalanHak & " Adet Grup Ders Hakki Kalmis. Ne Yapmak Istediginizi Secip, 'Secimi Gerceklestir' Butonuna Basin."
                            Form103.RadioButton1.Text = "OGRENCIYI GRUPTAN CIKART. (OGRENCIYE DERS YAZMA)"
                            Form103.RadioButton2.Text = "OGRENCIYI YINE DE DERSE EKLE. (KALAN HAKKI NEGATIFE DUSSUN)"
                            Form103.RadioButton3.Text = "TUM DERS KOPYALAMA ISLEMINI IPTAL ET."

                            ' Form103 is one shared dialog whose label and three options are
                            ' rewritten for each question. Here the default choice keeps the
                            ' student even though credits go negative.
                            Form103.RadioButton2.Checked = True
                            ' ShowDialog is modal, so the code resumes only after the user closes
                            ' Form103. It then reads which option is left checked.
                            Form103.ShowDialog()

                            UyariVer = True

                            If Form103.RadioButton1.Checked = True Then
                                kontrolsaati = kontrolsaati + 1
                                DGVGrupDers.Rows(DGVGrupDers.Rows.Count - 1).Cells.Item(19).Value = "H"
                                ' Continue For moves on to the next student, so a dropped student
                                ' is not checked for clashes.
                                Continue For
                            ElseIf Form103.RadioButton3.Checked = True Then
                                ' Jumps past both save loops, so nothing is written; staged rows
                                ' stay in the grids until the next click clears them.
                                GoTo iptal
                            End If
                        End If

                        'ÖĞRENCİNİN O TARİH VE SAAT İÇİN BAŞKA GRUBUNUN OLUP OLMADIĞINI KONTROL ET.
                        OgretmenKodu = CInt(DGV1.Rows.Item(i).Cells.Item(7).Value)

                        ' Looks for another group lesson of the student at the new date, a week
                        ' later. The date is formatted as a short date and converted back, which
                        ' removes the time part.
                        Me.GrupDersTableAdapter.Cakisma(Me.Database3DataSet.GrupDers, CDate(Format(DateAdd(DateInterval.Day, 7, DGV1.Rows.Item(i).Cells.Item(2).Value), "Short date")), Trim(OgrenciNo), OgretmenKodu)

                        ' Any returned row counts as a clash, but only the first row is shown to
                        ' the user and kept for deletion.
                        If GrupDersDataGridView.Rows.Count > 0 Then
                            Form103.Label1.Text = "          " & OgrenciAdi & " " & OgrenciSoyadi & " Adli Ogrenciniz, " & Format(DateAdd(DateInterval.Day, 7, DGV1.Rows.Item(i).Cells.Item(2).Value), "Short date") & " Tarihine Kopyalanacak Olan " & Trim(DGV1.Rows.Item(i).Cells.Item(1).Value) & " Grup Dersine Kaydedilmek Istendi Ancak, Ogrencinizin Ayni Tarih ve Saate, " & Trim(GrupDersDataGridView.Rows.Item(0).Cells.Item(9).Value) & " " & Trim(GrupDersDataGridView.Rows.Item(0).Cells.Item(10).Value) & " Adli Ogretmenden Baska Bir Grup Dersi Vardir. Ogrenci Ayni Tarih ve Saatte Iki Farkli Grup Dersine Katilamaz. Ne Yapmak Istediginizi Secip, 'Secimi Gerceklestir' Butonuna Basin."
                            Form103.RadioButton1.Text = "OGRENCIYI YAZMAKTA OLDUGUNUZ GRUP DERSTEN CIKART, ESKI YAZILAN GRUP DERSI KALSIN."
                            Form103.RadioButton2.Text = "OGRENCI YAZMAKTA OLDUGUNUZ GRUP DERSTE KALSIN. ESKI YAZILAN GRUP DERSINI SIL."
                            Form103.RadioButton3.Text = "TUM DERS KOPYALAMA ISLEMINI IPTAL ET."

                            Form103.RadioButton1.Checked = True
                            Form103.ShowDialog()

                            UyariVer = True

                            If Form103.RadioButton1.Checked = True Then
                                kontrolsaati = kontrolsaati + 1
                                DGVGrupDers.Rows(DGVGrupDers.Rows.Count - 1).Cells.Item(19).Value = "H"
                                Continue For
                            End If
                            If Form103.RadioButton2.Checked = True Then
                                ' Marks the row so that the save pass deletes the clashing group
                                ' lesson. Column 18 keeps that lesson's code from column 0 of the
                                ' clash result.
                                DGVGrupDers.Rows(DGVGrupDers.Rows.Count - 1).Cells.Item(14).Value = "Grup"
                                DGVGrupDers.Rows(DGVGrupDers.Rows.Count - 1).Cells.Item(18).Value = Trim(GrupDersDataGridView.Rows.Item(0).Cells.Item(0).Value)
                            End If
                            If Form103.RadioButton3.Checked = True Then
                                GoTo iptal
                            End If
                        End If

                        'ÖGRENCİNİN O TARİH VE SAAT İÇİN 1-1 BİR DERSinin OLUP OLMADIĞINI KONTROL ET.
                        OgretmenKodu = CInt(DGV1.Rows.Item(i).Cells.Item(7).Value)

                        ' The same clash check against one-to-one lessons, with the same date,
                        ' student and teacher code as the group check above.
                        Me.DerslerTableAdapter.DersCakismasiKontrol(Me.Database3DataSet.Dersler, CDate(Format(DateAdd(DateInterval.Day, 7, DGV1.Rows.Item(i).Cells.Item(2).Value), "Short date")), Trim(OgrenciNo), OgretmenKodu)

                        If DerslerDataGridView.Rows.Count > 0 Then
                            Form103.Label1.Text = "          " & OgrenciAdi & " " & OgrenciSoyadi & " Adli Ogrenciniz, " & Format(DateAdd(DateInterval.Day, 7, DGV1.Rows.Item(i).Cells.Item(2).Value), "Short date") & " Tarihine Kopyalanacak Olan " & Trim(DGV1.Rows.Item(i).Cells.Item(1).Value) & " Grup Dersine Kaydedilmek Istendi Ancak, Ogrencinizin Ayni Tarih ve Saatte, " & Trim(DerslerDataGridView.Rows.Item(0).Cells.Item(5).Value) & " " & Trim(DerslerDataGridView.Rows.Item(0).Cells.Item(6).Value) & " Adli Ogretmen Ile 1-1 Dersi Vardir. Ogrenci Ayni Tarih ve Saatte Iki Farkli Derse Katilamaz. Ne Yapmak Istediginizi Secip, 'Secimi Gerceklestir' Butonuna Basin."
                            Form103.RadioButton1.Text = "OGRENCIYI YAZMAKTA OLDUGUNUZ GRUP DERSTEN CIKART, ESKI YAZILAN 1-1 DERSI KALSIN."
                            Form103.RadioButton2.Text = "OGRENCI YAZMAKTA OLDUGUNUZ GRUP DERSTE KALSIN. ESKI YAZILAN 1-1 DERSINI SIL."
                            Form103.RadioButton3.Text = "TUM DERS KOPYALAMA ISLEMINI IPTAL ET."

                            Form103.RadioButton1.Checked = True
                            Form103.ShowDialog()

                            UyariVer = True

                            ' No Continue For is needed here, because this is the last check for
                            ' the student and the loop moves on anyway.
                            If Form103.RadioButton1.Checked = True Then
                                kontrolsaati = kontrolsaati + 1
                                DGVGrupDers.Rows(DGVGrupDers.Rows.Count - 1).Cells.Item(19).Value = "H"
                            Else
                                If Form103.RadioButton2.Checked = True Then
                                    ' Columns 15–17 keep the new date, the copied lesson's teacher
                                    ' code and column 2 of the clashing lesson. The save pass
                                    ' passes them to BireBirDersSil.
                                    DGVGrupDers.Rows(DGVGrupDers.Rows.Count - 1).Cells.Item(14).Value = "1-1"
                                    DGVGrupDers.Rows(DGVGrupDers.Rows.Count - 1).Cells.Item(15).Value = Format(DateAdd(DateInterval.Day, 7, DGV1.Rows.Item(i).Cells.Item(2).Value), "Short date")
                                    DGVGrupDers.Rows(DGVGrupDers.Rows.Count - 1).Cells.Item(16).Value = OgretmenKodu
                                    DGVGrupDers.Rows(DGVGrupDers.Rows.Count - 1).Cells.Item(17).Value = Trim(DerslerDataGridView.Rows.Item(0).Cells.Item(2).Value)
                                End If
                                If Form103.RadioButton3.Checked = True Then
                                    GoTo iptal
                                End If
                            End If
                        End If
                    End If

                Next j

                ' A teacher row is added only if at least one student was kept. For example, 5
                ' students with 2 dropped gives 5 > 2, so a row is added; 3 students with all 3
                ' dropped gives 3 > 3, so no row is added.
                If DGVGecici.Rows.Count > kontrolsaati Then
                    ' Column 9 of DGV1 goes into staging column 7, which the teacher save loop
                    ' reads as the lesson fee.
                    DGVGrupDersOgretmen.Rows.Add(YeniDersKodu, Format(DateAdd(DateInterval.Day, 7, DGV1.Rows.Item(i).Cells.Item(2).Value), "Short date"), Trim(DGV1.Rows.Item(i).Cells.Item(3).Value), Trim(DGV1.Rows.Item(i).Cells.Item(7).Value), Trim(DGV1.Rows.Item(i).Cells.Item(1).Value), Trim(Label1.Text), Trim(Form102.Label218.Text), Trim(DGV1.Rows.Item(i).Cells.Item(9).Value), Trim(DGV1.Rows.Item(i).Cells.Item(10).Value), Trim(DGV1.Rows.Item(i).Cells.Item(4).Value), Trim(DGV1.Rows.Item(i).Cells.Item(5).Value), Trim(DGV1.Rows.Item(i).Cells.Item(8).Value))
                    GrupAdi = Strings.Left(Label1.Text, 24)
                End If
            End If
        Next i

        ' The second confirmation is asked only when some prompt or warning was shown. Answering
        ' No still saves nothing.
        If UyariVer = True Then
            BeklePanel.Visible = False

            If MsgBox("          Kontrol Islemi Bazi Uyarilarla Tamamlandi. Kontrol Esnasinda Size Sorulan Sorulara Verdiginiz Cevaplar Dahilinde Grup Dersleriniz Kopyalanacaktir." & Chr(13) & Chr(13) & "          Grup Dersleri Kopyalama Islemini Onayliyor musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
                GoTo iptal
            End If
        End If


        ' The panel is shown again because the warning branch hid it before its message box.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        If DGVGrupDers.Rows.Count > 0 Then


            'GRUP DERS VE GRUP DERSİ ÖĞRETMENİ EKRANA ELLE DİREKT EKLENDİ.
            For i = 0 To DGVGrupDers.Rows.Count - 1 Step +1
                ' Only rows still flagged "E" are saved. Students dropped by any check were
                ' flagged "H".
                If Trim(DGVGrupDers.Rows.Item(i).Cells.Item(19).Value) = "E" Then
                    OgrenciNo = Trim(DGVGrupDers.Rows.Item(i).Cells.Item(5).Value)
                    OgrenciAdi = Trim(DGVGrupDers.Rows.Item(i).Cells.Item(6).Value)
                    OgrenciSoyadi = Trim(DGVGrupDers.Rows.Item(i).Cells.Item(7).Value)

                    ' The clash the user chose to replace is deleted before the new lesson is
                    ' inserted, so the student does not keep both.
                    If Trim(DGVGrupDers.Rows.Item(i).Cells.Item(14).Value) = "1-1" Then
                        BaslangicTarihUyari = DGVGrupDers.Rows.Item(i).Cells.Item(15).Value
                        DersiOgretenKodu = DGVGrupDers.Rows.Item(i).Cells.Item(16).Value
                        Form102.BireBirDersSil(Format(BaslangicTarihUyari, "Short date"), Trim(OgrenciNo), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(17).Value), DersiOgretenKodu, OgrenciAdi, OgrenciSoyadi)
                    End If

                    If Trim(DGVGrupDers.Rows.Item(i).Cells.Item(18).Value) <> "-" Then
                        Form102.GrupDersiSil(Trim(OgrenciNo), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(18).Value), OgrenciAdi, OgrenciSoyadi)
                    End If

                    DersiOgretenKodu = CInt(DGVGrupDers.Rows.Item(i).Cells.Item(3).Value)
                    ' The new lesson is saved at the new date with attendance "GELDI". Column 21
                    ' carries the value read from DGV1 column 11.
                    GrupDersTableAdapter.Insert(Trim(DGVGrupDers.Rows.Item(i).Cells.Item(0).Value), CDate(Format(DGVGrupDers.Rows.Item(i).Cells.Item(1).Value, "Short date")), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(2).Value), DersiOgretenKodu, Trim(DGVGrupDers.Rows.Item(i).Cells.Item(4).Value), Trim(OgrenciNo), Trim(OgrenciAdi), Trim(OgrenciSoyadi), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(8).Value), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(9).Value), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(10).Value), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(11).Value), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(12).Value), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(13).Value), "GELDI", DGVGrupDers.Rows.Item(i).Cells.Item(21).Value)
                    ' Called once for each saved student with -1; dropped students never reach
                    ' this call.
                    Me.OgrencilerTableAdapter.GrupDersVersSil(-1, Trim(OgrenciNo))

                    'DERS GEÇMİŞİ KISMINA, YENİ DERSİ EKLİYOR.
                    'DİKKAT: OĞRENCİ O TARİH VE SAATE 1-1 BİR DERSİ VARSA , BUNU HANGİ GRUP DERSİ İLE DEĞİŞTİĞİNİ, EĞER BİR GRUP DERSİNİ GÜNCELLİYOR İSE NEDEN GÜNCELLEDİĞİNİ GEREKÇESİ İLE BERABER İŞLEM GEÇMİŞİ KISMINA ÖĞRENCİNİN KARŞISINA ÖĞRETMENİN ADI İLE YAZACAK. EKLEME İŞLEMİNDE DE AYNI ALGORİTMA VAR.

                    Form102.IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(OgrenciNo), Trim(OgrenciAdi), Trim(OgrenciSoyadi), "Ders Olusturma", Format(Today.Date, "Short Date"), Trim(SaatS), "GRUP DERS YAZILDI. (Grup: " & Trim(DGVGrupDers.Rows.Item(i).Cells.Item(11).Value) & ", Tarih: " & Format(DGVGrupDers.Rows.Item(i).Cells.Item(1).Value, "Short date") & ", Saat: " & Trim(DGVGrupDers.Rows.Item(i).Cells.Item(2).Value) & ", Ogretmen: " & Trim(DGVGrupDers.Rows.Item(i).Cells.Item(9).Value) & " " & Trim(DGVGrupDers.Rows.Item(i).Cells.Item(10).Value) & ")", Trim(Form5.Kullanici))

                    ' Finds this student's entry in the copied lesson through the original code in
                    ' column 20, so its duration can be reused. If no entry is found, the duration
                    ' stays 0.
                    GrupDersOgrenciTableAdapter.OgrencininBirDersi(Me.Database3DataSet.GrupDersOgrenci, Trim(DGVGrupDers.Rows.Item(i).Cells.Item(20).Value), Trim(OgrenciNo))
                    DersSuresi = 0
                    If GrupDersOgrenciDataGridView.Rows.Count > 0 Then
                        DersSuresi = GrupDersOgrenciDataGridView.Rows.Item(0).Cells.Item(7).Value
                    End If
                    ' The duration is passed as text with two decimals; for example, 1.5 becomes
                    ' "1.50", with separators from the current culture.
                    GrupDersOgrenciTableAdapter.Insert(Trim(DGVGrupDers.Rows.Item(i).Cells.Item(0).Value), CDate(Format(DGVGrupDers.Rows.Item(i).Cells.Item(1).Value, "Short date")), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(2).Value), DersiOgretenKodu, Trim(DGVGrupDers.Rows.Item(i).Cells.Item(4).Value), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(11).Value), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(12).Value), Format(DersSuresi, "#,##0.00"), Trim(OgrenciNo), Trim(OgrenciAdi), Trim(OgrenciSoyadi), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(13).Value), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(9).Value), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(8).Value), Trim(DGVGrupDers.Rows.Item(i).Cells.Item(10).Value), "GELDI")

                End If
            Next

        End If

        ' Teacher rows are saved after all student rows, one per lesson that kept at least one
        ' student.
        If DGVGrupDersOgretmen.Rows.Count > 0 Then
            'ÖĞRETMEN İÇİN DE DİREKT EKLEME YAPTIRIYORUM.
            For i = 0 To DGVGrupDersOgretmen.Rows.Count - 1 Step +1
                DersiOgretenKodu = CInt(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(3).Value)
                GrupDersUcreti = CDec(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(7).Value)
                Me.GrupDersOgretmenTableAdapter.Insert(Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(0).Value), CDate(Format(CDate(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(1).Value), "Short date")), Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(2).Value), DersiOgretenKodu, Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(4).Value), Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(5).Value), Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(6).Value), Format(GrupDersUcreti, "#,##0.00"), Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(9).Value), Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(8).Value), Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(10).Value), Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(11).Value))

                ' Columns 8–10 of the teacher staging row identify the teacher in the history
                ' entry; columns 5, 1 and 2 give the group, date and time.
                Form102.IslemGecmisiOgretmenYeniTableAdapter.Insert(Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(8).Value), Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(9).Value), Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(10).Value), "Ders Olusturma", Format(Today.Date, "Short Date"), Trim(SaatS), "GRUP DERS YAZILDI. (Grup: " & Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(5).Value) & ", Tarih: " & Format(Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(1).Value), "Short date") & ", Saat: " & Trim(DGVGrupDersOgretmen.Rows.Item(i).Cells.Item(2).Value) & ")", Trim(Form5.Kullanici))
            Next

        End If

        BeklePanel.Visible = False
        MsgBox("          Grup Dersleriniz Basariyla Kopyalandi.!", MsgBoxStyle.OkOnly, "Ders Kopyalama Basarili")
        ' On success, the form is disposed right after the message.
        Me.Dispose()
' All cancel paths land here; on them, only the wait panel is hidden.
iptal:
        BeklePanel.Visible = False

    End Sub


End Class
