Partial Public Class Form76
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks run in a fixed order, and each failure returns early with the wait panel hidden. The
    ''' order is: a non-empty ready list, a network connection, stored settings, a login check, user
    ''' confirmation, the send itself, and finally the history row.
    ''' </summary>
    Private Sub Label11_Click(sender As System.Object, e As System.EventArgs) Handles Label11.Click
        If DataGridView3.Rows.Count = 0 Then
            MsgBox("          Gonderilmeye Hazir Mesaj Listeniz Bos. Once Mesaj Gondereceginiz Derslerin Tarihini ve Ardindan Mesaj Gonderilecek Ogretmenleri Secin. Ardindan Smsleri Olustur Butonuna Basarak Gonderilmeye Hazir Sms Listenizi Doldurun.", MsgBoxStyle.OkOnly, "Sms Listeniz Bos")
            Exit Sub
        End If

        ' Positioning and refreshing the panels forces them to repaint now. The requests below are
        ' synchronous and block the UI thread, so the wait overlay would not appear otherwise.
        Panel5.Visible = True
        Panel5.Left = 41
        Panel5.Top = 39
        Panel5.Height = 641
        Panel5.Width = 1038
        Panel5.Refresh()
        BeklePanel.Refresh()

        If Not My.Computer.Network.IsAvailable Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Mesaj Gonderme Islemi Basarisiz Oldu.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
            Panel5.Visible = False
            Exit Sub
        End If

        ' Settings are read by fixed row position in column 1, so rows 8, 9 and 10 must stay in
        ' that order. Trim turns an empty cell into an empty string.
        Kullanici_Adi = Trim(BilgilerDataGridView.Rows(8).Cells(1).Value)
        Sifresi = Trim(BilgilerDataGridView.Rows(9).Cells(1).Value)
        Gonderen_Adi = Trim(BilgilerDataGridView.Rows(10).Cells(1).Value)

        ' When both cells still hold exactly this literal pair, nothing is sent over the network.
        If Kullanici_Adi = "kadiilkgiris" And Sifresi = "sifreilkgiris" Then
            MsgBox("          Sms Servis Saglayiciniz Tarafindan Size Verilen Kullanici Adi, Sifre ve Gonderen Adi Bilgileriniz Programa Tanitilmamis. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Kullanici Bilgileri Girilmemis")
            Panel5.Visible = False
            Exit Sub
        End If

        If Len(Gonderen_Adi) = 0 Then
            MsgBox("          Gonderen Adi Bilginizi Programa Tanitmamissiniz. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Gonderen Adi Bilgisi Girilmemis")
            Panel5.Visible = False
            Exit Sub
        End If

        Dim myhttp
        Dim Sonuc1 As String
        Dim Sonuc2 As String
        Dim sayac As Integer
        Dim temiz_mesaj As String
        Dim sayac1 As Integer
        Dim num_Kaydet As String
        Dim Mesaj_Kaydet As String
        Dim Mesaj_Adeti_Kaydet As Integer
        Dim time As String
        Dim GonderimSaati As String

        myhttp = CreateObject("MSXML2.ServerXMLHTTP")

        ' The third argument False makes send block until the reply arrives, so ResponseText can
        ' be read right after it.
        Try
        myhttp.Open("POST", My.Settings.SmsApiAdresi & "GetCredit", False)
        myhttp.setRequestHeader("Content-Type", "application/json")
        myhttp.send("{""Credential"":{""Username"":""" & JsonMetin(Kullanici_Adi) & """,""Password"":""" & JsonMetin(Sifresi) & """,""ResellerID"":2}}")

        ' Kod_Bul's result is compared as text. "401" means the login was rejected, and any value
        ' other than "200" is treated as a general failure.
        Sonuc1 = Kod_Bul(myhttp.ResponseText)
        Catch
            Sonuc1 = ""
        End Try

        If Sonuc1 = "401" Then
            MsgBox("          Programa Tanitmis Oldugunuz Uyelik Bilgileriniz Hatalidir. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Hatali Uyelik Bilgisi")
            Panel5.Visible = False
            Exit Sub
        ElseIf Sonuc1 <> "200" Then
            MsgBox("          Gecici Olarak Bir Sorun Olustu. Lutfen Daha Sonra Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Hata Olustu")
            Panel5.Visible = False
            Exit Sub
        End If

        ' Val reads only the leading number in the label's text, so a label with no leading digits
        ' shows 0 credits.
        If MsgBox("- GONDERILECEK KISI SAYISI : " & DataGridView3.Rows.Count & vbCr & "- TOPLAM KONTOR SAYISI : " & Val(Label20.Text) & vbCr & "- GONDEREN ADINIZ : " & Gonderen_Adi & vbCr & vbCr & vbCr & "          Yukarida Verilen Bilgiler Dahilinde Mesajlariniz Gonderilecektir. (Mesajlariniz icin gerekli kontor sayisi, ozel karakterler kullanimina bagli olarak kucuk degisiklikler gosterebilir)." & vbCr & vbCr & "          Devam Edip Mesajlarin Gonderilmesi Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "GONDERIM ONAYI ALMA!") = MsgBoxResult.No Then
            Panel5.Visible = False
            Exit Sub
        End If

        sayac1 = 0
        ' sayac1 always equals sayac here. Numaralar and Mesajlar must already hold at least as
        ' many slots as the grid has rows, or this assignment throws.
        For sayac = 0 To DataGridView3.Rows.Count - 1
            num_Kaydet = Trim(DataGridView3.Rows(sayac).Cells(2).Value)
            Mesaj_Kaydet = Trim(DataGridView3.Rows(sayac).Cells(3).Value)
            ' Each message passes through TRKarakterTemizle first, and that result then goes
            ' through OzelKarakterTemizle.
            temiz_mesaj = TRKarakterTemizle(Mesaj_Kaydet)
            Mesaj_Kaydet = OzelKarakterTemizle(temiz_mesaj)
            Numaralar(sayac1) = num_Kaydet
            Mesajlar(sayac1) = Mesaj_Kaydet
            sayac1 += 1
        Next

        ' Mesaj_Adeti therefore equals DataGridView3.Rows.Count.
        Mesaj_Adeti = sayac1

        ' Mesaj_Gonder is called with no arguments, after the arrays and the count above are set.
        Sonuc2 = Mesaj_Gonder()

        ' "400" is reported as a sender-name problem and "402" as too little credit. Any other
        ' code besides "200" is reported as a problem with the message content.
        If Sonuc2 = "400" Then
            MsgBox("          Mesajlariniz Gonderilmeye Calisilirken Hata Olustu. 'Gonderen Adi' Bilginizin Dogru Oldugundan Emin Olun.", MsgBoxStyle.OkOnly, "Mesaj Gonderilemedi")
            Panel5.Visible = False
            Exit Sub
        ElseIf Sonuc2 = "402" Then
            MsgBox("          Krediniz Mesajlarinizi Gondermek Icin Yeterli Degildir. Lutfen Kredi Yukleyin veya Daha Az Kisiye Mesaj Gondermeyi Deneyin.", MsgBoxStyle.OkOnly, "Yetersiz Kredi")
            Panel5.Visible = False
            Exit Sub
        ElseIf Sonuc2 <> "200" Then
            MsgBox("          Mesajlariniz Gonderilmeye Calisilirken Bir Hata Olustu. Lutfen Mesajlarinizi Kontrol Ediniz. Mesajlarinizin Icinde Yazi Karakterleri Disinda Farkli Karakterler Varsa Siliniz. Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "Mesaj Gonderilemedi")
            Panel5.Visible = False
            Exit Sub
        End If

        ' Every other code has already returned above, so this branch always runs when control
        ' reaches it.
        If Sonuc2 = "200" Then
            ' This identifier joins the parts with zero padding, so sends at different times never
            ' share it.
            time = Format(Now, "yyyyMMddHHmmssfff")
            Mesaj_Adeti_Kaydet = Mesaj_Adeti
            ' Hour and minute are padded to two digits each. For example, 9 hours and 5 minutes
            ' becomes "09:05".
            GonderimSaati = Now.Hour
            If Len(Trim(GonderimSaati)) = 1 Then
                GonderimSaati = "0" & GonderimSaati
            End If
            Dim dakika As String
            dakika = Now.Minute
            If Len(Trim(dakika)) = 1 Then
                dakika = "0" & dakika
            End If
            GonderimSaati = GonderimSaati & ":" & dakika

            ' The history row is written only after the send succeeds, using the same count that
            ' was sent.
            Gonderim_GecmisiTableAdapter.Insert(Trim(time), Today.Date, GonderimSaati, "Ogretmenin Cebine", Mesaj_ID, Mesaj_Adeti_Kaydet)

            Panel5.Visible = False

            MsgBox("BASARILI : MESAJ(LAR)INIZ BASARIYLA GONDERILDI!" & vbCr & vbCr & "          SMS SORGULAMA NO : " & Mesaj_ID & vbCr & vbCr & "(Mesaj gonderim detaylarinizi, (SmsID Ile Gonderim Raporu Sorgulama) bolumunden inceleyebilirsiniz.)", MsgBoxStyle.OkOnly, "GONDERIM BASARILI")
        End If
    End Sub
End Class
